Imports System.Web
Imports System.Web.SessionState

' The site's typed access to what a signed-in user keeps in the ASP.NET session.
Public NotInheritable Class SessionHelper

    Private Shared ReadOnly Property Session() As HttpSessionState
        Get
            Return HttpContext.Current.Session
        End Get
    End Property

    ' The signed-in user, set at sign-in.
    Public Shared Property User() As HelpDeskUser
        Get
            Return CType(Session("User"), HelpDeskUser)
        End Get
        Set(ByVal value As HelpDeskUser)
            Session("User") = value
        End Set
    End Property

    ' The org element of the account opened with ?aid=&oid=; 0 until one is.
    Public Shared Property SelectedAccountOrgElementId() As Integer
        Get
            Return CInt(Session("SelectedAccountOrgElementId"))
        End Get
        Set(ByVal value As Integer)
            Session("SelectedAccountOrgElementId") = value
        End Set
    End Property

End Class
