Public Class ChangelogForm

    ''' <summary>
    ''' Close Changelog
    ''' </summary>
    Private Sub ButtonCloseChangelog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCloseChangelog.Click
        Me.Hide()
    End Sub
End Class
