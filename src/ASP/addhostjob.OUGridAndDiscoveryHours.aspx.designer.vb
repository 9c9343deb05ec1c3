Namespace ASP
Partial Public Class hosts_addhostjob_aspx
    Inherits Global.hosts_addhostjob

    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control81() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf __BuildControl__control82, Nothing)
        __ctrl.UniqueName = "ADOU"
        __ctrl.DataField = "ADOU"
        __ctrl.SortExpression = "ADOU"
        __ctrl.HeaderText = "Active Directory OU"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.Wrap = false

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control86() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("  " & vbCrLf & "                                                   ")
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 23626, 55, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control87() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecurseChildOUCheckBox"
        __ctrl.AutoPostBack = true

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control87
        AddHandler __ctrl.CheckedChanged, AddressOf Me.RecurseChildOUCheckBox_CheckedChanged

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 23681, 196, False)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control87(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        Dim Container As Telerik.Web.UI.GridItem

        __ctrl = CType(sender, Global.System.Web.UI.WebControls.CheckBox)
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.Checked = Global.System.Convert.ToBoolean(Me.Eval("RecurseChildOUs"))

    End Sub

    '''<summary>
    '''__BuildControl__control88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control88() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("  " & vbCrLf & "                                               ")
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 23877, 51, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control85(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control86)
        __parser.AddParsedSubObject(__BuildControl__control87)
        __parser.AddParsedSubObject(__BuildControl__control88)
    End Sub

    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control84() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf __BuildControl__control85, Nothing)
        __ctrl.UniqueName = "RecurseChildOUs"
        __ctrl.HeaderText = "Recurse Child OUs"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(150, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control67(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)

        __ctrl.Add(__BuildControl__control68)

        __ctrl.Add(__BuildControl__control72)

        __ctrl.Add(__BuildControl__control81)

        __ctrl.Add(__BuildControl__control84)
    End Sub

    '''<summary>
    '''__BuildControl__control66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control66(ByVal __ctrl As Telerik.Web.UI.GridTableView)


        __ctrl.DataKeyNames = New String() {"OUID", "ADOU", "DiscoveryJobID"}

        __ctrl.ClientDataKeyNames = New String() {"OUID", "ADOU", "DiscoveryJobID"}

        __ctrl.AllowFilteringByColumn = false

        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced

        __BuildControl__control67(__ctrl.Columns)

    End Sub

    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control89(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)

        __ctrl.CaseSensitive = false

    End Sub

    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control91(ByVal __ctrl As Telerik.Web.UI.GridScrolling)

        __ctrl.AllowScroll = true
    End Sub

    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control90(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)

        __ctrl.EnableRowHoverStyle = true

        __ctrl.AllowRowsDragDrop = false


        __BuildControl__control91(__ctrl.Scrolling)

    End Sub

    '''<summary>
    '''__BuildControl__control93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control93(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)

        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint

        __ctrl.Duration = 200
    End Sub

    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control92(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)

        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True

        __BuildControl__control93(__ctrl.CollapseAnimation)

    End Sub

    '''<summary>
    '''__BuildControlRadGrid1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid

        Dim __ctrl As Telerik.Web.UI.RadGrid

        __ctrl = New Telerik.Web.UI.RadGrid

        Me.RadGrid1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadGrid1"

        __ctrl.AllowPaging = false

        __ctrl.AllowSorting = true

        __ctrl.Skin = "Metro"

        __ctrl.AutoGenerateColumns = false

        __ctrl.ShowStatusBar = true

        __ctrl.EnableLinqExpressions = false

        __ctrl.Height = New System.Web.UI.WebControls.Unit(200, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Width = New System.Web.UI.WebControls.Unit(960, System.Web.UI.WebControls.UnitType.Pixel)

        __BuildControl__control66(__ctrl.MasterTableView)

        __BuildControl__control89(__ctrl.GroupingSettings)

        __BuildControl__control90(__ctrl.ClientSettings)

        __BuildControl__control92(__ctrl.FilterMenu)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19922, 4908, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control94() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 24830, 70, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadPageView1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadPageView1() As Telerik.Web.UI.RadPageView

        Dim __ctrl As Telerik.Web.UI.RadPageView

        __ctrl = New Telerik.Web.UI.RadPageView

        Me.RadPageView1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadPageView1"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control60)
        __parser.AddParsedSubObject(__BuildControlADOU)
        __parser.AddParsedSubObject(__BuildControl__control61)
        __parser.AddParsedSubObject(__BuildControlAddButton)
        __parser.AddParsedSubObject(__BuildControl__control63)
        __parser.AddParsedSubObject(__BuildControlLookupButton)
        __parser.AddParsedSubObject(__BuildControl__control65)
        __parser.AddParsedSubObject(__BuildControlRadGrid1)
        __parser.AddParsedSubObject(__BuildControl__control94)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 18977, 5945, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control95() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            <!-- End of Active Directory OUs Tab -->" & vbCrLf & "                            " & vbCrLf & "                            <!-- Beginning of Schedule Tab -->" & vbCrLf & "                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 24922, 194, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control96() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                <div style=""padding: 15px;"">" & vbCrLf & "                                    Please specify the time you would like the Discovery Job to execute, and the frequency.<br />" & vbCrLf & "                                    <br />" & vbCrLf & "                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25170, 275, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control97() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25507, 42, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlImage1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlImage1() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        Me.Image1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image1"

        __ctrl.ImageUrl = "~/images/red-info-16.png"

        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25549, 99, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control98() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        &nbsp;Please note the configured Maintenance Window hours for this Remote Site Location. It is recommended your schedule any Discovery Jobs after this time." & vbCrLf & "                                        <br /><br />" & vbCrLf & "                                        <strong>Maintenance Window: </strong>")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25648, 331, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlMaintenanceWindow control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMaintenanceWindow() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label

        Me.MaintenanceWindow = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaintenanceWindow"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25979, 61, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control99() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        <br /><br /><br />" & vbCrLf & "                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26040, 98, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlMaintenanceWindowDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMaintenanceWindowDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.MaintenanceWindowDiv = __ctrl

        __ctrl.ID = "MaintenanceWindowDiv"

        __ctrl.Visible = false

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control97)
        __parser.AddParsedSubObject(__BuildControlImage1)
        __parser.AddParsedSubObject(__BuildControl__control98)
        __parser.AddParsedSubObject(__BuildControlMaintenanceWindow)
        __parser.AddParsedSubObject(__BuildControl__control99)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 25445, 699, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control100() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                    Execute Discovery Job at:&nbsp;&nbsp;" & vbCrLf & "                                    ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26144, 113, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control102() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"

        __ctrl.Value = "00"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26508, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control103() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "01"

        __ctrl.Value = "01"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26602, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control104() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"

        __ctrl.Value = "02"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26696, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control105() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "03"

        __ctrl.Value = "03"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26790, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control106() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"

        __ctrl.Value = "04"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26884, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control107 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control107() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"

        __ctrl.Value = "05"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26978, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control108 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control108() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "06"

        __ctrl.Value = "06"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27072, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control109() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "07"

        __ctrl.Value = "07"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27166, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control110 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control110() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "08"

        __ctrl.Value = "08"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27260, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control111() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "09"

        __ctrl.Value = "09"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27354, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control112() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"

        __ctrl.Value = "10"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27448, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control113() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11"

        __ctrl.Value = "11"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27542, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control114() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "12"

        __ctrl.Value = "12"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27636, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control115() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "13"

        __ctrl.Value = "13"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27730, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control116() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14"

        __ctrl.Value = "14"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27824, 48, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control117() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"

        __ctrl.Value = "15"

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27918, 48, False)
        Return __ctrl
    End Function

End Class
End Namespace
