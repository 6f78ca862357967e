''' <summary>
''' Fetches localized text from the "KaRes" assembly by picking one of five cached resource managers
''' by category, then keeping one "~"-separated segment of the stored value and turning "^" into
''' line breaks. Each manager is created on first use of its category and reused by later calls.
''' </summary>
Public Class RES

    Private Asmb As System.Reflection.Assembly
    Private gRM_s_Filter_Standard As Resources.ResourceManager
    Private gRM_s_List As Resources.ResourceManager
    Private gRM_s_Interface As Resources.ResourceManager
    Private gRM_s_Msg As Resources.ResourceManager
    Private gRM_s_Formula As Resources.ResourceManager

    Public Function GetResourceString(ByVal resType As KAResourceType, ByVal resKey As String, Optional ByVal lanID As Integer = 0) As String
        Dim rs As String = ""


        Asmb = System.Reflection.Assembly.Load("KaRes")

        Dim lang As String = "_cn"

        Try
            Select Case resType

                Case KAResourceType.RES_Filter
                    If gRM_s_Filter_Standard Is Nothing Then
                        ' Every base name gets the "_cn" suffix, since lang is always "_cn".
                        gRM_s_Filter_Standard = New Resources.ResourceManager("KaRes.s_factor" & lang, Asmb)
                    End If

                    rs = gRM_s_Filter_Standard.GetString(resKey)
                Case KAResourceType.RES_List
                    If gRM_s_List Is Nothing Then
                        gRM_s_List = New Resources.ResourceManager("KaRes.s_list" & lang, Asmb)
                    End If
                    rs = gRM_s_List.GetString(resKey)
                Case KAResourceType.RES_Interface
                    If gRM_s_Interface Is Nothing Then
                        gRM_s_Interface = New Resources.ResourceManager("KaRes.s_interface" & lang, Asmb)
                    End If
                    rs = gRM_s_Interface.GetString(resKey)
                Case KAResourceType.RES_Msg
                    If gRM_s_Msg Is Nothing Then
                        gRM_s_Msg = New Resources.ResourceManager("KaRes.s_Msg" & lang, Asmb)
                    End If
                    rs = gRM_s_Msg.GetString(resKey)
                Case KAResourceType.RES_Formula
                    If gRM_s_Formula Is Nothing Then
                        gRM_s_Formula = New Resources.ResourceManager("KaRes.s_Formula" & lang, Asmb)
                    End If
                    rs = gRM_s_Formula.GetString(resKey)
            End Select
        Catch ex As Exception
            Return ("**error**" & resKey)
        End Try
        ' A missing key yields Nothing, so "" keeps Split working and gives one segment.
        If rs Is Nothing Then rs = ""

        Dim ary() As String = rs.Split("~"c)
        ' For "A~B", lanID 8345988 gives "A", any other lanID gives "B", and a value without "~"
        ' gives "##ERROR##".
        If lanID = 8345988 Then
            rs = ary(0)
        Else
            If ary.GetUpperBound(0) = 0 Then
                rs = "##ERROR##"
            Else
                rs = ary(1)
            End If
        End If

        ' "a^b" becomes "a", CRLF, "b".
        rs = rs.Replace("^", vbCrLf)

        Return rs
    End Function

End Class
