''' <summary>
''' Distinguishes five resource kinds, which are implicitly numbered 0 to 4 in declaration order.
''' </summary>
Public Enum KAResourceType
    RES_Filter
    RES_List
    RES_Interface
    RES_Msg
    RES_Formula
End Enum
