Imports System.Web
Imports System.Web.UI

Namespace UserControls

    ' Shows a message to the user, as a script alert on the page being served.
    Public NotInheritable Class MessageBox

        Public Shared Sub Show(ByVal message As String)
            Dim page As Page = CType(HttpContext.Current.Handler, Page)
            Dim script As String = "alert(" & HttpUtility.JavaScriptStringEncode(message, True) & ");"
            page.ClientScript.RegisterStartupScript(GetType(MessageBox), script, script, True)
        End Sub

    End Class

End Namespace
