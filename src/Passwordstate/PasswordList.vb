Namespace Passwordstate

    Public Class PasswordList

        ''' <summary>Every password list and folder; the callers do their own filtering.</summary>
        Public Shared Function GetBasicPasswordListInformation() As DataTable
            Return Common.ReadData().Tables("PasswordLists")
        End Function

    End Class

End Namespace
