Public Class StartTests

    <Fact>
    Public Sub StartShowsTheSplashThenTheMainWindowWithItsControls()
        Ui.OnUi(Sub()
            Dim Tabs As Integer = 0
            Dim SaveShown As Boolean = False
            Assert.True(Ui.StartProgram(Sub(Main)
                                            Tabs = Main.TabControlMainConfig.TabPages.Count
                                            SaveShown = Main.ButtonSave.Visible
                                        End Sub))
            Assert.Equal(5, Tabs)
            Assert.True(SaveShown)
        End Sub)
    End Sub
End Class
