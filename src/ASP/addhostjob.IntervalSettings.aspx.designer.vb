Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class hosts_addhostjob_aspx
        Inherits Global.hosts_addhostjob

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control189(ByVal __ctrl As ListItemCollection)
            Dim item1 As ListItem = Me.__BuildControl__control190()
            __ctrl.Add(item1)
            Dim item2 As ListItem = Me.__BuildControl__control191()
            __ctrl.Add(item2)
            Dim item3 As ListItem = Me.__BuildControl__control192()
            __ctrl.Add(item3)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlInterval() As RadioButtonList
            Dim __ctrl As New RadioButtonList()
            Me.Interval = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Interval"
            __ctrl.AutoPostBack = True
            __ctrl.RepeatDirection = RepeatDirection.Vertical
            __ctrl.Width = New Unit(80.0R, UnitType.Pixel)
            Me.__BuildControl__control189(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35536, 511, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control193() As LiteralControl
            Dim __ctrl As New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""vertical-align: top; width: 30px;"">" & vbCrLf & "                                                    <div style=""margin-left: 14px; border-left: solid #aaaaaa; border-width: 1px; height: 80px;"">&nbsp;</div>" & vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36047, 502, True})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control194() As LiteralControl
            Dim __ctrl As New LiteralControl("No additional settings for a Daily Schedule")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36599, 43, True})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlDailyDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.DailyDiv = __ctrl
            __ctrl.ID = "DailyDiv"
            __ctrl.Visible = False
            Dim literal1 As LiteralControl = Me.__BuildControl__control194()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(literal1)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36549, 99, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control195() As LiteralControl
            Dim __ctrl As New LiteralControl(vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36648, 54, True})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control196() As LiteralControl
            Dim __ctrl As New LiteralControl(vbCrLf & "                                                        Select the day of the week you would like the Discovery Job to be executed.<br />" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36737, 197, True})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control198() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "1"
            __ctrl.Selected = True
            __ctrl.Text = "Sunday"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control199() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "2"
            __ctrl.Text = "Monday"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control200() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "3"
            __ctrl.Text = "Tuesday"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control201() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "4"
            __ctrl.Text = "Wednesday"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control202() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "5"
            __ctrl.Text = "Thursday"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control203() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "6"
            __ctrl.Text = "Friday"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control204() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "7"
            __ctrl.Text = "Saturday"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control197(ByVal __ctrl As ListItemCollection)
            Dim item1 As ListItem = Me.__BuildControl__control198()
            __ctrl.Add(item1)
            Dim item2 As ListItem = Me.__BuildControl__control199()
            __ctrl.Add(item2)
            Dim item3 As ListItem = Me.__BuildControl__control200()
            __ctrl.Add(item3)
            Dim item4 As ListItem = Me.__BuildControl__control201()
            __ctrl.Add(item4)
            Dim item5 As ListItem = Me.__BuildControl__control202()
            __ctrl.Add(item5)
            Dim item6 As ListItem = Me.__BuildControl__control203()
            __ctrl.Add(item6)
            Dim item7 As ListItem = Me.__BuildControl__control204()
            __ctrl.Add(item7)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlDayOfWeek() As RadioButtonList
            Dim __ctrl As New RadioButtonList()
            Me.DayOfWeek = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "DayOfWeek"
            __ctrl.RepeatDirection = RepeatDirection.Horizontal
            __ctrl.CellSpacing = 10
            Me.__BuildControl__control197(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36934, 950, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control205() As LiteralControl
            Dim __ctrl As New LiteralControl(vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37884, 54, True})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlWeeklyDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.WeeklyDiv = __ctrl
            __ctrl.ID = "WeeklyDiv"
            Dim literal1 As LiteralControl = Me.__BuildControl__control196()
            Dim dayList As RadioButtonList
            Dim literal2 As LiteralControl
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(literal1)
            dayList = Me.__BuildControlDayOfWeek()
            __parser.AddParsedSubObject(dayList)
            literal2 = Me.__BuildControl__control205()
            __parser.AddParsedSubObject(literal2)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36702, 1242, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control206() As LiteralControl
            Dim __ctrl As New LiteralControl(vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37944, 54, True})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control207() As LiteralControl
            Dim __ctrl As New LiteralControl(vbCrLf & "                                                        Select the day of the month you would like the Discovery Job to be executed.<br />" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38050, 198, True})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control209() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "1"
            __ctrl.Selected = True
            __ctrl.Text = "1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control210() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "2"
            __ctrl.Text = "2"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control211() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "3"
            __ctrl.Text = "3"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control212() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "4"
            __ctrl.Text = "4"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control213() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "5"
            __ctrl.Text = "5"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control214() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "6"
            __ctrl.Text = "6"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control215() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "7"
            __ctrl.Text = "7"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control216() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "8"
            __ctrl.Text = "8"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control217() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "9"
            __ctrl.Text = "9"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control218() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "10"
            __ctrl.Text = "10"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control219() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "11"
            __ctrl.Text = "11"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control220() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "12"
            __ctrl.Text = "12"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control221() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "13"
            __ctrl.Text = "13"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control222() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "14"
            __ctrl.Text = "14"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control223() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "15"
            __ctrl.Text = "15"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control224() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "16"
            __ctrl.Text = "16"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control225() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "17"
            __ctrl.Text = "17"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control226() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "18"
            __ctrl.Text = "18"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control227() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "19"
            __ctrl.Text = "19"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control228() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "20"
            __ctrl.Text = "20"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control229() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "21"
            __ctrl.Text = "21"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control230() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "22"
            __ctrl.Text = "22"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control231() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "23"
            __ctrl.Text = "23"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control232() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "24"
            __ctrl.Text = "24"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control233() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "25"
            __ctrl.Text = "25"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control234() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "26"
            __ctrl.Text = "26"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control235() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "27"
            __ctrl.Text = "27"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control236() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "28"
            __ctrl.Text = "28"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control237() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "29"
            __ctrl.Text = "29"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control238() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "30"
            __ctrl.Text = "30"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control239() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "31"
            __ctrl.Text = "31"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control240() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "0"
            __ctrl.Text = "Last"
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control208(ByVal __ctrl As ListItemCollection)
            Dim item1 As ListItem = Me.__BuildControl__control209()
            __ctrl.Add(item1)
            Dim item2 As ListItem = Me.__BuildControl__control210()
            __ctrl.Add(item2)
            Dim item3 As ListItem = Me.__BuildControl__control211()
            __ctrl.Add(item3)
            Dim item4 As ListItem = Me.__BuildControl__control212()
            __ctrl.Add(item4)
            Dim item5 As ListItem = Me.__BuildControl__control213()
            __ctrl.Add(item5)
            Dim item6 As ListItem = Me.__BuildControl__control214()
            __ctrl.Add(item6)
            Dim item7 As ListItem = Me.__BuildControl__control215()
            __ctrl.Add(item7)
            Dim item8 As ListItem = Me.__BuildControl__control216()
            __ctrl.Add(item8)
            Dim item9 As ListItem = Me.__BuildControl__control217()
            __ctrl.Add(item9)
            Dim item10 As ListItem = Me.__BuildControl__control218()
            __ctrl.Add(item10)
            Dim item11 As ListItem = Me.__BuildControl__control219()
            __ctrl.Add(item11)
            Dim item12 As ListItem = Me.__BuildControl__control220()
            __ctrl.Add(item12)
            Dim item13 As ListItem = Me.__BuildControl__control221()
            __ctrl.Add(item13)
            Dim item14 As ListItem = Me.__BuildControl__control222()
            __ctrl.Add(item14)
            Dim item15 As ListItem = Me.__BuildControl__control223()
            __ctrl.Add(item15)
            Dim item16 As ListItem = Me.__BuildControl__control224()
            __ctrl.Add(item16)
            Dim item17 As ListItem = Me.__BuildControl__control225()
            __ctrl.Add(item17)
            Dim item18 As ListItem = Me.__BuildControl__control226()
            __ctrl.Add(item18)
            Dim item19 As ListItem = Me.__BuildControl__control227()
            __ctrl.Add(item19)
            Dim item20 As ListItem = Me.__BuildControl__control228()
            __ctrl.Add(item20)
            Dim item21 As ListItem = Me.__BuildControl__control229()
            __ctrl.Add(item21)
            Dim item22 As ListItem = Me.__BuildControl__control230()
            __ctrl.Add(item22)
            Dim item23 As ListItem = Me.__BuildControl__control231()
            __ctrl.Add(item23)
            Dim item24 As ListItem = Me.__BuildControl__control232()
            __ctrl.Add(item24)
            Dim item25 As ListItem = Me.__BuildControl__control233()
            __ctrl.Add(item25)
            Dim item26 As ListItem = Me.__BuildControl__control234()
            __ctrl.Add(item26)
            Dim item27 As ListItem = Me.__BuildControl__control235()
            __ctrl.Add(item27)
            Dim item28 As ListItem = Me.__BuildControl__control236()
            __ctrl.Add(item28)
            Dim item29 As ListItem = Me.__BuildControl__control237()
            __ctrl.Add(item29)
            Dim item30 As ListItem = Me.__BuildControl__control238()
            __ctrl.Add(item30)
            Dim item31 As ListItem = Me.__BuildControl__control239()
            __ctrl.Add(item31)
            Dim item32 As ListItem = Me.__BuildControl__control240()
            __ctrl.Add(item32)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlDayOfMonth() As RadioButtonList
            Dim __ctrl As New RadioButtonList()
            Me.DayOfMonth = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "DayOfMonth"
            __ctrl.RepeatDirection = RepeatDirection.Horizontal
            __ctrl.RepeatColumns = 16
            __ctrl.CellSpacing = 6
            Me.__BuildControl__control208(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38248, 3523, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control241() As LiteralControl
            Dim __ctrl As New LiteralControl(vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41771, 54, True})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlMonthlyDiv() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.MonthlyDiv = __ctrl
            __ctrl.ID = "MonthlyDiv"
            __ctrl.Visible = False
            Dim literal1 As LiteralControl = Me.__BuildControl__control207()
            Dim dayList As RadioButtonList
            Dim literal2 As LiteralControl
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(literal1)
            dayList = Me.__BuildControlDayOfMonth()
            __parser.AddParsedSubObject(dayList)
            literal2 = Me.__BuildControl__control241()
            __parser.AddParsedSubObject(literal2)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37998, 3833, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control242() As LiteralControl
            Dim __ctrl As New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & vbCrLf & "                                        </table>" & vbCrLf & "                                        <br />" & vbCrLf & "                                    </fieldset>" & vbCrLf & vbCrLf & "                                </div>" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41831, 327, True})
            Return __ctrl
        End Function

    End Class
End Namespace
