Imports System.Web.UI.WebControls

' Dialog of the Account Details page: the selected account's joint holders, which it keeps in the session.
Public Class JointDetails
    Inherits System.Web.UI.Page

    Protected WithEvents uxDetailsGV As GridView

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        uxDetailsGV.DataSource = Session("Joint")
        uxDetailsGV.DataBind()
    End Sub

End Class
