Imports System.Web.UI.WebControls

' Dialog of the Account Details page: the selected account's rows that it keeps in the session
' under SessionKey, which each dialog page's directive names.
Public Class SessionDetails
    Inherits System.Web.UI.Page

    Protected WithEvents uxDetailsGV As GridView

    Public Property SessionKey() As String

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        uxDetailsGV.DataSource = Session(SessionKey)
        uxDetailsGV.DataBind()
    End Sub

End Class
