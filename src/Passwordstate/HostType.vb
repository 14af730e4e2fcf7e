Namespace Passwordstate

    Public Class HostType

        ''' <summary>The named host types; a list holding one blank name gives them all.</summary>
        Public Shared Function QueryHostTypes(ByVal HostTypes As String()) As DataTable
            Return Common.QueryTable("HostTypes", Function(row) Common.ListHolds(HostTypes, row("HostType")))
        End Function

    End Class

End Namespace
