Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Net.Sockets

' The site, started the way the README starts it (start.sh), on a free loopback port.
Public Class Site
    Implements IDisposable

    Public Shared ReadOnly Root As String = FindRoot()
    Public ReadOnly Address As String
    Public ReadOnly Folder As String
    Private ReadOnly host As Process

    Public Sub New()
        Me.New(Path.Combine(Root, "src"))
    End Sub

    Protected Sub New(siteFolder As String)
        Folder = siteFolder
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Address = $"http://127.0.0.1:{port}/"
        host = Process.Start(New ProcessStartInfo("bash", {Path.Combine(Root, "start.sh"), port.ToString(), siteFolder}) With {.RedirectStandardOutput = True})
        Dim waited = Stopwatch.StartNew()
        Using client As New HttpClient()
            Do
                Try
                    If client.GetAsync(Address & "AccountDetails.aspx").Result.StatusCode = HttpStatusCode.OK Then Return
                Catch ex As AggregateException
                End Try
                If waited.Elapsed.TotalSeconds > 120 Then Throw New TimeoutException("the site did not start")
                Threading.Thread.Sleep(500)
            Loop
        End Using
    End Sub

    ' A new browser session on the site: a new session, signed in by the site.
    Public Function NewBrowser() As Browser
        Return New Browser(Address)
    End Function

    Private Shared Function FindRoot() As String
        Dim folder As String = AppContext.BaseDirectory
        While Not File.Exists(Path.Combine(folder, "start.sh"))
            folder = Path.GetDirectoryName(folder)
        End While
        Return folder
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        ' TERM, as Ctrl-C: start.sh stops nginx and the Mono server and removes its files
        Process.Start("kill", host.Id.ToString()).WaitForExit()
        If Not host.WaitForExit(10000) Then host.Kill(True)
    End Sub

End Class
