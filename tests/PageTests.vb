Imports System.Text.RegularExpressions

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The page's jobs, each driven through the served page as a browser does, against the site's own
''' database (SiteData.Reset describes the data each test starts from).
''' </summary>
Public Class PageTests

    ''' <summary>
    ''' This is the page under test. Open and PostBack send their requests to this path, and the
    ''' assets of every script, image and stylesheet tag are resolved relative to it.
    ''' </summary>
    Private Const PagePath As String = "/hosts/addhostjob.aspx"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so the database is reset before every test. Test
    ''' parallelization is turned off, so no two tests share the data at once, and each test starts
    ''' from the same rows.
    ''' </summary>
    Public Sub New()
        SiteData.Reset()
    End Sub

    ''' <summary>Opens the page as "alice": sent to sign-in, signed in, and back to the page.</summary>
    Private Shared Function SignedIn() As Browser
        ' The first request has no session cookie, so the site redirects to sign-in. SignIn posts
        ' to that redirect Location, and the page path coming back as the next Location shows that
        ' sign-in returned the browser to the page. The browser's cookie container keeps the
        ' session for the final Open.
        Dim browser As Browser = New Browser().Open(PagePath)
        Assert.Equal(PagePath, browser.SignIn("alice").Location)
        Return browser.Open(PagePath)
    End Function

    Private Shared Function OpenSignedIn() As Browser
        Dim browser As Browser = SignedIn()
        ' SignedIn does not check the status, which lets the error-page test read a redirect
        ' Location from it. This method requires the page itself, a 200.
        Assert.Equal(200, CInt(browser.Status))
        Return browser
    End Function

    Private Shared Function Guid(ByVal browser As Browser) As String
        ' The page's hidden GUID keys the OUs that are added before the job exists. OURows,
        ' SavingStoresTheJobWithItsOUs and CancelClearsThePagesOUs all query DiscoveryJobOUs by
        ' it.
        Return Browser.Attribute(browser.Element("HiddenGUID"), "value")
    End Function

    Private Shared Function OURows(ByVal browser As Browser) As DataTable
        ' Ordering by OUID keeps the row order stable between calls, and
        ' TickingRecurseChildOUsIsStored compares the per-row flags by position.
        Return SiteData.Query("SELECT OUID, ADOU, RecurseChildOUs FROM DiscoveryJobOUs WHERE GUID = @GUID ORDER BY OUID", "@GUID", Guid(browser))
    End Function

    Private Shared Function AddOU(ByVal browser As Browser, ByVal ou As String) As Browser
        ' This presses the add button's postback with the ADOU text box set to ou. It returns the
        ' same Browser, so additions chain, as in AddOU(AddOU(...), ...).
        Return browser.Click(browser.Element("AddButton"), "ADOU", ou)
    End Function

    <Fact>
    Public Sub OpeningSignedInListsTheStoredChoices()
        Dim browser As Browser = OpenSignedIn()
        ' Options sets chosen ByRef to the value of the option marked selected, and leaves it
        ' unchanged when none is marked. The asserted "0" and "12" are therefore option values,
        ' not texts.
        Dim chosen As String = Nothing

        Assert.Contains("name=""OperatingSystems"" value=""Windows 10""", browser.Html)
        Assert.Contains("name=""OperatingSystems"" value=""Ubuntu""", browser.Html)
        Assert.Equal({"Internal", "Branch Office", "Data Centre"}, browser.Options("Sites", chosen))
        Assert.Equal("0", chosen)
        Assert.Equal({"corp.example.com", "lab.example.com"}, browser.Options("ADDomainComboBox", chosen))
        Assert.Equal("12", chosen)
        Assert.Equal({"-- Select Privileged Account Credential --", "Alpha Admin", "Zulu Admin"}, browser.Options("PrivilegedAccountCredential"))
        Assert.NotNull(browser.Element("LookupButton"))
        ' An unparsable or missing HiddenGUID fails here, which would otherwise only show up later
        ' as OU queries that match nothing.
        Assert.True(System.Guid.TryParse(Guid(browser), Nothing))
        ' The credential list for the default site is not empty, so the page must not emit the
        ' call that opens the no-credential warning.
        Assert.DoesNotContain("OpenPrivilegedAccountWarningWindow();", browser.Html)
        Assert.Contains("a.stLink2 {", browser.Html)
    End Sub

    <Fact>
    Public Sub EveryScriptImageAndStylesheetThePageLoadsIsServed()
        ' An OU is added first so that the grid renders its row, and with it the delete image
        ' asserted below.
        Dim browser As Browser = AddOU(OpenSignedIn(), "ou=Desktops,dc=corp")
        Dim sources = Regex.Matches(browser.Html, "<(?:script|img)\b[^>]*\ssrc=""([^""]+)""|<link\b[^>]*\shref=""([^""]+)""").Cast(Of Match)().
            Select(Function(found) Net.WebUtility.HtmlDecode(found.Groups(1).Value + found.Groups(2).Value)).ToList()

        Assert.Contains("/App_JScript/jquery-3.4.1.min.js", sources)
        Assert.Contains("../images/black-reporting-16.png", sources)
        Assert.Contains("../images/black-delete-16.png", sources)
        Assert.Contains("../App_Themes/Menu.Metro.css", sources)
        For Each source As String In sources
            ' Each source is resolved against the page URL, as a browser would, so
            ' "../images/black-delete-16.png" becomes "/images/black-delete-16.png". A new Browser
            ' with no session cookie fetches it, and redirects are not followed, so an asset that
            ' sends to sign-in fails with a redirect status instead of 200.
            Dim asset As Browser = New Browser().Open(New Uri(New Uri(Browser.SiteUrl + PagePath), source).PathAndQuery)
            Assert.True(asset.Status = Net.HttpStatusCode.OK, source)
            ' The script library must define the function that the page calls when a site has no
            ' credentials (see ASiteWithoutCredentialsOpensTheWarning).
            If source.Contains("cs_library") Then Assert.Contains("function OpenPrivilegedAccountWarningWindow()", asset.Html)
        Next
    End Sub

    <Fact>
    Public Sub WithoutSignInTheRequestGoesToSignIn()
        Dim browser As Browser = New Browser().Open(PagePath)

        ' Browser.Send URL-decodes the Location, so the ReturnUrl appears with its slashes
        ' unescaped.
        Assert.Equal("/login.aspx?ReturnUrl=" + PagePath, browser.Location)
        Assert.DoesNotContain("HiddenGUID", browser.Html)
    End Sub

    <Fact>
    Public Sub APassiveNodeCannotSave()
        ' PASSIVE_SITE_URL names a second served site. If it is unset, Browser falls back to
        ' SiteUrl. There, the save link is rendered with the disabled style and no href, so it
        ' cannot post back.
        Dim browser As Browser = New Browser(Environment.GetEnvironmentVariable("PASSIVE_SITE_URL")).Open(PagePath)
        browser.SignIn("alice")
        Dim save As String = browser.Open(PagePath).Element("SaveButton")

        Assert.Contains("stLink2_Disabled", save)
        Assert.Null(Browser.Attribute(save, "href"))
    End Sub

    <Fact>
    Public Sub MissingDomainsOrOperatingSystemsSendToTheErrorPages()
        ' With no domains at all, sign-in lands on the domain-required error page instead of the
        ' page.
        SiteData.Query("DELETE FROM ADDomains")
        Assert.Equal("/error/addomainrequired.aspx", SignedIn().Location)

        ' The reset restores the domains deleted above, so that only the operating system change
        ' is in effect for the second check.
        SiteData.Reset()
        Try
            ' Renaming every platform leaves none matching what the page looks up, which sends it
            ' to record-not-found. Finally undoes the rename even when the assertion fails.
            SiteData.Query("UPDATE OperatingSystems SET Platform = Platform || ' (hidden)'")
            Assert.Equal("/error/recordnotfound.aspx", SignedIn().Location)
        Finally
            SiteData.Query("UPDATE OperatingSystems SET Platform = REPLACE(Platform, ' (hidden)', '')")
        End Try
    End Sub

    <Fact>
    Public Sub ASiteWithoutCredentialsOpensTheWarning()
        ' Only the permissions of account 23 are kept. The expected list then holds just the
        ' placeholder, and the page writes the warning call into its HTML.
        SiteData.Query("DELETE FROM PrivilegedAccountPermissions WHERE PrivilegedAccountID <> 23")
        Dim browser As Browser = OpenSignedIn()

        Assert.Equal({"-- Select Privileged Account Credential --"}, browser.Options("PrivilegedAccountCredential"))
        Assert.Contains("OpenPrivilegedAccountWarningWindow();", browser.Html)
    End Sub

    <Fact>
    Public Sub ChangingTheSiteReloadsItsDomainsAndCredentials()
        Dim browser As Browser = OpenSignedIn()
        Dim chosen As String = Nothing

        ' Click takes the postback from the drop-down's onchange, and the change pair posts Sites
        ' as "7", as choosing that site in a browser would.
        browser.Click(browser.Element("Sites"), "Sites", "7")
        Assert.Equal({"branch.example.com"}, browser.Options("ADDomainComboBox", chosen))
        Assert.Equal("13", chosen)
        Assert.Equal({"-- Select Privileged Account Credential --", "Branch Admin"}, browser.Options("PrivilegedAccountCredential"))
        Assert.Null(browser.Element("LookupButton"))
        ' Site 7 has its own single domain (13), credential and maintenance window, and no lookup
        ' button. Site 8 has no domains or credentials and no maintenance window, so it gets the
        ' warning. Going back to site 0 brings the lookup button back.
        Assert.Contains("Starts at 22:00, and finishes at 23:00.", browser.Html)

        browser.Click(browser.Element("Sites"), "Sites", "8")
        Assert.Empty(browser.Options("ADDomainComboBox"))
        Assert.Null(browser.Element("MaintenanceWindowDiv"))
        Assert.Contains("OpenPrivilegedAccountWarningWindow();", browser.Html)

        browser.Click(browser.Element("Sites"), "Sites", "0")
        Assert.NotNull(browser.Element("LookupButton"))
    End Sub

    <Fact>
    Public Sub ChangingTheConnectionTypeSetsItsPort()
        Dim browser As Browser = OpenSignedIn()

        ' RemoteConnectionType_1 is the second radio button of the list. Clicking it posts the
        ' value SSH, and the page answers by filling in port 22.
        browser.Click(browser.Element("RemoteConnectionType_1"), "RemoteConnectionType", "SSH")

        Assert.Equal("22", Browser.Attribute(browser.Element("RemoteConnectionPortNumber"), "value"))
    End Sub

    <Fact>
    Public Sub ChangingTheIntervalShowsItsSettings()
        Dim browser As Browser = OpenSignedIn()

        ' The settings divs of the intervals not chosen are not rendered at all, so Element
        ' returns Nothing for them rather than a hidden tag.
        browser.Click(browser.Element("Interval_2"), "Interval", "M")

        Assert.NotNull(browser.Element("MonthlyDiv"))
        Assert.Null(browser.Element("WeeklyDiv"))
        Assert.Null(browser.Element("DailyDiv"))
    End Sub

    <Fact>
    Public Sub AddingAnOUAddsARowButAnEmptyBoxAddsNothing()
        Dim browser As Browser = OpenSignedIn()

        ' An empty ADOU box posts back but stores no row.
        AddOU(browser, "")
        Assert.Equal(0, OURows(browser).Rows.Count)

        AddOU(browser, "ou=Desktops,dc=corp,dc=example,dc=com")
        Assert.Equal("ou=Desktops,dc=corp,dc=example,dc=com", OURows(browser).Rows.Cast(Of DataRow).Single()("ADOU"))
        Assert.Contains("ou=Desktops,dc=corp,dc=example,dc=com", browser.Html)
        ' After a successful add, the box comes back with no value attribute, that is, cleared.
        Assert.Null(Browser.Attribute(browser.Element("ADOU"), "value"))
    End Sub

    <Fact>
    Public Sub TickingRecurseChildOUsIsStored()
        Dim browser As Browser = AddOU(AddOU(OpenSignedIn(), "ou=One,dc=corp"), "ou=Two,dc=corp")
        ' The grid names each row's box by its row index. Here r1 is the second row added,
        ' "ou=Two,dc=corp", which is why only the second flag turns True.
        Dim box As String = "RadGrid1$r1$RecurseChildOUCheckBox"

        browser.Click(browser.Element(box), box, "on")
        Assert.Equal({False, True}, OURows(browser).Rows.Cast(Of DataRow).Select(Function(row) CBool(row("RecurseChildOUs"))))
        Assert.NotNull(Browser.Attribute(browser.Element(box), "checked"))

        ' Passing Nothing drops the field from the post, as an unticked box sends nothing, and the
        ' stored flag goes back to False.
        browser.Click(browser.Element(box), box, Nothing)
        Assert.Equal({False, False}, OURows(browser).Rows.Cast(Of DataRow).Select(Function(row) CBool(row("RecurseChildOUs"))))
    End Sub

    <Fact>
    Public Sub DeletingAnOURemovesItsRow()
        Dim browser As Browser = AddOU(AddOU(OpenSignedIn(), "ou=One,dc=corp"), "ou=Two,dc=corp")

        ' Link returns the first link whose text ends with "Delete", which is the delete link of
        ' the first row, "ou=One,dc=corp".
        browser.Click(browser.Link("Delete"))

        Assert.Equal({"ou=Two,dc=corp"}, OURows(browser).Rows.Cast(Of DataRow).Select(Function(row) row("ADOU").ToString()))
        Assert.DoesNotContain("ou=One,dc=corp", browser.Html)
    End Sub

    ''' <summary>Fills in the form as a user would, for Save: everything but the schedule.</summary>
    Private Shared Function FilledIn(ByVal ParamArray changes() As String) As String()
        ' These name/value pairs follow the Browser.PostBack change format. OperatingSystems
        ' appears twice, so both ticked values are posted.
        Dim form As String() = {"JobName", "Desktops", "JobDescription", "Finds the desktops", "ADDomainComboBox", "11", "SimulationMode", "on",
                "OperatingSystems", "Windows 10", "OperatingSystems", "Ubuntu", "Raddatepicker1", "2026-01-31", "PopulateTagWithOU", "False",
                "RemoteConnectionPortNumber", "2222", "HostNotFound", "1", "PrivilegedAccountCredential", "22"}
        Dim changed = Enumerable.Range(0, changes.Length \ 2).Select(Function(pair) changes(2 * pair))
        ' Every base pair whose name appears among the changes is dropped, and the changes are
        ' appended. FilledIn("OperatingSystems", Nothing) therefore drops both operating systems
        ' and appends ("OperatingSystems", Nothing), which PostBack turns into posting no
        ' OperatingSystems field at all.
        Return Enumerable.Range(0, form.Length \ 2).Where(Function(pair) Not changed.Contains(form(2 * pair))).
            SelectMany(Function(pair) {form(2 * pair), form(2 * pair + 1)}).Concat(changes).ToArray()
    End Function

    <Fact>
    Public Sub SavingStoresTheJobWithItsOUs()
        Dim browser As Browser = AddOU(OpenSignedIn(), "ou=Desktops,dc=corp")
        Dim guidText As String = Guid(browser)

        ' FilledIn leaves out the schedule, so it is supplied here.
        browser.Click(browser.Element("SaveButton"), FilledIn("DiscoveryHour", "05", "DiscoveryMinute", "30", "Interval", "W", "DayOfWeek", "3"))

        ' Only the last path segment is compared, so the test does not depend on how the
        ' redirect's path is written.
        Assert.Equal("hostdiscovery.aspx", browser.Location.Substring(browser.Location.LastIndexOf("/"c) + 1))
        Dim job As DataRow = SiteData.Query("SELECT * FROM HostDiscoveryJobs").Rows.Cast(Of DataRow).Single()
        ' Fields posted by neither FilledIn nor the schedule keep the page's own rendered values,
        ' which FormFields collects: RemoteConnectionType "RDP", DayOfMonth "1" and SiteID "0".
        ' The two operating systems are stored joined by a colon in the order posted.
        Assert.Equal({"Desktops", "Finds the desktops", "11", "05", "30", "W", "3", "1", "Windows 10:Ubuntu", "22", "False", "True", "RDP", "2222", "1", "0"},
                     {"JobName", "Description", "ADDomainID", "DiscoveryHour", "DiscoveryMinute", "Interval", "DayOfWeek", "DayOfMonth", "OperatingSystems", "PrivilegedAccountID",
                      "PopulateTagWithOU", "SimulationMode", "RemoteConnectionType", "RemoteConnectionPortNumber", "HostNotFound", "SiteID"}.Select(Function(column) job(column).ToString()))
        Assert.Equal(New Date(2026, 1, 31), CDate(job("LastLoggedOnDate")))
        ' On save, the OUs are linked to the new job's ID, and none remain under the page's GUID.
        Assert.Equal("ou=Desktops,dc=corp", SiteData.Query("SELECT ADOU FROM DiscoveryJobOUs WHERE DiscoveryJobID = @ID", "@ID", job("DiscoveryJobID")).Rows(0)(0))
        Assert.Equal(0, SiteData.Query("SELECT * FROM DiscoveryJobOUs WHERE GUID = @GUID", "@GUID", guidText).Rows.Count)
    End Sub

    <Fact>
    Public Sub SaveChecksCredentialThenOperatingSystemsThenOUs()
        Dim browser As Browser = OpenSignedIn()
        Dim save As String = browser.Element("SaveButton")

        ' When both the credential and the operating systems are missing, only the credential
        ' message is expected, which shows that the credential is checked first. The next post
        ' fixes it to reach the operating system check, and the last one reaches the OU check,
        ' because no OU was added.
        browser.Click(save, FilledIn("PrivilegedAccountCredential", "0", "OperatingSystems", Nothing))
        Assert.Contains("You must choose a Privileged Account Credential before saving.", browser.Html)

        browser.Click(save, FilledIn("OperatingSystems", Nothing))
        Assert.Contains("You must first select one or more Operating Systems to discover.", browser.Html)

        browser.Click(save, FilledIn())
        Assert.Contains("You must first specify at least one OU or Container on the", browser.Html)
        ' Failed saves neither redirect nor store a job.
        Assert.Null(browser.Location)
        Assert.Equal(0, SiteData.Query("SELECT * FROM HostDiscoveryJobs").Rows.Count)
    End Sub

    <Fact>
    Public Sub TheBrowserRefusesAnEmptyNameOrDescriptionOrABadPortBeforePosting()
        Dim browser As Browser = OpenSignedIn()

        ' Browser runs no script, so the client-side validators are checked only by the script the
        ' page emits. The save href uses WebForm_DoPostback with double quotes, which Click's
        ' pattern also accepts.
        Assert.Contains("WebForm_DoPostback(""SaveButton"",""""", Browser.Attribute(browser.Element("SaveButton"), "href"))
        Assert.Matches("RequiredFieldValidator1.controltovalidate = ""JobName""", browser.Html)
        Assert.Matches("RequiredFieldValidator2.controltovalidate = ""JobDescription""", browser.Html)
        Assert.Matches("RegularExpressionValidator1.controltovalidate = ""RemoteConnectionPortNumber""", browser.Html)
        ' The expression appears with its backslashes doubled because it is written inside a
        ' JavaScript string.
        Assert.Contains("RegularExpressionValidator1.validationexpression = ""^[+]?[1-9]\\d*\\.?[0]*$""", browser.Html)
        Assert.Contains("ValidationSummary1.showmessagebox = ""True""", browser.Html)
    End Sub

    ''' <summary>The next run time stored for a job saved with this schedule at the current time.</summary>
    Private Shared Function SavedNextRunTime(ByVal ParamArray schedule() As String) As Date
        ' The reset is needed because this runs three times in one test. Each save adds a job, and
        ' the query reads only Rows(0), so exactly one job may exist.
        SiteData.Reset()
        Dim browser As Browser = AddOU(OpenSignedIn(), "ou=Desktops,dc=corp")
        browser.Click(browser.Element("SaveButton"), FilledIn(schedule))
        Return CDate(SiteData.Query("SELECT NextRunTime FROM HostDiscoveryJobs").Rows(0)(0))
    End Function

    <Fact>
    Public Sub TheNextRunIsTheChosenTimeOnTheChosenDay()
        ' Two hours ahead of now, so that the chosen time of day is never the current one.
        Dim hour As Integer = (Date.Now.Hour + 2) Mod 24
        Dim today As Date = Date.Today
        ' The daily run is today at hour:15, or tomorrow if that time has passed. For example, at
        ' 23:30 hour is 1, today 01:15 has passed, and the next run is tomorrow at 01:15.
        Dim expected As Date = today.AddHours(hour).AddMinutes(15)
        If expected < Date.Now Then expected = expected.AddDays(1)
        Assert.Equal(expected, SavedNextRunTime("DiscoveryHour", hour.ToString("00"), "DiscoveryMinute", "15", "Interval", "D"))

        ' day is a weekday index with Sunday as 0, three days after today's. The form's DayOfWeek
        ' is one higher, with Sunday as 1. For example, on a Friday (5) day is 1, Monday: the
        ' expected date goes back four days to this week's Monday, which has passed, and then
        ' forward 7 to next Monday.
        Dim day As Integer = (today.DayOfWeek + 3) Mod 7
        expected = today.AddDays(day - today.DayOfWeek).AddHours(hour).AddMinutes(15)
        If expected < Date.Now Then expected = expected.AddDays(7)
        Assert.Equal(expected, SavedNextRunTime("DiscoveryHour", hour.ToString("00"), "DiscoveryMinute", "15", "Interval", "W", "DayOfWeek", (day + 1).ToString()))

        ' The first of the month at the chosen time has passed unless today is the 1st and the
        ' time is still ahead, in which case next month is expected instead.
        expected = New Date(today.Year, today.Month, 1).AddHours(hour).AddMinutes(15)
        If expected < Date.Now Then expected = expected.AddMonths(1)
        Assert.Equal(expected, SavedNextRunTime("DiscoveryHour", hour.ToString("00"), "DiscoveryMinute", "15", "Interval", "M", "DayOfMonth", "1"))
    End Sub

    <Fact>
    Public Sub CancelClearsThePagesOUs()
        Dim browser As Browser = AddOU(OpenSignedIn(), "ou=Desktops,dc=corp")
        Dim guidText As String = Guid(browser)

        ' Cancel both redirects to the list page and deletes the unsaved OUs stored under the
        ' page's GUID.
        browser.Click(browser.Element("CancelButton"))

        Assert.Equal("hostdiscovery.aspx", browser.Location.Substring(browser.Location.LastIndexOf("/"c) + 1))
        Assert.Equal(0, SiteData.Query("SELECT * FROM DiscoveryJobOUs WHERE GUID = @GUID", "@GUID", guidText).Rows.Count)
    End Sub

    <Fact>
    Public Sub LookupOpensTheOUTreeOfTheSelectedDomain()
        Dim browser As Browser = OpenSignedIn()
        Dim chosen As String = Nothing
        ' This call is made only to read the selected domain's value into chosen.
        browser.Options("ADDomainComboBox", chosen)

        ' The lookup button only runs script, which Browser cannot execute. The test therefore
        ' checks that the function reads the selected domain from the combo box and opens the tree
        ' popup with it as the datasource.
        Assert.Equal("return OpenADDomainOUTreeViewWindow();", Browser.Attribute(browser.Element("LookupButton"), "onclick"))
        Dim lookup As String = Regex.Match(browser.Html, "function OpenADDomainOUTreeViewWindow\(\) \{.*?return false;", RegexOptions.Singleline).Value
        Assert.Contains("document.getElementById('ADDomainComboBox')", lookup)
        Assert.Contains("windowManager.open(""/popup_addomaintree.aspx?type=Host&datasource="" + selectedValue", lookup)
        Assert.Equal("12", chosen)
        ' The page's window manager is a shim that opens the popup with window.open.
        Assert.Contains("function GetRadWindowManager(){return{open:function(u,n,f){return window.open(u,", browser.Html)
    End Sub

End Class
