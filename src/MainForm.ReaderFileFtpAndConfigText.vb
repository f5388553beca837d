Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Language ids kept in My.Settings.Language
    ''' </summary>
    Private Const LanguageDE As String = "de"
    Private Const LanguageEN As String = "en"

    ''' <summary>
    ''' Separator between key and value in a saved configuration
    ''' </summary>
    Private Const KeyValueSeparator As String = "="

    ''' <summary>
    ''' Program folders of the system, where no configuration is kept
    ''' </summary>
    Private ReadOnly ProgramFilesFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
    Private ReadOnly ProgramFilesX86Folder As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86)

    ''' <summary>
    ''' The program folder this program is installed to: the x86 one on a 64 bit system
    ''' </summary>
    Private Function GetProgramFolder(ByVal Folder As String, ByVal FolderX86 As String) As String
        If Environment.Is64BitOperatingSystem Then Return FolderX86
        Return Folder
    End Function

    ''' <summary>
    ''' Writes one reader section for each source that is switched on, into the reader file,
    ''' gives each source its own group and hands on to the user file
    ''' </summary>
    Private Sub WriteReaderFile()
        ConfSetting.Close()
        ServerSetting = New IO.StreamWriter(ConfigPath & "oscam.server")
        Dim i As Integer = 0
        'local reader: item 0 of the device list is CardreaderUse
        If ComboBoxCardreader0Device.SelectedIndex > 0 Then
            reader0 = True
            i += 1
            WriteReader("reader0", protocol(2), device(2), i)
            ServerSetting.WriteLine("caid = " & caid(ComboBoxCardreader0Device.SelectedIndex) & Chr(11))
        End If
        If ComboBoxCardreader1Device.SelectedIndex > 0 Then
            reader1 = True
            i += 1
            WriteReader("reader1", protocol(1), device(1), i)
            ServerSetting.WriteLine("caid = " & caid(ComboBoxCardreader1Device.SelectedIndex) & Chr(11))
        End If
        If ComboBoxCardreaderUSBDevice.SelectedIndex > 0 Then
            readerUSB = True
            i += 1
            If CheckBoxCardreaderUSBPhoenix.Checked = True Then
                WriteReader("readerUSB", "phoenix", device(3), i)
            Else
                WriteReader("readerUSB", protocol(3), device(3), i)
            End If
            ServerSetting.WriteLine("caid = " & caid(ComboBoxCardreaderUSBDevice.SelectedIndex) & Chr(11))
        End If
        'L-Lines
        If CheckBoxLLine1.Checked = True Then
            i += 1
            WriteReader("lline1", ComboBoxLLine1Protokoll.Text, TextBoxLLine1Server.Text & "," & NumericUpDownLLine1Port.Value.ToString, i)
            WriteAccount(TextBoxLline1User.Text, TextBoxLline1Password.Text)
        End If
        If CheckBoxLLine2.Checked = True Then
            i += 1
            WriteReader("lline2", ComboBoxLLine2Protokoll.Text, TextBoxLLine2Server.Text & "," & NumericUpDownLLine2Port.Value.ToString, i)
            WriteAccount(TextBoxLline2User.Text, TextBoxLline2Password.Text)
        End If
        'C-Lines
        If CheckBoxCLine1.Checked = True Then
            i += 1
            WriteReader("cline1", "cccam", TextBoxCLine1Server.Text & "," & NumericUpDownCLine1Port.Value.ToString, i)
            WriteAccount(TextBoxCline1User.Text, TextBoxCLine1Password.Text)
        End If
        If CheckBoxCLine2.Checked = True Then
            i += 1
            WriteReader("cline2", "cccam", TextBoxCLine2Server.Text & "," & NumericUpDownCLine2Port.Value.ToString, i)
            WriteAccount(TextBoxCLine2User.Text, TextBoxCLine2Password.Text)
        End If
        'N-Lines
        If CheckBoxNLine1.Checked = True Then
            i += 1
            WriteReader("nline1", "newcamd", TextBoxNLine1Server.Text & "," & NumericUpDownNLine1PortIn.Value.ToString, i)
            WriteAccount(TextBoxNLine1User.Text, TextBoxNLine1Password.Text)
            ServerSetting.WriteLine("key = " & TextBoxNLine1Deskey.Text & Chr(11))
            ServerSetting.WriteLine("caid = " & caid(ComboBoxNLine1Provider.SelectedIndex) & Chr(11))
        End If
        If CheckBoxNLine2.Checked = True Then
            i += 1
            WriteReader("nline2", "newcamd", TextBoxNLine2Server.Text & "," & NumericUpDownNLine2PortIn.Value.ToString, i)
            WriteAccount(TextBoxNLine2User.Text, TextBoxNLine2Password.Text)
            ServerSetting.WriteLine("key = " & TextBoxNLine2Deskey.Text & Chr(11))
            ServerSetting.WriteLine("caid = " & caid(ComboBoxNLine2Provider.SelectedIndex) & Chr(11))
        End If
        ServerSetting.Close()
        SaveGeneralSettings()
    End Sub

    ''' <summary>
    ''' Starts a reader section and sets the group of its source
    ''' </summary>
    Private Sub WriteReader(ByVal Label As String, ByVal ReaderProtocol As String, ByVal ReaderDevice As String, ByVal ReaderGroup As Integer)
        group(ReaderGroup) = True
        ServerSetting.WriteLine("" & Chr(11))
        ServerSetting.WriteLine("[reader]" & Chr(11))
        ServerSetting.WriteLine("label = " & Label & Chr(11))
        ServerSetting.WriteLine("protocol = " & ReaderProtocol & Chr(11))
        ServerSetting.WriteLine("device = " & ReaderDevice & Chr(11))
        ServerSetting.WriteLine("group = " & ReaderGroup.ToString & Chr(11))
    End Sub

    Private Sub WriteAccount(ByVal User As String, ByVal Password As String)
        ServerSetting.WriteLine("user = " & User & Chr(11))
        ServerSetting.WriteLine("password = " & Password & Chr(11))
    End Sub

    ''' <summary>
    ''' Writes the mgcamd file and ends the save: tells the user, or sends the files to the box
    ''' </summary>
    Private Sub FinishConfiguration()
        If CheckBoxUser1MgCfg.Checked = True Then
            MgcamdSetting = New IO.StreamWriter(ConfigPath & "mg_cfg")
            If RadioButtonModusMgcamdNewcamd.Checked = True Then
                MgcamdSetting.WriteLine("C: { 02 }" & Chr(11))
            Else
                MgcamdSetting.WriteLine("C: { 04 }" & Chr(11))
            End If
            MgcamdSetting.Close()
        End If
        If speichern = True Then
            MsgBox(ConfigSaveMessage, MsgBoxStyle.Information, HintTitle)
            Exit Sub
        End If
        Dim Files() As String = IO.Directory.GetFiles(ConfigPath)
        Try
            For i As Integer = 0 To Files.Length - 1
                My.Computer.Network.UploadFile(Files(i), "ftp://" & TextBoxFTPIP.Text & "/" & IO.Path.GetFileName(Files(i)),
                                               TextBoxFTPUser.Text, TextBoxFTPPassword.Text)
                ToolStripProgressBar.Value = CInt(100 * (i + 1) / Files.Length)
            Next
            MsgBox(ConfigFTPMessage, MsgBoxStyle.Information, HintTitle)
        Catch ex As Exception
            MsgBox(FTPErrorMessage, MsgBoxStyle.Critical, FTPErrorMessageTitle)
        End Try
        ToolStripProgressBar.Value = 0
    End Sub

    ''' <summary>
    ''' Writes the configuration into a folder of its own, from where FinishConfiguration sends it to the box
    ''' </summary>
    Private Sub WriteForFtp()
        ConfigPath = IO.Path.Combine(IO.Path.GetTempPath(), "oscam-ftp")
        If IO.Directory.Exists(ConfigPath) Then IO.Directory.Delete(ConfigPath, True)
        IO.Directory.CreateDirectory(ConfigPath)
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.ToolTipText = ProgressFTP
        WriteConfigFile()
    End Sub

    ''' <summary>
    ''' What ResetToDefaults sets, as GetConfigText sees it
    ''' </summary>
    Private DefaultConfigText As String

    ''' <summary>
    ''' The form's settings as lines of key, KeyValueSeparator and value in the order ApplySetting reads them;
    ''' "" when the form holds what ResetToDefaults sets
    ''' </summary>
    Private Function GetConfigText() As String
        Dim ConfigText As String = ReadConfigText()
        If ConfigText = DefaultConfigText Then Return ""
        Return ConfigText
    End Function

    Private Function ReadConfigText() As String
        Dim Mode As String = ""
        If RadioButtonModusMgcamdCCcam.Checked = True Then Mode = StringLookup.cs("")
        Dim Phoenix As String = ""
        If CheckBoxCardreaderUSBPhoenix.Checked = True Then Phoenix = "phoenix"
        'header, read as lines 2 to 4 after the version line
        Dim Settings(,) As Object = {{"", "#"}, {"", ""}, {"", ""},
            {"cputype", CheckBoxFTP.Checked}, {"gbox_hostname", ComboBoxFTPImage.SelectedItem}, {"1", TextBoxFTPIP.Text},
            {"ftpuser", TextBoxFTPUser.Text}, {"ftppassword", TextBoxFTPPassword.Text}, {"usercount", NumericUpDownCPU.Value},
            {"gbox_my_password", CheckBoxLogfile.Checked}, {"logfile", TextBoxLogfile.Text}, {"logfilesize", NumericUpDownLogfileSize.Value},
            {"loadbalance", CheckBoxLoadbalancer.Checked}, {"1", CheckBoxInithistory.Checked}, {"1", CheckBoxWebifActivate.Checked},
            {"user", TextBoxWebifUser.Text}, {"pwd", TextBoxWebifPassword.Text}, {"port", NumericUpDownWebifPort.Value},
            {"httprefresh", NumericUpDownWebifRefresh.Value}, {"1", TextBoxWebifIPStart.Text}, {"1", TextBoxWebifIPStop.Text},
            {"dyndns", TextBoxWebifDynIP.Text}, {"device", ComboBoxCardreader1Device.SelectedItem}, {"1", NumericUpDownCardreader1Port.Value},
            {"device", ComboBoxCardreader0Device.SelectedItem}, {"1", NumericUpDownCardreader0Port.Value},
            {"device", ComboBoxCardreaderUSBDevice.SelectedItem}, {StringLookup.cs(""), NumericUpDownCardreaderUSBPort.Value},
            {"protocol", Phoenix},
            {StringLookup.cs(""), CheckBoxLLine1.Checked}, {"1", ComboBoxLLine1Protokoll.SelectedItem}, {"1", TextBoxLLine1Server.Text},
            {"1", NumericUpDownLLine1Port.Value}, {"1", TextBoxLline1User.Text}, {"1", TextBoxLline1Password.Text},
            {StringLookup.cs(""), CheckBoxLLine2.Checked}, {"2", ComboBoxLLine2Protokoll.SelectedItem}, {"2", TextBoxLLine2Server.Text},
            {"2", NumericUpDownLLine2Port.Value}, {"2", TextBoxLline2User.Text}, {"2", TextBoxLline2Password.Text},
            {StringLookup.cs(""), CheckBoxCLine1.Checked}, {"1", TextBoxCLine1Server.Text}, {"1", NumericUpDownCLine1Port.Value},
            {"1", TextBoxCline1User.Text}, {"1", TextBoxCLine1Password.Text},
            {StringLookup.cs(""), CheckBoxCLine2.Checked}, {"2", TextBoxCLine2Server.Text}, {"2", NumericUpDownCLine2Port.Value},
            {"2", TextBoxCLine2User.Text}, {"2", TextBoxCLine2Password.Text},
            {StringLookup.cs(""), CheckBoxNLine1.Checked}, {"1", ComboBoxNLine1Provider.SelectedItem}, {"1", TextBoxNLine1Deskey.Text},
            {"1", TextBoxNLine1Server.Text}, {"1", NumericUpDownNLine1PortIn.Value}, {"1", TextBoxNLine1User.Text}, {"1", TextBoxNLine1Password.Text},
            {StringLookup.cs(""), CheckBoxNLine2.Checked}, {"2", ComboBoxNLine2Provider.SelectedItem}, {"2", TextBoxNLine2Deskey.Text},
            {"2", TextBoxNLine2Server.Text}, {"2", NumericUpDownNLine2PortIn.Value}, {"2", TextBoxNLine2User.Text}, {"2", TextBoxNLine2Password.Text},
            {StringLookup.cs(""), CheckBoxUser1Activate.Checked}, {"1", TextBoxUser1Username.Text}, {"1", TextBoxUser1Password.Text},
            {"1", CheckBoxUser1AU.Checked}, {StringLookup.cs(""), CheckBoxUser1Betatunnel.Checked},
            {StringLookup.cs(""), CheckBoxUser2Activate.Checked}, {"2", TextBoxUser2Username.Text}, {"2", TextBoxUser2Password.Text},
            {"2", CheckBoxUser2AU.Checked}, {"2", CheckBoxUser2Betatunnel.Checked},
            {StringLookup.cs(""), Mode}, {StringLookup.cs(""), CheckBoxUser1Protocol.Checked}, {"2", CheckBoxUser1MgCfg.Checked},
            {"2", NumericUpDownNLine1PortOut.Value}, {"2", NumericUpDownNLine2PortOut.Value}, {"1", NumericUpDownCCcamdPortOut.Value},
            {StringLookup.cs(""), CheckBoxDVBApiActivate.Checked}, {StringLookup.cs("Punkt"), TextBoxDVBApiUser.Text},
            {StringLookup.cs(""), CheckBoxDVBApiAU.Checked}}
        Dim ConfigText As String = ""
        For i As Integer = 0 To Settings.GetLength(0) - 1
            ConfigText = ConfigText & Settings(i, 0) & KeyValueSeparator & CStr(Settings(i, 1)) & ControlChars.Cr
        Next
        Return ConfigText
    End Function

    ''' <summary>
    ''' LanguageDE when closing needs no question, any other value when the form holds changes
    ''' </summary>
    Private Function MsgBoxChanged() As String
        If GetConfigText() = "" Then Return LanguageDE
        Return ""
    End Function
End Class
