' Builds and saves a scheduled host discovery job from a multi-tab form. On the first request,
' Page_Load fills the operating system, site, privileged account and domain lists. Changing the
' site clears and refills the account and domain lists, because both are filtered by
' Sites.SelectedValue. OUs and containers are stored one at a time under a GUID kept in
' HiddenGUID, and the grid reloads them from that store after each add, delete or checkbox change.
' Save checks the inputs, works out the first run time, passes the GUID to AddHostDiscoveryJob and
' then removes the GUID's OU rows, as Cancel also does.
Imports System.IO
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.DirectoryServices
Imports System.Security.AccessControl
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.Configuration
Imports System.Reflection
Imports Telerik.Web.UI
Imports Passwordstate.Common
Imports Passwordstate.SiteLocation
Imports Passwordstate.OperatingSystem
Imports Passwordstate.ActiveDirectory
Imports Passwordstate.PrivilegedAccount
Imports Passwordstate.DiscoveryJob

Public Class hosts_addhostjob
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents JobName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents JobDescription As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label11 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Sites As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents ADDomainComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SimulationMode As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents OperatingSystems As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Raddatepicker1 As Global.Telerik.Web.UI.RadDatePicker
    Protected WithEvents Div1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PopulateTagWithOU As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents RemoteConnectionType As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents RemoteConnectionPortNumber As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HostNotFound As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents Div2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PrivilegedAccountCredential As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Div3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents DiscoveryJobSettingsPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents ADOU As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents AddButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents LookupButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents RadPageView1 As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents MaintenanceWindow As Global.System.Web.UI.WebControls.Label
    Protected WithEvents MaintenanceWindowDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents DiscoveryHour As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents DiscoveryMinute As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Interval As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents DailyDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents DayOfWeek As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents WeeklyDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents DayOfMonth As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents MonthlyDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SchedulePage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RegularExpressionValidator1 As Global.System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents loadingImage1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadAjaxLoadingPanel1 As Global.Telerik.Web.UI.RadAjaxLoadingPanel
    Protected WithEvents loadingImage2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadAjaxLoadingPanel2 As Global.Telerik.Web.UI.RadAjaxLoadingPanel
    ''' <summary>
    ''' Holds the GUID that links this unsaved job's OU rows across postbacks; it is set once in
    ''' Page_Load and read by every OU handler, by Save and by Cancel.
    ''' </summary>
    Protected WithEvents HiddenGUID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Runs its setup only on the first request; on postbacks the combo items and grid come back
    ''' from the posted page state rather than being queried again.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Page.IsPostBack = False Then

            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = System.Environment.NewLine + ReturnCSSStyling()

            ' On a passive node the Save button is disabled, and its client click script is
            ' removed so clicking it does nothing in the browser either.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
            End If

            ' A fresh GUID on each first load means every visit starts with an empty OU grid and
            ' never sees OU rows left under an earlier GUID.
            HiddenGUID.Text = System.Guid.NewGuid().ToString()

            ' Order matters: QuerySites must run before QueryPrivilegedAccounts and
            ' QueryADDomains, because both filter on Sites.SelectedValue, which at this point is
            ' the preselected "Internal" value "0".
            QueryOperatingSystems()
            QuerySites()
            QueryPrivilegedAccounts()
            QueryADDomains()
            ShowHideOULookup()
            JobName.Focus()

        End If
    End Sub


    ''' <summary>
    ''' Inserts each site at the next index, so the list keeps the row order of the query, and
    ''' attaches its maintenance hours as item attributes for Sites_SelectedIndexChanged to read.
    ''' </summary>
    Sub QuerySites()

        Dim dtSites As DataTable = QuerySiteLocations(New String() {""})

        Dim count As Integer = 0
        For Each dr As DataRow In dtSites.Rows
            Dim item As New RadComboBoxItem
            item.Text = dr("SiteLocation").ToString()
            item.Value = dr("SiteID")
            item.Attributes.Add("MaintenanceStart", dr("MaintenanceStart").ToString())
            item.Attributes.Add("MaintenanceFinish", dr("MaintenanceFinish").ToString())
            Sites.Items.Insert(count, item)
            count = count + 1
        Next

        ' "Internal" goes in at index 0 after the real sites, so it comes first and is selected by
        ' default. Its value "0" is the one that ShowHideOULookup tests.
        Dim internalItem As New RadComboBoxItem()
        internalItem.Text = "Internal"
        internalItem.Value = "0"
        internalItem.Selected = True
        internalItem.Attributes.Add("MaintenanceStart", "")
        internalItem.Attributes.Add("MaintenanceFinish", "")
        Sites.Items.Insert(0, internalItem)

        Sites.DataBind()
        dtSites.Dispose()

    End Sub


    ''' <summary>
    ''' Uses the operating system name as both text and value, because SaveButton_Click joins the
    ''' checked values into a single string.
    ''' </summary>
    Sub QueryOperatingSystems()

        Dim count As Integer = 0
        Dim dtOperatingSystems As DataTable = QueryWindowsLinuxOperatingSystems()

        If dtOperatingSystems.Rows.Count = 0 Then

            ' Records the page path and method name in the session before redirecting. With
            ' endResponse False the request carries on, so Page_Load still fills the remaining
            ' lists.
            HttpContext.Current.Session("FunctionCall") = "Page = " + Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodBase.GetCurrentMethod().Name
            Response.Redirect("/error/recordnotfound.aspx", False)

        Else
            For Each dr As DataRow In dtOperatingSystems.Rows
                Dim Item As New RadComboBoxItem
                Item.Text = dr("OperatingSystem").ToString()
                Item.Value = dr("OperatingSystem").ToString()
                OperatingSystems.Items.Insert(count, Item)
                count = count + 1
            Next
        End If

        dtOperatingSystems.Dispose()

    End Sub

    ''' <summary>
    ''' Both lists are cleared first because the Query methods only insert items; without the clear,
    ''' the old site's entries and a second placeholder would remain.
    ''' </summary>
    Private Sub Sites_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles Sites.SelectedIndexChanged
        ADDomainComboBox.Items.Clear()
        PrivilegedAccountCredential.Items.Clear()
        QueryADDomains()
        QueryPrivilegedAccounts()
        ShowHideOULookup()

        ' "Internal" has empty maintenance attributes, so the window stays hidden for it. For
        ' example, start "22" and finish "4" would display "Starts at 22:00, and finishes at
        ' 4:00."
        If Sites.SelectedItem.Attributes("MaintenanceStart") <> "" Then 'If there is a maintenance window, show it on the screen.
            MaintenanceWindowDiv.Visible = True
            MaintenanceWindow.Text = "Starts at " + Sites.SelectedItem.Attributes("MaintenanceStart") + ":00, and finishes at " + Sites.SelectedItem.Attributes("MaintenanceFinish").ToString() + ":00."
        Else
            MaintenanceWindowDiv.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Loads every domain, keeps only those whose SiteID matches the selected site, and preselects
    ''' the one flagged as default; when none is flagged, strDefaultDomainID stays empty for the
    ''' lookup at the end.
    ''' </summary>
    Sub QueryADDomains()

        Dim count As Integer = 0
        Dim strDefaultDomainID As String = ""
        Dim strSelectedSiteID As String = Sites.SelectedValue

        Dim dtDomains As DataTable = Passwordstate.ActiveDirectory.QueryADDomains("", "", "")

        If dtDomains.Rows.Count = 0 Then
            ' This redirect happens only when no domains exist at all; a site with no matching
            ' domains just leaves the list empty.
            Response.Redirect("/error/addomainrequired.aspx")
        Else
            For Each dr As DataRow In dtDomains.Rows
                If strSelectedSiteID = dr("SiteID") Then
                    Dim Item As New RadComboBoxItem
                    Item.Text = dr("FQDN")
                    Item.Value = dr("ADDomainID")
                    ADDomainComboBox.Items.Insert(count, Item)
                    count = count + 1

                    If dr("DefaultDomain") = "True" Then
                        strDefaultDomainID = dr("ADDomainID")
                    End If
                End If
            Next
        End If

        dtDomains.Dispose()

        ' IndexOf on the found item turns the default domain's value back into a position, which
        ' is what SelectedIndex needs.
        ADDomainComboBox.SelectedIndex = ADDomainComboBox.Items.IndexOf(ADDomainComboBox.Items.FindItemByValue(strDefaultDomainID))

    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click

        ' Discards the OU rows gathered under this page's GUID so that abandoning the form leaves
        ' none behind.
        DeleteAllDiscoveryOUsForDiscoveryJob(HiddenGUID.Text)

        Response.Redirect("hostdiscovery.aspx")

    End Sub

    Protected Sub Interval_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Interval.SelectedIndexChanged
        ShowIntervalSettings()
    End Sub

    ''' <summary>
    ''' Any Interval value other than "D" or "W" falls through to the monthly panel.
    ''' </summary>
    Sub ShowIntervalSettings()

        If Interval.SelectedValue = "D" Then
            DailyDiv.Visible = True
            WeeklyDiv.Visible = False
            MonthlyDiv.Visible = False
        ElseIf Interval.SelectedValue = "W" Then
            DailyDiv.Visible = False
            WeeklyDiv.Visible = True
            MonthlyDiv.Visible = False
        Else
            DailyDiv.Visible = False
            WeeklyDiv.Visible = False
            MonthlyDiv.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' The OU lookup button is offered only for the "Internal" site, whose value is "0".
    ''' </summary>
    Sub ShowHideOULookup()
        If Sites.SelectedValue = "0" Then
            LookupButton.Visible = True
        Else
            LookupButton.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps only the credentials the current user can access that belong to the selected site,
    ''' sorts them by text, and then inserts the placeholder at index 0, after sorting, so it stays
    ''' on top.
    ''' </summary>
    Sub QueryPrivilegedAccounts()

        Dim strSite As String = Sites.SelectedValue
        Dim item As RadComboBoxItem

        Dim dtAccounts As DataTable = QueryUserAccessToPrivilegedAccounts(Session("UserID"), True, False)

        Dim count As Integer = 0

        For Each dr As DataRow In dtAccounts.Rows
            If strSite = dr("SiteID") Then
                item = New RadComboBoxItem
                item.Text = dr("Description").ToString()
                item.Value = dr("PrivilegedAccountID")
                item.ToolTip = "UserName = " + dr("UserName").ToString()
                PrivilegedAccountCredential.Items.Insert(count, item)
                count = count + 1
            End If
        Next

        If count > 0 Then
            PrivilegedAccountCredential.DataBind()
            ' Sorting runs only when there are real items; with none, the list ends up holding
            ' just the placeholder.
            PrivilegedAccountCredential.Sort = RadComboBoxSort.Ascending
            PrivilegedAccountCredential.SortItems()
        End If

        item = New RadComboBoxItem()
        item.Text = "-- Select Privileged Account Credential --"
        ' Value "0" is the sentinel that SaveButton_Click rejects as "no credential chosen".
        item.Value = "0"
        PrivilegedAccountCredential.Items.Insert(0, item)

        If count = 0 Then

            ' With no usable credential for the site, a client script opens a warning window once
            ' the response loads.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "JavaScript", "OpenPrivilegedAccountWarningWindow();", True)

        End If

    End Sub

    ''' <summary>
    ''' Checks the inputs in a fixed order, a credential, then at least one operating system, then
    ''' at least one OU, and shows only the first failure as an alert.
    ''' </summary>
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        If PrivilegedAccountCredential.SelectedValue = "0" Then

            Me.RadAjaxManager1.Alert("You must choose a Privileged Account Credential before saving.")

        Else

            If OperatingSystems.CheckedItems.Count = 0 Then
                Me.RadAjaxManager1.Alert("You must first select one or more Operating Systems to discover.")
            Else
                If RadGrid1.MasterTableView.Items.Count = 0 Then

                    Me.RadAjaxManager1.Alert("You must first specify at least one OU or Container on the 'Active Directory OUs' tab.")

                Else

                    Dim strOperatingSystem As String = ""
                    For Each item As RadComboBoxItem In OperatingSystems.CheckedItems
                        ' For example, checked "Windows" and "Linux" build "Windows:Linux:", and
                        ' TrimEnd removes the final colon.
                        strOperatingSystem = strOperatingSystem + item.Value + ":"
                    Next
                    strOperatingSystem = strOperatingSystem.TrimEnd(":")

                    Dim dtNextAgentSchedule As DateTime = GetNextAgentSchedule()

                    AddHostDiscoveryJob(JobName.Text, JobDescription.Text, ADDomainComboBox.SelectedValue, DiscoveryHour.SelectedValue, DiscoveryMinute.SelectedValue, Interval.SelectedValue, DayOfWeek.SelectedValue, DayOfMonth.SelectedValue, Raddatepicker1.DbSelectedDate, strOperatingSystem, PrivilegedAccountCredential.SelectedValue, HiddenGUID.Text, PopulateTagWithOU.SelectedValue, SimulationMode.Checked, RemoteConnectionType.SelectedValue, RemoteConnectionPortNumber.Text, HostNotFound.SelectedValue, Sites.SelectedValue, dtNextAgentSchedule)

                    ' Runs only after AddHostDiscoveryJob has received the same GUID, so the job
                    ' is stored before the GUID's OU rows are removed.
                    DeleteAllDiscoveryOUsForDiscoveryJob(HiddenGUID.Text)

                    Response.Redirect("hostdiscovery.aspx")

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Starts from today's date at midnight, adds the chosen hour and minute, and moves the result
    ''' forward by one period if that moment has already passed.
    ''' </summary>
    Public Function GetNextAgentSchedule() As DateTime
        Dim dtCurrent As DateTime = Passwordstate.Common.GetCurrentDateTime.Date
        Dim dt As DateTime

        If Interval.SelectedValue = "D" Then
            dt = dtCurrent.AddHours(DiscoveryHour.SelectedValue).AddMinutes(DiscoveryMinute.SelectedValue)
            ' Daily example: now 14:30 with 09:15 chosen gives today 09:15, which is past, so the
            ' run moves to tomorrow at 09:15.
            If dt < Passwordstate.Common.GetCurrentDateTime Then dt = dt.AddDays(1)
        End If

        If Interval.SelectedValue = "W" Then
            ' DateTime.DayOfWeek counts Sunday as 0. With today Wednesday (3) and list value "2",
            ' the offset is 1 minus 3, or minus 2, giving Monday of this week; if that time has
            ' passed, seven days are added.
            dtCurrent = dtCurrent.AddDays(CInt(DayOfWeek.SelectedValue - 1) - dtCurrent.DayOfWeek)
            dt = dtCurrent.AddHours(DiscoveryHour.SelectedValue).AddMinutes(DiscoveryMinute.SelectedValue)
            If dt < Passwordstate.Common.GetCurrentDateTime Then dt = dt.AddDays(7)
        End If

        If Interval.SelectedValue = "M" Then
            Dim currentYear As Integer = dtCurrent.Year
            Dim currentMonth As Integer = dtCurrent.Month

            ' Value "0" means the last day of the month. For December, GetLastDayOfMonth(13, year)
            ' rolls over to January 31 of the next year.
            If DayOfMonth.SelectedValue = "0" Then
                dtCurrent = GetLastDayOfMonth(currentMonth, currentYear)
                dt = dtCurrent.AddHours(DiscoveryHour.SelectedValue).AddMinutes(DiscoveryMinute.SelectedValue)
                If dt < Passwordstate.Common.GetCurrentDateTime Then dt = GetLastDayOfMonth(currentMonth + 1, currentYear).AddHours(DiscoveryHour.SelectedValue).AddMinutes(DiscoveryMinute.SelectedValue)
            Else
                ' need to check if the date exists yet
                Dim strDate As String = currentYear.ToString + "-" + currentMonth.ToString + "-" + DayOfMonth.SelectedValue
                ' Days that the current month lacks, such as 31 in April, fail IsDate and fall
                ' back to the month's last day, April 30.
                If IsDate(strDate) Then
                    ' The year-month-day string is converted to a Date implicitly by the
                    ' assignment.
                    dtCurrent = currentYear & "-" & currentMonth & "-" & DayOfMonth.SelectedValue
                Else
                    dtCurrent = GetLastDayOfMonth(currentMonth, currentYear)
                End If
                dt = dtCurrent.AddHours(DiscoveryHour.SelectedValue).AddMinutes(DiscoveryMinute.SelectedValue)
                ' Next month's run is on the chosen day, or on that month's last day where it is
                ' shorter; DateSerial rolls month 13 into the next year.
                If dt < Passwordstate.Common.GetCurrentDateTime Then dt = DateSerial(currentYear, currentMonth + 1, Math.Min(CInt(DayOfMonth.SelectedValue), GetLastDayOfMonth(currentMonth + 1, currentYear).Day)).AddHours(DiscoveryHour.SelectedValue).AddMinutes(DiscoveryMinute.SelectedValue)
            End If
        End If

        Return dt

    End Function

    ''' <summary>
    ''' Day 0 of the following month is the day before its first, so it is this month's last day.
    ''' For example, month 2 gives DateSerial(year, 3, 0), which is February 28 or 29.
    ''' </summary>
    Public Function GetLastDayOfMonth(ByVal intMonth As Integer, ByVal intYear As Integer) As Date
        ' If an attempt is made to substitute an out-of-range value for a numeric
        ' interval component, DateSerial returns a date that is calculated by
        ' adding that out-of-range value to, or subtracting it from the first
        ' day of the numeric interval component.

        Return DateSerial(intYear, intMonth + 1, 0)
    End Function

    ''' <summary>
    ''' The menu item's value is the OUID placed on it in RadGrid1_ItemDataBound. Only the first
    ''' "¿"-separated part is used, and only the "Delete" item acts.
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(sender As Object, e As RadMenuEventArgs)

        Dim strMenuValue As String = e.Item.Value
        Dim strValues() As String = strMenuValue.Split("¿")
        Dim strMenuText As String = e.Item.Text

        If strMenuText = "Delete" Then
            DeleteDiscoveryOU(strValues(0))
            ' Rebind raises NeedDataSource, so the grid is reloaded from the store without the
            ' deleted row.
            RadGrid1.Rebind()
        End If

    End Sub

    ''' <summary>
    ''' Copies each row's OUID onto its "Delete" menu item, which is how RadMenu1_ItemClick knows
    ''' which OU to remove.
    ''' </summary>
    Protected Sub RadGrid1_ItemDataBound(sender As Object, e As GridItemEventArgs) Handles RadGrid1.ItemDataBound
        If TypeOf e.Item Is GridDataItem Then

            Dim dataItem As GridDataItem = e.Item
            Dim dataItemValue As String = dataItem.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("OUID").ToString()

            Dim Menu As RadMenu = CType(e.Item.FindControl("RadMenu1"), RadMenu)
            Menu.FindItemByText("Delete").Value = dataItemValue

        End If
    End Sub

    ''' <summary>
    ''' The grid always reads the OUs stored under the current GUID, so each Rebind reflects every
    ''' add, delete or update made before it.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = QueryDiscoveryJobOUs(HiddenGUID.Text)
    End Sub

    ''' <summary>
    ''' Empty text is ignored. The box is cleared only after a successful add and rebind, ready for
    ''' the next entry.
    ''' </summary>
    Protected Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click
        If ADOU.Text <> "" Then
            AddDiscoveryJobOU(ADOU.Text, HiddenGUID.Text)
            RadGrid1.Rebind()
            ADOU.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The checkbox's NamingContainer is its grid row, which supplies the OUID data key; the flag
    ''' is passed as the string "True" or "False".
    ''' </summary>
    Protected Sub RecurseChildOUCheckBox_CheckedChanged(sender As Object, e As EventArgs)

        Dim RecurseChildOUCheckBox As CheckBox = DirectCast(sender, CheckBox)
        Dim editedItem As GridDataItem = DirectCast(RecurseChildOUCheckBox.NamingContainer, GridDataItem)
        Dim IsChecked As Boolean = RecurseChildOUCheckBox.Checked

        Dim ouID As String = editedItem.GetDataKeyValue("OUID").ToString()

        UpdateDiscoveryJobRecurseChildOUs(ouID, IsChecked.ToString())

        RadGrid1.Rebind()

    End Sub

    Protected Sub RemoteConnectionType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RemoteConnectionType.SelectedIndexChanged

        ' change the default port values
        If RemoteConnectionType.SelectedValue = "RDP" Then RemoteConnectionPortNumber.Text = "3389"
        If RemoteConnectionType.SelectedValue = "SSH" Then RemoteConnectionPortNumber.Text = "22"
        If RemoteConnectionType.SelectedValue = "Telnet" Then RemoteConnectionPortNumber.Text = "23"
        If RemoteConnectionType.SelectedValue = "VNC" Then RemoteConnectionPortNumber.Text = "5901"

    End Sub

End Class
