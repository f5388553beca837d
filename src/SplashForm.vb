Public Class SplashForm

    ''' <summary>
    ''' Fades in the Form
    ''' </summary>
    Private Sub TimerFadeIn_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFadeIn.Tick
        Me.Opacity += 0.01
        If Me.Opacity >= 1 Then
            TimerFadeIn.Stop()
            TimerStartOSCAM.Start()
        End If
    End Sub

    ''' <summary>
    ''' Hides Splashscreen and shows OCC
    ''' </summary>
    Private Sub TimerStartOSCAM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStartOSCAM.Tick
        TimerStartOSCAM.Stop()
        TimerStartOSCAM.Enabled = False

        Me.Hide()

        '' Initialisiert OSCAM
        My.Forms.MainForm.Show()

    End Sub

End Class
