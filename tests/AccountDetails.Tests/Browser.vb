Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

' What a browser does with the page: opens it and posts it back with its own hidden fields.
Public Class Browser

    Private Const Grid As String = "ctl00$CPH_HelpDesk$uxaccountdetailsGV"
    Private ReadOnly client As HttpClient
    Private url As String
    Public Html As String

    Public Sub New(address As String)
        client = New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()}) With {.BaseAddress = New Uri(address)}
    End Sub

    Public Function Open(path As String) As Browser
        url = path
        Return Take(client.GetAsync(path).Result)
    End Function

    ' Clicks a link or button that posts back; the checked radio button goes with the form.
    Public Function PostBack(target As String, Optional argument As String = "", Optional radio As String = Nothing) As Browser
        Dim fields As New List(Of KeyValuePair(Of String, String))
        For Each input As Match In Regex.Matches(Html, "<input [^>]*>")
            Dim name As String = Attribute(input.Value, "name")
            If input.Value.Contains("type=""hidden""") AndAlso Not name.StartsWith("__EVENT") OrElse
               radio Is Nothing AndAlso input.Value.Contains("checked=""checked""") Then
                fields.Add(New KeyValuePair(Of String, String)(name, WebUtility.HtmlDecode(Attribute(input.Value, "value"))))
            End If
        Next
        If radio IsNot Nothing Then fields.Add(New KeyValuePair(Of String, String)(radio, "uxselectrdo"))
        fields.Add(New KeyValuePair(Of String, String)("__EVENTTARGET", target))
        fields.Add(New KeyValuePair(Of String, String)("__EVENTARGUMENT", argument))
        Return Take(client.PostAsync(url, New FormUrlEncodedContent(fields)).Result)
    End Function

    ' Checks the radio button of a row of the grid's page (0 to 4), which posts back.
    Public Function SelectRow(row As Integer) As Browser
        Dim radio As String = $"{Grid}$ctl{row + 2:00}$uxselectrdo"
        Return PostBack(radio, radio:=radio)
    End Function

    Public Function Page(number As Integer) As Browser
        Return PostBack(Grid, $"Page${number}")
    End Function

    ' Clicks "Show Balance" or "Hide Balance" in a row of the grid (both are its Edit command).
    Public Function RowBalance(row As Integer, Optional hide As Boolean = False) As Browser
        Return PostBack($"{Grid}$ctl{row + 2:00}${If(hide, "uxHideBalance", "uxShowBalance")}")
    End Function

    Public Function Click(control As String) As Browser
        Return PostBack("ctl00$CPH_HelpDesk$" & control)
    End Function

    ' Clicks a link that opens a dialog page (openmodaldialog(url, id)): the dialog's HTML.
    Public Function Dialog(link As String) As String
        Dim onclick As String = WebUtility.HtmlDecode(Regex.Match(Html, $"id=""ctl00_CPH_HelpDesk_{link}"" onclick=""([^""]*)""").Groups(1).Value)
        Dim opened As Match = Regex.Match(onclick, "openmodaldialog\('([^']*)',([^)]*)\)")
        Dim response As HttpResponseMessage = client.GetAsync(opened.Groups(1).Value & opened.Groups(2).Value).Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function

    ' The text of a control of the page, or Nothing where it is not rendered.
    Public Function Text(control As String) As String
        Dim found As Match = Regex.Match(Html, $"id=""ctl00_CPH_HelpDesk_{control}""[^>]*>([^<]*)<")
        Return If(found.Success, WebUtility.HtmlDecode(found.Groups(1).Value).Trim(), Nothing)
    End Function

    Public Function Shows(control As String) As Boolean
        Return Html.Contains($"id=""ctl00_CPH_HelpDesk_{control}""")
    End Function

    ' The account numbers in the grid, in order.
    Public Function GridAccounts() As String()
        Return Regex.Matches(Html, "<td align=""left"">([^<]+)</td>").Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    Public Function SelectedRow() As Integer
        Return Regex.Matches(Html, "type=""radio""[^>]*>").ToList().FindIndex(Function(m) m.Value.Contains("checked=""checked"""))
    End Function

    Private Function Take(response As HttpResponseMessage) As Browser
        Html = response.Content.ReadAsStringAsync().Result
        Assert.True(response.StatusCode = HttpStatusCode.OK, Html)
        Return Me
    End Function

    Private Shared Function Attribute(tag As String, name As String) As String
        Return Regex.Match(tag, $" {name}=""([^""]*)""").Groups(1).Value
    End Function

End Class
