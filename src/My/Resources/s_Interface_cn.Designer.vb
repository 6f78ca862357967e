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
End Namespace
