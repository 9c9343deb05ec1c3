Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class hosts_addhostjob_aspx
    Inherits Global.hosts_addhostjob

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDiv2() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Div2 = ctrl
        ctrl.ID = "Div2"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding: 10px 5px 10px 5px;")
        Dim firstLiteral As LiteralControl = __BuildControl__control38()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(firstLiteral)
        parser.AddParsedSubObject(__BuildControlPopulateTagWithOU())
        parser.AddParsedSubObject(__BuildControl__control42())
        parser.AddParsedSubObject(__BuildControlRemoteConnectionType())
        parser.AddParsedSubObject(__BuildControl__control48())
        parser.AddParsedSubObject(__BuildControlRemoteConnectionPortNumber())
        parser.AddParsedSubObject(__BuildControl__control49())
        parser.AddParsedSubObject(__BuildControlHostNotFound())
        parser.AddParsedSubObject(__BuildControl__control54())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14499, 2938, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                    </fieldset>" & vbCrLf & "                                    <br />" & vbCrLf & vbCrLf & "                                    <fieldset style=""width: 940px; height: 100px;"">" & vbCrLf & "                                        <legend>Privileged Account Credentials</legend>" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17437, 311, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                            Please select which Privileged Account Credential will be used to execute this Discovery Job." & vbCrLf & "                                            <br /><br />" & vbCrLf & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17814, 245, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPrivilegedAccountCredential() As Telerik.Web.UI.RadComboBox
        Dim ctrl As New Telerik.Web.UI.RadComboBox()
        PrivilegedAccountCredential = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PrivilegedAccountCredential"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(500.0, UnitType.Pixel)
        ctrl.AutoPostBack = False
        ctrl.MaxHeight = New Unit(300.0, UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.DropDownWidth = New Unit(500.0, UnitType.Pixel)
        ctrl.NoWrap = True
        ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.DataTextField = "Description"
        ctrl.DataValueField = "PrivilegedAccountID"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18059, 503, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18562, 42, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDiv3() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Div3 = ctrl
        ctrl.ID = "Div3"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding: 10px 5px 10px 5px;")
        Dim firstLiteral As LiteralControl = __BuildControl__control56()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(firstLiteral)
        parser.AddParsedSubObject(__BuildControlPrivilegedAccountCredential())
        parser.AddParsedSubObject(__BuildControl__control57())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 17748, 862, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                    </fieldset>" & vbCrLf & "                                    <br />" & vbCrLf & "                                </div>" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18610, 163, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDiscoveryJobSettingsPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        DiscoveryJobSettingsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DiscoveryJobSettingsPage"
        Dim firstLiteral As LiteralControl = __BuildControl__control26()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(firstLiteral)
        parser.AddParsedSubObject(__BuildControlJobName())
        parser.AddParsedSubObject(__BuildControl__control27())
        parser.AddParsedSubObject(__BuildControlJobDescription())
        parser.AddParsedSubObject(__BuildControl__control28())
        parser.AddParsedSubObject(__BuildControlLabel11())
        parser.AddParsedSubObject(__BuildControl__control29())
        parser.AddParsedSubObject(__BuildControlSites())
        parser.AddParsedSubObject(__BuildControl__control30())
        parser.AddParsedSubObject(__BuildControlADDomainComboBox())
        parser.AddParsedSubObject(__BuildControl__control31())
        parser.AddParsedSubObject(__BuildControlSimulationMode())
        parser.AddParsedSubObject(__BuildControl__control32())
        parser.AddParsedSubObject(__BuildControlDiv1())
        parser.AddParsedSubObject(__BuildControl__control37())
        parser.AddParsedSubObject(__BuildControlDiv2())
        parser.AddParsedSubObject(__BuildControl__control55())
        parser.AddParsedSubObject(__BuildControlDiv3())
        parser.AddParsedSubObject(__BuildControl__control58())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 7778, 11017, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            <!-- End of Discovery Job Settings Tab -->" & vbCrLf & vbCrLf & "                            <!-- Beginning of Active Directory OUs Tab -->" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 18795, 182, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                <div style=""padding: 15px; height: 300px;"">" & vbCrLf & vbCrLf & "                                    You can add one or more Active Directory OUs' for this Discovery Job below in the format of ou=Desktops,dc=mydomain,dc=com.<br /><br />" & vbCrLf & "                                    <strong>Active Directory OU</strong>" & vbCrLf & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19031, 366, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlADOU() As TextBox
        Dim ctrl As New TextBox()
        ADOU = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ADOU"
        ctrl.Width = New Unit(450.0, UnitType.Pixel)
        ctrl.MaxLength = 500
        ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19397, 103, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As LiteralControl
        Dim ctrl As New LiteralControl(" " & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19500, 39, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As LiteralControl
        Dim ctrl As New LiteralControl("Add")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19629, 3, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddButton() As LinkButton
        Dim ctrl As New LinkButton()
        AddButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        Dim textLiteral As LiteralControl = __BuildControl__control62()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(textLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19539, 110, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19649, 38, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As LiteralControl
        Dim ctrl As New LiteralControl("Look Up")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19809, 7, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLookupButton() As LinkButton
        Dim ctrl As New LinkButton()
        LookupButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LookupButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return OpenADDomainOUTreeViewWindow();"
        Dim textLiteral As LiteralControl = __BuildControl__control64()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(textLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19687, 146, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                    <br /><br />" & vbCrLf & "                                     ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19833, 89, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(1, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                                    ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control70
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 20661, 71, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control70(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim gridItem As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(Me.Eval("OUID"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control69(ByVal __ctrl As Control)
        Dim boundLiteral As DataBoundLiteralControl = __BuildControl__control70()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(boundLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control71(ByVal __ctrl As TableItemStyle)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control69), Nothing)
        column.DataField = "OUID"
        column.UniqueName = "OUID"
        column.SortExpression = "OUID"
        column.HeaderText = "OUID"
        column.DataType = GetType(Integer)
        column.Visible = False
        __BuildControl__control71(column.ItemStyle)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                            ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21215, 46, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Delete"
        item.ImageUrl = "~/images/black-delete-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 22156, 130, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control78(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control79()
        __ctrl.Add(item)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.GroupSettings.OffsetY = 2
        item.GroupSettings.OffsetX = 1
        item.PostBack = False
        CType(item, IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
        item.ImageUrl = "~/images/action3.png"
        item.HoveredImageUrl = "~/images/action3_hover.png"
        item.ExpandedImageUrl = "~/images/action3_expanded.png"
        item.Value = "RootMenu"
        __BuildControl__control78(item.Items)
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 21732, 704, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control76(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control77()
        __ctrl.Add(item)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As Telerik.Web.UI.RadMenu
        Dim menu As New Telerik.Web.UI.RadMenu()
        menu.TemplateControl = Me
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu1"
        menu.Skin = "Metro"
        CType(menu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        menu.CausesValidation = False
        menu.OnClientItemClicking = "onGridMenuClicked"
        menu.BorderColor = System.Drawing.Color.Transparent
        menu.BackColor = System.Drawing.Color.Transparent
        menu.ForeColor = System.Drawing.Color.Transparent
        menu.ClickToOpen = True
        menu.ExpandAnimation.Duration = 1
        menu.CollapseAnimation.Duration = 1
        __BuildControl__control76(menu.Items)
        AddHandler menu.ItemClick, AddressOf RadMenu1_ItemClick
        Me.__PageInspector_SetTraceData(New Object() {menu, Nothing, 21261, 1305, False})
        Return menu
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22566, 58, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control73(ByVal __ctrl As Control)
        Dim firstLiteral As LiteralControl = __BuildControl__control74()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(firstLiteral)
        parser.AddParsedSubObject(__BuildControl__control75())
        parser.AddParsedSubObject(__BuildControl__control80())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control73), Nothing)
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        column.HeaderStyle.Width = New Unit(60.0, UnitType.Pixel)
        column.ItemStyle.Width = New Unit(60.0, UnitType.Pixel)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                                        ")
        ctrl.SetStaticString(1, vbCrLf & "                                                ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control83
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23035, 99, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control83(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim gridItem As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("ADOU")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control82(ByVal __ctrl As Control)
        Dim boundLiteral As DataBoundLiteralControl = __BuildControl__control83()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(boundLiteral)
    End Sub
End Class
End Namespace
