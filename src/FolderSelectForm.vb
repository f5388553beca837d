Public Class FolderSelectForm

    ''' <summary>
    ''' Close Folder Dialog
    ''' </summary>
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Displays the Folder Browser Dialog
    ''' </summary>
    Private Sub ButtonSetFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetFolder.Click
        ' Setzt den Folder um
        If FolderBrowserDialogFolder.ShowDialog() = DialogResult.OK Then
            TextBoxFolder.Text = FolderBrowserDialogFolder.SelectedPath
            My.Forms.MainForm.ConfigPath = FolderBrowserDialogFolder.SelectedPath
        End If
    End Sub
End Class
