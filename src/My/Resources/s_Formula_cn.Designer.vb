Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class s_Formula_cn

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("KaRes.s_Formula_cn", GetType(s_Formula_cn).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property comparison() As String
            Get
                Return ResourceManager.GetString("comparison", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property continuouslyappear() As String
            Get
                Return ResourceManager.GetString("continuouslyappear", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property continuoustime() As String
            Get
                Return ResourceManager.GetString("continuoustime", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property drawing_compare_times() As String
            Get
                Return ResourceManager.GetString("drawing_compare_times", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property drawings() As String
            Get
                Return ResourceManager.GetString("drawings", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property drawingvalue() As String
            Get
                Return ResourceManager.GetString("drawingvalue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Extracted_MAX() As String
            Get
                Return ResourceManager.GetString("Extracted_MAX", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Extracted_MIN() As String
            Get
                Return ResourceManager.GetString("Extracted_MIN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property factor1() As String
            Get
                Return ResourceManager.GetString("factor1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property value() As String
            Get
                Return ResourceManager.GetString("value", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
