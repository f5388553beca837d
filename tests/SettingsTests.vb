Public Class SettingsTests

    <Fact>
    Public Sub TooltipsLanguageAndSaveFolderAreKeptAcrossARestart()
        Ui.OnUi(Sub()
            Dim Settings = Global.App.Configuration.My.MySettings.Default
            Dim Chosen As String = Ui.NewFolder()
            ' Mono's Reset leaves what an earlier run saved, so the values are set one by one.
            Settings.Tooltipps = True
            Settings.Language = "en"
            Settings.Save()
            Try
                Ui.StartProgram(Sub(Main)
                                    Assert.True(Main.ToolTip.Active)
                                    Ui.Click(Main.PictureBoxTooltip)
                                    Main.SpeicherorteToolStripMenuItem.PerformClick()
                                    Dim Window As FolderSelectForm = Global.App.Configuration.My.MyProject.Forms.FolderSelectForm
                                    Ui.Answering(AddressOf Window.ButtonSetFolder.PerformClick, New Ui.Pick(Window.FolderBrowserDialogFolder, Chosen))
                                End Sub)
                Settings.Reload()
                Assert.False(Settings.Tooltipps)
                Assert.Equal("en", Settings.Language)
                Assert.Equal(Chosen, Settings.Folder)
                Dim Active As Boolean = True
                Dim Folder As String = ""
                Ui.StartProgram(Sub(Main)
                                    Active = Main.ToolTip.Active
                                    Folder = Global.App.Configuration.My.MyProject.Forms.FolderSelectForm.TextBoxFolder.Text
                                End Sub)
                Assert.False(Active)
                Assert.Equal(Chosen, Folder)
            Finally
                Settings.Tooltipps = True
                Settings.Language = ""
                Settings.Save()
            End Try
        End Sub)
    End Sub
End Class
