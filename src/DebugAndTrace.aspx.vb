' Renders a fixed page whose text is one slice of a string resource. Per-class setup happens once
' in the constructor, and each request rebuilds the control tree from that shared state in
' FrameworkInitialize.
Namespace ASP
Public Class windows_winsxs_x86_netfx4_aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4_0_15744_161_none_3367f5e9178194d4_debugandtrace_aspx
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    ''' <summary>
    ''' Returning false turns off wiring of page events by method name, so a method such as
    ''' Page_Load would not run unless a handler were attached explicitly.
    ''' </summary>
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
    Private Sub __BuildControlTree(ByVal __ctrl As windows_winsxs_x86_netfx4_aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4_0_15744_161_none_3367f5e9178194d4_debugandtrace_aspx)
        Me.InitializeCulture
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' This slice starts at offset 8344 and is 3707 characters long, so it ends before 12051,
        ' which is where ManageAppSettings begins.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8344, 3707, false))
    End Sub
    
    Private Shared __initialized As Boolean
    
    Private Shared __stringResource As Object
    
    Private Shared __fileDependencies As Object
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New
        Me.AppRelativeVirtualPath = "~/Windows/WinSxS/x86_netfx4-aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4.0.15744." & _ 
            "161_none_3367f5e9178194d4/DebugAndTrace.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource
            ' Dim dependencies(0) sets an upper bound of 0, so the array holds one element: the
            ' page's own path.
            Dim dependencies(0) As String
            dependencies(0) = "~/Windows/WinSxS/x86_netfx4-aspnet_webadmin_appconfig_b03f5f7f11d50a3a" & _ 
                "_4.0.15744.161_none_3367f5e9178194d4/DebugAndTrace.aspx"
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
        ' Runs last. It marks the request so that form, query string and cookie values are checked
        ' for dangerous content when they are read.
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
