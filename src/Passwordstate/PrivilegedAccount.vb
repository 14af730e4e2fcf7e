Namespace Passwordstate

    Public Class PrivilegedAccount

        ''' <summary>
        ''' The privileged accounts that the user may use (WithAccess), and those that the user may not
        ''' (WithoutAccess). UserIDs holds the users who may use an account, separated by semicolons.
        ''' </summary>
        Public Shared Function QueryUserAccessToPrivilegedAccounts(ByVal UserID As String, ByVal WithAccess As Boolean, ByVal WithoutAccess As Boolean) As DataTable
            Return Common.QueryTable("PrivilegedAccounts", Function(row) If(row("UserIDs").ToString.Split(";"c).Contains(UserID), WithAccess, WithoutAccess))
        End Function

    End Class

End Namespace
