Public Class SettingsTests

    ''' <summary>
    ''' My.Settings joins its save to the Shutdown of the My.Application of the thread that first reads it. The
    ''' program reads it on its own thread, but other tests read it first on theirs; this lets the next start join it.
    ''' </summary>
    Private Sub Start(ByVal OnMainWindow As Action(Of MainForm))
        GetType(Global.App.Configuration.My.MySettings).GetField("addedHandler", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, False)
        Ui.StartProgram(OnMainWindow)
    End Sub

    <Fact>
    Public Sub TooltipsLanguageAndSaveFolderAreKeptAcrossARestart()
        Dim Settings = Global.App.Configuration.My.MySettings.Default
        Dim Chosen As String = Ui.NewFolder()
        Settings.Reset()
        Settings.Language = "en"
        Settings.Save()
        Start(Sub(Main)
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
        Start(Sub(Main)
                  Active = Main.ToolTip.Active
                  Folder = Global.App.Configuration.My.MyProject.Forms.FolderSelectForm.TextBoxFolder.Text
              End Sub)
        Assert.False(Active)
        Assert.Equal(Chosen, Folder)
        Settings.Reset()
        Settings.Save()
    End Sub
End Class
