' Builds and saves an account discovery job whose options depend on the JobType query-string
' value. On the first request it fills the combo boxes for scripts, host types, operating systems,
' sites, password lists and privileged account credentials, each filtered by job type or by the
' selected site. It also presets the heading, the description template and the reset script.
' Postbacks from the site and host type boxes rebuild the lists that depend on them, and the query
' button previews matching hosts. Saving checks the selections, joins the checked host types and
' operating systems into colon-delimited strings, computes the first run time and passes
' everything to Passwordstate.DiscoveryJob.AddAccountDiscoveryJob before returning to
' default.aspx.
Imports System.ComponentModel
Imports System.Text
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI


Partial Class passwords_discovery_addaccountjob
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Setup runs once per page visit, and the call order matters. QuerySites must run before
    ''' QueryPasswordLists and QueryPrivilegedAccounts, because both filter by Sites.SelectedValue,
    ''' which is the Internal item (value 0) right after QuerySites runs.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Postbacks skip all of this, so the lists built here are not rebuilt; the change handlers
        ' below refresh only the boxes that depend on the site or the host type.
        If Not Page.IsPostBack Then
            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' A newline is prefixed so the returned styling starts on its own line inside the
            ' literal.
            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

            If Session("NavigatedFromAdministration") = "True" Then
                NotificationImage.Visible = True
                Notification.Text = "You have navigated here from the Administration area, and have full access.</br ></br >"
            Else
                NotificationImage.Visible = False
                Notification.Visible = False
            End If

            ' When the session flags a passive node, the save button is disabled and its client
            ' click script is removed. The page can still be browsed, and the query button can
            ' still preview hosts, but no job can be saved from it.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
            End If

            ' Scripts must be filled before the Select Case below, because that block preselects
            ' one of its items by display text.
            QueryScripts()

            'Set the title of this add screen 
            Dim strJobType As String
            ' JobType drives every job-specific branch on this page: the heading, the host types,
            ' the operating systems, the action name and the validation script. A value matching
            ' no case leaves the heading and description unset and preselects no script.
            strJobType = Request.QueryString("JobType")
            Select Case strJobType
                Case "CiscoIOS"
                    JobTypeLabel.Text = "Add Cisco IOS Accounts Discovery Job"
                    Description.Text = "Cisco Account on [HostName]"
                    Scripts.FindItemByText("Reset Cisco Host Password").Selected = True
                Case "Fortigate"
                    JobTypeLabel.Text = "Add Fortigate Accounts Discovery Job"
                    Description.Text = "Fortigate Account on [HostName]"
                    Scripts.FindItemByText("Reset Fortigate Password").Selected = True
                Case "HPH3C"
                    JobTypeLabel.Text = "Add HP H3C Accounts Discovery Job"
                    Description.Text = "HP H3C Account on [HostName]"
                    Scripts.FindItemByText("Reset HP H3C Password").Selected = True
                Case "Juniper"
                    JobTypeLabel.Text = "Add Juniper Junos Accounts Discovery Job"
                    Description.Text = "Junos Account on [HostName]"
                    Scripts.FindItemByText("Reset Juniper Junos Password").Selected = True
                Case "Linux"
                    JobTypeLabel.Text = "Add Linux and Mac Accounts Discovery Job"
                    Description.Text = "Linux Account on [HostName]"
                    Scripts.FindItemByText("Reset Linux Password").Selected = True
                Case "MSSQL"
                    JobTypeLabel.Text = "Add MS SQL Database Accounts Discovery Job"
                    Description.Text = "MS SQL Account on [HostName]"
                    Scripts.FindItemByText("Reset SQL Password").Selected = True
                Case "MariaDB"
                    JobTypeLabel.Text = "Add MariaDB Database Accounts Discovery Job"
                    Description.Text = "MariaDB Database Account on [HostName]"
                    Scripts.FindItemByText("Reset MariaDB Password").Selected = True
                Case "MySQL"
                    JobTypeLabel.Text = "Add MySQL Database Accounts Discovery Job"
                    Description.Text = "MySQL Database Account on [HostName]"
                    Scripts.FindItemByText("Reset MySQL Password").Selected = True
                Case "Oracle"
                    JobTypeLabel.Text = "Add Oracle Database Accounts Discovery Job"
                    Description.Text = "Oracle Database Account on [HostName]"
                    Scripts.FindItemByText("Reset Oracle Password").Selected = True
                Case "PostgreSQL"
                    JobTypeLabel.Text = "Add PostgreSQL Database Accounts Discovery Job"
                    Description.Text = "PostgreSQL Database Account on [HostName]"
                    Scripts.FindItemByText("Reset PostgreSQL Password").Selected = True
                Case "SonicWALL"
                    JobTypeLabel.Text = "Add SonicWALL Accounts Discovery Job"
                    Description.Text = "SonicWALL Account on [HostName]"
                    Scripts.FindItemByText("Reset SonicWALL Password").Selected = True
                Case "WindowsAdmin"
                    JobTypeLabel.Text = "Add Windows Local Admin Accounts Discovery Job"
                    Description.Text = "Local Administrator Account on [HostName]"
                    Scripts.FindItemByText("Reset Windows Password").Selected = True
                    ' Only the WindowsAdmin job shows the group name field; SaveButton_Click
                    ' substitutes Administrators when that field is left blank for this job type.
                    LocalAdminGroupDIV.Visible = True
            End Select

            ' QueryHostTypes runs before QueryOperatingSystems because the MySQL branch of the
            ' latter reads the checked host types. On the first load nothing is checked yet, so
            ' that branch queries both Linux and Windows systems.
            QueryHostTypes()
            QueryOperatingSystems()
            QuerySites()
            QueryPasswordLists()
            QueryPrivilegedAccounts()

            JobName.Focus()

        End If
    End Sub

