' Handles the main form's device address lookup, update check, help windows and saving and loading
' configuration files. TimerIP_Tick polls mSuccess and mIP until an address is found or retries
' run out, then fills the FTP and web interface address boxes. CheckForUpdate downloads a two-line
' version file and compares it with the running version. The configuration menu handlers rely on
' GetConfigText, ResetToDefaults and ApplySetting, and always reset to defaults before a load.
Imports System.Deployment.Application
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Caption used for every message box in this file.
    ''' </summary>
    Dim HintTitle As String
    ''' <summary>
    ''' Address text read by TimerIP_Tick once mSuccess is True. It may hold one IPv4 address or
    ''' several entries separated by semicolons.
    ''' </summary>
    Private mIP As String
    ''' <summary>
    ''' Retry counter for the lookup timer. Zero on entry to the Else branch means give up, and it
    ''' is set back to 0 whenever the lookup ends.
    ''' </summary>
    Private mTry As Integer

    Private Sub TimerIP_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerIP.Tick
        Select Case mSuccess
            Case Is = True
                ToolStripProgressBar.Value = ToolStripProgressBar.Maximum
                TimerIP.Stop() : TimerIP.Enabled = False : mTry = 0
                ' A semicolon after the first character means more than one address came back,
                ' which is reported as an IPv6 result and not copied into the text boxes.
                Dim SemicolonPosition As Integer = mIP.IndexOf(";")
                Select Case SemicolonPosition > 0
                    Case Is = True
                        MsgBox(CoolstreamIP6Found, MsgBoxStyle.Critical, HintTitle)
                        ResetCursorAndProgress()
                    Case Else
                        TextBoxFTPIP.Text = mIP
                        Dim IPParts() As String = mIP.Split(".")
                        TextBoxWebifIPStart.Text = IPParts(0) & "/" & IPParts(1) & "/" & IPParts(2) & "-" & "255"
                        TextBoxWebifIPStop.Text = IPParts(0) & "/" & IPParts(1) & "/" & IPParts(2) & "/"
                        MsgBox(CoolstreamIP4Found, MsgBoxStyle.Information, HintTitle)
                        ResetCursorAndProgress()
                End Select
            Case Is = False
                ' While mTry is between 1 and 10 the timer restarts and PingHost runs again. A
                ' value of 0 or above 10 stops the lookup and reports failure.
                Select Case mTry
                    Case 1 To 10
                        TimerIP.Stop() : TimerIP.Start()
                        PingHost("")
                    Case Else
                        ToolStripProgressBar.Value = ToolStripProgressBar.Maximum
                        TimerIP.Stop() : TimerIP.Enabled = False : mTry = 0
                        MsgBox(CoolstreamIP4NotFound, MsgBoxStyle.Critical, HintTitle)
                        ResetCursorAndProgress()
                        Exit Select
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Ends a lookup by restoring the cursors, clearing the progress bar and enabling the form
    ''' again, on both the success and failure paths.
    ''' </summary>
    Public Sub ResetCursorAndProgress()
        Cursor = Cursors.Default
        PictureBoxGetIP.Cursor = Cursors.Hand
        ToolStripProgressBar.Value = 0
        Enabled = True
    End Sub

    ''' <summary>
    ''' Any failure in the download, file read or version parsing falls to the outer Catch and shows
    ''' the no-server message. The cursors are restored afterwards in every case.
    ''' </summary>
    Public Sub CheckForUpdate()
        PictureBoxUpdate.Cursor = Cursors.WaitCursor : Cursor = Cursors.WaitCursor
        ' Overwrites any earlier copy in the ApplicationData folder, with a timeout of 10000
        ' milliseconds.
        Try : My.Computer.Network.DownloadFile("https://updates.example/dd.txt",
                                      Environment.GetFolderPath(
                                      Environment.SpecialFolder.ApplicationData) & "\udpt.txt",
                                      "",
                                      "",
                                      False,
                                      10000,
                                      True)
            Dim VersionFile As StreamReader
            VersionFile = New StreamReader(Environment.GetFolderPath(
                                               Environment.SpecialFolder.ApplicationData) & "\udpt.txt")
            ' The file's first line is the published version and its second line is the download
            ' link.
            Dim NewVersion As String = VersionFile.ReadLine()
            Dim DownloadLink As String = VersionFile.ReadLine()
            VersionFile.Close()
            Dim OldVersion() As String
            ' CurrentDeployment throws when the program was not network-deployed, so the
            ' assembly's ProductVersion is used instead.
            Try
                OldVersion = (ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString().Split("."))
            Catch ex As Exception
                OldVersion = (Application.ProductVersion.Split("."))
            End Try
            Dim NewVersionArray As String() = NewVersion.Split(".")
            Dim IsNewer As Boolean = False
            For Index As Integer = 0 To 3
                If Val(NewVersionArray(Index)) <> Val(OldVersion(Index)) Then
                    IsNewer = Val(NewVersionArray(Index)) > Val(OldVersion(Index))
                    Exit For
                End If
            Next
            Select Case IsNewer
                Case Is = True
                    updateResponse = MsgBox(UpdateCheckNew, MsgBoxStyle.Question + MsgBoxStyle.YesNo, HintTitle)
                    Select Case updateResponse = MsgBoxResult.Yes
                        Case Is = True
                            Dim DownloadUri As Uri = Nothing
                            ' The link is opened only if it parses as an absolute http or https
                            ' URI.
                            If Uri.TryCreate(DownloadLink, UriKind.Absolute, DownloadUri) AndAlso
                                (DownloadUri.Scheme = Uri.UriSchemeHttp OrElse DownloadUri.Scheme = Uri.UriSchemeHttps) Then
                                System.Diagnostics.Process.Start(DownloadLink)
                            End If
                    End Select
                Case Else
                    MsgBox(UpdateCheckOld, MsgBoxStyle.Information, HintTitle)
            End Select
        Catch ex As Exception
            MsgBox(UpdateNoServer, MsgBoxStyle.Exclamation, HintTitle)
        End Try
        PictureBoxUpdate.Cursor = Cursors.Hand : Cursor = Cursors.Default
    End Sub

    Private Sub PictureBoxUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxUpdate.Click
        CheckForUpdate()
    End Sub

    Private Sub PictureBoxDonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens a fixed web page in the default handler through the shell.
        System.Diagnostics.Process.Start("https://www.paypal.com/de/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=DONATE_BUTTON_ID")
    End Sub

    Private Sub ChangelogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangelogToolStripMenuItem.Click
        ' Refreshes the localized texts before the child form is shown.
        SetLanguageTexts(Programlanguage)
        ChangelogForm.Size = New Drawing.Size(496, 284)
        ' Places the changelog window at a fixed offset inside the main form and dims the main
        ' form to 75% opacity while it is shown.
        ChangelogForm.Location = New System.Drawing.Point(Me.Location.X + 87, Me.Location.Y + 39)
        Me.Opacity = 0.75
        ChangelogForm.Show()
    End Sub

    Private Sub SpeicherorteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeicherorteToolStripMenuItem.Click
        SetLanguageTexts(Programlanguage)
        ' If the stored ConfigPath folder no longer exists, the folder falls back to the program's
        ' startup folder, and the text box and browser dialog are updated to match.
        If Directory.Exists(ConfigPath) = False Then
            ConfigPath = Application.StartupPath
            FolderSelectForm.TextBoxFolder.Text = ConfigPath
            FolderSelectForm.FolderBrowserDialogFolder.SelectedPath = ConfigPath
        End If
        FolderSelectForm.Size = New Drawing.Size(496, 90)
        FolderSelectForm.Location = New System.Drawing.Point(Me.Location.X + 87, Me.Location.Y + 136)
        Me.Opacity = 0.75
        FolderSelectForm.Show()
    End Sub

    Private Sub NeueKonfigurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeueKonfigurationToolStripMenuItem.Click
        Dim ConfigText As String = GetConfigText()
        ' An empty GetConfigText result means there is nothing to lose, so defaults are reset
        ' without asking. Otherwise the user is asked, and any answer other than No resets.
        Select Case ConfigText = ""
            Case Is = True
                Call ResetToDefaults()
            Case Else
                Select Case MsgBox(NewChanges, MsgBoxStyle.YesNo, HintTitle) = MsgBoxResult.No
                    Case Is = False
                        Call ResetToDefaults()
                End Select
        End Select
    End Sub

    Private Sub KonfigurationLadenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KonfigurationLadenToolStripMenuItem.Click
        ' LoadActive is "1" while settings are applied, and line numbers start at 1.
        Dim linenumber As Integer = 1 : LoadError = "" : LoadActive = "1"
        Select Case OpenFileDialogConfig.ShowDialog()
            Case Is = DialogResult.OK
                ' Defaults are restored before reading, so settings missing from the file keep
                ' their default values.
                Call ResetToDefaults()
                Dim MyFileStream As New FileStream(OpenFileDialogConfig.FileName, FileMode.Open, FileAccess.Read)
                Dim MyFileStreamReader As New StreamReader(MyFileStream)
                MyFileStreamReader.BaseStream.Seek(0, SeekOrigin.Begin)
                While MyFileStreamReader.Peek() > -1
                    If ApplySetting(MyFileStreamReader.ReadLine(), linenumber) = False Then
                        Select Case linenumber < 5
                            Case Is = True
                                MsgBox(LoadErrorText, MsgBoxStyle.Critical, HintTitle)
                                MyFileStreamReader.Close() : MyFileStream.Close()
                                Exit Sub
                            Case Else
                                LoadError = LoadError &
                                    LoadErrorLine & CStr(linenumber) & ControlChars.Cr
                        End Select
                    End If
                    linenumber = linenumber + 1
                End While
                MyFileStreamReader.Close() : MyFileStream.Close()
                ' A non-empty LoadError means a partial load, and the failed line numbers are
                ' listed under the LoadPartial text.
                Select Case LoadError = ""
                    Case Is = False
                        MsgBox(LoadPartial & ControlChars.Cr & ControlChars.Cr & LoadError, MsgBoxStyle.Exclamation, HintTitle)
                    Case Else
                        MsgBox(LoadOK, MsgBoxStyle.Information, HintTitle)
                End Select
        End Select
        ' Reached after a cancelled dialog or a fully read file.
        LoadActive = "0"
    End Sub

    Private Sub KonfigurationSichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KonfigurationSichernToolStripMenuItem.Click
        Dim ConfigText As String = GetConfigText()
        ' Saving is refused when GetConfigText returns nothing to write.
        Select Case ConfigText = ""
            Case Is = True
                MsgBox(SaveNothing, MsgBoxStyle.Exclamation, HintTitle)
            Case Else
                Select Case SaveFileDialogConfig.ShowDialog()
                    Case Is = DialogResult.OK
                        ' The saved file starts with ProgramVersion and a carriage return,
                        ' followed by the configuration text. On loading, this header is the first
                        ' line passed to ApplySetting.
                        Dim FileString As String = ProgramVersion & ControlChars.Cr
                        Select Case ConfigText = ""
                            Case Is = False
                                ' FileMode.Create truncates an existing file, so no old content is
                                ' left behind the new data.
                                Dim MyFileStream As New FileStream(SaveFileDialogConfig.FileName, FileMode.Create, FileAccess.ReadWrite)
                                Dim MyFileStreamWriter As New StreamWriter(MyFileStream)
                                MyFileStreamWriter.BaseStream.Seek(0, SeekOrigin.Begin)
                                MyFileStreamWriter.Write(FileString)
                                MyFileStreamWriter.Write(ConfigText)
                                MyFileStreamWriter.Close() : MyFileStream.Close()
                                MsgBox(SaveOK, MsgBoxStyle.Information, HintTitle)
                                Me.Focus()
                        End Select
                End Select
        End Select
    End Sub
End Class
