Namespace Passwordstate

    ''' <summary>
    ''' Both members go through Common's data-file helpers, so each call reads the whole data file
    ''' afresh rather than sharing any cached copy.
    ''' </summary>
    Public Class DiscoveryJob

        ''' <summary>
        ''' Only these job types also filter hosts by DatabaseServerType. Array Contains compares
        ''' ordinally and case-sensitively, so a JobType of "mysql" is not treated as a database job
        ''' and no server-type check is made.
        ''' </summary>
        Private Shared ReadOnly DatabaseJobTypes As String() = {"MSSQL", "MySQL", "MariaDB", "Oracle", "PostgreSQL"}

        ''' <summary>Stores one account discovery job in the data file, with every value given.</summary>
        Public Shared Sub AddAccountDiscoveryJob(ByVal JobName As String, ByVal JobDescription As String, ByVal InitialPassword As String, ByVal Title As String, ByVal Description As String,
                                                 ByVal PasswordListID As Integer, ByVal ScriptID As Integer, ByVal PrivilegedAccountID As Integer, ByVal OperatingSystems As String,
                                                 ByVal DiscoveryHour As Integer, ByVal DiscoveryMinute As Integer, ByVal Interval As String, ByVal DayOfWeek As Integer, ByVal DayOfMonth As Integer,
                                                 ByVal SimulationMode As Boolean, ByVal AccountsToDiscover As String, ByVal AccountsToExclude As String,
                                                 ByVal PasswordResetEnabled As Boolean, ByVal HeartbeatEnabled As Boolean, ByVal RequiresCheckOut As Boolean, ByVal ChangeOnCheckin As Boolean,
                                                 ByVal StartTime As String, ByVal GenRandomPassword As Boolean, ByVal ResetPassword As Boolean, ByVal HostTypes As String,
                                                 ByVal ActionName As String, ByVal ValidationScriptID As Integer, ByVal IncHostName As String, ByVal IncTagName As String,
                                                 ByVal ExcHostName As String, ByVal ExcTagName As String, ByVal SiteID As Integer, ByVal NextRunDate As DateTime,
                                                 ByVal AdminGroupName As String, ByVal ReportAllActivities As Boolean)
            ' The whole data set is loaded so that the file can be rewritten with every other
            ' table intact once the one row is added.
            Dim data As DataSet = Common.ReadData()
            ' Values are positional and must follow the DiscoveryJobs column order in the file's
            ' schema, so a new parameter needs a column at the matching position. The leading
            ' Nothing makes the first column take its default or auto-increment value.
            data.Tables("DiscoveryJobs").Rows.Add(Nothing, JobName, JobDescription, InitialPassword, Title, Description, PasswordListID, ScriptID, PrivilegedAccountID,
                                                  OperatingSystems, DiscoveryHour, DiscoveryMinute, Interval, DayOfWeek, DayOfMonth, SimulationMode, AccountsToDiscover,
                                                  AccountsToExclude, PasswordResetEnabled, HeartbeatEnabled, RequiresCheckOut, ChangeOnCheckin, StartTime, GenRandomPassword,
                                                  ResetPassword, HostTypes, ActionName, ValidationScriptID, IncHostName, IncTagName, ExcHostName, ExcTagName, SiteID,
                                                  NextRunDate, AdminGroupName, ReportAllActivities)
            ' Rewrites the entire file, schema included, holding the new row.
            Common.WriteData(data)
        End Sub

        ''' <summary>
        ''' The hosts of the site that run one of the colon-separated operating systems, whose HostName and Tag
        ''' contain the include filters and not the exclude filters (a blank filter filters nothing), and, for a
        ''' database job type, that run that database server. Returns their HostID and HostName.
        ''' </summary>
        Public Shared Function QueryHostsToProcess(ByVal IncHostName As String, ByVal IncTagName As String, ByVal ExcHostName As String, ByVal ExcTagName As String,
                                                   ByVal OperatingSystems As String, ByVal JobType As String, ByVal SiteID As String) As DataTable
            ' This is a case-insensitive substring test. IndexOf of an empty part returns 0, so a
            ' blank filter matches any host. For example, has("SRV-Web01", "web") is True.
            Dim has = Function(text As Object, part As String) text.ToString.IndexOf(part, StringComparison.OrdinalIgnoreCase) >= 0
            ' SiteID is compared as text, so "1" matches 1 but not "01". For example,
            ' "Windows:Linux" splits into two names that must equal OperatingSystem exactly. The
            ' exclude tests are guarded by the blank checks because has() would otherwise find ""
            ' in every host and exclude them all.
            Dim hosts As DataTable = Common.QueryTable("Hosts", Function(row) _
                row("SiteID").ToString = SiteID AndAlso OperatingSystems.Split(":"c).Contains(row("OperatingSystem").ToString) AndAlso
                has(row("HostName"), IncHostName) AndAlso has(row("Tag"), IncTagName) AndAlso
                (ExcHostName = "" OrElse Not has(row("HostName"), ExcHostName)) AndAlso (ExcTagName = "" OrElse Not has(row("Tag"), ExcTagName)) AndAlso
                (Not DatabaseJobTypes.Contains(JobType) OrElse row("DatabaseServerType").ToString = JobType))
            ' This projects just the two columns into a new table. Passing False for distinct
            ' keeps any rows that repeat.
            Return hosts.DefaultView.ToTable(False, "HostID", "HostName")
        End Function

    End Class

End Namespace
