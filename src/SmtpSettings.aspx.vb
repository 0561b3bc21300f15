' Serves a fixed page built from one slice of a string resource. Shared fields filled by the first
' constructor call hold the resource and the dependency list, and FrameworkInitialize applies them
' in order on each request.
Namespace ASP
Public Class windows_winsxs_x86_netfx4_aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4_0_15744_161_none_3367f5e9178194d4_smtpsettings_aspx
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
            Return Me.Context.ApplicationInstance
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As windows_winsxs_x86_netfx4_aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4_0_15744_161_none_3367f5e9178194d4_smtpsettings_aspx)
        Me.InitializeCulture
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' This slice covers 17900 to 22809. Taken together, the five pages' slices run from 0
        ' upward with no gaps or overlaps: 0, 5965, 8344, 12051, 17900, 22810.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17900, 4910, false))
    End Sub
    
    Private Shared __initialized As Boolean
    
    Private Shared __stringResource As Object
    
    Private Shared __fileDependencies As Object
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New
        Me.AppRelativeVirtualPath = "~/Windows/WinSxS/x86_netfx4-aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4.0.15744." & _ 
            "161_none_3367f5e9178194d4/SmtpSettings.aspx"
        If Not __initialized Then
            ' Read inside the guard so the resource is loaded once per class and not on every
            ' construction.
            __stringResource = Me.ReadStringResource
            Dim dependencies(0) As String
            dependencies(0) = "~/Windows/WinSxS/x86_netfx4-aspnet_webadmin_appconfig_b03f5f7f11d50a3a" & _ 
                "_4.0.15744.161_none_3367f5e9178194d4/SmtpSettings.aspx"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = true
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize
        Me.SetStringResourcePointer(__stringResource, 0)
        ' The pointer set just above must already be in place here, or the literal would have no
        ' text source to read from.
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
        ' Adds nothing of its own and passes the whole request pipeline to the base Page.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
