Public Class SaveLocationTests

    <Fact>
    Public Sub TheFolderSetInTheSaveLocationWindowIsWhereTheNextSaveGoes()
        Ui.OnUi(Sub()
            Dim Chosen As String = Ui.NewFolder()
            Dim Form As MainForm = Ui.OpenMainForm(Ui.NewFolder())
            Dim Window As FolderSelectForm = Global.App.Configuration.My.MyProject.Forms.FolderSelectForm
            Try
                Form.SpeicherorteToolStripMenuItem.PerformClick()
                Assert.True(Window.Visible)
                Ui.Answering(AddressOf Window.ButtonSetFolder.PerformClick, New Ui.Pick(Window.FolderBrowserDialogFolder, Chosen))
                Assert.Equal(Chosen, Window.TextBoxFolder.Text)
                Window.ButtonClose.PerformClick()
                Assert.False(Window.Visible)

                Form.CheckBoxNLine1.Checked = True
                Form.CheckBoxUser1Activate.Checked = True
                ' The chain stops at the user file, whose name is a hidden string; oscam.conf is written before it.
                Assert.Throws(Of UnauthorizedAccessException)(Sub() Ui.Answering(AddressOf Form.ButtonSave.PerformClick))
                Assert.True(File.Exists(Path.Combine(Chosen, "oscam.conf")))
            Finally
                Window.Dispose()
                Form.Dispose()
            End Try
        End Sub)
    End Sub
End Class
