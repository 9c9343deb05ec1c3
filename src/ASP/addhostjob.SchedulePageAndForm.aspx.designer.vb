Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class hosts_addhostjob_aspx
    Inherits Global.hosts_addhostjob

    '''<summary>
    '''__BuildControlSchedulePage builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSchedulePage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView

        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Telerik.Web.UI.RadPageView


        Me.SchedulePage = __ctrl
        Me.SchedulePage.ApplyStyleSheetSkin(Me)
        Me.SchedulePage.ID = "SchedulePage"
        __parser = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control96

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlMaintenanceWindowDiv

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control100

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadComboBox
        __ctrl4 = Me.__BuildControlDiscoveryHour

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control126

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadComboBox
        __ctrl6 = Me.__BuildControlDiscoveryMinute

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control188

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.WebControls.RadioButtonList
        __ctrl8 = Me.__BuildControlInterval

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control193

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl10 = Me.__BuildControlDailyDiv

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control195

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl12 = Me.__BuildControlWeeklyDiv

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control206

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl14 = Me.__BuildControlMonthlyDiv

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control242

        __parser.AddParsedSubObject(__ctrl15)
        Me.__PageInspector_SetTraceData(New Object() {Me.SchedulePage, Nothing, 25116, 17064, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control243 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control243() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- End of Schedule Tab -->" & vbCrLf & "                                                       " & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42180, 143, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadMultiPage1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Telerik.Web.UI.RadMultiPage


        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Telerik.Web.UI.RadMultiPage


        Me.RadMultiPage1 = __ctrl
        Me.RadMultiPage1.ApplyStyleSheetSkin(Me)
        Me.RadMultiPage1.ID = "RadMultiPage1"
        Me.RadMultiPage1.SelectedIndex = 0
        __ctrl.Width = New System.Web.UI.WebControls.Unit(995, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssClass = "multiPage"
        __parser = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control25

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadPageView
        __ctrl2 = Me.__BuildControlDiscoveryJobSettingsPage

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control59

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadPageView
        __ctrl4 = Me.__BuildControlRadPageView1

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control95

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadPageView
        __ctrl6 = Me.__BuildControlSchedulePage

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control243

        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(New Object() {Me.RadMultiPage1, Nothing, 7557, 34789, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control244 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control244() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        <div style=""width: 998px; text-align: right; float: left; padding-top: 10px;"">" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42346, 134, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control245 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control245() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42570, 4, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlSaveButton builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSaveButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.WebControls.LinkButton


        Me.SaveButton = __ctrl
        Me.SaveButton.ApplyStyleSheetSkin(Me)
        Me.SaveButton.ID = "SaveButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = True
        __parser = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control245

        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {Me.SaveButton, Nothing, 42480, 111, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control246 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control246() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42591, 30, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control247 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control247() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("Cancel")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42714, 6, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlCancelButton builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCancelButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.WebControls.LinkButton


        Me.CancelButton = __ctrl
        Me.CancelButton.ApplyStyleSheetSkin(Me)
        Me.CancelButton.ID = "CancelButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        __parser = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control247

        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {Me.CancelButton, Nothing, 42621, 116, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control248 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control248() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                </div>" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42737, 136, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlMainPanel builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Telerik.Web.UI.RadAjaxPanel


        Me.MainPanel = __ctrl
        Me.MainPanel.ApplyStyleSheetSkin(Me)
        Me.MainPanel.ID = "MainPanel"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        __parser = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control18

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControlImage2

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control19

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadTabStrip
        __ctrl4 = Me.__BuildControlRadTabStrip1

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control24

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadMultiPage
        __ctrl6 = Me.__BuildControlRadMultiPage1

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control244

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.WebControls.LinkButton
        __ctrl8 = Me.__BuildControlSaveButton

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control246

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.WebControls.LinkButton
        __ctrl10 = Me.__BuildControlCancelButton

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control248

        __parser.AddParsedSubObject(__ctrl11)
        Me.__PageInspector_SetTraceData(New Object() {Me.MainPanel, Nothing, 5977, 36919, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control249 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control249() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("            " & vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42896, 40, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRequiredFieldValidator1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator1() As System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As System.Web.UI.WebControls.RequiredFieldValidator


        Me.RequiredFieldValidator1 = New System.Web.UI.WebControls.RequiredFieldValidator
        Me.RequiredFieldValidator1.ApplyStyleSheetSkin(Me)
        Me.RequiredFieldValidator1.ID = "RequiredFieldValidator1"
        Me.RequiredFieldValidator1.ControlToValidate = "JobName"
        Me.RequiredFieldValidator1.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        Me.RequiredFieldValidator1.ErrorMessage = "Discovery Job Name is a required field"

        __ctrl = Me.RequiredFieldValidator1
        Me.__PageInspector_SetTraceData(New Object() {Me.RequiredFieldValidator1, Nothing, 42936, 198, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control250 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control250() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43134, 10, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRequiredFieldValidator2 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator2() As System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As System.Web.UI.WebControls.RequiredFieldValidator


        Me.RequiredFieldValidator2 = New System.Web.UI.WebControls.RequiredFieldValidator
        Me.RequiredFieldValidator2.ApplyStyleSheetSkin(Me)
        Me.RequiredFieldValidator2.ID = "RequiredFieldValidator2"
        Me.RequiredFieldValidator2.ControlToValidate = "JobDescription"
        Me.RequiredFieldValidator2.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        Me.RequiredFieldValidator2.ErrorMessage = "Job Description is a required field"

        __ctrl = Me.RequiredFieldValidator2
        Me.__PageInspector_SetTraceData(New Object() {Me.RequiredFieldValidator2, Nothing, 43144, 202, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control251 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control251() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43346, 10, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRegularExpressionValidator1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator1() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As System.Web.UI.WebControls.RegularExpressionValidator


        Me.RegularExpressionValidator1 = New System.Web.UI.WebControls.RegularExpressionValidator
        Me.RegularExpressionValidator1.ApplyStyleSheetSkin(Me)
        Me.RegularExpressionValidator1.ID = "RegularExpressionValidator1"
        Me.RegularExpressionValidator1.ControlToValidate = "RemoteConnectionPortNumber"
        Me.RegularExpressionValidator1.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        Me.RegularExpressionValidator1.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        Me.RegularExpressionValidator1.ErrorMessage = "Please enter a positive integer value for the Remote Connection Port Number field"

        __ctrl = Me.RegularExpressionValidator1
        Me.__PageInspector_SetTraceData(New Object() {Me.RegularExpressionValidator1, Nothing, 43356, 317, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control252 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control252() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43673, 10, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlValidationSummary1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlValidationSummary1() As System.Web.UI.WebControls.ValidationSummary
        Dim __ctrl As System.Web.UI.WebControls.ValidationSummary


        Me.ValidationSummary1 = New System.Web.UI.WebControls.ValidationSummary
        Me.ValidationSummary1.ApplyStyleSheetSkin(Me)
        Me.ValidationSummary1.ID = "ValidationSummary1"
        Me.ValidationSummary1.Height = New System.Web.UI.WebControls.Unit(67, System.Web.UI.WebControls.UnitType.Pixel)
        Me.ValidationSummary1.ShowMessageBox = True
        Me.ValidationSummary1.ShowSummary = False

        __ctrl = Me.ValidationSummary1
        Me.__PageInspector_SetTraceData(New Object() {Me.ValidationSummary1, Nothing, 43683, 120, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control253 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control253() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        " & vbCrLf & "                    " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43803, 42, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlloadingImage1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlloadingImage1() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image


        Me.loadingImage1 = New System.Web.UI.WebControls.Image
        Me.loadingImage1.ApplyStyleSheetSkin(Me)
        Me.loadingImage1.ID = "loadingImage1"
        Me.loadingImage1.ImageUrl = "~/images/loading.gif"
        Me.loadingImage1.CssClass = "loadingImage"

        __ctrl = Me.loadingImage1
        Me.__PageInspector_SetTraceData(New Object() {Me.loadingImage1, Nothing, 43944, 103, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadAjaxLoadingPanel1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadAjaxLoadingPanel1() As Telerik.Web.UI.RadAjaxLoadingPanel
        Dim __ctrl As Telerik.Web.UI.RadAjaxLoadingPanel

        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Telerik.Web.UI.RadAjaxLoadingPanel


        Me.RadAjaxLoadingPanel1 = __ctrl
        Me.RadAjaxLoadingPanel1.ApplyStyleSheetSkin(Me)
        Me.RadAjaxLoadingPanel1.ID = "RadAjaxLoadingPanel1"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        __parser = __ctrl

        Dim __ctrl1 As System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControlloadingImage1

        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {Me.RadAjaxLoadingPanel1, Nothing, 43845, 232, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control254 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control254() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44077, 10, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlloadingImage2 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlloadingImage2() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image


        Me.loadingImage2 = New System.Web.UI.WebControls.Image
        Me.loadingImage2.ApplyStyleSheetSkin(Me)
        Me.loadingImage2.ID = "loadingImage2"
        Me.loadingImage2.ImageUrl = "~/images/loading.gif"
        Me.loadingImage2.CssClass = "loadingImage"

        __ctrl = Me.loadingImage2
        Me.__PageInspector_SetTraceData(New Object() {Me.loadingImage2, Nothing, 44186, 103, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadAjaxLoadingPanel2 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadAjaxLoadingPanel2() As Telerik.Web.UI.RadAjaxLoadingPanel
        Dim __ctrl As Telerik.Web.UI.RadAjaxLoadingPanel

        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Telerik.Web.UI.RadAjaxLoadingPanel


        Me.RadAjaxLoadingPanel2 = __ctrl
        Me.RadAjaxLoadingPanel2.ApplyStyleSheetSkin(Me)
        Me.RadAjaxLoadingPanel2.ID = "RadAjaxLoadingPanel2"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        __parser = __ctrl

        Dim __ctrl1 As System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControlloadingImage2

        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {Me.RadAjaxLoadingPanel2, Nothing, 44087, 232, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control255 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control255() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(" " & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44319, 13, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlHiddenGUID builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHiddenGUID() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox


        Me.HiddenGUID = New System.Web.UI.WebControls.TextBox
        Me.HiddenGUID.ApplyStyleSheetSkin(Me)
        Me.HiddenGUID.ID = "HiddenGUID"
        CType(Me.HiddenGUID, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        __ctrl = Me.HiddenGUID
        Me.__PageInspector_SetTraceData(New Object() {Me.HiddenGUID, Nothing, 44332, 81, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control256 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control256() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(" " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44413, 7, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlform1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlForm

        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlForm


        Me.form1 = __ctrl
        Me.form1.ID = "form1"
        __parser = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control10

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadScriptManager
        __ctrl2 = Me.__BuildControlRadScriptManager1

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control11

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control12

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.RadAjaxManager
        __ctrl5 = Me.__BuildControlRadAjaxManager1

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.LiteralControl
        __ctrl6 = Me.__BuildControl__control17

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.RadAjaxPanel
        __ctrl7 = Me.__BuildControlMainPanel

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.LiteralControl
        __ctrl8 = Me.__BuildControl__control249

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl9 = Me.__BuildControlRequiredFieldValidator1

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.LiteralControl
        __ctrl10 = Me.__BuildControl__control250

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl11 = Me.__BuildControlRequiredFieldValidator2

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.LiteralControl
        __ctrl12 = Me.__BuildControl__control251

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl13 = Me.__BuildControlRegularExpressionValidator1

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.LiteralControl
        __ctrl14 = Me.__BuildControl__control252

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.WebControls.ValidationSummary
        __ctrl15 = Me.__BuildControlValidationSummary1

        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As System.Web.UI.LiteralControl
        __ctrl16 = Me.__BuildControl__control253

        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As Telerik.Web.UI.RadAjaxLoadingPanel
        __ctrl17 = Me.__BuildControlRadAjaxLoadingPanel1

        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As System.Web.UI.LiteralControl
        __ctrl18 = Me.__BuildControl__control254

        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As Telerik.Web.UI.RadAjaxLoadingPanel
        __ctrl19 = Me.__BuildControlRadAjaxLoadingPanel2

        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As System.Web.UI.LiteralControl
        __ctrl20 = Me.__BuildControl__control255

        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As System.Web.UI.WebControls.TextBox
        __ctrl21 = Me.__BuildControlHiddenGUID

        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As System.Web.UI.LiteralControl
        __ctrl22 = Me.__BuildControl__control256

        __parser.AddParsedSubObject(__ctrl22)
        Me.__PageInspector_SetTraceData(New Object() {Me.form1, Nothing, 5166, 39261, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control257 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control257() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44427, 18, True})

        Return __ctrl
    End Function

End Class
End Namespace
