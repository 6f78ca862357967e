Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class s_list_cn
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("KaRes.s_list_cn", GetType(s_list_cn).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property cpequal0() As String
            Get
                Return ResourceManager.GetString("cpequal0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpequal1() As String
            Get
                Return ResourceManager.GetString("cpequal1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpequal2() As String
            Get
                Return ResourceManager.GetString("cpequal2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpequal3() As String
            Get
                Return ResourceManager.GetString("cpequal3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpequal4() As String
            Get
                Return ResourceManager.GetString("cpequal4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpequalno0() As String
            Get
                Return ResourceManager.GetString("cpequalno0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpequalno1() As String
            Get
                Return ResourceManager.GetString("cpequalno1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpequalno2() As String
            Get
                Return ResourceManager.GetString("cpequalno2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpequalno3() As String
            Get
                Return ResourceManager.GetString("cpequalno3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpequalno4() As String
            Get
                Return ResourceManager.GetString("cpequalno4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cplarge0() As String
            Get
                Return ResourceManager.GetString("cplarge0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cplarge1() As String
            Get
                Return ResourceManager.GetString("cplarge1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cplarge2() As String
            Get
                Return ResourceManager.GetString("cplarge2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cplarge3() As String
            Get
                Return ResourceManager.GetString("cplarge3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cplarge4() As String
            Get
                Return ResourceManager.GetString("cplarge4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cplargeequal0() As String
            Get
                Return ResourceManager.GetString("cplargeequal0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cplargeequal1() As String
            Get
                Return ResourceManager.GetString("cplargeequal1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cplargeequal2() As String
            Get
                Return ResourceManager.GetString("cplargeequal2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cplargeequal3() As String
            Get
                Return ResourceManager.GetString("cplargeequal3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cplargeequal4() As String
            Get
                Return ResourceManager.GetString("cplargeequal4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpsmall0() As String
            Get
                Return ResourceManager.GetString("cpsmall0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpsmall1() As String
            Get
                Return ResourceManager.GetString("cpsmall1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpsmall2() As String
            Get
                Return ResourceManager.GetString("cpsmall2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpsmall3() As String
            Get
                Return ResourceManager.GetString("cpsmall3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpsmall4() As String
            Get
                Return ResourceManager.GetString("cpsmall4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpsmallequal0() As String
            Get
                Return ResourceManager.GetString("cpsmallequal0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpsmallequal1() As String
            Get
                Return ResourceManager.GetString("cpsmallequal1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpsmallequal2() As String
            Get
                Return ResourceManager.GetString("cpsmallequal2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpsmallequal3() As String
            Get
                Return ResourceManager.GetString("cpsmallequal3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cpsmallequal4() As String
            Get
                Return ResourceManager.GetString("cpsmallequal4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frm_FactorPicker() As String
            Get
                Return ResourceManager.GetString("frm_FactorPicker", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frm_FilterImEx() As String
            Get
                Return ResourceManager.GetString("frm_FilterImEx", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frm_LocateFeaturePicker() As String
            Get
                Return ResourceManager.GetString("frm_LocateFeaturePicker", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frm_LocateFeaturePicker_Digit() As String
            Get
                Return ResourceManager.GetString("frm_LocateFeaturePicker_Digit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frm_ProjectCheck() As String
            Get
                Return ResourceManager.GetString("frm_ProjectCheck", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frm_TicketList() As String
            Get
                Return ResourceManager.GetString("frm_TicketList", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmFormulaEdidtor() As String
            Get
                Return ResourceManager.GetString("frmFormulaEdidtor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmFormulaSubEditor() As String
            Get
                Return ResourceManager.GetString("frmFormulaSubEditor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property fSub_DoFilter() As String
            Get
                Return ResourceManager.GetString("fSub_DoFilter", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property fSub_FilterList() As String
            Get
                Return ResourceManager.GetString("fSub_FilterList", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property fSub_Generate() As String
            Get
                Return ResourceManager.GetString("fSub_Generate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property fSub_Help() As String
            Get
                Return ResourceManager.GetString("fSub_Help", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property fSub_Project() As String
            Get
                Return ResourceManager.GetString("fSub_Project", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property fSub_Settings_DefNumber() As String
            Get
                Return ResourceManager.GetString("fSub_Settings_DefNumber", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property fSub_Settings_Formula() As String
            Get
                Return ResourceManager.GetString("fSub_Settings_Formula", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property fSub_Stat() As String
            Get
                Return ResourceManager.GetString("fSub_Stat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property matrix3() As String
            Get
                Return ResourceManager.GetString("matrix3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property matrix4() As String
            Get
                Return ResourceManager.GetString("matrix4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property matrix5() As String
            Get
                Return ResourceManager.GetString("matrix5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property matrix6() As String
            Get
                Return ResourceManager.GetString("matrix6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property matrix7() As String
            Get
                Return ResourceManager.GetString("matrix7", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
