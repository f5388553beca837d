Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Language ids kept in My.Settings.Language
    ''' </summary>
    Private Const LanguageId As String = "de"
    Private Const LanguageEN As String = "en"

    ''' <summary>
    ''' Separator between key and value in a saved configuration
    ''' </summary>
    Private Const MyIdentifier As String = "="

    ''' <summary>
    ''' Program folders of the system, where no configuration is kept
    ''' </summary>
    Private ReadOnly WinX As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
    Private ReadOnly WinX86 As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86)

    ''' <summary>
    ''' The program folder this program is installed to: the x86 one on a 64 bit system
    ''' </summary>
    Private Function GetConfigFolder(ByVal Folder As String, ByVal Folder86 As String) As String
        If Environment.Is64BitOperatingSystem Then Return Folder86
        Return Folder
    End Function

    Private Sub call_config_reader()
    End Sub

    Private Sub FinishConfiguration()
    End Sub

    Private Sub output()
    End Sub

    Private Function GetConfigText() As String
        Return ""
    End Function

    Private Function MsgBoxChanged() As String
        Return LanguageId
    End Function
End Class
