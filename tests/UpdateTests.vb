''' <summary>
''' The update server is reached by its fixed host name, which the run's hosts entry points at 127.0.0.1;
''' an HTTPS server there, with the certificate for that name that tests/run.sh makes this machine trust,
''' serves the two-line file.
''' </summary>
Public Class UpdateTests

    Private Const Server As String = "import functools, http.server, ssl, sys; " &
        "c = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER); " &
        "c.load_cert_chain('/usr/local/share/ca-certificates/updates.example.crt', '/etc/ssl/private/updates.example.key'); " &
        "s = http.server.HTTPServer(('127.0.0.1', 443), functools.partial(http.server.SimpleHTTPRequestHandler, directory=sys.argv[1])); " &
        "s.socket = c.wrap_socket(s.socket, server_side=True); s.serve_forever()"

    ''' <summary>
    ''' Mono keeps an idle connection's service point for 100 s on a timer; one still pending when xunit unloads the
    ''' test domain can hang the unload. Idle service points are let go at once instead.
    ''' </summary>
    Public Sub New()
        Net.ServicePointManager.MaxServicePointIdleTime = 1
    End Sub

    Private Function Check(ByVal Form As MainForm, ByVal Answer As DialogResult) As Ui.Shown
        Return Ui.Answering(Sub() Ui.Click(Form.PictureBoxUpdate), Answer)(0)
    End Function

    <Fact>
    Public Sub ANewerVersionIsOfferedAndTheSameIsNot()
        Ui.OnUi(Sub()
            Dim Served As String = Ui.NewFolder()
            Dim Server = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-c """ & UpdateTests.Server & """ " & Served) With {.UseShellExecute = False})
            Dim Form As MainForm = Ui.OpenMainForm(Ui.NewFolder())
            Try
                Threading.Thread.Sleep(1500)
                File.WriteAllText(Path.Combine(Served, "dd.txt"), "1.0.1.0" & vbLf & "http://updates.example/setup.exe" & vbLf)
                Dim Box = Check(Form, DialogResult.No)
                Assert.Equal("Question", Box.Kind)
                Assert.Equal(MessageBoxButtons.YesNo, Box.Buttons)

                File.WriteAllText(Path.Combine(Served, "dd.txt"), GetType(MainForm).Assembly.GetName().Version.ToString() & vbLf & "http://updates.example/setup.exe" & vbLf)
                Assert.Equal("Information", Check(Form, DialogResult.OK).Kind)
            Finally
                Server.Kill()
                Form.Dispose()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub NoServerIsReported()
        Ui.OnUi(Sub()
            Dim Form As MainForm = Ui.OpenMainForm(Ui.NewFolder())
            Try
                Assert.Equal("Warning", Check(Form, DialogResult.OK).Kind)
            Finally
                Form.Dispose()
            End Try
        End Sub)
    End Sub
End Class
