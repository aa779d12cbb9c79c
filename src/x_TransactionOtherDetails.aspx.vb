Imports System.Web.UI.WebControls

' Dialog of the Account Details page: what is under inward clearing for an account (?id=) at an org element (&OrgelementId=).
Public Class x_TransactionOtherDetails
    Inherits System.Web.UI.Page

    Protected WithEvents uxDetailsGV As GridView

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim clearing As New WsHelpDesk.Proxy.ClientClient
        uxDetailsGV.DataSource = clearing.GetInwordClearingAmount(CType(Request("id"), Integer), CType(Request("OrgelementId"), Integer), 0)
        clearing.Close()
        uxDetailsGV.DataBind()
    End Sub

End Class
