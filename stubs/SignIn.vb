' STAND-IN for the site's sign-in, a part that is not here: at the start of each session it signs
' in the user that the settings SignInUserId and SignInParentLoginId of web.config name.
Imports System.Configuration
Imports System.Web

Public Class SignIn
    Implements IHttpModule

    Public Sub Init(ByVal application As HttpApplication) Implements IHttpModule.Init
        AddHandler application.PostAcquireRequestState, AddressOf SignInNewSession
    End Sub

    Private Sub SignInNewSession(ByVal sender As Object, ByVal e As EventArgs)
        If HttpContext.Current.Session Is Nothing OrElse Not HttpContext.Current.Session.IsNewSession Then Return
        SessionHelper.User = New HelpDeskUser With {.UserId = CInt(ConfigurationManager.AppSettings("SignInUserId"))}
        HttpContext.Current.Session("ParentLoginId") = ConfigurationManager.AppSettings("SignInParentLoginId")
    End Sub

    Public Sub Dispose() Implements IHttpModule.Dispose
    End Sub

End Class
