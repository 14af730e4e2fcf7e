Namespace Passwordstate

    Public Class Common

        Private Shared ReadOnly DataFileLock As New Object

        ''' <summary>Refuses the request when its session holds no signed-in user.</summary>
        Public Shared Sub QuerySessionStatus(ByVal PagePath As String)
            Dim context As HttpContext = HttpContext.Current
            If context.Session("UserID") Is Nothing OrElse context.Session("UserID").ToString = "" Then
                context.Response.StatusCode = 401
                context.Response.Write("Not signed in: " & HttpUtility.HtmlEncode(PagePath))
                context.Response.End()
            End If
        End Sub

        ''' <summary>The site's styling, as a style block for the page head.</summary>
        Public Shared Function ReturnCSSStyling() As String
            Return "<style type=""text/css"">" & WebConfigurationManager.AppSettings("CSSStyling") & "</style>"
        End Function

        Public Shared Function GetCurrentDateTime() As DateTime
            Return DateTime.Now
        End Function

        ''' <summary>The data file named by the DataFile setting: a DataSet written with its schema.</summary>
        Friend Shared Function ReadData() As DataSet
            Dim data As New DataSet
            SyncLock DataFileLock
                data.ReadXml(HostingEnvironment.MapPath(WebConfigurationManager.AppSettings("DataFile")), XmlReadMode.ReadSchema)
            End SyncLock
            Return data
        End Function

        Friend Shared Sub WriteData(ByVal data As DataSet)
            SyncLock DataFileLock
                data.WriteXml(HostingEnvironment.MapPath(WebConfigurationManager.AppSettings("DataFile")), XmlWriteMode.WriteSchema)
            End SyncLock
        End Sub

        ''' <summary>The rows of one table of the data file that match, in a table of their own.</summary>
        Friend Shared Function QueryTable(ByVal TableName As String, ByVal Match As Func(Of DataRow, Boolean)) As DataTable
            Dim table As DataTable = ReadData().Tables(TableName)
            Dim result As DataTable = table.Clone()
            For Each row As DataRow In table.Rows
                If Match(row) Then result.ImportRow(row)
            Next
            Return result
        End Function

        ''' <summary>True when the list holds one blank name, meaning all, or holds this name.</summary>
        Friend Shared Function ListHolds(ByVal Names As String(), ByVal Name As Object) As Boolean
            Return (Names.Length = 1 AndAlso Names(0) = "") OrElse Names.Contains(Name.ToString)
        End Function

    End Class

End Namespace
