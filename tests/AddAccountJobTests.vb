<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The jobs of the add screen, through the served page as a browser uses it. The host's clock starts at
''' Tuesday 2026-11-10 12:00 (test.sh), so run dates are known.
''' </summary>
Public Class AddAccountJobTests

    ''' <summary>
    ''' Each expected list is compared with Assert.Equal on arrays, so the page must show these
    ''' names in exactly this order.
    ''' </summary>
    Private Shared ReadOnly LinuxSystems As String() = {"Debian", "Red Hat Enterprise Linux", "Ubuntu", "macOS"}
    Private Shared ReadOnly WindowsSystems As String() = {"Windows Server 2019", "Windows Server 2022", "Windows 11"}
    ''' <summary>
    ''' The Linux names come first, then the Windows ones: the order a job type that offers both
    ''' host types must show.
    ''' </summary>
    Private Shared ReadOnly AllSystems As String() = LinuxSystems.Concat(WindowsSystems).ToArray()

    ''' <summary>Opens the screen for the job type on the standard data.</summary>
    Private Shared Function Opened(jobType As String) As Browser
        ' Each test rewrites the shared data before opening a page, which is why parallel test
        ' runs are turned off for the assembly. The browser is created only after the write, so
        ' its first request reads the new data.
        TestData.Write(TestData.Standard())
        Return New Browser(jobType)
    End Function

    ''' <summary>Opens the screen on the standard data, checks the first host type and operating system and fills the required fields.</summary>
    Private Shared Function FilledIn(jobType As String) As Browser
        Dim page = Opened(jobType)
        ' Checking a host type goes through Change, a postback, because the server rebuilds the
        ' operating system list from it. The list is read only after that, and the operating
        ' system itself is only set in Fields, since the save posts it.
        page.Change("HostTypes", {page.Items("HostTypes")(0)})
        page.Fields("OperatingSystems") = {page.Items("OperatingSystems")(0)}
        page.Fields("JobName") = {"Nightly discovery"}
        page.Fields("JobDescription") = {"Finds new accounts"}
        ' 10 and 20 are the ids of the first site's password list and privileged account, which
        ' the save test then expects back as PasswordListID and PrivilegedAccountID.
        page.Fields("PasswordListComboBox") = {"10"}
        page.Fields("PrivilegedAccountCredential") = {"20"}
        Return page
    End Function

    ''' <summary>
    ''' The save must redirect to the job list. The last stored row is then taken as the job just
    ''' saved, so a refused save would fail on the Location check before any row is read.
    ''' </summary>
    Private Shared Function Saved(page As Browser) As DataRow
        page.Post("SaveButton")
        Assert.Equal("/passwords/discovery/default.aspx", page.Location)
        Return TestData.StoredJobs().Cast(Of DataRow).Last()
    End Function

    <Fact>
    Public Sub OpensTheAddScreenForAJobType()
        Dim page = Opened("Linux")
        Assert.Equal(HttpStatusCode.OK, page.Status)
        Assert.Contains("<span id=""JobTypeLabel"">Add Linux and Mac Accounts Discovery Job</span>", page.Html)
        Assert.Equal("Linux Account on [HostName]", page.Value("Description"))
        ' 5 is the Linux job type's discovery script, the same ScriptID a saved Linux job carries.
        Assert.Equal("5", page.Value("Scripts"))
        Assert.Equal({"Linux"}, page.Items("HostTypes"))
        Assert.Equal(LinuxSystems, page.Items("OperatingSystems"))
        Assert.Equal({"Internal", "Branch Office"}, page.Items("Sites"))
        ' The first site is selected by value 0, and its list and account fill the two combo boxes
        ' below a placeholder item.
        Assert.Equal("0", page.Value("Sites"))
        Assert.Equal({"-- Select Password List --", "\Servers"}, page.Items("PasswordListComboBox"))
        Assert.Equal({"-- Select Privileged Account Credential --", "Domain Admin"}, page.Items("PrivilegedAccountCredential"))
        Assert.False(page.Shows("LocalAdminGroupDIV"))
        Assert.False(page.Shows("NotificationImage"))
        Assert.Contains("__doPostBack(&#39;SaveButton&#39;", page.Html)
        ' The Windows admin job type shows the admin group name field, while the Linux screen
        ' keeps LocalAdminGroupDIV hidden.
        Assert.True(New Browser("WindowsAdmin").Shows("AdminGroupName"))
    End Sub

    <Fact>
    Public Sub WarnsWhenTheSiteHasNoPasswordListOrNoPrivilegedAccount()
        Dim data = TestData.Shipped()
        TestData.Write(data)
        ' The shipped data has no password list for the first site, so the warning script is
        ' written into the page on load.
        Assert.Contains("OpenPasswordListWarningWindow();", New Browser("Linux").Html)
        ' The row adds list 10 at the root folder with the reset flag set. That removes the list
        ' warning and uncovers the privileged account warning, because the shipped data has no
        ' account for the site either.
        data.Tables("PasswordLists").Rows.Add(10, "Servers", "\", "", 0, False, True, False, True, "")
        TestData.Write(data)
        Dim page As New Browser("Linux")
        Assert.DoesNotContain("OpenPasswordListWarningWindow();", page.Html)
        Assert.Contains("OpenPrivilegedAccountWarningWindow();", page.Html)
    End Sub

    <Fact>
    Public Sub CheckingHostTypesRebuildsTheOperatingSystems()
        Dim page = Opened("MySQL")
        ' A job type that offers both host types lists every operating system of both. Checking
        ' only Windows then narrows the list to the Windows systems.
        Assert.Equal({"Linux", "Windows"}, page.Items("HostTypes"))
        Assert.Equal(AllSystems, page.Items("OperatingSystems"))
        page.Change("HostTypes", {"Windows"})
        Assert.Equal(WindowsSystems, page.Items("OperatingSystems"))
    End Sub

    <Fact>
    Public Sub ChangingTheSiteReloadsItsListsAccountsAndMaintenanceWindow()
        Dim page = Opened("Linux")
        ' The first site has no maintenance window, so its div stays hidden. After switching to
        ' site 1, that site's window text is written into the page.
        Assert.False(page.Shows("MaintenanceWindowDiv"))
        page.Change("Sites", {"1"})
        Assert.Equal({"-- Select Password List --", "\Branch\Branch Servers"}, page.Items("PasswordListComboBox"))
        Assert.Equal({"-- Select Privileged Account Credential --", "Branch Admin"}, page.Items("PrivilegedAccountCredential"))
        Assert.Contains("Starts at 22:00, and finishes at 4:00.", page.Html)
    End Sub

    <Fact>
    Public Sub PickingAListWithoutAResetScheduleWarns()
        Dim page = Opened("Linux")
        ' List 10 has a reset schedule and draws no warning. Site 1's list 11 lacks one, so
        ' picking it writes ShowResetOptionsWarning.
        page.Change("PasswordListComboBox", {"10"})
        Assert.DoesNotContain("ShowResetOptionsWarning();", page.Html)
        page.Change("Sites", {"1"})
        page.Change("PasswordListComboBox", {"11"})
        Assert.Contains("ShowResetOptionsWarning();", page.Html)
    End Sub

    <Fact>
    Public Sub ResetPasswordFollowsPasswordResetEnabled()
        Dim page = Opened("Linux")
        ' A browser leaves an unchecked checkbox out of the form, so removing the field and
        ' posting back from it unchecks the box. Doing this first makes the test start unchecked
        ' whatever the default is, and Change with "on" then checks it.
        page.Fields.Remove("PasswordResetEnabled")
        page.Post("PasswordResetEnabled")
        page.Change("PasswordResetEnabled", {"on"})
        Assert.Equal("True", page.Value("ResetPassword"))
        page.Fields.Remove("PasswordResetEnabled")
        page.Post("PasswordResetEnabled")
        Assert.Equal("False", page.Value("ResetPassword"))
    End Sub

    <Fact>
    Public Sub ChangingTheIntervalShowsItsSettings()
        Dim page = Opened("Linux")
        For Each interval In {"D", "W", "M"}
            page.Change("Interval", {interval})
            ' Each pass expects exactly one of the three divs shown: the one matching the chosen
            ' interval letter.
            Assert.Equal({interval = "D", interval = "W", interval = "M"}, {page.Shows("DailyDiv"), page.Shows("WeeklyDiv"), page.Shows("MonthlyDiv")})
        Next
    End Sub

    <Fact>
    Public Sub QueryHostsListsTheMatchingHostsAndClearResultsEmptiesTheGrid()
        Dim page = Opened("Linux")
        page.Fields("OperatingSystems") = {"Debian"}
        page.Post("QueryButton")
        Assert.Equal({"web01.corp.local", "db01.corp.local", "app01.lab.local"}, HostNames(page))
        page.Post("ClearButton")
        ' ClearButton leaves the grid with no host rows, so HostNames returns an empty array.
        Assert.Empty(HostNames(page))
    End Sub

    ''' <summary>
    ''' The non-greedy match cuts the grid's table out of the html up to the first closing table
    ''' tag. The text after each host icon image, up to the next whitespace or tag, is then taken as
    ''' one host name, in row order.
    ''' </summary>
    Private Shared Function HostNames(page As Browser) As String()
        Dim grid = Regex.Match(page.Html, "<table id=""RadGrid1"".*?</table>", RegexOptions.Singleline).Value
        Return (From cell As Match In Regex.Matches(grid, "black-hosts-16.png""[^>]*/>\s*([^<\s]+)") Select cell.Groups(1).Value).ToArray()
    End Function

    <Fact>
    Public Sub SaveStoresTheJobAndGoesToTheJobList()
        Dim page = FilledIn("Linux")
        Dim job = Saved(page)
        Assert.Equal("Nightly discovery", job("JobName"))
        Assert.Equal(10, job("PasswordListID"))
        Assert.Equal(20, job("PrivilegedAccountID"))
        ' The stored ScriptID matches the Scripts value of 5 shown when the screen opens.
        Assert.Equal(5, job("ScriptID"))
    End Sub

    <Fact>
    Public Sub CancelGoesToTheJobList()
        Dim page = Opened("Linux")
        page.Post("CancelButton")
        Assert.Equal("/passwords/discovery/default.aspx", page.Location)
    End Sub

    <Fact>
    Public Sub ASessionWithNoSignedInUserIsRefused()
        TestData.Write(TestData.Standard())
        Dim page As New Browser("Linux", "APP_URL_NO_USER")
        ' With no signed-in user the page answers 401, and the refusal body still names the add
        ' screen's path.
        Assert.Equal(HttpStatusCode.Unauthorized, page.Status)
        Assert.Contains("/passwords/discovery/addaccountjob.aspx", page.Html)
    End Sub

    <Fact>
    Public Sub NoHostTypesOrOperatingSystemsInTheDataGoesToRecordNotFound()
        Dim data = TestData.Standard()
        data.Tables("HostTypes").Clear()
        TestData.Write(data)
        ' With every host type cleared, the job type has nothing to offer and goes to the not
        ' found page.
        Assert.Equal("/error/recordnotfound.aspx", New Browser("Linux").Location)
        data = TestData.Standard()
        ' Deleting the one operating system that a network job type offers empties that type's
        ' list, so it goes to the not found page too. A sibling network job type keeps its own
        ' system and opens with no redirect, so its Location is null.
        data.Tables("OperatingSystems").Select("OperatingSystem = 'Junos'")(0).Delete()
        TestData.Write(data)
        Assert.Equal("/error/recordnotfound.aspx", New Browser("Juniper").Location)
        Assert.Null(New Browser("CiscoIOS").Location)
    End Sub

    <Fact>
    Public Sub SaveIsRefusedWithoutAListAndAccountOrWithoutAHostTypeAndOperatingSystem()
        For Each missing In {"PasswordListComboBox", "PrivilegedAccountCredential"}
            Dim page = FilledIn("Linux")
            ' An unselected combo box posts its placeholder value 0, which counts as no choice.
            page.Fields(missing) = {"0"}
            page.Post("SaveButton")
            Assert.Contains("alert(""You must select a Password List and Privileged Account Credential before saving."");", page.Html)
        Next
        For Each missing In {"HostTypes", "OperatingSystems"}
            Dim page = FilledIn("Linux")
            ' Removing a checkbox list's field from the form is how no item in it is checked.
            page.Fields.Remove(missing)
            page.Post("SaveButton")
            Assert.Contains("alert(""You must select at least one Host Type and Operating System before saving."");", page.Html)
        Next
        ' Every refused save returns to the page without storing anything, so the job table stays
        ' empty.
        Assert.Empty(TestData.StoredJobs())
    End Sub

    <Fact>
    Public Sub TheStoredJobJoinsItsChoicesAndTakesItsJobTypesScriptsAndAdminGroup()
        Dim page = FilledIn("MySQL")
        page.Change("HostTypes", {"Linux", "Windows"})
        page.Fields("OperatingSystems") = {"Debian", "Windows 11"}
        page.Fields("CheckInHour") = {"02"}
        page.Fields("CheckInMin") = {"30"}
        Dim job = Saved(page)
        ' Several choices are stored joined by colons in the order they were posted. The start
        ' time joins CheckInHour and CheckInMin, so "02" and "30" become "02:30".
        Assert.Equal({"Debian:Windows 11", "Linux:Windows", "02:30", "MySQL Database Accounts", "Administrators"},
                     {job("OperatingSystems"), job("HostTypes"), job("StartTime"), job("ActionName"), job("AdminGroupName")})
        Assert.Equal({8, 19}, {job("ScriptID"), job("ValidationScriptID")})

        page = FilledIn("WindowsAdmin")
        ' An empty admin group name is stored as Administrators, while a typed name is kept as
        ' given.
        page.Fields("AdminGroupName") = {""}
        job = Saved(page)
        Assert.Equal({"Windows Local Admin Accounts", "Administrators"}, {job("ActionName"), job("AdminGroupName")})
        Assert.Equal({12, 24}, {job("ScriptID"), job("ValidationScriptID")})

        page = FilledIn("WindowsAdmin")
        page.Fields("AdminGroupName") = {"Administratoren"}
        Assert.Equal("Administratoren", Saved(page)("AdminGroupName"))
    End Sub

    <Fact>
    Public Sub TheNextRunDateFollowsTheInterval()
        ' Interval, hour, minute, the day of the week (1 = Sunday) or month (0 = last) that it shows, and the run after Tuesday 2026-11-10 12:00.
        Dim cases = {
            ({"D", "09", "30", ""}, #11/11/2026 09:30#),
            ({"D", "15", "00", ""}, #11/10/2026 15:00#),
            ({"W", "10", "00", "2"}, #11/16/2026 10:00#),
            ({"W", "08", "00", "5"}, #11/12/2026 08:00#),
            ({"M", "09", "00", "5"}, #12/05/2026 09:00#),
            ({"M", "09", "00", "31"}, #11/30/2026 09:00#),
            ({"M", "23", "45", "0"}, #11/30/2026 23:45#)}
        ' All cases are traced from the Tuesday noon clock. Daily at 09:30 has passed, so it runs
        ' the next day, while 15:00 runs the same day. Weekly day 2 (Monday) falls six days on and
        ' day 5 (Thursday) two days on. Monthly day 5 has passed this month, so it runs on next
        ' month's 5th. Day 31 in a 30-day month gives the 30th, as does 0, meaning the last day.
        For Each schedule In cases
            Dim page = FilledIn("Linux")
            page.Change("Interval", {schedule.Item1(0)})
            page.Fields("DiscoveryHour") = {schedule.Item1(1)}
            page.Fields("DiscoveryMinute") = {schedule.Item1(2)}
            ' Only the day field that the chosen interval renders is present in Fields after the
            ' change, so this sets DayOfWeek or DayOfMonth and skips the other; a daily schedule
            ' has neither.
            For Each dayField In {"DayOfWeek", "DayOfMonth"}.Where(AddressOf page.Fields.ContainsKey)
                page.Fields(dayField) = {schedule.Item1(3)}
            Next
            Assert.Equal(schedule.Item2, CDate(Saved(page)("NextRunDate")))
        Next
    End Sub

    <Fact>
    Public Sub OnlyTheSitesListsThatAreNotFoldersNorPrivateAndHaveResetsAreOffered()
        Dim data = TestData.Standard()
        ' Worked through by rows: 12 sits under folder \IT and shows as "\IT\Network". 13 has the
        ' folder flag (sixth value), 14 the private flag (eighth value), and 15 lacks the reset
        ' flag (seventh value), so all three are left out.
        data.Tables("PasswordLists").Rows.Add(12, "Network", "\IT", "", 0, False, True, False, True, "network.png")
        data.Tables("PasswordLists").Rows.Add(13, "IT", "\", "", 0, True, True, False, True, "")
        data.Tables("PasswordLists").Rows.Add(14, "Mine", "\", "", 0, False, True, True, True, "")
        data.Tables("PasswordLists").Rows.Add(15, "Archive", "\", "", 0, False, False, False, True, "")
        TestData.Write(data)
        Assert.Equal({"-- Select Password List --", "\IT\Network", "\Servers"}, New Browser("Linux").Items("PasswordListComboBox"))
    End Sub

    <Fact>
    Public Sub EachJobTypeOffersItsHostTypesAndOperatingSystemsButNeverThe2003Ones()
        TestData.Write(TestData.Standard())
        Dim network = {"Router", "Switch"}, firewall = {"Firewall"}, linux = {"Linux"}, windows = {"Windows"}, both = {"Linux", "Windows"}
        Dim offered = {
            ("CiscoIOS", network, {"Cisco IOS"}), ("HPH3C", network, {"HP H3C"}), ("Juniper", network, {"Junos"}),
            ("Fortigate", firewall, {"Fortigate"}), ("SonicWALL", firewall, {"SonicWALL"}), ("Linux", linux, LinuxSystems),
            ("MSSQL", windows, WindowsSystems), ("WindowsAdmin", windows, WindowsSystems), ("MariaDB", both, AllSystems),
            ("MySQL", both, AllSystems), ("Oracle", both, AllSystems), ("PostgreSQL", both, AllSystems)}
        ' Each expected list is compared whole and in order, so any extra system the data holds
        ' for a host type would fail the check.
        For Each jobType In offered
            Dim page As New Browser(jobType.Item1)
            Assert.Equal(jobType.Item2, page.Items("HostTypes"))
            Assert.Equal(jobType.Item3, page.Items("OperatingSystems"))
        Next
    End Sub

    <Fact>
    Public Sub QueryHostsFiltersBySiteSystemHostNameTagAndDatabaseServer()
        Dim page = Opened("Linux")
        page.Fields("OperatingSystems") = {"Debian", "Ubuntu"}
        Dim steps = {
            ("CORP.local", "", "", "", {"web01.corp.local", "web02.corp.local", "db01.corp.local"}),
            ("CORP.local", "web", "", "", {"web01.corp.local", "web02.corp.local"}),
            ("CORP.local", "web", "", "dmz", {"web01.corp.local"}),
            ("", "", "web", "", {"db01.corp.local", "app01.lab.local"})}
        ' Each step sets all four filters, since fields keep their values between posts. The host
        ' name include "CORP.local" still matches hosts ending in "corp.local", so the match
        ' ignores case. The include tag "web" keeps the two web hosts, the exclude tag "dmz" drops
        ' web02, and the exclude name "web" alone keeps the hosts without "web" in their names.
        For Each filters In steps
            page.Fields("IncHostName") = {filters.Item1}
            page.Fields("IncTagName") = {filters.Item2}
            page.Fields("ExcHostName") = {filters.Item3}
            page.Fields("ExcTagName") = {filters.Item4}
            page.Post("QueryButton")
            Assert.Equal(filters.Item5, HostNames(page))
        Next
        page = New Browser("MySQL")
        page.Fields("OperatingSystems") = {"Debian", "Ubuntu", "Windows Server 2022"}
        page.Post("QueryButton")
        ' With three systems checked, this job type's query still returns only db01.
        Assert.Equal({"db01.corp.local"}, HostNames(page))
    End Sub

End Class
