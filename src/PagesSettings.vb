Imports System.Web
Imports System.Web.Configuration
Imports System.Web.UI

' Mono applies the <pages enableEventValidation> setting of web.config only to the pages that it
' compiles from markup: this module applies it to the site's precompiled page classes too.
Public Class PagesSettings
    Implements IHttpModule

    Public Sub Init(ByVal application As HttpApplication) Implements IHttpModule.Init
        AddHandler application.PreRequestHandlerExecute, AddressOf ApplyToPage
    End Sub

    Private Sub ApplyToPage(ByVal sender As Object, ByVal e As EventArgs)
        Dim page As Page = TryCast(HttpContext.Current.Handler, Page)
        If page IsNot Nothing Then
            page.EnableEventValidation = CType(WebConfigurationManager.GetSection("system.web/pages"), PagesSection).EnableEventValidation
        End If
    End Sub

    Public Sub Dispose() Implements IHttpModule.Dispose
    End Sub

End Class