#Region "Query Functions"
    ''' <summary>
    ''' Adds one item per returned script, each inserted at the next index so rows keep their query
    ''' order, then sorts the box by text. Item values are script IDs, which SaveButton_Click reads
    ''' back as an Integer.
    ''' </summary>
    Sub QueryScripts()

        Dim dt As DataTable = Passwordstate.Script.QueryScripts("", True, False, True)

        Dim cbItem As RadComboBoxItem
        Dim intCounter As Integer

        intCounter = 0

        For Each dr As System.Data.DataRow In dt.Rows
            cbItem = New RadComboBoxItem
            cbItem.Text = dr("ScriptName").ToString
            cbItem.Value = dr("ScriptID")
            cbItem.ToolTip = dr("ScriptDescription").ToString
            Scripts.Items.Insert(intCounter, cbItem)
            intCounter = intCounter + 1
        Next

        ' Sorting is skipped when no script rows came back, which leaves the box empty.
        If intCounter > 0 Then
            Scripts.DataBind()
            Scripts.Sort = RadComboBoxSort.Ascending
            Scripts.SortItems()
        End If

    End Sub


    ''' <summary>
    ''' Fills the site box from the site location query and stores each site's maintenance start and
    ''' finish on its item. This lets Sites_SelectedIndexChanged show the maintenance window without
    ''' another query.
    ''' </summary>
    Sub QuerySites()

        Dim siteList(0) As String
        siteList(0) = ""

        Dim dt As DataTable = Passwordstate.SiteLocation.QuerySiteLocations(siteList)

        Dim cbItem As RadComboBoxItem
        Dim intCounter As Integer

        intCounter = 0

        For Each dr As System.Data.DataRow In dt.Rows
            cbItem = New RadComboBoxItem
            cbItem.Text = dr("SiteLocation").ToString
            cbItem.Value = dr("SiteID")
            cbItem.Attributes.Add("MaintenanceStart", dr("MaintenanceStart").ToString)
            cbItem.Attributes.Add("MaintenanceFinish", dr("MaintenanceFinish").ToString)

            Sites.Items.Insert(intCounter, cbItem)
            intCounter = intCounter + 1
        Next

        ' The Internal entry is added after the loop at index 0 and selected, so it always heads
        ' the list and is the default site. Its value 0 is what the password list and privileged
        ' account filters compare against SiteID. Its empty maintenance attributes keep the
        ' maintenance note hidden.
        Dim cbInternal As New RadComboBoxItem
        cbInternal.Text = "Internal"
        cbInternal.Value = "0"
        cbInternal.Selected = True
        cbInternal.Attributes.Add("MaintenanceStart", "")
        cbInternal.Attributes.Add("MaintenanceFinish", "")
        Sites.Items.Insert(0, cbInternal)
        Sites.DataBind()

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Loads every host type and keeps only those that fit the job type. For example, JobType Linux
    ''' keeps only the Linux host type, and WindowsAdmin keeps only Windows. Text and value are both
    ''' the host type name, which SaveButton_Click joins into the saved string and which the MySQL
    ''' operating system branch compares.
    ''' </summary>
    Sub QueryHostTypes()

        Dim intCounter As Integer
        Dim dt As DataTable
        Dim strJobType As String

        intCounter = 0
        strJobType = ""

        Dim hostTypeList(0) As String
        hostTypeList(0) = ""

        dt = Passwordstate.HostType.QueryHostTypes(hostTypeList)

        ' With no host types at all, the page path and method name are stored in
        ' Session("FunctionCall") and the request is redirected to the record-not-found page.
        ' Passing False leaves the response running, so the rest of this method and of Page_Load
        ' still executes.
        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            strJobType = Request.QueryString("JobType")

            Dim cbItem As RadComboBoxItem

            ' A new item is created for every row, but only matching items are inserted;
            ' intCounter keeps the insert position at the end of the list.
            For Each dr As System.Data.DataRow In dt.Rows
                cbItem = New RadComboBoxItem
                cbItem.Text = dr("HostType").ToString
                cbItem.Value = dr("HostType").ToString
                ' An unrecognised JobType matches no case, so the host type box stays empty and no
                ' error is raised.
                Select Case strJobType
                    Case "CiscoIOS"
                        If dr("HostType").ToString = "Router" Or dr("HostType").ToString = "Switch" Then
                            HostTypes.Items.Insert(intCounter, cbItem)
                            intCounter = intCounter + 1
                        End If
                    Case "HPH3C"
                        If dr("HostType").ToString = "Router" Or dr("HostType").ToString = "Switch" Then
                            HostTypes.Items.Insert(intCounter, cbItem)
                            intCounter = intCounter + 1
                        End If
                    Case "Fortigate"
                        If dr("HostType").ToString = "Firewall" Then
                            HostTypes.Items.Insert(intCounter, cbItem)
                            intCounter = intCounter + 1
                        End If
                    Case "Juniper"
                        If dr("HostType").ToString = "Router" Or dr("HostType").ToString = "Switch" Then
                            HostTypes.Items.Insert(intCounter, cbItem)
                            intCounter = intCounter + 1
                        End If
                    Case "Linux"
                        If dr("HostType").ToString = "Linux" Then
                            HostTypes.Items.Insert(intCounter, cbItem)
                            intCounter = intCounter + 1
                        End If
                    Case "MSSQL"
                        If dr("HostType").ToString = "Windows" Then
                            HostTypes.Items.Insert(intCounter, cbItem)
                            intCounter = intCounter + 1
                        End If
                    Case "MariaDB"
                        If dr("HostType").ToString = "Linux" Or dr("HostType").ToString = "Windows" Then
                            HostTypes.Items.Insert(intCounter, cbItem)
                            intCounter = intCounter + 1
                        End If
                    Case "MySQL"
                        If dr("HostType").ToString = "Linux" Or dr("HostType").ToString = "Windows" Then
                            HostTypes.Items.Insert(intCounter, cbItem)
                            intCounter = intCounter + 1
                        End If
                    Case "Oracle"
                        If dr("HostType").ToString = "Linux" Or dr("HostType").ToString = "Windows" Then
                            HostTypes.Items.Insert(intCounter, cbItem)
                            intCounter = intCounter + 1
                        End If
                    Case "PostgreSQL"
                        If dr("HostType").ToString = "Linux" Or dr("HostType").ToString = "Windows" Then
                            HostTypes.Items.Insert(intCounter, cbItem)
                            intCounter = intCounter + 1
                        End If
                    Case "SonicWALL"
                        If dr("HostType").ToString = "Firewall" Then
                            HostTypes.Items.Insert(intCounter, cbItem)
                            intCounter = intCounter + 1
                        End If
                    Case "WindowsAdmin"
                        If dr("HostType").ToString = "Windows" Then
                            HostTypes.Items.Insert(intCounter, cbItem)
                            intCounter = intCounter + 1
                        End If
                End Select
            Next
        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Rebuilds the operating system box from scratch, so it can be rerun after every host type
    ''' change. Some job types query by a single operating system name; the others query by one or
    ''' two host type names.
    ''' </summary>
    Sub QueryOperatingSystems()

        Dim intCounter As Integer
        Dim dt As DataTable
        Dim strJobType As String

        intCounter = 0
        ' dt starts as an empty table. An unrecognised JobType matches no case below, reaches the
        ' row check with zero rows and is sent to the record-not-found page.
        dt = New DataTable

        OperatingSystems.Items.Clear()

        strJobType = Request.QueryString("JobType")
        Select Case strJobType
            Case "CiscoIOS"
                dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByOperatingSystem("Cisco IOS")
            Case "HPH3C"
                dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByOperatingSystem("HP H3C")
            Case "Fortigate"
                dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByOperatingSystem("Fortigate")
            Case "Juniper"
                dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByOperatingSystem("Junos")
            Case "Linux"
                Dim arrHostType(0) As String
                arrHostType(0) = "Linux"
                dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByHostType(arrHostType)
            Case "MSSQL"
                Dim arrHostType(0) As String
                arrHostType(0) = "Windows"
                dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByHostType(arrHostType)
            Case "MariaDB"
                Dim arrHostType(1) As String
                arrHostType(0) = "Linux"
                arrHostType(1) = "Windows"
                dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByHostType(arrHostType)
            Case "MySQL"
                ' Check to see if any OS's are selected, that are not Windows or Linux hosttypes, Just in-case a user deleted some host types
                Dim bolWindows, bolLinux As Boolean
                bolWindows = False
                bolLinux = False

                For Each hostType As RadComboBoxItem In HostTypes.CheckedItems
                    If hostType.Value = "Windows" Then
                        bolWindows = True
                    End If
                    If hostType.Value = "Linux" Then
                        bolLinux = True
                    End If
                Next
                ' No host types selected, or both Windows and Linux host types selected
                If bolWindows = False And bolLinux = False Or (bolWindows = True And bolLinux = True) Then
                    Dim arrHostType(1) As String
                    arrHostType(0) = "Linux"
                    arrHostType(1) = "Windows"
                    dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByHostType(arrHostType)
                End If
                If bolWindows = True And bolLinux = False Then
                    Dim arrHostType(0) As String
                    arrHostType(0) = "Windows"
                    dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByHostType(arrHostType)
                End If
                If bolWindows = False And bolLinux = True Then
                    Dim arrHostType(0) As String
                    arrHostType(0) = "Linux"
                    dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByHostType(arrHostType)
                End If
            Case "Oracle"
                Dim arrHostType(1) As String
                arrHostType(0) = "Linux"
                arrHostType(1) = "Windows"
                dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByHostType(arrHostType)
            Case "PostgreSQL"
                Dim arrHostType(1) As String
                arrHostType(0) = "Linux"
                arrHostType(1) = "Windows"
                dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByHostType(arrHostType)
            Case "SonicWALL"
                dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByOperatingSystem("SonicWALL")
            Case "WindowsAdmin"
                Dim arrHostType(0) As String
                arrHostType(0) = "Windows"
                dt = Passwordstate.OperatingSystem.QueryOperatingSystemsByHostType(arrHostType)
        End Select

        ' An empty result also covers the case where no systems match the chosen host types. The
        ' redirect does not end the response, so dt is still disposed below.
        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            Dim cbItem As RadComboBoxItem
            For Each dr As System.Data.DataRow In dt.Rows
                cbItem = New RadComboBoxItem
                cbItem.Text = dr("OperatingSystem").ToString
                cbItem.Value = dr("OperatingSystem").ToString
                ' Rows with these two operating system names are left out. intCounter advances
                ' only for inserted items, so insert positions stay contiguous.
                If dr("OperatingSystem").ToString <> "Windows Server 2003" And dr("OperatingSystem").ToString <> "Windows Small Business Server 2003" Then
                    OperatingSystems.Items.Insert(intCounter, cbItem)
                    intCounter = intCounter + 1
                End If
            Next
        End If

        dt.Dispose()

    End Sub

#End Region

    ''' <summary>
    ''' Rebuilds the operating system list after the host type selection changes. The box is cleared
    ''' first, so any earlier operating system checks are lost; only the MySQL job's list actually
    ''' depends on the host types.
    ''' </summary>
    Private Sub HostTypes_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles HostTypes.SelectedIndexChanged
        QueryOperatingSystems()
    End Sub

    ''' <summary>
    ''' Leaves the page without saving; nothing entered so far has been stored.
    ''' </summary>
    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    Protected Sub Interval_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Interval.SelectedIndexChanged
        ShowIntervalSettings()
    End Sub

    ''' <summary>
    ''' Exactly one schedule panel is visible at a time, and any value other than D or W shows the
    ''' monthly panel.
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

