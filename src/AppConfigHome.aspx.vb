' Serves a page whose entire body is one block of static text cut from a string resource, with no
' controls or handlers of its own. The first constructor call loads that resource and a one-entry
' file dependency list into shared fields. FrameworkInitialize then runs in a fixed order: point
' the page at the resource, build the tree, attach the dependencies, then turn on request
' validation.
Namespace ASP
Public Class windows_winsxs_x86_netfx4_aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4_0_15744_161_none_3367f5e9178194d4_appconfighome_aspx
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
    Private Sub __BuildControlTree(ByVal __ctrl As windows_winsxs_x86_netfx4_aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4_0_15744_161_none_3367f5e9178194d4_appconfighome_aspx)
        Me.InitializeCulture
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' The arguments are an offset, a length and an ASCII-only flag. This page takes characters
        ' 5965 to 8343, since 5965 + 2379 = 8344, which is exactly where the DebugAndTrace slice
        ' starts.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5965, 2379, false))
    End Sub
    
    Private Shared __initialized As Boolean
    
    Private Shared __stringResource As Object
    
    Private Shared __fileDependencies As Object
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New
        Me.AppRelativeVirtualPath = "~/Windows/WinSxS/x86_netfx4-aspnet_webadmin_appconfig_b03f5f7f11d50a3a_4.0.15744." & _ 
            "161_none_3367f5e9178194d4/AppConfigHome.aspx"
        ' The flag is set only after both shared fields are assigned, so later instances reuse the
        ' same resource and dependency list.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource
            Dim dependencies(0) As String
            dependencies(0) = "~/Windows/WinSxS/x86_netfx4-aspnet_webadmin_appconfig_b03f5f7f11d50a3a" & _ 
                "_4.0.15744.161_none_3367f5e9178194d4/AppConfigHome.aspx"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = true
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize
        ' Must come before __BuildControlTree, because the literal built there reads its text from
        ' this resource.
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
