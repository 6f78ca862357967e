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