#Region "Query Methods"
    ''' <summary>
    ''' Lists the password lists that belong to the selected site, are not folders, have password
    ''' reset enabled and are not private. Each item is labelled with its tree path. A value-0
    ''' placeholder is added on top after sorting, and SaveButton_Click refuses to save while it is
    ''' selected.
    ''' </summary>
    Sub QueryPasswordLists()

        PasswordListComboBox.Items.Clear()

        Dim cbItem As RadComboBoxItem
        Dim intCounter As Integer
        Dim dt As DataTable

        Dim strSiteID As String = ""
        dt = Passwordstate.PasswordList.GetBasicPasswordListInformation
        strSiteID = Sites.SelectedValue
        intCounter = 0

        For Each dr As System.Data.DataRow In dt.Rows
            ' The selected site value is compared with the row's SiteID. With Internal selected
            ' (value 0), only rows whose SiteID is 0 are listed.
            If strSiteID = dr("SiteID") Then
                If dr("Folder").ToString = "False" And dr("PasswordResetEnabled") = "True" And dr("PrivatePasswordList") = "False" Then
                    cbItem = New RadComboBoxItem
                    ' The root path is a lone backslash, so no extra separator is added. TreePath
                    ' \ with list Servers gives \Servers, while TreePath \Ops gives \Ops\Servers.
                    If dr("TreePath").ToString = "\" Then
                        cbItem.Text = dr("TreePath").ToString & dr("PasswordList")
                    Else
                        cbItem.Text = dr("TreePath").ToString & "\" & dr("PasswordList")
                    End If
                    cbItem.Value = dr("PasswordListID")
                    cbItem.ToolTip = dr("Description") & ControlChars.Cr & "(Tree Path = " & dr("TreePath").ToString & ")"
                    ' The schedule flag is kept on the item for
                    ' PasswordListComboBox_SelectedIndexChanged, which warns when the chosen list
                    ' has no reset schedule.
                    cbItem.Attributes.Add("EnablePasswordResetSchedule", dr("EnablePasswordResetSchedule").ToString)
                    ' Lists without an image get the default key bullet; the others point into the
                    ' lookup images folder.
                    If dr("ImageFileName").ToString = "" Then
                        cbItem.ImageUrl = "~/images/bullet_key.png"
                    Else
                        cbItem.ImageUrl = "/images/LookupImages/" & dr("ImageFileName").ToString()
                    End If
                    PasswordListComboBox.Items.Insert(intCounter, cbItem)
                    intCounter = intCounter + 1
                End If
            End If
        Next

        If intCounter > 0 Then
            PasswordListComboBox.DataBind()
            PasswordListComboBox.Sort = RadComboBoxSort.Ascending
            PasswordListComboBox.SortItems()
        End If


        ' The placeholder is inserted after sorting so it stays first rather than being sorted
        ' among the lists. Its False schedule flag never triggers the warning, because the change
        ' handler ignores value 0.
        Dim cbPlaceholder As New RadComboBoxItem
        cbPlaceholder.Text = "-- Select Password List --"
        cbPlaceholder.Value = "0"
        cbPlaceholder.Attributes.Add("EnablePasswordResetSchedule", "False")
        cbPlaceholder.Selected = True
        PasswordListComboBox.Items.Insert(0, cbPlaceholder)

        ' When no list qualifies, a client-side warning window opens once the page has loaded.
        If intCounter = 0 Then
            Dim radalert As String = "OpenPasswordListWarningWindow();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "JavaScript", radalert, True)
        End If

    End Sub

    ''' <summary>
    ''' Changing the site invalidates both site-filtered boxes, so they are cleared and refilled for
    ''' the new site. The maintenance note is then updated from the attributes QuerySites stored on
    ''' the selected item.
    ''' </summary>
    Private Sub Sites_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles Sites.SelectedIndexChanged
        ' Clear out selected sites and password lists
        PrivilegedAccountCredential.Items.Clear()
        PasswordListComboBox.Items.Clear()
        QueryPrivilegedAccounts()
        QueryPasswordLists()

        ' Only show maintenance window hours if the selected site has them set
        If Sites.SelectedItem.Attributes("MaintenanceStart") <> "" Then
            MaintenanceWindowDiv.Visible = True
            ' The stored values are shown as hours with :00 appended; a start of 22 and a finish
            ' of 4 reads "Starts at 22:00, and finishes at 4:00."
            MaintenanceWindow.Text = "Starts at " & Sites.SelectedItem.Attributes("MaintenanceStart") & ":00, and finishes at " & Sites.SelectedItem.Attributes("MaintenanceFinish").ToString() & ":00."
        Else
            MaintenanceWindowDiv.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Lists the privileged account credentials that the user in Session("UserID") can access,
    ''' restricted to the selected site. The description is the text and the user name is the
    ''' tooltip. Like the password list box, it gets a value-0 placeholder on top after sorting,
    ''' which is the value SaveButton_Click rejects.
    ''' </summary>
    Sub QueryPrivilegedAccounts()

        Dim cbItem As RadComboBoxItem
        Dim intCounter As Integer
        Dim dt As DataTable

        Dim strSiteID As String = ""
        dt = Passwordstate.PrivilegedAccount.QueryUserAccessToPrivilegedAccounts(Session("UserID"), True, False)
        ' This is read from Sites at call time; during Page_Load it is the Internal item.
        strSiteID = Sites.SelectedValue
        intCounter = 0

        For Each dr As System.Data.DataRow In dt.Rows
            If strSiteID = dr("SiteID") Then
                cbItem = New RadComboBoxItem
                cbItem.Text = dr("Description").ToString
                cbItem.Value = dr("PrivilegedAccountID")
                cbItem.ToolTip = "UserName = " & dr("UserName").ToString
                PrivilegedAccountCredential.Items.Insert(intCounter, cbItem)
                intCounter = intCounter + 1
            End If
        Next

        If intCounter > 0 Then
            PrivilegedAccountCredential.DataBind()
            PrivilegedAccountCredential.Sort = RadComboBoxSort.Ascending
            PrivilegedAccountCredential.SortItems()
        End If

        Dim cbPlaceholder As New RadComboBoxItem
        cbPlaceholder.Text = "-- Select Privileged Account Credential --"
        cbPlaceholder.Value = "0"
        PrivilegedAccountCredential.Items.Insert(0, cbPlaceholder)

        ' An empty result opens a client-side warning, in the same way QueryPasswordLists does.
        If intCounter = 0 Then
            Dim radalert As String = "OpenPrivilegedAccountWarningWindow();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "JavaScript", radalert, True)
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Checks the selections, converts the form into the arguments of AddAccountDiscoveryJob and
    ''' returns to default.aspx. The placeholder check and the count check each stop the save with
    ''' an alert before anything is written.
    ''' </summary>
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Dim scriptID As Integer = 0

        ' Both boxes use value 0 for their placeholder, so this catches either box left on its
        ' placeholder.
        If PasswordListComboBox.SelectedValue = "0" Or PrivilegedAccountCredential.SelectedValue = "0" Then
            RadAjaxManager1.Alert("You must select a Password List and Privileged Account Credential before saving.")
            Exit Sub
        End If

        ' Need to do some validation on which destination lists have been selected
        Dim hostTypeCount As Integer = HostTypes.CheckedItems.Count
        Dim osCount As Integer = OperatingSystems.CheckedItems.Count
        ' A job needs at least one host type and one operating system, because both are saved as
        ' colon-delimited lists built from the checked items.
        If hostTypeCount = 0 Or osCount = 0 Then
            RadAjaxManager1.Alert("You must select at least one Host Type and Operating System before saving.")
            Exit Sub
        End If

        'Create Colon delimated String of operating systems selected in the listView
        Dim strOperatingSystems As String = ""
        ' Each checked value is appended with a trailing colon, which TrimEnd then removes; two
        ' checked systems A and B give A:B.
        For Each os As RadComboBoxItem In OperatingSystems.CheckedItems
            strOperatingSystems = strOperatingSystems & os.Value & ":"
        Next
        strOperatingSystems = strOperatingSystems.TrimEnd(":")

        ' Create Colon delimated String of hostTypes in the ListView
        Dim strHostTypes As String = ""
        For Each hostType As RadComboBoxItem In HostTypes.CheckedItems
            strHostTypes = strHostTypes & hostType.Value & ":"
        Next
        strHostTypes = strHostTypes.TrimEnd(":")


        ' Query the scheduled start time of the discovery job
        Dim strStartTime As String

        ' The hour and minute values are joined with a colon exactly as they are, with no padding;
        ' values 9 and 05 give 9:05.
        strStartTime = CheckInHour.SelectedValue & ":" & CheckInMin.SelectedValue

        Dim intValidationScriptID As Integer = 0

        ' strActionName starts as the raw JobType. The Select Case below replaces it with a
        ' readable name and looks up the job type's validation script by its script name.
        Dim strActionName As String = Request.QueryString("JobType")

        ' The selected script value is converted implicitly to Integer. It is the reset script
        ' preselected in Page_Load unless the user picked another.
        scriptID = Scripts.SelectedValue

        ' For an unrecognised JobType, strActionName keeps the raw query-string value and the
        ' validation script ID stays 0.
        Select Case strActionName
            Case "CiscoIOS"
                strActionName = "Cisco IOS Accounts"
                intValidationScriptID = Passwordstate.Script.GetValidationScriptID("Validate Password for Cisco Account", True)
            Case "HPH3C"
                strActionName = "HP H3C Accounts"
                intValidationScriptID = Passwordstate.Script.GetValidationScriptID("Validate Password for HP H3C Account", True)
            Case "Fortigate"
                strActionName = "Fortigate Accounts"
                intValidationScriptID = Passwordstate.Script.GetValidationScriptID("Validate Password for Fortigate Account", True)
            Case "Juniper"
                strActionName = "Juniper Junos Accounts"
                intValidationScriptID = Passwordstate.Script.GetValidationScriptID("Validate Password for Juniper Junos Account", True)
            Case "Linux"
                strActionName = "Linux And Mac Accounts"
                intValidationScriptID = Passwordstate.Script.GetValidationScriptID("Validate Password for Linux Account", True)
            Case "MSSQL"
                strActionName = "MS SQL Database Accounts"
                intValidationScriptID = Passwordstate.Script.GetValidationScriptID("Validate Password for SQL Account", True)
            Case "MySQL"
                strActionName = "MySQL Database Accounts"
                intValidationScriptID = Passwordstate.Script.GetValidationScriptID("Validate Password for MySQL Account", True)
            Case "MariaDB"
                strActionName = "MariaDB Database Accounts"
                intValidationScriptID = Passwordstate.Script.GetValidationScriptID("Validate Password for MariaDB Account", True)
            Case "Oracle"
                strActionName = "Oracle Database Accounts"
                intValidationScriptID = Passwordstate.Script.GetValidationScriptID("Validate Password for Oracle Account", True)
            Case "PostgreSQL"
                strActionName = "PostgreSQL Database Accounts"
                intValidationScriptID = Passwordstate.Script.GetValidationScriptID("Validate Password for PostgreSQL Account", True)
            Case "SonicWALL"
                strActionName = "SonicWALL Accounts"
                intValidationScriptID = Passwordstate.Script.GetValidationScriptID("Validate Password for SonicWALL Account", True)
            Case "WindowsAdmin"
                strActionName = "Windows Local Admin Accounts"
                intValidationScriptID = Passwordstate.Script.GetValidationScriptID("Validate Password for Windows Account", True)
        End Select

        Dim nextRunDate As DateTime
        ' The first run time is computed from the schedule fields at save time and stored with the
        ' job.
        nextRunDate = GetNextAgentSchedule()
        Dim strAdminGroupName As String = ""

        strAdminGroupName = AdminGroupName.Text

        ' A blank group name is replaced only for the WindowsAdmin job; other job types save
        ' whatever was typed, including an empty string.
        If Request.QueryString("JobType") = "WindowsAdmin" And strAdminGroupName = "" Then
            strAdminGroupName = "Administrators"
        End If

        ' Arguments are passed by position, so their order must match the parameter list of
        ' AddAccountDiscoveryJob. The three CBool calls convert the True/False values of the
        ' random password, reset and report-all choices.
        Passwordstate.DiscoveryJob.AddAccountDiscoveryJob(JobName.Text, JobDescription.Text, InitialPassword.Text, Title_Field.Text, Description.Text, PasswordListComboBox.SelectedValue, scriptID, PrivilegedAccountCredential.SelectedValue, strOperatingSystems, DiscoveryHour.SelectedValue, DiscoveryMinute.SelectedValue, Interval.SelectedValue, DayOfWeek.SelectedValue, DayOfMonth.SelectedValue, SimulationMode.Checked, AccountsToDiscover.Text, AccountsToExclude.Text, PasswordResetEnabled.Checked, HeartbeatEnabled.Checked, RequiresCheckOut.Checked, ChangeOnCheckin.Checked, strStartTime, CBool(GenRandomPassword.SelectedValue), CBool(ResetPassword.SelectedValue), strHostTypes, strActionName, intValidationScriptID, IncHostName.Text, IncTagName.Text, ExcHostName.Text, ExcTagName.Text, Sites.SelectedValue, nextRunDate, strAdminGroupName, CBool(ReportAllActivities.SelectedValue))

        Response.Redirect("default.aspx")
    End Sub

    ''' <summary>
    ''' Builds a candidate from today's date plus the selected hour and minute, and moves it forward
    ''' by one period if that time has already passed. For an Interval other than D, W or M, no
    ''' branch runs and the default DateTime value is returned.
    ''' </summary>
    Function GetNextAgentSchedule() As DateTime
        ' Get the next run date and time of the job
        Dim nextRunTime As DateTime

        ' Only the date part is kept, so the hour and minute are added to midnight; the current
        ' time is fetched again for each comparison.
        Dim scheduleDate As DateTime = Passwordstate.Common.GetCurrentDateTime().Date

        If Interval.SelectedValue = "D" Then
            nextRunTime = scheduleDate.AddHours(DiscoveryHour.SelectedValue).AddMinutes(DiscoveryMinute.SelectedValue)
            ' With a 09:30 schedule at 14:00, today's 09:30 has passed, so the run moves to 09:30
            ' tomorrow; a 16:00 schedule stays on today.
            If nextRunTime < Passwordstate.Common.GetCurrentDateTime() Then
                nextRunTime = nextRunTime.AddDays(1)
            End If
        End If

        If Interval.SelectedValue = "W" Then
            ' Moves to this week's Sunday and then forward to the chosen day: the selected value
            ' minus 1 is offset against DayOfWeek, where Sunday is 0. With value 3 on a Thursday
            ' (4), AddDays(2 - 4) gives this week's Tuesday, which has passed, so seven days are
            ' added to reach next Tuesday.
            scheduleDate = scheduleDate.AddDays(CInt(DayOfWeek.SelectedValue - 1) - scheduleDate.DayOfWeek)
            nextRunTime = scheduleDate.AddHours(DiscoveryHour.SelectedValue).AddMinutes(DiscoveryMinute.SelectedValue)
            If nextRunTime < Passwordstate.Common.GetCurrentDateTime() Then
                nextRunTime = nextRunTime.AddDays(7)
            End If
        End If

        If Interval.SelectedValue = "M" Then
            Dim intMonth, intYear As Integer
            intYear = scheduleDate.Year
            intMonth = scheduleDate.Month
            ' Day value 0 selects the last day of the month rather than a numbered day.
            If DayOfMonth.SelectedValue = "0" Then
                ' This is a last of month job
                scheduleDate = GetLastDayOfMonth(intMonth, intYear)
                nextRunTime = scheduleDate.AddHours(DiscoveryHour.SelectedValue).AddMinutes(DiscoveryMinute.SelectedValue)
                ' GetLastDayOfMonth accepts a month of 13, so in December the fallback below
                ' resolves to the last day of January of the next year.
                If nextRunTime < Passwordstate.Common.GetCurrentDateTime() Then
                    ' If this month's run time has already passed, the run moves to the last day of next month.
                    nextRunTime = GetLastDayOfMonth(intMonth + 1, intYear).AddHours(DiscoveryHour.SelectedValue).AddMinutes(DiscoveryMinute.SelectedValue)
                End If
            Else
                ' This is not a last of month job
                Dim strDate As String = intYear & "-" & intMonth & "-" & DayOfMonth.SelectedValue
                Dim isValid As Boolean = False
                ' The chosen day is tried against the current month as a year-month-day string.
                ' For example, day 30 in a 28-day month fails IsDate, and the schedule falls back
                ' to that month's last day.
                isValid = IsDate(strDate)

                If isValid Then
                    ' The validated string is converted implicitly to a DateTime here.
                    scheduleDate = strDate
                Else
                    scheduleDate = GetLastDayOfMonth(intMonth, intYear)
                End If
                nextRunTime = scheduleDate.AddHours(DiscoveryHour.SelectedValue).AddMinutes(DiscoveryMinute.SelectedValue)
                ' A valid day that has passed moves on with AddMonths, which clamps to the target
                ' month's last day: day 31 followed by a 30-day month gives the 30th. A day the
                ' month lacked is rebuilt with DateSerial in the next month, where month 13 rolls
                ' into January.
                If nextRunTime < Passwordstate.Common.GetCurrentDateTime() Then
                    ' A day that this month lacks is in the next one, as every shorter month is followed by one of 31 days.
                    nextRunTime = If(isValid, nextRunTime.AddMonths(1), DateSerial(intYear, intMonth + 1, DayOfMonth.SelectedValue).AddHours(DiscoveryHour.SelectedValue).AddMinutes(DiscoveryMinute.SelectedValue))
                End If
            End If
        End If

        Return nextRunTime

    End Function

    ''' <summary>
    ''' Day 0 of the following month is the day before its first, which DateSerial resolves to the
    ''' last day of intMonth. For example, month 2 gives DateSerial(year, 3, 0), the last day of
    ''' February, leap years included; months above 12 roll into the next year.
    ''' </summary>
    Function GetLastDayOfMonth(ByVal intMonth As Integer, ByVal intYear As Integer) As DateTime
        Return DateSerial(intYear, intMonth + 1, 0)
    End Function

    ''' <summary>
    ''' The flag tested here comes from the attribute QueryPasswordLists stored on each item.
    ''' </summary>
    Protected Sub PasswordListComboBox_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles PasswordListComboBox.SelectedIndexChanged

        ' Only show a warning below if password reset is enabled, but they haven't chosen a PasswordList with PasswordReset enabled too
        If PasswordListComboBox.SelectedValue <> "0" Then
            If PasswordListComboBox.SelectedItem.Attributes("EnablePasswordResetSchedule") = "False" Then
                Dim radalert As String = "ShowResetOptionsWarning();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "JavaScript", radalert, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the ResetPassword choice in step with the password reset checkbox. The Boolean Checked
    ''' value is compared with the string False through VB's implicit conversion.
    ''' </summary>
    Private Sub PasswordResetEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles PasswordResetEnabled.CheckedChanged
        If PasswordResetEnabled.Checked = "False" Then
            ResetPassword.SelectedValue = "False"
        Else
            ResetPassword.SelectedValue = "True"
        End If
    End Sub

    ''' <summary>
    ''' Previews the hosts a job with the current filters would process, without saving anything.
    ''' The counter leaves the last checked text without a separator, so A, B and C give A:B:C, and
    ''' an empty string is sent when nothing is checked. Items have identical text and value, so
    ''' this matches the string SaveButton_Click builds.
    ''' </summary>
    Protected Sub QueryButton_Click(sender As Object, e As EventArgs) Handles QueryButton.Click
        Dim sb As New StringBuilder()

        Dim count As Integer = 1
        Dim items = OperatingSystems.CheckedItems
        If items.Count <> 0 Then
            For Each item In items
                If count <> items.Count Then
                    sb.Append(item.Text + ":")
                Else
                    sb.Append(item.Text)
                End If

                count = count + 1
            Next
        End If

        RadGrid1.DataSource = Passwordstate.DiscoveryJob.QueryHostsToProcess(IncHostName.Text, IncTagName.Text, ExcHostName.Text, ExcTagName.Text, sb.ToString(), Request.QueryString("JobType"), Sites.SelectedValue)
        RadGrid1.Rebind()
    End Sub

    ''' <summary>
    ''' Binding an empty array makes the preview grid show no rows.
    ''' </summary>
    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        RadGrid1.DataSource = {}
        RadGrid1.Rebind()
    End Sub

End Class
