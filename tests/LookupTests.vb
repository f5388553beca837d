Public Class LookupTests

    Private Function LookUp(ByVal Form As MainForm) As Ui.Shown
        Form.CheckBoxFTP.Checked = True
        Return Ui.Answering(Sub()
                                Ui.Click(Form.PictureBoxGetIP)
                                Assert.False(Form.Enabled)
                                Ui.WaitFor(Function() Form.Enabled, 40)
                            End Sub, DialogResult.OK)(0)
    End Function

    <Fact>
    Public Sub AnAnsweredLookupFillsTheBoxAddressAndTheWebifRange()
        Ui.OnUi(Sub()
            Dim Form As MainForm = Ui.OpenMainForm(Ui.NewFolder())
            Try
                Dim Box = LookUp(Form)
                Assert.Equal("Information", Box.Kind)
                Dim Parts() As String = Form.TextBoxFTPIP.Text.Split("."c)
                Assert.Equal(4, Parts.Length)
                Assert.Equal(Parts(0) & "/" & Parts(1) & "/" & Parts(2) & "-255", Form.TextBoxWebifIPStart.Text)
                Assert.True(Form.Enabled)
            Finally
                Form.Dispose()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub AnUnansweredLookupRetriesThenSaysNotFound()
        Ui.OnUi(Sub()
            Dim Form As MainForm = Ui.OpenMainForm(Ui.NewFolder())
            Try
                File.WriteAllText("/proc/sys/net/ipv4/icmp_echo_ignore_all", "1")
                Dim Box = LookUp(Form)
                Assert.Equal("Error", Box.Kind)
                Assert.Equal("", Form.TextBoxFTPIP.Text)
                Assert.True(Form.Enabled)
            Finally
                File.WriteAllText("/proc/sys/net/ipv4/icmp_echo_ignore_all", "0")
                Form.Dispose()
            End Try
        End Sub)
    End Sub
End Class
