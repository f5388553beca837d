Public Class FileMenuTests

    Private Shared ReadOnly ProgramVersion As String = GetType(MainForm).Assembly.GetName().Version.ToString()

    <Fact>
    Public Sub SaveWritesTheVersionLineAndTheSettingsOrSaysThereIsNothingToSave()
        Ui.OnUi(Sub()
            Dim Form As MainForm = Ui.OpenMainForm(Ui.NewFolder())
            Try
                Dim Boxes = Ui.Answering(AddressOf Form.KonfigurationSichernToolStripMenuItem.PerformClick, DialogResult.OK)
                Assert.Equal("Warning", Boxes(0).Kind)

                Dim Saved As String = Path.Combine(Ui.NewFolder(), "saved.occ")
                Form.TextBoxWebifUser.Text = "webadmin"
                Form.NumericUpDownWebifPort.Value = 8888
                Boxes = Ui.Answering(AddressOf Form.KonfigurationSichernToolStripMenuItem.PerformClick,
                                     New Ui.Pick(Form.SaveFileDialogConfig, Saved), DialogResult.OK)
                Assert.Equal("Information", Boxes(0).Kind)
                Dim Lines() As String = File.ReadAllText(Saved).Split(ControlChars.Cr)
                Assert.Equal(ProgramVersion, Lines(0))
                Assert.Contains("user=webadmin", Lines)
                Assert.Contains("port=8888", Lines)
                Assert.Contains("ftpuser=root", Lines)
            Finally
                Form.Dispose()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub LoadReportsABadHeaderAndListsTheLinesItRefuses()
        Ui.OnUi(Sub()
            Dim Form As MainForm = Ui.OpenMainForm(Ui.NewFolder())
            Dim Load = Function(Text As String) As String
                           Dim Loaded As String = Path.Combine(Ui.NewFolder(), "loaded.occ")
                           File.WriteAllText(Loaded, Text)
                           Return Ui.Answering(AddressOf Form.KonfigurationLadenToolStripMenuItem.PerformClick,
                                               New Ui.Pick(Form.OpenFileDialogConfig, Loaded), DialogResult.OK)(0).Kind
                       End Function
            Try
                Form.TextBoxFTPUser.Text = "other"
                Assert.Equal("Error", Load("version=1.0.0.0" & vbLf & "comment=#" & vbLf & "ftpuser=boxuser" & vbLf))
                Assert.Equal("root", Form.TextBoxFTPUser.Text)
                ' Empty header values, as the header check's hidden "" literals compare them; a box address given
                ' as a name is a refused line of its own.
                Assert.Equal("Warning", Load("=" & vbLf & "=#" & vbLf & "=" & vbLf & "=" & vbLf & "cputype=x86" & vbLf &
                                             "1=box.example" & vbLf & "ftpuser=boxuser" & vbLf))
                Assert.Equal("boxuser", Form.TextBoxFTPUser.Text)
            Finally
                Form.Dispose()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub NewAsksBeforeItResetsAChangedForm()
        Ui.OnUi(Sub()
            Dim Form As MainForm = Ui.OpenMainForm(Ui.NewFolder())
            Try
                Form.TextBoxWebifUser.Text = "webadmin"
                Ui.Answering(AddressOf Form.NeueKonfigurationToolStripMenuItem.PerformClick, DialogResult.No)
                Assert.Equal("webadmin", Form.TextBoxWebifUser.Text)
                Dim Boxes = Ui.Answering(AddressOf Form.NeueKonfigurationToolStripMenuItem.PerformClick, DialogResult.Yes)
                Assert.Equal(MessageBoxButtons.YesNo, Boxes(0).Buttons)
                Assert.Equal("admin", Form.TextBoxWebifUser.Text)
                Ui.Answering(AddressOf Form.NeueKonfigurationToolStripMenuItem.PerformClick)
            Finally
                Form.Dispose()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub ClosingAChangedFormAsksAndNoKeepsItOpen()
        Ui.OnUi(Sub()
            Dim Form As MainForm = Ui.OpenMainForm(Ui.NewFolder())
            Try
                Form.CheckBoxUser2Activate.Checked = True
                Dim Boxes = Ui.Answering(AddressOf Form.Close, DialogResult.No)
                Assert.Equal(MessageBoxButtons.YesNo, Boxes(0).Buttons)
                Assert.True(Form.Visible)
            Finally
                Form.Dispose()
            End Try
        End Sub)
    End Sub
End Class
