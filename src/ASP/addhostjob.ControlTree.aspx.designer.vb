Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class hosts_addhostjob_aspx
    Inherits Global.hosts_addhostjob
    Implements System.Web.SessionState.IRequiresSessionState

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/hosts/addhostjob.aspx"
    End Sub

    ' AutoEventWireup="false": Page_Load is wired by its Handles clause only.
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As hosts_addhostjob_aspx)
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim openingLiteral As System.Web.UI.LiteralControl = __BuildControl__control2()
        Dim head As System.Web.UI.HtmlControls.HtmlHead
        Dim middleLiteral As System.Web.UI.LiteralControl
        Dim form As System.Web.UI.HtmlControls.HtmlForm
        Dim closingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(openingLiteral)
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        middleLiteral = __BuildControl__control9()
        parser.AddParsedSubObject(middleLiteral)
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        closingLiteral = __BuildControl__control257()
        parser.AddParsedSubObject(closingLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -783573922
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

    ' Feeds Visual Studio's Page Inspector, which is not on these machines: the trace data goes nowhere.
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __PageInspector_SetTraceData(ByVal ParamArray traceData As Object())
    End Sub

End Class
End Namespace

Namespace __ASP
Friend Class FastObjectFactory_app_web_addhostjob_aspx_a65bc20a

    Private Sub New()
    End Sub

    Public Shared Function Create_ASP_hosts_addhostjob_aspx() As Object
        Return New ASP.hosts_addhostjob_aspx()
    End Function

End Class
End Namespace
