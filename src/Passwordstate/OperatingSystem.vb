Namespace Passwordstate

    Public Class OperatingSystem

        Public Shared Function QueryOperatingSystemsByOperatingSystem(ByVal OperatingSystem As String) As DataTable
            ' This is an exact match on the OperatingSystem column.
            Return Common.QueryTable("OperatingSystems", Function(row) row("OperatingSystem") = OperatingSystem)
        End Function

        Public Shared Function QueryOperatingSystemsByHostType(ByVal HostTypes As String()) As DataTable
            ' The match is exact and case-sensitive. An empty array gives an empty table, and
            ' unlike HostType's query, a single blank name matches nothing rather than everything.
            Return Common.QueryTable("OperatingSystems", Function(row) HostTypes.Contains(row("HostType").ToString))
        End Function

    End Class

End Namespace
