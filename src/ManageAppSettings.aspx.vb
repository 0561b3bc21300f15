' Returns a static page made of one literal control over a slice of a string resource. The
' constructor fills the shared resource and dependency fields once. FrameworkInitialize must set
' the resource pointer before building the tree and then adds the dependencies and request
' validation.
Namespace ASP
Public Class windows_winsxs_x86_netfx4_aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4_0_15744_161_none_3367f5e9178194d4_manageappsettings_aspx
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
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
            ' Reads from the current context on every call, so it returns the application object
            ' that is handling this request.
            Return Me.Context.ApplicationInstance
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As windows_winsxs_x86_netfx4_aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4_0_15744_161_none_3367f5e9178194d4_manageappsettings_aspx)
        Me.InitializeCulture
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' 12051 + 5849 = 17900, so this slice ends just before the offset that SmtpSettings starts
        ' from.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12051, 5849, false))
    End Sub
    
    Private Shared __initialized As Boolean
    
    Private Shared __stringResource As Object
    
    Private Shared __fileDependencies As Object
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New
        ' Set on every instance, unlike the shared fields below, because it is an instance
        ' property of the page.
        Me.AppRelativeVirtualPath = "~/Windows/WinSxS/x86_netfx4-aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4.0.15744." & _ 
            "161_none_3367f5e9178194d4/ManageAppSettings.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource
            Dim dependencies(0) As String
            dependencies(0) = "~/Windows/WinSxS/x86_netfx4-aspnet_webadmin_appconfig_b03f5f7f11d50a3a" & _ 
                "_4.0.15744.161_none_3367f5e9178194d4/ManageAppSettings.aspx"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = true
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' Attaches the list built once in the constructor instead of building a new one for each
        ' request.
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        ' All five page classes here return this same constant.
        Return 1236230536
    End Function
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
