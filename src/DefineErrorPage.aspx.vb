' Outputs a static page taken from the start of a string resource. The constructor caches the
' resource and the dependency list in shared fields, and FrameworkInitialize uses them to build
' and register the page on every request.
Namespace ASP
Public Class windows_winsxs_x86_netfx4_aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4_0_15744_161_none_3367f5e9178194d4_defineerrorpage_aspx
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType raises InvalidCastException if the context holds a profile of another type,
            ' and a Nothing profile comes back as Nothing.
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property
    
    Protected ReadOnly Property ApplicationInstance() As System.Web.HttpApplication
        Get
            Return Me.Context.ApplicationInstance
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As windows_winsxs_x86_netfx4_aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4_0_15744_161_none_3367f5e9178194d4_defineerrorpage_aspx)
        ' InitializeCulture runs before any control is added, so culture settings already apply
        ' when the literal is created.
        Me.InitializeCulture
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' Offset 0 and length 5965 cover characters 0 to 5964. The next slice, used by
        ' AppConfigHome, starts at 5965.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 5965, false))
    End Sub
    
    ''' <summary>
    ''' These three fields are Shared, so there is one copy per class, shared by every instance and
    ''' request.
    ''' </summary>
    Private Shared __initialized As Boolean
    
    Private Shared __stringResource As Object
    
    Private Shared __fileDependencies As Object
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New
        Me.AppRelativeVirtualPath = "~/Windows/WinSxS/x86_netfx4-aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4.0.15744." & _ 
            "161_none_3367f5e9178194d4/DefineErrorPage.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource
            Dim dependencies(0) As String
            dependencies(0) = "~/Windows/WinSxS/x86_netfx4-aspnet_webadmin_appconfig_b03f5f7f11d50a3a" & _ 
                "_4.0.15744.161_none_3367f5e9178194d4/DefineErrorPage.aspx"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = true
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1236230536
    End Function
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
