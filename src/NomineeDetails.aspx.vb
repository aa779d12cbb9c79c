Imports System.Web.UI.WebControls

' Dialog of the Account Details page: the selected account's nominees, which it keeps in the session.
Public Class NomineeDetails
    Inherits System.Web.UI.Page

    Protected WithEvents uxDetailsGV As GridView

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        uxDetailsGV.DataSource = Session("Nominee")
        uxDetailsGV.DataBind()
    End Sub

End Class
