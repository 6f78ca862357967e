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
    Friend Class s_Interface_cn
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("KaRes.s_Interface_cn", GetType(s_Interface_cn).Assembly)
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
        
        Friend Shared ReadOnly Property balance() As String
            Get
                Return ResourceManager.GetString("balance", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property c_add() As String
            Get
                Return ResourceManager.GetString("c_add", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property c_delete() As String
            Get
                Return ResourceManager.GetString("c_delete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property c_detail() As String
            Get
                Return ResourceManager.GetString("c_detail", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property calc_ticketamount() As String
            Get
                Return ResourceManager.GetString("calc_ticketamount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property checkfilteredby() As String
            Get
                Return ResourceManager.GetString("checkfilteredby", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property checkignored() As String
            Get
                Return ResourceManager.GetString("checkignored", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property checknotfiltered() As String
            Get
                Return ResourceManager.GetString("checknotfiltered", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property combination() As String
            Get
                Return ResourceManager.GetString("combination", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property confirmdownload() As String
            Get
                Return ResourceManager.GetString("confirmdownload", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property connecturlfail() As String
            Get
                Return ResourceManager.GetString("connecturlfail", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property currentfilters() As String
            Get
                Return ResourceManager.GetString("currentfilters", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property downloadedbytes() As String
            Get
                Return ResourceManager.GetString("downloadedbytes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property downloaderror() As String
            Get
                Return ResourceManager.GetString("downloaderror", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property downloadingdrawings() As String
            Get
                Return ResourceManager.GetString("downloadingdrawings", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property drawingbalance1() As String
            Get
                Return ResourceManager.GetString("drawingbalance1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property drawingbalance2() As String
            Get
                Return ResourceManager.GetString("drawingbalance2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property errorfilteramount() As String
            Get
                Return ResourceManager.GetString("errorfilteramount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property f_generate_atleastselect() As String
            Get
                Return ResourceManager.GetString("f_generate_atleastselect", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property f_generate_overrange() As String
            Get
                Return ResourceManager.GetString("f_generate_overrange", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property f_generate_willgenerate() As String
            Get
                Return ResourceManager.GetString("f_generate_willgenerate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property folder_private_normal() As String
            Get
                Return ResourceManager.GetString("folder_private_normal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property folder_private_powerball() As String
            Get
                Return ResourceManager.GetString("folder_private_powerball", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property generating_tickets() As String
            Get
                Return ResourceManager.GetString("generating_tickets", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property getdrawinglistbegin() As String
            Get
                Return ResourceManager.GetString("getdrawinglistbegin", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property getlisterror() As String
            Get
                Return ResourceManager.GetString("getlisterror", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property getlotterylistbegin() As String
            Get
                Return ResourceManager.GetString("getlotterylistbegin", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property getlotterylistfail() As String
            Get
                Return ResourceManager.GetString("getlotterylistfail", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property getlotterylistok() As String
            Get
                Return ResourceManager.GetString("getlotterylistok", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property geturlbegin() As String
            Get
                Return ResourceManager.GetString("geturlbegin", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property geturlerror() As String
            Get
                Return ResourceManager.GetString("geturlerror", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property goturl() As String
            Get
                Return ResourceManager.GetString("goturl", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property init_tickets() As String
            Get
                Return ResourceManager.GetString("init_tickets", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property initlotterydate() As String
            Get
                Return ResourceManager.GetString("initlotterydate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property initnumbertypes() As String
            Get
                Return ResourceManager.GetString("initnumbertypes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property intersection() As String
            Get
                Return ResourceManager.GetString("intersection", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property investment() As String
            Get
                Return ResourceManager.GetString("investment", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property matrix_amount() As String
            Get
                Return ResourceManager.GetString("matrix_amount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property newnodegrid() As String
            Get
                Return ResourceManager.GetString("newnodegrid", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property newnodetype() As String
            Get
                Return ResourceManager.GetString("newnodetype", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property numamount() As String
            Get
                Return ResourceManager.GetString("numamount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property numbers() As String
            Get
                Return ResourceManager.GetString("numbers", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property other() As String
            Get
                Return ResourceManager.GetString("other", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property pick() As String
            Get
                Return ResourceManager.GetString("pick", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property powernumbers() As String
            Get
                Return ResourceManager.GetString("powernumbers", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property project() As String
            Get
                Return ResourceManager.GetString("project", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property testingurl() As String
            Get
                Return ResourceManager.GetString("testingurl", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ticketamount() As String
            Get
                Return ResourceManager.GetString("ticketamount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tickets() As String
            Get
                Return ResourceManager.GetString("tickets", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property undownloadable() As String
            Get
                Return ResourceManager.GetString("undownloadable", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property winning() As String
            Get
                Return ResourceManager.GetString("winning", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wrongdrawingfile() As String
            Get
                Return ResourceManager.GetString("wrongdrawingfile", resourceCulture)
            End Get
        End Property
    End Class
    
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
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class s_Msg_cn
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("KaRes.s_Msg_cn", GetType(s_Msg_cn).Assembly)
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
        
        Friend Shared ReadOnly Property addnewerror() As String
            Get
                Return ResourceManager.GetString("addnewerror", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property atleast1value() As String
            Get
                Return ResourceManager.GetString("atleast1value", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property atleast2filestooperate() As String
            Get
                Return ResourceManager.GetString("atleast2filestooperate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property atleastoneresultsub() As String
            Get
                Return ResourceManager.GetString("atleastoneresultsub", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property beforecombinate() As String
            Get
                Return ResourceManager.GetString("beforecombinate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property checkingprojects() As String
            Get
                Return ResourceManager.GetString("checkingprojects", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property confirmclearfilters() As String
            Get
                Return ResourceManager.GetString("confirmclearfilters", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property confirmdelete() As String
            Get
                Return ResourceManager.GetString("confirmdelete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property confirmdeletefile() As String
            Get
                Return ResourceManager.GetString("confirmdeletefile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property confirmdeletelottery() As String
            Get
                Return ResourceManager.GetString("confirmdeletelottery", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property copiedfilterexists() As String
            Get
                Return ResourceManager.GetString("copiedfilterexists", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property db_op_error() As String
            Get
                Return ResourceManager.GetString("db_op_error", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property defnumbernotvalid() As String
            Get
                Return ResourceManager.GetString("defnumbernotvalid", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property deleteerror() As String
            Get
                Return ResourceManager.GetString("deleteerror", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property deletelotteryerror() As String
            Get
                Return ResourceManager.GetString("deletelotteryerror", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property dofilter_before() As String
            Get
                Return ResourceManager.GetString("dofilter_before", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property dofilter_deleting() As String
            Get
                Return ResourceManager.GetString("dofilter_deleting", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property dofilter_doing() As String
            Get
                Return ResourceManager.GetString("dofilter_doing", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property drawingamount100() As String
            Get
                Return ResourceManager.GetString("drawingamount100", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property endprogram() As String
            Get
                Return ResourceManager.GetString("endprogram", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property err_createlottery() As String
            Get
                Return ResourceManager.GetString("err_createlottery", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property erroroccured1() As String
            Get
                Return ResourceManager.GetString("erroroccured1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property erroroccured2() As String
            Get
                Return ResourceManager.GetString("erroroccured2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property factor1isempty() As String
            Get
                Return ResourceManager.GetString("factor1isempty", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property feature_is_empty() As String
            Get
                Return ResourceManager.GetString("feature_is_empty", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property feature_need_n() As String
            Get
                Return ResourceManager.GetString("feature_need_n", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property feature_only_1_n() As String
            Get
                Return ResourceManager.GetString("feature_only_1_n", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property file() As String
            Get
                Return ResourceManager.GetString("file", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property filenameerror() As String
            Get
                Return ResourceManager.GetString("filenameerror", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property filterexists() As String
            Get
                Return ResourceManager.GetString("filterexists", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property filtersappended() As String
            Get
                Return ResourceManager.GetString("filtersappended", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property folderisnotempty() As String
            Get
                Return ResourceManager.GetString("folderisnotempty", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property formuladeleted() As String
            Get
                Return ResourceManager.GetString("formuladeleted", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property getticketindexvalues() As String
            Get
                Return ResourceManager.GetString("getticketindexvalues", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property incorrectsubformula() As String
            Get
                Return ResourceManager.GetString("incorrectsubformula", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property inputticketerror() As String
            Get
                Return ResourceManager.GetString("inputticketerror", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property invalidcheckinput_lotto() As String
            Get
                Return ResourceManager.GetString("invalidcheckinput_lotto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property invalidcheckinput_num() As String
            Get
                Return ResourceManager.GetString("invalidcheckinput_num", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property invalidinputformula() As String
            Get
                Return ResourceManager.GetString("invalidinputformula", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property invalidlotteryname() As String
            Get
                Return ResourceManager.GetString("invalidlotteryname", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property loading() As String
            Get
                Return ResourceManager.GetString("loading", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property locate_is_empty() As String
            Get
                Return ResourceManager.GetString("locate_is_empty", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property matrixerror() As String
            Get
                Return ResourceManager.GetString("matrixerror", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property needadmin() As String
            Get
                Return ResourceManager.GetString("needadmin", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property needcombinatedname() As String
            Get
                Return ResourceManager.GetString("needcombinatedname", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property needfeature() As String
            Get
                Return ResourceManager.GetString("needfeature", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property needfiltersbeforecheck() As String
            Get
                Return ResourceManager.GetString("needfiltersbeforecheck", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property needformula() As String
            Get
                Return ResourceManager.GetString("needformula", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property needformulatype() As String
            Get
                Return ResourceManager.GetString("needformulatype", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property needfreesumamount() As String
            Get
                Return ResourceManager.GetString("needfreesumamount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property needfreesumvalues() As String
            Get
                Return ResourceManager.GetString("needfreesumvalues", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property needhit() As String
            Get
                Return ResourceManager.GetString("needhit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property needHSV() As String
            Get
                Return ResourceManager.GetString("needHSV", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property needname_valuelist() As String
            Get
                Return ResourceManager.GetString("needname_valuelist", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property needtype() As String
            Get
                Return ResourceManager.GetString("needtype", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property no_defnums_got() As String
            Get
                Return ResourceManager.GetString("no_defnums_got", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nocurrentfilters() As String
            Get
                Return ResourceManager.GetString("nocurrentfilters", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nocurrentfilters_forprojectcheck() As String
            Get
                Return ResourceManager.GetString("nocurrentfilters_forprojectcheck", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nodefnums() As String
            Get
                Return ResourceManager.GetString("nodefnums", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nodelete_withitems() As String
            Get
                Return ResourceManager.GetString("nodelete_withitems", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nodelete_withnodes() As String
            Get
                Return ResourceManager.GetString("nodelete_withnodes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nodigitselected() As String
            Get
                Return ResourceManager.GetString("nodigitselected", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nodiv() As String
            Get
                Return ResourceManager.GetString("nodiv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property noexistticket() As String
            Get
                Return ResourceManager.GetString("noexistticket", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nofeature() As String
            Get
                Return ResourceManager.GetString("nofeature", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nofilters_nocheck() As String
            Get
                Return ResourceManager.GetString("nofilters_nocheck", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nofiltersforerrorhandler() As String
            Get
                Return ResourceManager.GetString("nofiltersforerrorhandler", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nofilterstodo() As String
            Get
                Return ResourceManager.GetString("nofilterstodo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nohsv() As String
            Get
                Return ResourceManager.GetString("nohsv", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nointerval() As String
            Get
                Return ResourceManager.GetString("nointerval", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nolocation() As String
            Get
                Return ResourceManager.GetString("nolocation", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nonumselected() As String
            Get
                Return ResourceManager.GetString("nonumselected", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property noticket() As String
            Get
                Return ResourceManager.GetString("noticket", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property novalueselected() As String
            Get
                Return ResourceManager.GetString("novalueselected", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property novaluetype() As String
            Get
                Return ResourceManager.GetString("novaluetype", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property operateerror() As String
            Get
                Return ResourceManager.GetString("operateerror", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property overwritefile() As String
            Get
                Return ResourceManager.GetString("overwritefile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property projectcheck_noproject() As String
            Get
                Return ResourceManager.GetString("projectcheck_noproject", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property projectcheck_notickets() As String
            Get
                Return ResourceManager.GetString("projectcheck_notickets", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property projectcheck_tickets_too_more() As String
            Get
                Return ResourceManager.GetString("projectcheck_tickets_too_more", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property reallydeletestatcol() As String
            Get
                Return ResourceManager.GetString("reallydeletestatcol", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property reallydeletestatgrid() As String
            Get
                Return ResourceManager.GetString("reallydeletestatgrid", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property samenotallowedinsubformula() As String
            Get
                Return ResourceManager.GetString("samenotallowedinsubformula", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property saving() As String
            Get
                Return ResourceManager.GetString("saving", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property subformulalimit5() As String
            Get
                Return ResourceManager.GetString("subformulalimit5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ticket_analysing() As String
            Get
                Return ResourceManager.GetString("ticket_analysing", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ticketmorethan5000000() As String
            Get
                Return ResourceManager.GetString("ticketmorethan5000000", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ticketsafteroperation() As String
            Get
                Return ResourceManager.GetString("ticketsafteroperation", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property updateerror() As String
            Get
                Return ResourceManager.GetString("updateerror", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property validindb_ignore() As String
            Get
                Return ResourceManager.GetString("validindb_ignore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property valuesnotmorethan1() As String
            Get
                Return ResourceManager.GetString("valuesnotmorethan1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property valuesnotmorethan2() As String
            Get
                Return ResourceManager.GetString("valuesnotmorethan2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wrongdrawing() As String
            Get
                Return ResourceManager.GetString("wrongdrawing", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wrongdrawingformat() As String
            Get
                Return ResourceManager.GetString("wrongdrawingformat", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
