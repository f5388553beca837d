Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Splits a string at the separator into its two parts, returned in an array
    ''' </summary>
    Function SplitAtSeparator(ByVal Line As String)
        Dim Data(2) As String
        Data(0) = Line.Substring(0, Line.IndexOf(KeyValueSeparator))
        Data(1) = Line.Substring(Line.IndexOf(KeyValueSeparator) + 1)
        Return Data
    End Function

    ''' <summary>
    ''' Closes the Ontop Form
    ''' </summary>
    Private Sub OnExitClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Displays the Help Dialog
    ''' </summary>
    Private Sub OnHelpClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KurzanleitungToolStripMenuItem.Click
        MsgBox(HilfeText, MsgBoxStyle.Information, HilfeToolStripMenuItem.Text)
    End Sub
End Class
