Namespace Passwordstate

    Public Class SiteLocation

        ''' <summary>The named sites; a list holding one blank name gives them all.</summary>
        Public Shared Function QuerySiteLocations(ByVal SiteLocations As String()) As DataTable
            Return Common.QueryTable("SiteLocations", Function(row) Common.ListHolds(SiteLocations, row("SiteLocation")))
        End Function

    End Class

End Namespace
