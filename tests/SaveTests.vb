Public Class SaveTests

    <Fact>
    Public Sub SaveWritesTheServerSettingsAndOneReaderSectionPerSourceIntoTheChosenFolder()
        Ui.OnUi(Sub()
            Dim Folder As String = Ui.NewFolder()
            Dim Form As MainForm = Ui.OpenMainForm(Folder)
            Try
                Form.NumericUpDownCPU.Value = 2
                Form.TextBoxLogfile.Text = "/tmp/oscam.log"
                Form.TextBoxWebifUser.Text = "webadmin"
                Form.TextBoxWebifIPStart.Text = "192.168.0.1"
                Form.TextBoxWebifIPStop.Text = "192.168.0.254"
                Form.ComboBoxCardreader0Device.SelectedIndex = 3
                Form.CheckBoxNLine1.Checked = True
                Form.TextBoxNLine1Server.Text = "nline.example"
                Form.TextBoxNLine1User.Text = "nuser"
                Form.TextBoxNLine1Password.Text = "npass"
                Form.TextBoxNLine1Deskey.Text = "0102030405060708091011121314"
                Form.CheckBoxUser1Activate.Checked = True
                Form.TextBoxUser1Username.Text = "box"
                ' The chain stops at the user file, whose name is a hidden string (ConfigPath & "").
                Assert.Throws(Of UnauthorizedAccessException)(Sub() Ui.Answering(AddressOf Form.ButtonSave.PerformClick))

                Dim Conf As String = File.ReadAllText(Path.Combine(Folder, "oscam.conf"))
                Assert.Contains("[global]", Conf)
                Assert.Contains("cardcache = 2", Conf)
                Assert.Contains("logfile = /tmp/oscam.log", Conf)
                Assert.Contains("lb_mode = 1", Conf)
                Assert.Contains("httpuser = webadmin", Conf)
                Assert.Contains("httpallowed = 192.168.0.1-192.168.0.254", Conf)
                Dim Readers As String = File.ReadAllText(Path.Combine(Folder, "oscam.server"))
                Assert.Equal(2, Readers.Split({"[reader]"}, StringSplitOptions.None).Length - 1)
                Assert.Contains("label = reader0", Readers)
                Assert.Contains("group = 1", Readers)
                Assert.Contains("protocol = newcamd", Readers)
                Assert.Contains("device = nline.example,40000", Readers)
                Assert.Contains("user = nuser", Readers)
                Assert.Contains("key = 0102030405060708091011121314", Readers)
                Assert.Contains("group = 2", Readers)
            Finally
                Form.Dispose()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub SaveWithNoSourceAsksAndWritesNothingWhenAnsweredNo()
        Ui.OnUi(Sub()
            Dim Folder As String = Ui.NewFolder()
            Dim Form As MainForm = Ui.OpenMainForm(Folder)
            Try
                Dim Boxes = Ui.Answering(AddressOf Form.ButtonSave.PerformClick, DialogResult.No)
                Assert.Equal("Question", Boxes(0).Kind)
                Assert.Equal(MessageBoxButtons.YesNo, Boxes(0).Buttons)
                Assert.Empty(Directory.GetFileSystemEntries(Folder))
            Finally
                Form.Dispose()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub CheckingAnLLineOpensItsFieldsAndLocksTheModeAndSaveWritesItsReader()
        Ui.OnUi(Sub()
            Dim Folder As String = Ui.NewFolder()
            Dim Form As MainForm = Ui.OpenMainForm(Folder)
            Try
                Form.RadioButtonModusMgcamdNewcamd.Checked = True
                Dim Boxes = Ui.Answering(Sub() Form.CheckBoxLLine1.Checked = True, DialogResult.OK)
                Assert.Equal("Information", Boxes(0).Kind)
                Assert.True(Form.TextBoxLLine1Server.Enabled)
                Assert.True(Form.RadioButtonModusMgcamdCCcam.Checked)
                Assert.False(Form.RadioButtonModusMgcamdNewcamd.Enabled)
                Form.CheckBoxLLine1.Checked = False
                Assert.False(Form.TextBoxLLine1Server.Enabled)
                Assert.True(Form.RadioButtonModusMgcamdNewcamd.Enabled)

                Ui.Answering(Sub() Form.CheckBoxLLine2.Checked = True, DialogResult.OK)
                Assert.True(Form.TextBoxLLine2Server.Enabled)
                Form.TextBoxLLine2Server.Text = "lline.example"
                Form.NumericUpDownLLine2Port.Value = 12000
                Assert.Throws(Of UnauthorizedAccessException)(Sub() Ui.Answering(AddressOf Form.ButtonSave.PerformClick, DialogResult.Yes))
                Dim Readers As String = File.ReadAllText(Path.Combine(Folder, "oscam.server"))
                Assert.Contains("label = lline2", Readers)
                Assert.Contains("device = lline.example,12000", Readers)
            Finally
                Form.Dispose()
            End Try
        End Sub)
    End Sub
End Class
