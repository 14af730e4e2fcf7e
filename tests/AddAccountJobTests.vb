<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The jobs of the add screen, through the served page as a browser uses it. The host's clock starts at
''' Tuesday 2026-11-10 12:00 (test.sh), so run dates are known.
''' </summary>
Public Class AddAccountJobTests

    Private Shared ReadOnly LinuxSystems As String() = {"Debian", "Red Hat Enterprise Linux", "Ubuntu", "macOS"}
    Private Shared ReadOnly WindowsSystems As String() = {"Windows Server 2019", "Windows Server 2022", "Windows 11"}

    ''' <summary>Opens the screen on the standard data, checks the first host type and operating system and fills the required fields.</summary>
    Private Shared Function FilledIn(jobType As String) As Browser
        TestData.Write(TestData.Standard())
        Dim page As New Browser(jobType)
        page.Fields("HostTypes") = {page.Items("HostTypes")(0)}
        page.Post("HostTypes")
        page.Fields("OperatingSystems") = {page.Items("OperatingSystems")(0)}
        page.Fields("JobName") = {"Nightly discovery"}
        page.Fields("JobDescription") = {"Finds new accounts"}
        page.Fields("PasswordListComboBox") = {"10"}
        page.Fields("PrivilegedAccountCredential") = {"20"}
        Return page
    End Function

    Private Shared Function Saved(page As Browser) As DataRow
        page.Post("SaveButton")
        Assert.Equal("/passwords/discovery/default.aspx", page.Location)
        Return TestData.StoredJobs().Cast(Of DataRow).Last()
    End Function

    <Fact>
    Public Sub OpensTheAddScreenForAJobType()
        TestData.Write(TestData.Standard())
        Dim page As New Browser("Linux")
        Assert.Equal(HttpStatusCode.OK, page.Status)
        Assert.Contains("<span id=""JobTypeLabel"">Add Linux and Mac Accounts Discovery Job</span>", page.Html)
        Assert.Equal("Linux Account on [HostName]", page.Value("Description"))
        Assert.Equal("5", page.Value("Scripts"))
        Assert.Equal({"Linux"}, page.Items("HostTypes"))
        Assert.Equal(LinuxSystems, page.Items("OperatingSystems"))
        Assert.Equal({"Internal", "Branch Office"}, page.Items("Sites"))
        Assert.Equal("0", page.Value("Sites"))
        Assert.Equal({"-- Select Password List --", "\Servers"}, page.Items("PasswordListComboBox"))
        Assert.Equal({"-- Select Privileged Account Credential --", "Domain Admin"}, page.Items("PrivilegedAccountCredential"))
        Assert.False(page.Shows("LocalAdminGroupDIV"))
        Assert.False(page.Shows("NotificationImage"))
        Assert.Contains("__doPostBack(&#39;SaveButton&#39;", page.Html)
        Assert.True(New Browser("WindowsAdmin").Shows("AdminGroupName"))
    End Sub

    <Fact>
    Public Sub WarnsWhenTheSiteHasNoPasswordListOrNoPrivilegedAccount()
        Dim data = TestData.Shipped()
        TestData.Write(data)
        Assert.Contains("OpenPasswordListWarningWindow();", New Browser("Linux").Html)
        data.Tables("PasswordLists").Rows.Add(10, "Servers", "\", "", 0, False, True, False, True, "")
        TestData.Write(data)
        Dim page As New Browser("Linux")
        Assert.DoesNotContain("OpenPasswordListWarningWindow();", page.Html)
        Assert.Contains("OpenPrivilegedAccountWarningWindow();", page.Html)
    End Sub

    <Fact>
    Public Sub CheckingHostTypesRebuildsTheOperatingSystems()
        TestData.Write(TestData.Standard())
        Dim page As New Browser("MySQL")
        Assert.Equal({"Linux", "Windows"}, page.Items("HostTypes"))
        Assert.Equal(LinuxSystems.Concat(WindowsSystems), page.Items("OperatingSystems"))
        page.Fields("HostTypes") = {"Windows"}
        page.Post("HostTypes")
        Assert.Equal(WindowsSystems, page.Items("OperatingSystems"))
    End Sub

    <Fact>
    Public Sub ChangingTheSiteReloadsItsListsAccountsAndMaintenanceWindow()
        TestData.Write(TestData.Standard())
        Dim page As New Browser("Linux")
        Assert.False(page.Shows("MaintenanceWindowDiv"))
        page.Fields("Sites") = {"1"}
        page.Post("Sites")
        Assert.Equal({"-- Select Password List --", "\Branch\Branch Servers"}, page.Items("PasswordListComboBox"))
        Assert.Equal({"-- Select Privileged Account Credential --", "Branch Admin"}, page.Items("PrivilegedAccountCredential"))
        Assert.Contains("Starts at 22:00, and finishes at 4:00.", page.Html)
    End Sub

    <Fact>
    Public Sub PickingAListWithoutAResetScheduleWarns()
        TestData.Write(TestData.Standard())
        Dim page As New Browser("Linux")
        page.Fields("PasswordListComboBox") = {"10"}
        page.Post("PasswordListComboBox")
        Assert.DoesNotContain("ShowResetOptionsWarning();", page.Html)
        page.Fields("Sites") = {"1"}
        page.Post("Sites")
        page.Fields("PasswordListComboBox") = {"11"}
        page.Post("PasswordListComboBox")
        Assert.Contains("ShowResetOptionsWarning();", page.Html)
    End Sub

    <Fact>
    Public Sub ResetPasswordFollowsPasswordResetEnabled()
        TestData.Write(TestData.Standard())
        Dim page As New Browser("Linux")
        page.Fields.Remove("PasswordResetEnabled")
        page.Post("PasswordResetEnabled")
        page.Fields("PasswordResetEnabled") = {"on"}
        page.Post("PasswordResetEnabled")
        Assert.Equal("True", page.Value("ResetPassword"))
        page.Fields.Remove("PasswordResetEnabled")
        page.Post("PasswordResetEnabled")
        Assert.Equal("False", page.Value("ResetPassword"))
    End Sub

    <Fact>
    Public Sub ChangingTheIntervalShowsItsSettings()
        TestData.Write(TestData.Standard())
        Dim page As New Browser("Linux")
        For Each interval In {"D", "W", "M"}
            page.Fields("Interval") = {interval}
            page.Post("Interval")
            Assert.Equal({interval = "D", interval = "W", interval = "M"}, {page.Shows("DailyDiv"), page.Shows("WeeklyDiv"), page.Shows("MonthlyDiv")})
        Next
    End Sub

    <Fact>
    Public Sub QueryHostsListsTheMatchingHostsAndClearResultsEmptiesTheGrid()
        TestData.Write(TestData.Standard())
        Dim page As New Browser("Linux")
        page.Fields("OperatingSystems") = {"Debian"}
        page.Post("QueryButton")
        Assert.Equal({"web01.corp.local", "db01.corp.local", "app01.lab.local"}, HostNames(page))
        page.Post("ClearButton")
        Assert.Empty(HostNames(page))
    End Sub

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
        Assert.Equal(5, job("ScriptID"))
    End Sub

    <Fact>
    Public Sub CancelGoesToTheJobList()
        TestData.Write(TestData.Standard())
        Dim page As New Browser("Linux")
        page.Post("CancelButton")
        Assert.Equal("/passwords/discovery/default.aspx", page.Location)
    End Sub

    <Fact>
    Public Sub ASessionWithNoSignedInUserIsRefused()
        TestData.Write(TestData.Standard())
        Dim page As New Browser("Linux", "APP_URL_NO_USER")
        Assert.Equal(HttpStatusCode.Unauthorized, page.Status)
        Assert.Contains("/passwords/discovery/addaccountjob.aspx", page.Html)
    End Sub

    <Fact>
    Public Sub NoHostTypesOrOperatingSystemsInTheDataGoesToRecordNotFound()
        Dim data = TestData.Standard()
        data.Tables("HostTypes").Clear()
        TestData.Write(data)
        Assert.Equal("/error/recordnotfound.aspx", New Browser("Linux").Location)
        data = TestData.Standard()
        data.Tables("OperatingSystems").Select("OperatingSystem = 'Junos'")(0).Delete()
        TestData.Write(data)
        Assert.Equal("/error/recordnotfound.aspx", New Browser("Juniper").Location)
        Assert.Null(New Browser("CiscoIOS").Location)
    End Sub

End Class
