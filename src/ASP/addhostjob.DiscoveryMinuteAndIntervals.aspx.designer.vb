Namespace ASP
Partial Public Class hosts_addhostjob_aspx
    Inherits Global.hosts_addhostjob

    '''<summary>
    '''__BuildControl__control157 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control157() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "29"

        __ctrl.Value = "29"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31926, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control158 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control158() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "30"

        __ctrl.Value = "30"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32020, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control159() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "31"

        __ctrl.Value = "31"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32114, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control160 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control160() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "32"

        __ctrl.Value = "32"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32208, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "33"

        __ctrl.Value = "33"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32302, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control162() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "34"

        __ctrl.Value = "34"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32396, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control163 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control163() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "35"

        __ctrl.Value = "35"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32490, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control164 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control164() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "36"

        __ctrl.Value = "36"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32584, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control165 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control165() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "37"

        __ctrl.Value = "37"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32678, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control166() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "38"

        __ctrl.Value = "38"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32772, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control167() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "39"

        __ctrl.Value = "39"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32866, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control168() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "40"

        __ctrl.Value = "40"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32960, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control169 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "41"

        __ctrl.Value = "41"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33054, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control170() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "42"

        __ctrl.Value = "42"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33148, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control171() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "43"

        __ctrl.Value = "43"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33242, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control172() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "44"

        __ctrl.Value = "44"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33336, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control173() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "45"

        __ctrl.Value = "45"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33430, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control174() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "46"

        __ctrl.Value = "46"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33524, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control175() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "47"

        __ctrl.Value = "47"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33618, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control176() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "48"

        __ctrl.Value = "48"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33712, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control177 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control177() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "49"

        __ctrl.Value = "49"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33806, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control178() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "50"

        __ctrl.Value = "50"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33900, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control179 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control179() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "51"

        __ctrl.Value = "51"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33994, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control180 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control180() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "52"

        __ctrl.Value = "52"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34088, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "53"

        __ctrl.Value = "53"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34182, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "54"

        __ctrl.Value = "54"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34276, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "55"

        __ctrl.Value = "55"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34370, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control184 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "56"

        __ctrl.Value = "56"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34464, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "57"

        __ctrl.Value = "57"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34558, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "58"

        __ctrl.Value = "58"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34652, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "59"

        __ctrl.Value = "59"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34746, 48, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control127(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim item As Global.Telerik.Web.UI.RadComboBoxItem
        item = Me.__BuildControl__control128
        __ctrl.Add(item)

        item = Me.__BuildControl__control129
        __ctrl.Add(item)

        item = Me.__BuildControl__control130
        __ctrl.Add(item)

        item = Me.__BuildControl__control131
        __ctrl.Add(item)

        item = Me.__BuildControl__control132
        __ctrl.Add(item)

        item = Me.__BuildControl__control133
        __ctrl.Add(item)

        item = Me.__BuildControl__control134
        __ctrl.Add(item)

        item = Me.__BuildControl__control135
        __ctrl.Add(item)

        item = Me.__BuildControl__control136
        __ctrl.Add(item)

        item = Me.__BuildControl__control137
        __ctrl.Add(item)

        item = Me.__BuildControl__control138
        __ctrl.Add(item)

        item = Me.__BuildControl__control139
        __ctrl.Add(item)

        item = Me.__BuildControl__control140
        __ctrl.Add(item)

        item = Me.__BuildControl__control141
        __ctrl.Add(item)

        item = Me.__BuildControl__control142
        __ctrl.Add(item)

        item = Me.__BuildControl__control143
        __ctrl.Add(item)

        item = Me.__BuildControl__control144
        __ctrl.Add(item)

        item = Me.__BuildControl__control145
        __ctrl.Add(item)

        item = Me.__BuildControl__control146
        __ctrl.Add(item)

        item = Me.__BuildControl__control147
        __ctrl.Add(item)

        item = Me.__BuildControl__control148
        __ctrl.Add(item)

        item = Me.__BuildControl__control149
        __ctrl.Add(item)

        item = Me.__BuildControl__control150
        __ctrl.Add(item)

        item = Me.__BuildControl__control151
        __ctrl.Add(item)

        item = Me.__BuildControl__control152
        __ctrl.Add(item)

        item = Me.__BuildControl__control153
        __ctrl.Add(item)

        item = Me.__BuildControl__control154
        __ctrl.Add(item)

        item = Me.__BuildControl__control155
        __ctrl.Add(item)

        item = Me.__BuildControl__control156
        __ctrl.Add(item)

        item = Me.__BuildControl__control157
        __ctrl.Add(item)

        item = Me.__BuildControl__control158
        __ctrl.Add(item)

        item = Me.__BuildControl__control159
        __ctrl.Add(item)

        item = Me.__BuildControl__control160
        __ctrl.Add(item)

        item = Me.__BuildControl__control161
        __ctrl.Add(item)

        item = Me.__BuildControl__control162
        __ctrl.Add(item)

        item = Me.__BuildControl__control163
        __ctrl.Add(item)

        item = Me.__BuildControl__control164
        __ctrl.Add(item)

        item = Me.__BuildControl__control165
        __ctrl.Add(item)

        item = Me.__BuildControl__control166
        __ctrl.Add(item)

        item = Me.__BuildControl__control167
        __ctrl.Add(item)

        item = Me.__BuildControl__control168
        __ctrl.Add(item)

        item = Me.__BuildControl__control169
        __ctrl.Add(item)

        item = Me.__BuildControl__control170
        __ctrl.Add(item)

        item = Me.__BuildControl__control171
        __ctrl.Add(item)

        item = Me.__BuildControl__control172
        __ctrl.Add(item)

        item = Me.__BuildControl__control173
        __ctrl.Add(item)

        item = Me.__BuildControl__control174
        __ctrl.Add(item)

        item = Me.__BuildControl__control175
        __ctrl.Add(item)

        item = Me.__BuildControl__control176
        __ctrl.Add(item)

        item = Me.__BuildControl__control177
        __ctrl.Add(item)

        item = Me.__BuildControl__control178
        __ctrl.Add(item)

        item = Me.__BuildControl__control179
        __ctrl.Add(item)

        item = Me.__BuildControl__control180
        __ctrl.Add(item)

        item = Me.__BuildControl__control181
        __ctrl.Add(item)

        item = Me.__BuildControl__control182
        __ctrl.Add(item)

        item = Me.__BuildControl__control183
        __ctrl.Add(item)

        item = Me.__BuildControl__control184
        __ctrl.Add(item)

        item = Me.__BuildControl__control185
        __ctrl.Add(item)

        item = Me.__BuildControl__control186
        __ctrl.Add(item)

        item = Me.__BuildControl__control187
        __ctrl.Add(item)

    End Sub

    '''<summary>
    '''__BuildControlDiscoveryMinute control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlDiscoveryMinute() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.DiscoveryMinute = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DiscoveryMinute"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.DropDownCssClass = "multipleRowsColumns"

        Me.__BuildControl__control127(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28930, 5974, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control188() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                    &nbsp;Minute" & vbCrLf & "                    " & _
                "                <br />" & vbCrLf & "                                    <br />" & vbCrLf & "                                    <fieldset style=""width: 94" & _
                "0px; height: 140px;"">" & vbCrLf & "                                        <legend>Discovery Job Frequency</lege" & _
                "nd>" & vbCrLf & "                                        <br />" & vbCrLf & "                                        <table " & _
                "cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                            <tr>" & vbCrLf & "                        " & _
                "                        <td style=""vertical-align: top;"">" & vbCrLf & "                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34904, 632, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control190() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "D"

        __ctrl.Text = "Daily"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control191() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "W"

        __ctrl.Selected = True

        __ctrl.Text = "Weekly"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control192() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem()

        __ctrl.Value = "M"

        __ctrl.Text = "Monthly"

        Return __ctrl
    End Function

End Class
End Namespace
