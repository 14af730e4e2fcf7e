' Stand-in for the product's sign-in, an outside service that is not rebuilt here. Registered in
' src/web.config, it gives a session that holds no UserID the user named by the SignedInUserID
' setting, as signing in would. With that setting blank, nobody is signed in.
Public Class SignInStandInModule
    Implements IHttpModule

    Public Sub Init(ByVal context As HttpApplication) Implements IHttpModule.Init
        AddHandler context.PostAcquireRequestState, AddressOf SignIn
    End Sub

    Private Sub SignIn(ByVal sender As Object, ByVal e As EventArgs)
        Dim session As SessionState.HttpSessionState = HttpContext.Current.Session
        Dim userID As String = WebConfigurationManager.AppSettings("SignedInUserID")
        If session IsNot Nothing AndAlso session("UserID") Is Nothing AndAlso userID <> "" Then session("UserID") = userID
    End Sub

    Public Sub Dispose() Implements IHttpModule.Dispose
    End Sub

End Class
