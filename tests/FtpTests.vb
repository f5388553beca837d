''' <summary>
''' The set-top box's FTP server, played by Debian's pyftpdlib on 127.0.0.1, port 21.
''' </summary>
Public Class FtpBox
    Implements IDisposable

    Public ReadOnly Folder As String = Ui.NewFolder()
    Private ReadOnly Server As Process

    Public Sub New()
        Server = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p 21 -w -d " & Folder & " -u box -P boxpass") With {.UseShellExecute = False})
        Threading.Thread.Sleep(1500)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Kill()
    End Sub
End Class

Public Class FtpTests
    Implements IClassFixture(Of FtpBox)

    Private ReadOnly Box As FtpBox

    Public Sub New(ByVal Box As FtpBox)
        Me.Box = Box
        For Each Sent As String In Directory.GetFiles(Box.Folder)
            File.Delete(Sent)
        Next
    End Sub

    Private Function OpenFtpForm() As MainForm
        Dim Form As MainForm = Ui.OpenMainForm(Ui.NewFolder())
        Form.CheckBoxFTP.Checked = True
        Form.TextBoxFTPIP.Text = "127.0.0.1"
        Form.TextBoxFTPUser.Text = "box"
        Form.TextBoxFTPPassword.Text = "boxpass"
        Form.CheckBoxNLine1.Checked = True
        Form.TextBoxNLine1Server.Text = "nline.example"
        Form.CheckBoxUser1Activate.Checked = True
        Return Form
    End Function

    <Fact>
    Public Sub FtpSaveWritesTheFilesIntoItsOwnFolderAndStopsBeforeTheTransfer()
        Ui.OnUi(Sub()
            Dim Form As MainForm = OpenFtpForm()
            Try
                ' The chain stops at the user file, whose name is a hidden string (ConfigPath & ""), so
                ' FinishConfiguration, which sends the files, is not reached.
                Assert.Throws(Of UnauthorizedAccessException)(Sub() Ui.Answering(AddressOf Form.ButtonSave.PerformClick))
                Dim Own As String = Path.Combine(Path.GetTempPath(), "oscam-ftp")
                Assert.Contains("label = nline1", File.ReadAllText(Path.Combine(Own, "oscam.server")))
                Assert.True(File.Exists(Path.Combine(Own, "oscam.conf")))
                Assert.Empty(Directory.GetFiles(Box.Folder))
            Finally
                Form.Dispose()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub FinishingAnFtpSaveSendsEachFileToTheBoxAndReportsAFailedTransfer()
        Ui.OnUi(Sub()
            Dim Form As MainForm = OpenFtpForm()
            Dim Finish = GetType(MainForm).GetMethod("FinishConfiguration", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Try
                Dim Written As String = Ui.NewFolder() & Path.DirectorySeparatorChar
                File.WriteAllText(Written & "oscam.conf", "[global]")
                File.WriteAllText(Written & "oscam.server", "[reader]")
                GetType(MainForm).GetField("speichern", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Form, False)
                Form.ConfigPath = Written
                Dim Boxes = Ui.Answering(Sub() Finish.Invoke(Form, Nothing), DialogResult.OK)
                Assert.Equal("Information", Boxes(0).Kind)
                Assert.Equal("[global]", File.ReadAllText(Path.Combine(Box.Folder, "oscam.conf")))
                Assert.Equal("[reader]", File.ReadAllText(Path.Combine(Box.Folder, "oscam.server")))

                Form.TextBoxFTPPassword.Text = "wrong"
                Boxes = Ui.Answering(Sub() Finish.Invoke(Form, Nothing), DialogResult.OK)
                Assert.Equal("Error", Boxes(0).Kind)
            Finally
                Form.Dispose()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub FtpSaveToABoxThatDoesNotAnswerSaysSoAndSendsNothing()
        Ui.OnUi(Sub()
            Dim Form As MainForm = OpenFtpForm()
            Try
                File.WriteAllText("/proc/sys/net/ipv4/icmp_echo_ignore_all", "1")
                Dim Boxes = Ui.Answering(AddressOf Form.ButtonSave.PerformClick, DialogResult.OK)
                Assert.Equal("Error", Boxes(0).Kind)
                Assert.Empty(Directory.GetFiles(Box.Folder))
            Finally
                File.WriteAllText("/proc/sys/net/ipv4/icmp_echo_ignore_all", "0")
                Form.Dispose()
            End Try
        End Sub)
    End Sub
End Class
