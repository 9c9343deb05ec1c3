Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class hosts_addhostjob_aspx
    Inherits Global.hosts_addhostjob

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 200px; height: 30px;"">" & vbCrLf & "                                                <strong>Description</strong> <span class=""requiredField"">*</span></td>" & vbCrLf & "                                            <td style=""width: 15px;"">:</td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8582, 527, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlJobDescription() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.JobDescription = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "JobDescription"
        __ctrl.Width = New Unit(330.0, UnitType.Pixel)
        __ctrl.MaxLength = 300
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9109, 113, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""height: 30px; width: 200px;""><strong>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9222, 238, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel11() As Label
        Dim __ctrl As Label = New Label()
        Me.Label11 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label11"
        __ctrl.Text = "Site Location"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9460, 72, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("</strong><span class=""requiredField"">*</span></td>" & vbCrLf & "                                            <td style=""width: 15px;"">:</td>" & vbCrLf & "                                            <td style=""height: 30px;"">" & vbCrLf & "                                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9532, 250, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSites() As RadComboBox
        Dim __ctrl As RadComboBox = New RadComboBox()
        Me.Sites = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Sites"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Unit(334.0, UnitType.Pixel)
        __ctrl.MaxHeight = New Unit(300.0, UnitType.Pixel)
        __ctrl.DropDownWidth = New Unit(334.0, UnitType.Pixel)
        __ctrl.NoWrap = True
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        __ctrl.Filter = RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9782, 427, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 200px; height: 30px;"">" & vbCrLf & "                                                <strong>Active Directory Domain</strong> <span class=""requiredField"">*</span>" & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""width: 15px;"">:</td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10209, 585, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlADDomainComboBox() As RadComboBox
        Dim __ctrl As RadComboBox = New RadComboBox()
        Me.ADDomainComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ADDomainComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Unit(334.0, UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10794, 202, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 200px; height: 22px; vertical-align: top;"">" & vbCrLf & "                                                <strong>Active Directory OUs</strong>" & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""width: 15px; vertical-align: top;"">:</td>" & vbCrLf & "                                            <td style=""vertical-align: top;"">" & vbCrLf & "                                                Please specify at least one OU on the 'Active Directory OUs' tab." & vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 200px; height: 22px;"">" & vbCrLf & "                                                <strong>Simulation Mode</strong>" & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""width: 15px;"">:</td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10996, 1221, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSimulationMode() As CheckBox
        Dim __ctrl As CheckBox = New CheckBox()
        Me.SimulationMode = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SimulationMode"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12217, 76, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(" Simulation Mode will email you the results without adding/updating any data in the database" & vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                    " & vbCrLf & "                                    <br />" & vbCrLf & vbCrLf & "                                    <fieldset style=""width: 940px; height: 140px;"">" & vbCrLf & "                                        <legend>Discovery Search Criteria</legend>" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12293, 531, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            Please select which search options you would like to define for the Discovery Job.<br /><br />" & vbCrLf & vbCrLf & "                                            <strong>Discover hosts with the following Operating Systems:</strong>&nbsp;" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12890, 309, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOperatingSystems() As RadComboBox
        Dim __ctrl As RadComboBox = New RadComboBox()
        Me.OperatingSystems = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OperatingSystems"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Unit(350.0, UnitType.Pixel)
        __ctrl.AutoPostBack = False
        __ctrl.MaxHeight = New Unit(300.0, UnitType.Pixel)
        __ctrl.CausesValidation = False
        __ctrl.CheckBoxes = True
        __ctrl.DropDownWidth = New Unit(350.0, UnitType.Pixel)
        __ctrl.NoWrap = True
        __ctrl.EmptyMessage = "-- Select OS --"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13199, 411, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            <br /><br />" & vbCrLf & "                                            <strong>Only discover Hosts where the Last Logged on date is greater than or equal to : </strong>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13610, 247, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control35(ByVal __ctrl As RadDateInput)
        __ctrl.ID = "DateInput1"
        CType(__ctrl, IAttributeAccessor).SetAttribute("onclick", "TogglePopup()")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRaddatepicker1() As RadDatePicker
        Dim __ctrl As RadDatePicker = New RadDatePicker()
        Me.Raddatepicker1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Raddatepicker1"
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        __ctrl.Width = New Unit(180.0, UnitType.Pixel)
        __ctrl.Skin = "Metro"
        Me.__BuildControl__control35(__ctrl.DateInput)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13857, 311, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14168, 42, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDiv1() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.Div1 = __ctrl
        __ctrl.ID = "Div1"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "padding: 10px 5px 10px 5px;")
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control33()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As RadComboBox = Me.__BuildControlOperatingSystems()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl = Me.__BuildControl__control34()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As RadDatePicker = Me.__BuildControlRaddatepicker1()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As LiteralControl = Me.__BuildControl__control36()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12824, 1392, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    </fieldset>" & vbCrLf & "                                    <br />" & vbCrLf & vbCrLf & "                                    <fieldset style=""width: 940px;"">" & vbCrLf & "                                        <legend>Discovery Actions</legend>" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14216, 283, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            <strong>Populate the Host's Tag field with the Organizational Unit (OU) it belongs to:</strong>&nbsp;<br />" & vbCrLf & "                                             ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14565, 200, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control39(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control40()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control41()
        __ctrl.Add(__ctrl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPopulateTagWithOU() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.PopulateTagWithOU = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PopulateTagWithOU"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control39(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14765, 357, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            <br />" & vbCrLf & "                                                     " & vbCrLf & "                                            <strong>When a new Host is found, set its Remote Connection Properties to :</strong>&nbsp;<br />" & vbCrLf & "                                             ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15122, 296, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "RDP"
        __ctrl.Selected = True
        __ctrl.Text = "RDP"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "SSH"
        __ctrl.Text = "SSH"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "Telnet"
        __ctrl.Text = "Telnet"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "VNC"
        __ctrl.Text = "VNC"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control43(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control44()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control45()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As ListItem = Me.__BuildControl__control46()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As ListItem = Me.__BuildControl__control47()
        __ctrl.Add(__ctrl4)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoteConnectionType() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.RemoteConnectionType = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RemoteConnectionType"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        __ctrl.CausesValidation = False
        __ctrl.AutoPostBack = True
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control43(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15418, 612, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            <div style=""padding-top: 2px;"">" & vbCrLf & "                                                &nbsp;&nbsp;&nbsp;&nbsp;&nbsp;Port Number: ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16030, 170, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoteConnectionPortNumber() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.RemoteConnectionPortNumber = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RemoteConnectionPortNumber"
        __ctrl.Width = New Unit(150.0, UnitType.Pixel)
        __ctrl.MaxLength = 100
        __ctrl.AutoPostBack = False
        __ctrl.Text = "3389"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16200, 137, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            </div>" & vbCrLf & "                                            <br />" & vbCrLf & vbCrLf & "                                            <strong>If an existing Host in Passwordstate is no longer found in any of the OUs specified, perform the following action for the Host record in Passwordstate:</strong>&nbsp;<br />" & vbCrLf & "                                            (Note: Host records will not be deleted if there are Password records associated with them)<br />" & vbCrLf & "                                             ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16337, 522, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "0"
        __ctrl.Selected = True
        __ctrl.Text = "Do Nothing"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "1"
        __ctrl.Text = "Set it to Unmanaged"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "2"
        __ctrl.Text = "Delete it"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control50(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control51()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control52()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As ListItem = Me.__BuildControl__control53()
        __ctrl.Add(__ctrl3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHostNotFound() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.HostNotFound = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostNotFound"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        __ctrl.CausesValidation = False
        __ctrl.AutoPostBack = True
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control50(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16859, 530, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17389, 42, True})
        Return __ctrl
    End Function
End Class
End Namespace
