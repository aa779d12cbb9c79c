Imports System.Web.UI.WebControls

' Dialog of the Account Details page: a loan account's repayment schedule, which it keeps in the session.
Public Class RepaymentSchedule
    Inherits System.Web.UI.Page

    Protected WithEvents uxDetailsGV As GridView

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        uxDetailsGV.DataSource = Session("Repayment")
        uxDetailsGV.DataBind()
    End Sub

End Class
