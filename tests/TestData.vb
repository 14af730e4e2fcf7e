''' <summary>
''' Writes the data file that the served page reads (APP_DATA_FILE), starting from the built-in records
''' that ship with the page (APP_SHIPPED_DATA), and reads back what the page stored.
''' </summary>
Public Class TestData

    Public Shared Function Shipped() As DataSet
        Return Read("APP_SHIPPED_DATA")
    End Function

    ''' <summary>
    ''' Internal (site 0) and Branch Office (site 1, maintenance 22 to 4): a usable password list and a
    ''' privileged account of the signed-in user at each (and one of other users), and hosts.
    ''' </summary>
    Public Shared Function Standard() As DataSet
        Dim data = Shipped()
        data.Tables("SiteLocations").Rows.Add(1, "Branch Office", 22, 4)
        data.Tables("PasswordLists").Rows.Add(10, "Servers", "\", "Server accounts", 0, False, True, False, True, "")
        data.Tables("PasswordLists").Rows.Add(11, "Branch Servers", "\Branch", "Branch accounts", 1, False, True, False, False, "")
        data.Tables("PrivilegedAccounts").Rows.Add(20, "Domain Admin", "corp\admin", 0, "admin")
        data.Tables("PrivilegedAccounts").Rows.Add(21, "Branch Admin", "branch\admin", 1, "admin")
        data.Tables("PrivilegedAccounts").Rows.Add(22, "Helpdesk", "corp\helpdesk", 0, "helpdesk;someone")
        data.Tables("Hosts").Rows.Add(30, "web01.corp.local", "web", "Debian", 0, "")
        data.Tables("Hosts").Rows.Add(31, "web02.corp.local", "web;dmz", "Ubuntu", 0, "")
        data.Tables("Hosts").Rows.Add(32, "db01.corp.local", "database", "Debian", 0, "MySQL")
        data.Tables("Hosts").Rows.Add(33, "app01.lab.local", "web", "Debian", 0, "")
        data.Tables("Hosts").Rows.Add(34, "sql01.corp.local", "database", "Windows Server 2022", 0, "MSSQL")
        data.Tables("Hosts").Rows.Add(35, "web03.corp.local", "web", "Debian", 1, "")
        Return data
    End Function

    Public Shared Sub Write(data As DataSet)
        data.WriteXml(Environment.GetEnvironmentVariable("APP_DATA_FILE"), XmlWriteMode.WriteSchema)
    End Sub

    Public Shared Function StoredJobs() As DataRowCollection
        Return Read("APP_DATA_FILE").Tables("DiscoveryJobs").Rows
    End Function

    Private Shared Function Read(fileVariable As String) As DataSet
        Dim data As New DataSet
        data.ReadXml(Environment.GetEnvironmentVariable(fileVariable), XmlReadMode.ReadSchema)
        Return data
    End Function

End Class
