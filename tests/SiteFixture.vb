Imports System.Net.Http
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Microsoft.Data.Sqlite

' Serves a copy of the built site with the start command, on free loopback ports, with its own
' database made from the shipped SQL file.
Public Class SiteFixture
    Implements IDisposable

    ''' <summary>
    ''' A fresh directory per fixture, so parallel or repeated runs never share files.
    ''' </summary>
    Private ReadOnly site As String = Path.Combine(Path.GetTempPath(), "addhost-tests-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly server As Process
    Public ReadOnly BaseAddress As Uri

    Public Sub New()
        Dim root = AppContext.BaseDirectory
        ' Walks up from the test binaries until it reaches the folder holding start.sh.
        Do Until File.Exists(Path.Combine(root, "start.sh"))
            root = Path.GetDirectoryName(root)
        Loop
        Process.Start("cp", {"-r", Path.Combine(root, "src"), site}).WaitForExit()
        ' Removes any database file that came with the copy, so the copy starts without
        ' carried-over rows.
        File.Delete(Path.Combine(site, "App_Data", "hosts.db"))

        ' HTTP and FastCGI each get their own free port through the environment.
        Dim port = FreePort()
        BaseAddress = New Uri("http://127.0.0.1:" & port)
        Dim start As New ProcessStartInfo("bash", {Path.Combine(root, "start.sh")})
        start.Environment("SITE") = site
        start.Environment("PORT") = port.ToString()
        start.Environment("FASTCGI_PORT") = FreePort().ToString()
        server = Process.Start(start)

        Using client As New HttpClient
            ' Up to 120 tries at 500 ms each, about a minute. Connection failures surface as
            ' AggregateException from .Result and are retried.
            For attempt = 1 To 120
                Try
                    If client.GetAsync(New Uri(BaseAddress, "/hosts/hosts/add.aspx")).Result.StatusCode = HttpStatusCode.OK Then Return
                Catch ex As AggregateException
                End Try
                Threading.Thread.Sleep(500)
            Next
        End Using
        ' The constructor is about to throw, so nothing will receive this instance to dispose. It
        ' stops the server and deletes the copy here.
        Dispose()
        Throw New TimeoutException("The site did not start.")
    End Sub

    Private Shared Function FreePort() As Integer
        ' Port 0 makes the system pick a free port. It is released again, so another process could
        ' take it before the site binds it.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = DirectCast(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    ' Runs SQL on the site's database, its values bound to @p0, @p1, ...; returns the rows read.
    Public Function Query(sql As String, ParamArray values As Object()) As List(Of Object())
        ' Pooling=False leaves no pooled connection holding the file, so Dispose can delete the
        ' directory.
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(site, "App_Data", "hosts.db") & ";Pooling=False;Foreign Keys=False")
            connection.Open()
            Dim command = connection.CreateCommand()
            command.CommandText = sql
            For index = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & index, values(index))
            Next
            Dim rows As New List(Of Object())
            Using reader = command.ExecuteReader()
                While reader.Read()
                    ' Statements that read no rows return an empty list.
                    Dim row(reader.FieldCount - 1) As Object
                    reader.GetValues(row)
                    rows.Add(row)
                End While
            End Using
            Return rows
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Sends SIGTERM and waits for the server to exit before deleting its directory.
        Process.Start("kill", {"-TERM", server.Id.ToString()}).WaitForExit()
        server.WaitForExit()
        Directory.Delete(site, True)
    End Sub
End Class
