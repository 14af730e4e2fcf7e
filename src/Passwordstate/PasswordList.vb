Namespace Passwordstate

    Public Class PasswordList

        ''' <summary>Every password list and folder; the callers do their own filtering.</summary>
        Public Shared Function GetBasicPasswordListInformation() As DataTable
            Return Common.QueryTable("PasswordLists", Function(row) True)
        End Function

    End Class

End Namespace
