Namespace ASP

    ''' <summary>
    ''' The application class that the page's ApplicationInstance property is typed as.
    ''' </summary>
    Public Class global_asax
        Inherits Global.System.Web.HttpApplication
    End Class

End Namespace
