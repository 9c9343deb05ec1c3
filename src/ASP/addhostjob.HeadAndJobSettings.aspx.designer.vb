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
    Private Function __BuildControl__control2() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 173, 174, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim __ctrl As HtmlLink = New HtmlLink()
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        __ctrl.Href = "~/App_Themes/stylesheet-8000.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 385, 81, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlLink
        Dim __ctrl As HtmlLink = New HtmlLink()
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        __ctrl.Href = "~/App_Themes/Menu.Metro.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 472, 76, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-3.4.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8806.min.js""></script>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 548, 171, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As HtmlTitle
        Dim __ctrl As HtmlTitle = New HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 719, 15, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim __ctrl As Literal = New Literal()
        Me.litHead = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 740, 43, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As RadCodeBlock
        Dim __ctrl As RadCodeBlock = New RadCodeBlock()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control7))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 789, 388, False})
        Return __ctrl
    End Function

    Public Sub __Render__control7(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "        <style type=""text/css"">" & vbCrLf & "          button.k-button {min-width: 25px;padding: 0 1px 0;}" & vbCrLf & "        </style>" & vbCrLf & vbCrLf & "        <link type=""text/css"" rel=""stylesheet"" href=""")
        __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
        __w.Write(""" />" & vbCrLf & "    ")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "    <style type=""text/css"">" & vbCrLf & "        td input[type=""radio""], label {" & vbCrLf & "            cursor: pointer;" & vbCrLf & "        }" & vbCrLf & "    </style>" & vbCrLf & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1177, 133, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim __ctrl As RadCodeBlock = New RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadCodeBlock1"
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1310, 2582, False})
        Return __ctrl
    End Function

    Public Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "     <script type=""text/javascript"">" & vbCrLf & "                       " & vbCrLf & "            function TogglePopup() {" & vbCrLf & "                $find(""")
        __w.Write(Raddatepicker1.ClientID)
        __w.Write(""").hide();" & vbCrLf & "            }" & vbCrLf & vbCrLf & "            function SetFindViaCheckboxes() {" & vbCrLf & "                var arrayChk = $('input[name^=""FindViaCheckBox""]');//gets all those checkboxes with the given names" & vbCrLf & "                var count = 0;" & vbCrLf & vbCrLf & "                jQuery.each(arrayChk, function () {" & vbCrLf & "                    if (this.checked == true) " & vbCrLf & "                        count++;" & vbCrLf & "                });" & vbCrLf & vbCrLf & "                if (count == 0) {" & vbCrLf & "                    $('[id$=""SearchMethodErrorLabel""]').show();" & vbCrLf & "                }" & vbCrLf & "                else {" & vbCrLf & "                    $('[id$=""SearchMethodErrorLabel""]').hide()" & vbCrLf & "                }" & vbCrLf & "            }" & vbCrLf & vbCrLf & "            function SetTasksCheckboxes() {" & vbCrLf & "                var arrayChk = $('input[name^=""cbTask""]');//gets all those checkboxes with the given names" & vbCrLf & "                var count = 0;" & vbCrLf & vbCrLf & "                jQuery.each(arrayChk, function () {" & vbCrLf & "                    if (this.checked == true) " & vbCrLf & "                        count++;" & vbCrLf & "                });" & vbCrLf & vbCrLf & "                if (count == 0) {" & vbCrLf & "                    $('[id$=""TasksErrorLabel""]').show();" & vbCrLf & "                }" & vbCrLf & "                else {" & vbCrLf & "                    $('[id$=""TasksErrorLabel""]').hide()" & vbCrLf & "                }" & vbCrLf & "            }" & vbCrLf & vbCrLf & "            function ADDomainComboBoxChanged() {" & vbCrLf & "                ADDomainNameChanged = true;" & vbCrLf & "            }" & vbCrLf & vbCrLf & "            function OpenADDomainOUTreeViewWindow() {" & vbCrLf & "                var myDropDownList = document.getElementById('")
        __w.Write(ADDomainComboBox.ClientID)
        __w.Write("');" & vbCrLf & "                var selectedValue = myDropDownList.options[myDropDownList.selectedIndex].value;" & vbCrLf & vbCrLf & "                var windowManager = GetRadWindowManager();" & vbCrLf & "                windowManager.open(""/popup_addomaintree.aspx?type=Host&datasource="" + selectedValue, null, ""width=600,height=600,resizable=0,scrollbars=yes,location=no,toolbar=no,menubar=no,status=no,directories=no"");" & vbCrLf & "                return false;" & vbCrLf & "            }" & vbCrLf & vbCrLf & "            function OUTreeViewCallbackFunction(arg) {" & vbCrLf & "                var treeNodes = arg.TreeNodes" & vbCrLf & "                var checkedNodes = [];" & vbCrLf & "                for (const node of treeNodes) {" & vbCrLf & "                    checkedNodes.push(`{""id"":""${ node.value }"",""path"":""${node.text}:OU""}`)" & vbCrLf & "                }" & vbCrLf & "                var arrText = checkedNodes.join(',');" & vbCrLf & "                $('[id$=""SelectedADOUs""]').val(arrText);" & vbCrLf & "            }" & vbCrLf & "        </script>" & vbCrLf & "    ")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim __ctrl As HtmlHead = New HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim __ctrl1 As HtmlLink = Me.__BuildControl__control3()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As HtmlLink = Me.__BuildControl__control4()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As HtmlTitle = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Literal = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As RadCodeBlock = Me.__BuildControl__control7()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As LiteralControl = Me.__BuildControl__control8()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As RadCodeBlock = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(__ctrl8)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 347, 3554, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5152, 14, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5198, 10, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim __ctrl As RadScriptManager = New RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        __ctrl.EnableScriptCombine = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5208, 147, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(" ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5355, 1, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5356, 10, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "MainPanel"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim __ctrl1 As AjaxUpdatedControl = Me.__BuildControl__control16()
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As AjaxSetting
        Dim __ctrl As AjaxSetting = New AjaxSetting()
        __ctrl.AjaxControlID = "SearchButton"
        Me.__BuildControl__control15(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As AjaxSettingsCollection)
        Dim __ctrl1 As AjaxSetting = Me.__BuildControl__control14()
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim __ctrl As RadAjaxManager = New RadAjaxManager()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ID = "RadAjaxManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        Me.__BuildControl__control13(__ctrl.AjaxSettings)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5366, 476, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "        <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5842, 135, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                    <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "                        <div class=""title"">" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6077, 250, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim __ctrl As Image = New Image()
        Me.Image2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        __ctrl.ImageUrl = "~/images/black-reporting-16.png"
        __ctrl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6327, 105, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("&nbsp;Add Hosts Discovery Job" & vbCrLf & "                        </div>" & vbCrLf & "                        <div class=""line"" style=""width: 280px;""></div>" & vbCrLf & vbCrLf & "                        To add a new Discovery job to find Hosts on your network, please select the appropriate options on each of the tabs below and click on the 'Save' button.<br />" & vbCrLf & "                        <br />" & vbCrLf & "                       " & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6432, 403, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As RadTab
        Dim __ctrl As RadTab = New RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Discovery Job Settings"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7083, 63, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As RadTab
        Dim __ctrl As RadTab = New RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Active Directory OUs"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7180, 61, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As RadTab
        Dim __ctrl As RadTab = New RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Schedule"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7275, 49, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As RadTabCollection)
        Dim __ctrl1 As RadTab = Me.__BuildControl__control21()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As RadTab = Me.__BuildControl__control22()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As RadTab = Me.__BuildControl__control23()
        __ctrl.Add(__ctrl3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As RadTabStrip
        Dim __ctrl As RadTabStrip = New RadTabStrip()
        Me.RadTabStrip1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadTabStrip1"
        __ctrl.SelectedIndex = 0
        __ctrl.MultiPageID = "RadMultiPage1"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Unit(997.0, UnitType.Pixel)
        __ctrl.Orientation = TabStripOrientation.HorizontalTop
        __ctrl.CausesValidation = False
        Me.__BuildControl__control20(__ctrl.Tabs)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6835, 574, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7409, 148, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Beginning of Discovery Job Settings Tab -->" & vbCrLf & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7666, 112, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                <div style=""padding: 15px;"">" & vbCrLf & "                                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td style=""width: 200px; height: 30px;"">" & vbCrLf & "                                                <strong>Discovery Job Name</strong> <span class=""requiredField"">*</span>" & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""width: 15px;"">:</td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7844, 644, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlJobName() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.JobName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "JobName"
        __ctrl.Width = New Unit(330.0, UnitType.Pixel)
        __ctrl.MaxLength = 100
        __ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8488, 94, False})
        Return __ctrl
    End Function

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
