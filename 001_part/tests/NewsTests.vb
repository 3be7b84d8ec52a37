' The news button (WebGoBtn) through 001's Form1. The news server's stand-in,
' stubs/news served by python3's http.server, is started here as a child on a free loopback port;
' http_proxy points this process's WebClient at it (set before the first web request).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports 一覧表作成アプリケーション

Public Module NewsTests
    Private Port As Integer

    Private Function Started() As Form1
        ' The port is chosen once per run. Port 0 makes the OS hand out a free loopback port, and
        ' the listener is stopped so python can bind that port. http_proxy is set only on this
        ' first call.
        If Port = 0 Then
            Dim L As New TcpListener(IPAddress.Loopback, 0)
            L.Start() : Port = CType(L.LocalEndpoint, IPEndPoint).Port : L.Stop()
            Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & Port)
        End If
        Fresh()
        Dim F As Form1 = NewForm()
        F.TabControl1.SelectedTab = F.Tab5_HP
        Return F
    End Function

    Private Function Logged() As Boolean
        Return File.ReadAllText(Path.Combine(Application.StartupPath, "Log.txt")).Contains("Web Error:")
    End Function

    Sub NewsFromStandIn()
        Dim F As Form1 = Started()
        ' The news folder lies five levels above the startup path.
        Dim Dir As String = Path.GetFullPath(Path.Combine(Application.StartupPath, "../../../../../stubs/news"))
        Dim Server As Process = Process.Start(New ProcessStartInfo("python3", "-m http.server " & Port & " --bind 127.0.0.1 --directory " & Dir) With {.UseShellExecute = False})
        Try
            ' The test polls up to 50 times, 100 ms apart (about 5 s), until the server accepts a
            ' connection, and only then clicks.
            For i As Integer = 1 To 50
                Try
                    Using C As New TcpClient("127.0.0.1", Port)
                    End Using
                    Exit For
                Catch ex As SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            F.WebGoBtn.PerformClick()
        Finally
            ' Kill sits in Finally so the server ends even when the click throws.
            Server.Kill()
        End Try
        Check(F.News.Lines.Length >= 3, "three lines in News")
        Check(F.News.Lines(1).EndsWith("一覧表作成アプリの最新版を公開しました。"), "a Japanese news line: " & F.News.Lines(1))
    End Sub

    Sub NewsServerDown()
        Dim F As Form1 = Started()
        ' No server runs here, so the proxy port refuses the request, and this OK answers the
        ' program's connection message.
        Answer(DialogResult.OK)
        F.WebGoBtn.PerformClick()
        Check(Saw("インターネットへの接続を確認してください"), "the program's message")
        Check(Logged(), "Log.txt line")
    End Sub
End Module
