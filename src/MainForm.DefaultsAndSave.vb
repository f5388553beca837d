' Resets the configuration form to its defaults, keeps the save button's icon, text and tooltip in
' step with the FTP checkbox, and validates and writes the oscam.conf output. ResetToDefaults
' clears the shared group, device and protocol arrays, resets the controls, and ends by storing
' ReadConfigText in DefaultConfigText. ValidateAndSave asks for confirmation when no card source
' or no user is set. It then either pings the FTP host and calls WriteForFtp, or calls
' WriteConfigFile, which writes the [global] and [webif] sections and passes the rest to
' WriteReaderFile. ConfigPath is refreshed from FolderSelectForm each time this form is activated.
Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Runs on every activation, so ConfigPath picks up the folder chosen in FolderSelectForm as
    ''' soon as focus returns here.
    ''' </summary>
    Private Sub UpdateSaveTooltip(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Opacity = 100
        ConfigPath = My.Forms.FolderSelectForm.TextBoxFolder.Text
        ' The empty Then branch leaves the FTP tooltip set by SetFtpControlsEnabled in place, so
        ' only local mode shows the target folder.
        If CheckBoxFTP.Checked = True Then
        Else
            ' The base tooltip text and the current folder are joined with Chr(12), the same way
            ' ResetToDefaults and SetFtpControlsEnabled build it.
            ToolTip.SetToolTip(ButtonSave, ButtonSaveTooltipp & Chr(12) & ConfigPath)
        End If
    End Sub
    'default values
    Private Sub ResetToDefaults()
        PopulateSelectors(0, 0, 0, 0, 0)
        Dim i As Integer
        ' The loop starts at index 1, so group(0) is never cleared, and an array of length 0 or 1
        ' skips the loop entirely.
        For i = 1 To group.Length - 1
            group(i) = False
        Next
        ComboBoxFTPImage.SelectedItem = ""
        ' device and protocol are filled from index 1 upward, matching the 1-based use of group;
        ' slot 0 is left untouched.
        device(1) = "1"
        device(2) = "0"
        device(3) = ""
        protocol(1) = ""
        protocol(2) = ""
        protocol(3) = ""
        TabControlMainConfig.SelectedIndex = 0
        TabControlSmartcard.SelectedIndex = 0
        ''reset FTP
        CheckBoxFTP.Checked = False
        ' Setting CheckBoxFTP.Checked to False raises CheckedChanged only if the box was checked,
        ' so these lines repeat the disabled state for the case where the handler does not fire.
        LabelFTPImage.Enabled = False
        ComboBoxFTPImage.Enabled = False
        LabelFTPIP.Enabled = False
        TextBoxFTPIP.Enabled = False
        TextBoxFTPIP.Text = ""
        PictureBoxGetIP.Enabled = False
        PictureBoxGetIP.Image = My.Resources.ImageResources.connect_disabled
        LabelFTPUser.Enabled = False
        TextBoxFTPUser.Enabled = False
        ' The FTP user defaults to root while the IP and password are blanked.
        TextBoxFTPUser.Text = "root"
        LabelFTPPassword.Enabled = False
        TextBoxFTPPassword.Enabled = False
        TextBoxFTPPassword.Text = ""
        ButtonSave.Image = My.Resources.ImageResources.drive_disk
        ButtonSave.Text = ButtonSaveText
        ToolTip.SetToolTip(ButtonSave, ButtonSaveTooltipp & Chr(12) & My.Forms.FolderSelectForm.TextBoxFolder.Text)
        ''reset oscam.conf
        '[global]
        NumericUpDownCPU.Value = -1
        CheckBoxLogfile.Checked = True
        TextBoxLogfile.Enabled = True
        TextBoxLogfile.Text = ""
        LabelLogfileSize.Enabled = True
        NumericUpDownLogfileSize.Enabled = True
        NumericUpDownLogfileSize.Value = 256
        CheckBoxLoadbalancer.Checked = True
        ' Only Enabled is set for CheckBoxInithistory; its Checked state is left as it was, and
        ' WriteConfigFile writes saveinithistory only when it is checked.
        CheckBoxInithistory.Enabled = True
        '[webif]
        CheckBoxWebifActivate.Checked = True
        ' Web interface defaults are user admin, password 1234, port 3001 and refresh 10, with all
        ' its fields enabled because the checkbox above is checked.
        TextBoxWebifUser.Enabled = True
        TextBoxWebifUser.Text = "admin"
        TextBoxWebifPassword.Enabled = True
        TextBoxWebifPassword.Text = "1234"
        NumericUpDownWebifPort.Enabled = True
        NumericUpDownWebifPort.Value = 3001
        NumericUpDownWebifRefresh.Enabled = True
        NumericUpDownWebifRefresh.Value = 10
        TextBoxWebifIPStart.Enabled = True
        TextBoxWebifIPStart.Text = ""
        TextBoxWebifIPStop.Enabled = True
        TextBoxWebifIPStop.Text = ""
        TextBoxWebifDynIP.Enabled = True
        TextBoxWebifDynIP.Text = ""
        LabelWebifUser.Enabled = True
        LabelWebifPassword.Enabled = True
        LabelWebifPort.Enabled = True
        LabelWebifRefresh.Enabled = True
        LabelWebifIPStart.Enabled = True
        LabelWebifIPStop.Enabled = True
        LabelWebifDynIP.Enabled = True
        '[cardreader]
        ComboBoxCardreader1Device.SelectedItem = CardreaderUse
        ' With all three reader combos on CardreaderUse and every line checkbox cleared,
        ' ValidateAndSave treats the setup as having no card source and asks before saving.
        ComboBoxCardreader0Device.SelectedItem = CardreaderUse
        ComboBoxCardreaderUSBDevice.SelectedItem = CardreaderUse
        ' Each local reader gets its own default port: 10000, 10001 and 10002.
        NumericUpDownCardreader1Port.Value = 10001
        NumericUpDownCardreader0Port.Value = 10000
        NumericUpDownCardreaderUSBPort.Value = 10002
        CheckBoxCardreaderUSBPhoenix.Checked = False
        CheckBoxLLine1.Checked = False
        ComboBoxLLine1Protokoll.SelectedItem = ""
        TextBoxLLine1Server.Enabled = False
        TextBoxLLine1Server.Text = ""
        NumericUpDownLLine1Port.Enabled = False
        NumericUpDownLLine1Port.Value = 20000
        TextBoxLline1User.Enabled = False
        TextBoxLline1User.Text = ""
        TextBoxLline1Password.Enabled = False
        TextBoxLline1Password.Text = ""
        LabelLLine1Server.Enabled = False
        LabelLLine1Port.Enabled = False
        LabelLLine1User.Enabled = False
        LabelLLine1Password.Enabled = False
        '
        CheckBoxLLine2.Checked = False
        ComboBoxLLine2Protokoll.SelectedItem = ""
        TextBoxLLine2Server.Enabled = False
        TextBoxLLine2Server.Text = ""
        NumericUpDownLLine2Port.Enabled = False
        NumericUpDownLLine2Port.Value = 20001
        TextBoxLline2User.Enabled = False
        TextBoxLline2User.Text = ""
        TextBoxLline2Password.Enabled = False
        TextBoxLline2Password.Text = ""
        LabelLLine2Server.Enabled = False
        LabelLLine2Port.Enabled = False
        LabelLLine2User.Enabled = False
        LabelLLine2Password.Enabled = False
        '
        CheckBoxCLine1.Checked = False
        TextBoxCLine1Server.Enabled = False
        TextBoxCLine1Server.Text = ""
        NumericUpDownCLine1Port.Enabled = False
        NumericUpDownCLine1Port.Value = 30000
        TextBoxCline1User.Enabled = False
        TextBoxCline1User.Text = ""
        TextBoxCLine1Password.Enabled = False
        TextBoxCLine1Password.Text = ""
        LabelCLine1Server.Enabled = False
        LabelCLine1Port.Enabled = False
        LabelCLine1User.Enabled = False
        LabelCLine1Password.Enabled = False
        '
        CheckBoxCLine2.Checked = False
        TextBoxCLine2Server.Enabled = False
        TextBoxCLine2Server.Text = ""
        NumericUpDownCLine2Port.Enabled = False
        NumericUpDownCLine2Port.Value = 30001
        TextBoxCLine2User.Enabled = False
        TextBoxCLine2User.Text = ""
        TextBoxCLine2Password.Enabled = False
        TextBoxCLine2Password.Text = ""
        LabelCLine2Server.Enabled = False
        LabelCLine2Port.Enabled = False
        LabelCLine2User.Enabled = False
        LabelCLine2Password.Enabled = False
        '
        CheckBoxNLine1.Checked = False
        ComboBoxNLine1Provider.Enabled = False
        ' Both N line provider combos go back to the ProviderChoose entry while disabled.
        ComboBoxNLine1Provider.SelectedItem = ProviderChoose
        LabelNLine1Deskey.Enabled = False
        TextBoxNLine1Deskey.Enabled = False
        TextBoxNLine1Deskey.Text = ""
        TextBoxNLine1Server.Enabled = False
        TextBoxNLine1Server.Text = ""
        NumericUpDownNLine1PortIn.Enabled = False
        NumericUpDownNLine1PortIn.Value = 40000
        TextBoxNLine1User.Enabled = False
        TextBoxNLine1User.Text = ""
        TextBoxNLine1Password.Enabled = False
        TextBoxNLine1Password.Text = ""
        LabelNLine1Server.Enabled = False
        LabelNLine1Port.Enabled = False
        LabelNLine1User.Enabled = False
        LabelNLine1Password.Enabled = False
        '
        CheckBoxNLine2.Checked = False
        ComboBoxNLine2Provider.Enabled = False
        ComboBoxNLine2Provider.SelectedItem = ProviderChoose
        LabelNLine2Deskey.Enabled = False
        TextBoxNLine2Deskey.Enabled = False
        TextBoxNLine2Deskey.Text = ""
        TextBoxNLine2Server.Enabled = False
        TextBoxNLine2Server.Text = ""
        NumericUpDownNLine2PortIn.Enabled = False
        NumericUpDownNLine2PortIn.Value = 40001
        TextBoxNLine2User.Enabled = False
        TextBoxNLine2User.Text = ""
        TextBoxNLine2Password.Enabled = False
        TextBoxNLine2Password.Text = ""
        LabelNLine2Server.Enabled = False
        LabelNLine2Port.Enabled = False
        LabelNLine2User.Enabled = False
        LabelNLine2Password.Enabled = False
        '[user]
        CheckBoxUser1Activate.Checked = False
        LabelUser1Username.Enabled = False
        LabelUser1Password.Enabled = False
        TextBoxUser1Username.Enabled = False
        TextBoxUser1Username.Text = ""
        TextBoxUser1Password.Enabled = False
        TextBoxUser1Password.Text = ""
        CheckBoxUser1AU.Enabled = False
        ' The AU box is checked but disabled, so it is already on when the user activates user 1;
        ' the same holds for user 2 below.
        CheckBoxUser1AU.Checked = True
        CheckBoxUser1Betatunnel.Enabled = False
        CheckBoxUser1Betatunnel.Checked = False
        CheckBoxUser2Activate.Checked = False
        LabelUser2Username.Enabled = False
        LabelUser2Password.Enabled = False
        TextBoxUser2Username.Enabled = False
        TextBoxUser2Username.Text = ""
        TextBoxUser2Password.Enabled = False
        TextBoxUser2Password.Text = ""
        CheckBoxUser2AU.Enabled = False
        CheckBoxUser2AU.Checked = True
        CheckBoxUser2Betatunnel.Enabled = False
        CheckBoxUser2Betatunnel.Checked = False
        '[mgcamd]
        RadioButtonModusMgcamdNewcamd.Enabled = True
        ' Newcamd is the default mgcamd mode, with both radio buttons left enabled.
        RadioButtonModusMgcamdNewcamd.Checked = True
        RadioButtonModusMgcamdCCcam.Enabled = True
        RadioButtonModusMgcamdCCcam.Checked = False
        CheckBoxUser1Protocol.Enabled = False
        CheckBoxUser1MgCfg.Enabled = False
        'define default port
        NumericUpDownNLine1PortOut.Value = 50000
        NumericUpDownNLine2PortOut.Value = 50001
        NumericUpDownCCcamdPortOut.Value = 12000
        'default Dvb-API
        CheckBoxDVBApiActivate.Checked = False
        LabelDVBApiUser.Enabled = False
        TextBoxDVBApiUser.Text = ""
        CheckBoxDVBApiAU.Enabled = False
        TextBoxDVBApiUser.Enabled = False
        ' This must stay the last step: the snapshot is taken after every control holds its
        ' default, so moving it earlier would capture the previous values.
        DefaultConfigText = ReadConfigText()
    End Sub

    ''' <summary>
    ''' Passes SetTooltipsEnabled the opposite of the current Tooltipps flag, so each click flips
    ''' the tooltip mode.
    ''' </summary>
    Private Sub ApplyTooltipSetting(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxTooltip.Click
        If Tooltipps = True Then
            Me.SetTooltipsEnabled(False)
        ElseIf Tooltipps = False Then
            Me.SetTooltipsEnabled(True)
        End If

    End Sub

    ''' <summary>
    ''' Also fires when ResetToDefaults clears the checkbox, so both branches must leave the save
    ''' button and FTP fields consistent on their own.
    ''' </summary>
    Private Sub SetFtpControlsEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFTP.CheckedChanged

        If CheckBoxFTP.Checked = True Then
            LabelFTPImage.Enabled = True
            ComboBoxFTPImage.Enabled = True
            LabelFTPIP.Enabled = True
            TextBoxFTPIP.Enabled = True
            PictureBoxGetIP.Enabled = True
            ' The connect icons and the disk or network drive icon on the save button show which
            ' save target is active.
            PictureBoxGetIP.Image = My.Resources.ImageResources.connect
            LabelFTPUser.Enabled = True
            TextBoxFTPUser.Enabled = True
            LabelFTPPassword.Enabled = True
            TextBoxFTPPassword.Enabled = True
            ButtonSave.Image = My.Resources.ImageResources.drive_network
            ButtonSave.Text = ButtonSaveFTPText
            ' In FTP mode the tooltip has no folder path because the file goes to the box, not to
            ' ConfigPath.
            ToolTip.SetToolTip(ButtonSave, ButtonSaveFTPTooltipp)
        ElseIf CheckBoxFTP.Checked = False Then
            LabelFTPImage.Enabled = False
            ComboBoxFTPImage.Enabled = False
            LabelFTPIP.Enabled = False
            TextBoxFTPIP.Enabled = False
            PictureBoxGetIP.Enabled = False
            PictureBoxGetIP.Image = My.Resources.ImageResources.connect_disabled
            LabelFTPUser.Enabled = False
            TextBoxFTPUser.Enabled = False
            LabelFTPPassword.Enabled = False
            TextBoxFTPPassword.Enabled = False
            ButtonSave.Image = My.Resources.ImageResources.drive_disk
            ButtonSave.Text = ButtonSaveText
            ToolTip.SetToolTip(ButtonSave, ButtonSaveTooltipp & Chr(12) & My.Forms.FolderSelectForm.TextBoxFolder.Text)
        End If

    End Sub

    ''' <summary>
    ''' Starts TimerIP and resets the progress bar to 0, then disables the whole form and shows the
    ''' wait cursor before PingHost is called, so no input reaches the form while the lookup runs.
    ''' </summary>
    Private Sub StartIpLookup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxGetIP.Click
        TimerIP.Enabled = True
        TimerIP.Start()
        Me.Cursor = Cursors.WaitCursor
        PictureBoxGetIP.Cursor = Cursors.WaitCursor
        ToolStripProgressBar.Value = 0
        Me.Cursor = Cursors.WaitCursor
        Me.Enabled = False
        PingHost("")
    End Sub

    Private Sub ValidateAndSave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click

        ' Every reader combo must have a selected item, because And evaluates all operands and
        ' SelectedItem.ToString is called on each of the three.
        Dim empty As Boolean = ((ComboBoxCardreader1Device.SelectedItem.ToString = CardreaderUse) And (ComboBoxCardreader0Device.SelectedItem.ToString = CardreaderUse) And (ComboBoxCardreaderUSBDevice.SelectedItem.ToString = CardreaderUse) And (CheckBoxLLine1.Checked = False) And (CheckBoxLLine2.Checked = False) And (CheckBoxCLine1.Checked = False) And (CheckBoxCLine2.Checked = False) And (CheckBoxNLine1.Checked = False) And (CheckBoxNLine2.Checked = False))
        If empty = True Then

            ' Answering No here cancels the save before any state is reset.
            nocard = MsgBox(NoCardText, MsgBoxStyle.Question + MsgBoxStyle.YesNo, HintTitle)
            If nocard = MsgBoxResult.No Then Exit Sub
        End If
        ' Reader flags and group entries are cleared before every save so the writers start from a
        ' clean state; as in ResetToDefaults, index 0 of group is skipped.
        reader0 = False
        reader1 = False
        readerUSB = False
        Dim i As Integer
        For i = 1 To group.Length - 1
            group(i) = False
        Next

        ' noUser is true only when user 1, user 2 and the DVB API are all off.
        Dim noUser = (CheckBoxUser1Activate.Checked = False) And (Me.CheckBoxUser2Activate.Checked = False) And (CheckBoxDVBApiActivate.Checked = False)
        If noUser = True Then
            response = MsgBox(ConfigWarnMessage, MsgBoxStyle.Question + MsgBoxStyle.YesNo, HintTitle)
        End If

        ' response is a field and is tested even when the prompt was not shown this time;
        ' resetting it to Yes before leaving stops a stale No from blocking a later save that has
        ' users set.
        If response = MsgBoxResult.No Then
            response = MsgBoxResult.Yes
            Exit Sub
        End If

        If CheckBoxFTP.Checked = True Then
            Dim exist As Boolean
            ' Pings the FTP address with a 1000 ms timeout; no reply stops the save with an error
            ' box.
            exist = My.Computer.Network.Ping(TextBoxFTPIP.Text, 1000)
            If exist = False Then
                MsgBox(NoBoxFound, MsgBoxStyle.Critical, HintTitle)
                Exit Sub
            Else
                ' speichern records the target: False for the FTP path, True for the local file
                ' path below.
                speichern = False
                WriteForFtp()
            End If
        Else
            speichern = True
            WriteConfigFile()
        End If

    End Sub
    'writing to file
    Private Sub WriteConfigFile()
        'creating file
        If Not ConfigPath.EndsWith(IO.Path.DirectorySeparatorChar) Then ConfigPath &= IO.Path.DirectorySeparatorChar
        ' The constructor creates or overwrites oscam.conf in ConfigPath; the previous line makes
        ' sure a folder such as C:\out becomes C:\out\oscam.conf rather than C:\outoscam.conf.
        ConfSetting = New IO.StreamWriter(ConfigPath & "oscam.conf")

        'writing to file
        ConfSetting.WriteLine("# Config file generated with oscam Config Creator" & Chr(11))
        '[global]
        ConfSetting.WriteLine("[global]" & Chr(11))
        ' Every line written ends with Chr(11) before WriteLine adds its own line break; cardcache
        ' takes the control's displayed Text rather than its Value.
        ConfSetting.WriteLine("cardcache = " & NumericUpDownCPU.Text & Chr(11))
        ConfSetting.WriteLine("" & Chr(11))
        ConfSetting.WriteLine("" & Chr(11))
        'choose logfile
        If CheckBoxLoadbalancer.Checked = True Then
            ' lb_mode and disablelog are written only when the load balancer box is checked.
            ConfSetting.WriteLine("lb_mode = 1" & Chr(11))
            ConfSetting.WriteLine("disablelog = 0" & Chr(11))
            ConfSetting.WriteLine("" & Chr(11))
        End If
        ' logfile and maxlogsize are written together, and only when logging is on, so an empty
        ' TextBoxLogfile still yields a logfile line.
        If CheckBoxLogfile.Checked = True Then
            ConfSetting.WriteLine("logfile = " & TextBoxLogfile.Text & Chr(11))
            ConfSetting.WriteLine("maxlogsize = " & NumericUpDownLogfileSize.Value.ToString & Chr(11))
        End If

        If CheckBoxInithistory.Checked = True Then
            ConfSetting.WriteLine("saveinithistory = 1" & Chr(11))
        End If

        'writing [webif]
        If CheckBoxWebifActivate.Checked = True Then
            ' The whole [webif] section is left out when the web interface is off.
            ConfSetting.WriteLine("[webif]" & Chr(11))
            ConfSetting.WriteLine("httpport = " & NumericUpDownWebifPort.Text & Chr(11))
            ConfSetting.WriteLine("httpuser = " & TextBoxWebifUser.Text & Chr(11))
            ConfSetting.WriteLine("httppwd = " & TextBoxWebifPassword.Text & Chr(11))
            ConfSetting.WriteLine("httprefresh = " & NumericUpDownWebifRefresh.Text & Chr(11))
            ' Start and stop are joined with a dash, so start A and stop B give "A-B", and two
            ' empty boxes give "httpallowed = -".
            ConfSetting.WriteLine("httpallowed = " & TextBoxWebifIPStart.Text & "-" & TextBoxWebifIPStop.Text & Chr(11))
            ConfSetting.WriteLine("httpdyndns = " & TextBoxWebifDynIP.Text & Chr(11))
            ConfSetting.WriteLine("" & Chr(11))
        End If

        '[cardreader]
        WriteReaderFile()
    End Sub

End Class
