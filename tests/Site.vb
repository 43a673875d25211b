' Starts the site the way the README does, with start.sh (fastcgi-mono-server4 behind nginx), on a
' free loopback port, serving a copy of the built web root with its own database made from the schema.
Public Class Site
    Implements IDisposable

    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "editadsg-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Server As Process
    Public ReadOnly BaseURL As String

    Public Sub New()
        Dim Repo As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
        Run("bash", $"-c ""cp -r '{Repo}/src' '{Root}' && rm -f '{Root}'/App_Data/*.db""").WaitForExit()

        Dim Listener As New TcpListener(IPAddress.Loopback, 0)
        Listener.Start()
        Dim Port As Integer = CType(Listener.LocalEndpoint, IPEndPoint).Port
        Listener.Stop()
        BaseURL = "http://127.0.0.1:" & Port
        Server = Run("bash", $"'{Repo}/start.sh' {Port} '{Root}'")

        ' Ready once the site answers through nginx; the roles are added to the database it made.
        Using Client As New HttpClient
            For i As Integer = 1 To 120
                Try
                    If Client.GetAsync(BaseURL & "/signin.axd").Result.StatusCode <> HttpStatusCode.BadGateway Then Exit For
                Catch ex As AggregateException
                End Try
                Threading.Thread.Sleep(500)
            Next
        End Using
        Sql("INSERT INTO SecurityAdminRoles VALUES ('jsmith', 'PR Security Groups'), ('bob', 'PR Hosts')")
    End Sub

    Private Shared Function Run(ByVal FileName As String, ByVal Arguments As String) As Process
        Return Process.Start(New ProcessStartInfo(FileName, Arguments) With {.UseShellExecute = False})
    End Function

    ' Runs SQL on the site's database, values bound to @p0, @p1, ...; returns the first column of the first row.
    Public Function Sql(ByVal Text As String, ByVal ParamArray Values() As Object) As Object
        Using conn As New SqliteConnection("Data Source=" & Root & "/App_Data/PasswordResetPortal.db"), cmd As New SqliteCommand(Text, conn)
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' A TERM signal lets start.sh stop both servers.
    Public Sub Dispose() Implements IDisposable.Dispose
        Run("kill", Server.Id.ToString()).WaitForExit()
        Server.WaitForExit()
        Directory.Delete(Root, True)
    End Sub

End Class
