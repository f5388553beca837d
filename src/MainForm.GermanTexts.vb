' Applies the German wording to the main form and also to the changelog and folder-selection
' forms. It assigns text to labels, check boxes, tab pages, group boxes, menu items and file
' dialogs, sets tooltips through the shared ToolTip component, and stores message strings in class
' fields. Everything happens in SetGermanTexts in a fixed order: the message fields are filled
' first because later steps in the same method read them back. Those later steps build the save
' button caption, the list-generation check box caption and several combined tooltips. Two choices
' depend on the current UI state, the Mgcamd mode radio button and the FTP check box, so the
' result reflects those settings at the moment of the call.
Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Declared As Object but has a single exit that returns True, boxed; there is no Try block, so
    ''' an exception from any control or form assignment propagates to the caller instead of
    ''' producing another result.
    ''' </summary>
    Private Function SetGermanTexts() As Object
        'Variables
        CardreaderUse = ""
        ProviderChoose = ""
        ButtonSaveText = ""
        ButtonSaveTooltipp = ""
        ButtonSaveFTPText = ""
        ButtonSaveFTPTooltipp = ""
        CaidNLine1Manuel = ""
        CaidNLine2Manuel = ""
        ConfigSaveMessage = ""
        ConfigWarnMessage = ""
        FTPErrorMessage = ""
        FTPErrorMessageTitle = ""
        ConfigFTPMessage = ""
        MgcamdModusMessage = ""
        HintTitle = ""

        ' Modus Variable
        CCCamd = ""
        Newcamd = ""
        GenerateList = ""
        ' A checked CCcam radio button picks CCCamd; any other state, including neither radio
        ' button checked, falls through to Newcamd.
        If RadioButtonModusMgcamdCCcam.Checked Then
            ListFile = CCCamd
        Else
            ListFile = Newcamd
        End If
        ' Each protocol string places a list name between two fixed pieces; the first follows the
        ' selected mode through ListFile, while the CCCamd and Newcamd variants are built for both
        ' modes regardless of the selection.
        GenerateListProtocol = "" & ListFile & ""
        GenerateListProtocolCCCamd = "" & CCCamd & ""
        GenerateListProtocolNewcamd = "" & Newcamd & ""
        NoCardText = ""
        'Update
        UpdateCheckNew = ""
        UpdateCheckOld = ""
        UpdateNoServer = ""
        ' Calling SetToolTip again for the same control replaces its earlier text, so running this
        ' method after another language method does not stack tooltips.
        ToolTip.SetToolTip(PictureBoxUpdate, "")
        'Fill Groups
        GroupBoxFTP.Text = ""
        CheckBoxFTP.Text = ""
        ToolTip.SetToolTip(CheckBoxFTP, "")
        LabelFTPImage.Text = ""
        ToolTip.SetToolTip(ComboBoxFTPImage, "")
        LabelFTPIP.Text = ""
        ToolTip.SetToolTip(TextBoxFTPIP, "")
        ToolTip.SetToolTip(PictureBoxGetIP, "")
        LabelFTPUser.Text = ""
        ToolTip.SetToolTip(TextBoxFTPUser, "")
        LabelFTPPassword.Text = ""
        ToolTip.SetToolTip(TextBoxFTPPassword, "")
        CoolstreamIP4Found = ""
        CoolstreamIP4NotFound = ""
        CoolstreamIP6Found = ""
        ProgressFTP = ""
        NoBoxFound = ""
        GroupBoxAdditional.Text = ""
        ' The save button follows the FTP check box: checked uses the FTP caption and tooltip
        ' pair, unchecked uses the local pair. The ElseIf condition is the exact complement of the
        ' If, so exactly one branch runs.
        If CheckBoxFTP.Checked Then
            ButtonSave.Text = ButtonSaveFTPText
            ToolTip.SetToolTip(ButtonSave, ButtonSaveFTPTooltipp)
        ElseIf CheckBoxFTP.Checked = False Then
            ButtonSave.Text = ButtonSaveText
            ' The local tooltip appends a space and the folder currently shown in
            ' FolderSelectForm.TextBoxFolder, so it carries the path as it stands when this method
            ' runs.
            ToolTip.SetToolTip(ButtonSave, ButtonSaveTooltipp & " " & FolderSelectForm.TextBoxFolder.Text)
        End If
        LabelLanguage.Text = ""
        ToolTip.SetToolTip(PictureBoxGerman, "")
        ToolTip.SetToolTip(PictureBoxEnglish, "")
        LabelTooltip.Text = ""
        ToolTip.SetToolTip(PictureBoxTooltip, "")

        'General
        TabPageGeneral.Text = ""
        GroupBoxGeneral.Text = ""
        LabelCPU.Text = ""
        ToolTip.SetToolTip(NumericUpDownCPU, "")

        CheckBoxLogfile.Text = ""
        LabelLogfileSize.Text = ""
        ToolTip.SetToolTip(NumericUpDownLogfileSize, "")
        ToolTip.SetToolTip(CheckBoxLogfile, "")
        ToolTip.SetToolTip(TextBoxLogfile, "")

        CheckBoxInithistory.Text = ""

        CheckBoxLoadbalancer.Text = ""
        ToolTip.SetToolTip(CheckBoxLoadbalancer, "")
        ToolTip.SetToolTip(CheckBoxInithistory, "")
        ' These two items take their text through their own ToolTipText property instead of the
        ' ToolTip component, in the same way as the menu items further down.
        LinkLabelCoolstream.ToolTipText = ""
        ToolTip.SetToolTip(LabelVersion, "")
        LabelCopyright.ToolTipText = ""

        CheckBoxWebifActivate.Text = ""
        ToolTip.SetToolTip(CheckBoxWebifActivate, "")
        LabelWebifUser.Text = ""
        ToolTip.SetToolTip(TextBoxWebifUser, "")
        LabelWebifPassword.Text = ""
        ToolTip.SetToolTip(TextBoxWebifPassword, "")
        LabelWebifIPStart.Text = ""
        ToolTip.SetToolTip(TextBoxWebifIPStart, "")
        LabelWebifIPStop.Text = ""
        ToolTip.SetToolTip(TextBoxWebifIPStop, "")
        LabelWebifDynIP.Text = ""
        ToolTip.SetToolTip(TextBoxWebifDynIP, "")
        ToolTip.SetToolTip(NumericUpDownWebifPort, "")
        ToolTip.SetToolTip(NumericUpDownWebifRefresh, "")

        ' Kartenleser (lokal)
        TabPageSmartcardLocal.Text = ""
        GroupBoxSmartcardLocal.Text = ""
        LabelCardreader1Device.Text = ""
        ToolTip.SetToolTip(ComboBoxCardreader1Device, "")
        ToolTip.SetToolTip(NumericUpDownCardreader1Port, "")
        LabelCardreader0Device.Text = ""
        ToolTip.SetToolTip(ComboBoxCardreader0Device, "")
        ToolTip.SetToolTip(NumericUpDownCardreader0Port, "")

        ' Kartenleser (extern)
        GroupBoxSmartcardExternal.Text = ""
        ToolTip.SetToolTip(ComboBoxCardreaderUSBDevice, "")
        ToolTip.SetToolTip(NumericUpDownCardreaderUSBPort, "")
        CheckBoxCardreaderUSBPhoenix.Text = ""
        ToolTip.SetToolTip(CheckBoxCardreaderUSBPhoenix, "")

        ' Leitungen
        ToolTip.SetToolTip(CheckBoxLLine1, "")
        LabelLline1Protokoll.Text = ""
        ToolTip.SetToolTip(ComboBoxLLine1Protokoll, "")
        LabelLLine1Server.Text = ""
        ToolTip.SetToolTip(TextBoxLLine1Server, "")
        ToolTip.SetToolTip(NumericUpDownLLine1Port, "")
        LabelLLine1User.Text = ""
        ToolTip.SetToolTip(TextBoxLline1User, "")
        LabelLLine1Password.Text = ""
        ToolTip.SetToolTip(TextBoxLline1Password, "")

        ToolTip.SetToolTip(CheckBoxLLine2, "")
        LabelLLine2Server.Text = ""
        ToolTip.SetToolTip(TextBoxLLine2Server, "")
        ToolTip.SetToolTip(NumericUpDownLLine2Port, "")
        LabelLLine2User.Text = ""
        ToolTip.SetToolTip(TextBoxLline2User, "")
        LabelLLine2Password.Text = ""
        ToolTip.SetToolTip(TextBoxLline2Password, "")

        ToolTip.SetToolTip(CheckBoxCLine1, "")
        LabelCLine1Server.Text = ""
        ToolTip.SetToolTip(TextBoxCLine1Server, "")
        ToolTip.SetToolTip(NumericUpDownCLine1Port, "")
        LabelCLine1User.Text = ""
        ToolTip.SetToolTip(TextBoxCline1User, "")
        LabelCLine1Password.Text = ""
        ToolTip.SetToolTip(TextBoxCLine1Password, "")

        ToolTip.SetToolTip(CheckBoxCLine2, "")
        LabelCLine2Server.Text = ""
        ToolTip.SetToolTip(TextBoxCLine2Server, "")
        ToolTip.SetToolTip(NumericUpDownCLine2Port, "")
        LabelCLine2User.Text = ""
        ToolTip.SetToolTip(TextBoxCLine2User, "")
        LabelCLine2Password.Text = ""
        ToolTip.SetToolTip(TextBoxCLine2Password, "")

        ToolTip.SetToolTip(CheckBoxNLine1, "")
        ToolTip.SetToolTip(ComboBoxNLine1Provider, "")
        ToolTip.SetToolTip(TextBoxNLine1Deskey, "")
        ToolTip.SetToolTip(TextBoxNLine1Server, "")
        ToolTip.SetToolTip(NumericUpDownNLine1PortIn, "")
        LabelNLine1User.Text = ""
        ToolTip.SetToolTip(TextBoxNLine1User, "")
        LabelNLine1Password.Text = ""
        ToolTip.SetToolTip(TextBoxNLine1Password, "")

        ToolTip.SetToolTip(CheckBoxNLine2, "")
        ToolTip.SetToolTip(ComboBoxNLine2Provider, "")
        ToolTip.SetToolTip(TextBoxNLine2Deskey, "")
        ToolTip.SetToolTip(TextBoxNLine2Server, "")
        ToolTip.SetToolTip(NumericUpDownNLine2PortIn, "")
        LabelNLine2User.Text = ""
        ToolTip.SetToolTip(TextBoxNLine2User, "")
        LabelNLine2Password.Text = ""
        ToolTip.SetToolTip(TextBoxNLine2Password, "")

        ' Benutzer
        TabPageUser.Text = ""
        CheckBoxUser1Activate.Text = ""
        ToolTip.SetToolTip(CheckBoxUser1Activate, "")
        LabelUser1Username.Text = ""
        ToolTip.SetToolTip(TextBoxUser1Username, "")
        LabelUser1Password.Text = ""
        ToolTip.SetToolTip(TextBoxUser1Password, "")
        CheckBoxUser1AU.Text = ""
        ToolTip.SetToolTip(CheckBoxUser1AU, "")
        CheckBoxUser1Betatunnel.Text = ""
        ToolTip.SetToolTip(CheckBoxUser1Betatunnel, "")

        CheckBoxUser2Activate.Text = ""
        ToolTip.SetToolTip(CheckBoxUser2Activate, "")
        LabelUser2Username.Text = ""
        ToolTip.SetToolTip(TextBoxUser2Username, "")
        LabelUser2Password.Text = ""
        ToolTip.SetToolTip(TextBoxUser2Password, "")
        CheckBoxUser2AU.Text = ""
        ToolTip.SetToolTip(CheckBoxUser2AU, "")
        CheckBoxUser2Betatunnel.Text = ""
        ToolTip.SetToolTip(CheckBoxUser2Betatunnel, "")

        ' Mgcamd
        GroupBoxDVBApiGeneral.Text = ""
        CheckBoxDVBApiActivate.Text = ""
        ToolTip.SetToolTip(CheckBoxDVBApiActivate, "")
        LabelDVBApiUser.Text = ""
        ToolTip.SetToolTip(TextBoxDVBApiUser, "")
        CheckBoxDVBApiAU.Text = ""
        ToolTip.SetToolTip(CheckBoxDVBApiAU, "")

        GroupBoxMgcamdGeneral.Text = ""
        LabelMgcamdModus.Text = ""
        ToolTip.SetToolTip(RadioButtonModusMgcamdNewcamd, "")
        ToolTip.SetToolTip(RadioButtonModusMgcamdCCcam, "")
        LabelMgcamdConfigfiles.Text = ""
        ' The caption joins GenerateList and ListFile with no separator, and the tooltip uses the
        ' mode-dependent protocol string built earlier; both reflect the radio button state read
        ' at the start of this call.
        CheckBoxUser1Protocol.Text = GenerateList & ListFile
        ToolTip.SetToolTip(CheckBoxUser1Protocol, GenerateListProtocol)

        CheckBoxUser1MgCfg.Text = ""
        ToolTip.SetToolTip(CheckBoxUser1MgCfg, "")

        GroupBoxMgcamdPorts.Text = ""
        LabelNLine1PortOut.Text = ""
        ToolTip.SetToolTip(NumericUpDownNLine1PortOut, "")
        LabelNLine2PortOut.Text = ""
        ToolTip.SetToolTip(NumericUpDownNLine2PortOut, "")

        LabelCCcamdPortOut.Text = ""
        ToolTip.SetToolTip(NumericUpDownCCcamdPortOut, "")

        'Menu
        DateiToolStripMenuItem.Text = ""
        EinstellungenToolStripMenuItem.Text = ""
        ' Neue Konfiguraion
        NeueKonfigurationToolStripMenuItem.Text = ""
        NeueKonfigurationToolStripMenuItem.ToolTipText = ""
        NewChanges = ""
        ' Konfiguration laden und Sichern
        KonfigurationLadenToolStripMenuItem.Text = ""
        ' Dialog titles are stored on the dialog components themselves, so the new wording appears
        ' the next time each dialog is shown.
        OpenFileDialogConfig.Title = ""
        LoadErrorText = ""
        LoadPartial = ""
        LoadOK = ""
        LoadErrorLine = ""
        KonfigurationLadenToolStripMenuItem.ToolTipText = ""
        KonfigurationSichernToolStripMenuItem.Text = ""
        KonfigurationSichernToolStripMenuItem.ToolTipText = ""
        SaveFileDialogConfig.Title = ""
        SaveOK = ""
        SaveNothing = ""
        BeendenToolStripMenuItem.Text = ""
        BeendenToolStripMenuItem.ToolTipText = ""
        CloseChanges = ""

        ChangelogToolStripMenuItem.Text = ""
        ChangelogToolStripMenuItem.ToolTipText = ""

        ' The changelog and folder forms are updated here as well, so their texts switch together
        ' with the main form. Their tooltips go through each form's own ToolTip component, not
        ' this form's.
        ChangelogForm.Text = ""
        ChangelogForm.ButtonCloseChangelog.Text = ""
        ChangelogForm.ToolTipChangelog.SetToolTip(ChangelogForm.ButtonCloseChangelog, "")

        SpeicherorteToolStripMenuItem.Text = ""
        SpeicherorteToolStripMenuItem.ToolTipText = ""

        FolderSelectForm.Text = ""
        FolderSelectForm.ButtonSetFolder.Text = ""
        FolderSelectForm.ToolTipFolder.SetToolTip(FolderSelectForm.ButtonSetFolder, "")
        FolderSelectForm.ButtonClose.Text = ""
        FolderSelectForm.ToolTipFolder.SetToolTip(FolderSelectForm.ButtonClose, "")
        ' The folder text box tooltip appends ConfigPath as it is when this line runs.
        FolderSelectForm.ToolTipFolder.SetToolTip(FolderSelectForm.TextBoxFolder, "" & ConfigPath)

        'Hilfe
        HilfeToolStripMenuItem.Text = ""

        KurzanleitungToolStripMenuItem.Text = ""
        KurzanleitungToolStripMenuItem.ToolTipText = ""
        HilfeText = ""
        ' True is the only value ever returned; the fields and control texts set above are the
        ' method's real effect.
        Return True
    End Function


End Class
