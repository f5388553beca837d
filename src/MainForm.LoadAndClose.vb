' Restores the saved language, tooltip setting, version label and folder into the form on load,
' and writes language, tooltips and folder back to My.Settings on close. Closing either saves at
' once or asks first, and a No answer cancels the close.
Imports System.Net.NetworkInformation

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub HandleFormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Dim mChanges As String = MsgBoxChanged()

        ' A result equal to LanguageDE saves without a prompt; any other value asks the user to
        ' confirm.
        Select Case mChanges
            Case Is = LanguageDE
                SaveAndClose()
            Case Else
                Select Case MsgBox(CloseChanges, MsgBoxStyle.YesNo, HintTitle)
                    Case MsgBoxResult.No
                        e.Cancel = True
                        Exit Sub
                    Case Else
                        SaveAndClose()
                End Select
        End Select

    End Sub

    Private Sub SaveAndClose()

        My.Settings.Language = Programlanguage
        My.Settings.Tooltipps = Tooltipps
        ' The folder is read back from FolderSelectForm's text box, which load fills with
        ' ConfigPath.
        My.Settings.Folder = FolderSelectForm.TextBoxFolder.Text
        SplashForm.Close()

    End Sub


    Private Sub HandleFormLoad(sender As Object, e As EventArgs) Handles MyBase.Load

        Programlanguage = My.Settings.Language

        Select Case Programlanguage

            Case Is = LanguageDE
                SetGermanTexts()

            Case Is = LanguageEN
                SetEnglishTexts()

            Case Else
                SetGermanTexts()

        End Select
        Tooltipps = My.Settings.Tooltipps
        Select Case Tooltipps

            Case Is = True
                SetTooltipsEnabled(True)
            Case Is = False
                SetTooltipsEnabled(False)
            Case Else
                SetTooltipsEnabled(True)

        End Select
        Try
            ' CurrentDeployment throws when the application was not network-deployed, so the catch
            ' falls back to the product version.
            ProgramVersion = Deployment.Application.ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString

        Catch ex As Exception
            ProgramVersion = Application.ProductVersion

        End Try

        ' Appends to the label's existing text, so its designer text acts as a prefix.
        Me.LabelVersion.Text = LabelVersion.Text & ProgramVersion
        ConfigPath = My.Settings.Folder

        ' An empty saved folder, or one equal to the program files folder, becomes the startup
        ' path.
        If ConfigPath = "" Or ConfigPath = GetProgramFolder(ProgramFilesFolder, ProgramFilesX86Folder) Then
            ConfigPath = Application.StartupPath
        End If

        FolderSelectForm.TextBoxFolder.Text = ConfigPath
        FolderSelectForm.FolderBrowserDialogFolder.SelectedPath = ConfigPath
        ResetToDefaults()

    End Sub

End Class
