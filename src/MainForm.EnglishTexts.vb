' Assigns the English interface texts of the main form: message and caption fields that other
' members of the form read, the Text of its labels, check boxes, group boxes, tab pages and menu
' items, and the tooltips registered on the shared ToolTip component. Some texts are derived from
' the form's state at call time rather than fixed. The list-file name follows the mgcamd mode
' radio buttons. The save button's caption and tooltip follow the FTP check box and the folder
' text of FolderSelectForm, and that folder box's tooltip appends ConfigPath. These values are
' captured once, so the derived texts keep their old content until the method runs again. The
' captions of ChangelogForm and FolderSelectForm are set here as well, so they switch language
' together with the main form.
Partial Public Class MainForm
    Inherits Form

  ''' <summary>
  ''' Takes no parameters and only writes state: each message field assigned here keeps its value
  ''' until it is assigned again, and the control captions and tooltips are replaced in place.
  ''' </summary>
  Private Function SetEnglishTexts() As Object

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

    CCCamd = ""

    Newcamd = ""

    ' ListFile is chosen from the mode radio buttons as they stand now. With
    ' RadioButtonModusMgcamdCCcam checked it takes CCCamd. In every other state, including neither
    ' button checked, it takes Newcamd. CCCamd and Newcamd are assigned just above, and that order
    ' is needed, or ListFile would pick up their earlier values.
    GenerateList = ""
    If Me.RadioButtonModusMgcamdCCcam.Checked = True Then
      ListFile = CCCamd
    Else
      ListFile = Newcamd
    End If

    ' Built from ListFile, so it must stay after the mode choice above. The two protocol-specific
    ' variants below are built from CCCamd and Newcamd directly and do not depend on the radio
    ' buttons.
    GenerateListProtocol = "" & ListFile & ""

    GenerateListProtocolCCCamd = "" & CCCamd & ""

    GenerateListProtocolNewcamd = "" & Newcamd & ""

    NoCardText = ""

    UpdateCheckNew = ""

    UpdateCheckOld = ""

    UpdateNoServer = ""
    ' SetToolTip replaces any text already registered for the control, so running this method
    ' repeatedly does not stack tooltips.
    ToolTip.SetToolTip(PictureBoxUpdate, "")

    'FTP
    GroupBoxFTP.Text = ""
    ' Each FTP input gets a caption on its label and a tooltip on the input control itself.
    ' PictureBoxGetIP and ComboBoxFTPImage are addressed only through tooltips.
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

    ' The IP, progress and no-box texts are only stored here. This method places none of them on a
    ' control.
    CoolstreamIP4Found = ""

    CoolstreamIP4NotFound = ""

    CoolstreamIP6Found = ""

    ProgressFTP = ""

    NoBoxFound = ""

    GroupBoxAdditional.Text = ""

    'Tab: Speicherort
    If Me.CheckBoxFTP.Checked = True Then
      ' The save button's caption and tooltip depend on CheckBoxFTP at call time and use the
      ' ButtonSave fields assigned near the top, so those assignments must stay above this block.
      Me.ButtonSave.Text = ButtonSaveFTPText
      ToolTip.SetToolTip(Me.ButtonSave, ButtonSaveFTPTooltipp)
    ElseIf Me.CheckBoxFTP.Checked = False Then
      Me.ButtonSave.Text = ButtonSaveText
      ' Checked is a Boolean, so this branch covers exactly the unchecked case. The tooltip
      ' appends FolderSelectForm.TextBoxFolder.Text as it is now, so a later change of the folder
      ' does not show here until this method runs again.
      ToolTip.SetToolTip(Me.ButtonSave, ButtonSaveTooltipp & "" & FolderSelectForm.TextBoxFolder.Text)
    End If

    'GeneralSettings
    LabelLanguage.Text = ""
    'Language
    ToolTip.SetToolTip(PictureBoxGerman, "")
    'Language
    ToolTip.SetToolTip(PictureBoxEnglish, "")
    'Tooltip
    LabelTooltip.Text = ""
    'Tooltip
    ToolTip.SetToolTip(PictureBoxTooltip, "")

    'Tab: General
    TabPageGeneral.Text = ""
    'Group: General
    GroupBoxGeneral.Text = ""
    'CPU Cores
    LabelCPU.Text = ""
    ' Numeric and text inputs get only a tooltip. Their visible caption comes from the label
    ' assigned just before them.
    ToolTip.SetToolTip(NumericUpDownCPU, "")
    'Logfile
    CheckBoxLogfile.Text = ""
    'LogfileSizelimit
    LabelLogfileSize.Text = ""
    ToolTip.SetToolTip(NumericUpDownLogfileSize, "")
    ToolTip.SetToolTip(CheckBoxLogfile, "")
    ToolTip.SetToolTip(TextBoxLogfile, "")
    'Loadbalancer Modus
    CheckBoxLoadbalancer.Text = ""
    ToolTip.SetToolTip(CheckBoxLoadbalancer, "")
    'InitialLoadbalancer
    CheckBoxInithistory.Text = ""
    ToolTip.SetToolTip(CheckBoxInithistory, "")
    'OScam Website
    LinkLabelCoolstream.ToolTipText = ""
    ' LabelVersion is registered on the form's ToolTip component, while LinkLabelCoolstream and
    ' LabelCopyright around it are given text through their own ToolTipText property instead.
    ToolTip.SetToolTip(LabelVersion, "")
    'OScamAuthor
    LabelCopyright.ToolTipText = ""

    'WebSupport
    'Webif activate
    CheckBoxWebifActivate.Text = ""
    ToolTip.SetToolTip(CheckBoxWebifActivate, "")
    'Webif Admin User
    LabelWebifUser.Text = ""
    ToolTip.SetToolTip(TextBoxWebifUser, "")
    'Webif Admin Password
    LabelWebifPassword.Text = ""
    ToolTip.SetToolTip(TextBoxWebifPassword, "")
    'Webif Admin IP Start/Stop
    LabelWebifIPStart.Text = ""
    ToolTip.SetToolTip(TextBoxWebifIPStart, "")
    LabelWebifIPStop.Text = ""
    ToolTip.SetToolTip(TextBoxWebifIPStop, "")
    LabelWebifDynIP.Text = ""
    ToolTip.SetToolTip(TextBoxWebifDynIP, "")
    'Portnummer
    ToolTip.SetToolTip(NumericUpDownWebifPort, "")
    'Refreshtime
    ToolTip.SetToolTip(NumericUpDownWebifRefresh, "")

    'Tab: Smartcard
    TabPageSmartcardLocal.Text = ""
    'Smartcard local
    GroupBoxSmartcardLocal.Text = ""
    ' Reader 1 is set before reader 0. The order has no effect because each assignment touches
    ' only its own control.
    LabelCardreader1Device.Text = ""
    ToolTip.SetToolTip(ComboBoxCardreader1Device, "")
    ToolTip.SetToolTip(NumericUpDownCardreader1Port, "")
    'serial X
    LabelCardreader0Device.Text = ""
    ToolTip.SetToolTip(ComboBoxCardreader0Device, "")
    ToolTip.SetToolTip(NumericUpDownCardreader0Port, "")
    ' Smartcard USB
    GroupBoxSmartcardExternal.Text = ""
    'USB
    ToolTip.SetToolTip(ComboBoxCardreaderUSBDevice, "")
    ToolTip.SetToolTip(NumericUpDownCardreaderUSBPort, "")
    CheckBoxCardreaderUSBPhoenix.Text = ""
    ToolTip.SetToolTip(CheckBoxCardreaderUSBPhoenix, "")
    'LocalLine1
    ToolTip.SetToolTip(CheckBoxLLine1, "")
    ' The local lines, the C-lines and the N-lines each repeat one pattern per line: a tooltip on
    ' the enable check box, then caption and tooltip pairs for server, port, user and password.
    ' The local lines add a protocol box, and the N-lines add provider and key fields that receive
    ' tooltips only.
    LabelLline1Protokoll.Text = ""
    ToolTip.SetToolTip(ComboBoxLLine1Protokoll, "")
    LabelLLine1Server.Text = ""
    ToolTip.SetToolTip(TextBoxLLine1Server, "")
    ToolTip.SetToolTip(NumericUpDownLLine1Port, "")
    LabelLLine1User.Text = ""
    ToolTip.SetToolTip(TextBoxLline1User, "")
    LabelLLine1Password.Text = ""
    ToolTip.SetToolTip(TextBoxLline1Password, "")
    'LocalLine2
    ToolTip.SetToolTip(CheckBoxLLine2, "")
    LabelLline2Protokoll.Text = ""
    ToolTip.SetToolTip(ComboBoxLLine2Protokoll, "")
    LabelLLine2Server.Text = ""
    ToolTip.SetToolTip(TextBoxLLine2Server, "")
    ToolTip.SetToolTip(NumericUpDownLLine2Port, "")
    LabelLLine2User.Text = ""
    ToolTip.SetToolTip(TextBoxLline2User, "")
    LabelLLine2Password.Text = ""
    ToolTip.SetToolTip(TextBoxLline2Password, "")

    'Smartcard Cline
    ToolTip.SetToolTip(CheckBoxCLine1, "")
    LabelCLine1Server.Text = ""
    ToolTip.SetToolTip(TextBoxCLine1Server, "")
    ToolTip.SetToolTip(NumericUpDownCLine1Port, "")
    LabelCLine1User.Text = ""
    ToolTip.SetToolTip(TextBoxCline1User, "")
    LabelCLine1Password.Text = ""
    ToolTip.SetToolTip(TextBoxCLine1Password, "")
    'CLine2
    ToolTip.SetToolTip(CheckBoxCLine2, "")
    LabelCLine2Server.Text = ""
    ToolTip.SetToolTip(TextBoxCLine2Server, "")
    ToolTip.SetToolTip(NumericUpDownCLine2Port, "")
    LabelCLine2User.Text = ""
    ToolTip.SetToolTip(TextBoxCLine2User, "")
    LabelCLine2Password.Text = ""
    ToolTip.SetToolTip(TextBoxCLine2Password, "")
    'smartcard Nline1
    ToolTip.SetToolTip(CheckBoxNLine1, "")
    ToolTip.SetToolTip(ComboBoxNLine1Provider, "")
    ToolTip.SetToolTip(TextBoxNLine1Deskey, "")
    ToolTip.SetToolTip(TextBoxNLine1Server, "")
    ToolTip.SetToolTip(NumericUpDownNLine1PortIn, "")
    LabelNLine1User.Text = ""
    ToolTip.SetToolTip(TextBoxNLine1User, "")
    LabelNLine1Password.Text = ""
    ToolTip.SetToolTip(TextBoxNLine1Password, "")
    'smartcard Nline2
    ToolTip.SetToolTip(CheckBoxNLine2, "")
    ToolTip.SetToolTip(ComboBoxNLine2Provider, "")
    ToolTip.SetToolTip(TextBoxNLine2Deskey, "")
    ToolTip.SetToolTip(TextBoxNLine2Server, "")
    ToolTip.SetToolTip(NumericUpDownNLine2PortIn, "")
    LabelNLine2User.Text = ""
    ToolTip.SetToolTip(TextBoxNLine2User, "")
    LabelNLine2Password.Text = ""
    ToolTip.SetToolTip(TextBoxNLine2Password, "")

    ' Tab: User
    TabPageUser.Text = ""
    'User 1
    CheckBoxUser1Activate.Text = ""
    ' Users 1 and 2 follow the same sequence of activation, username, password, AU and Betatunnel,
    ' each with a caption and a tooltip. A change to one user block normally needs the same change
    ' in the other.
    ToolTip.SetToolTip(CheckBoxUser1Activate, "")
    'Username
    LabelUser1Username.Text = ""
    ToolTip.SetToolTip(TextBoxUser1Username, "")
    'Password
    LabelUser1Password.Text = ""
    ToolTip.SetToolTip(TextBoxUser1Password, "")
    'Add Caid Update
    CheckBoxUser1AU.Text = ""
    ToolTip.SetToolTip(CheckBoxUser1AU, "")
    'Betatunnel
    CheckBoxUser1Betatunnel.Text = ""
    ToolTip.SetToolTip(CheckBoxUser1Betatunnel, "")
    'User 2
    CheckBoxUser2Activate.Text = ""
    ToolTip.SetToolTip(CheckBoxUser2Activate, "")
    'Username
    LabelUser2Username.Text = ""
    ToolTip.SetToolTip(TextBoxUser2Username, "")
    'Password
    LabelUser2Password.Text = ""
    ToolTip.SetToolTip(TextBoxUser2Password, "")
    'AddCaidUpdate
    CheckBoxUser2AU.Text = ""
    ToolTip.SetToolTip(CheckBoxUser2AU, "")
    'Betatunnel
    CheckBoxUser2Betatunnel.Text = ""
    ToolTip.SetToolTip(CheckBoxUser2Betatunnel, "")
    'DVB Api
    ' Group: General
    GroupBoxDVBApiGeneral.Text = ""
    'Activate
    CheckBoxDVBApiActivate.Text = ""
    ToolTip.SetToolTip(CheckBoxDVBApiActivate, "")
    LabelDVBApiUser.Text = ""
    ToolTip.SetToolTip(TextBoxDVBApiUser, "")
    CheckBoxDVBApiAU.Text = ""
    ToolTip.SetToolTip(CheckBoxDVBApiAU, "")

    ' mgcamd
    'Group: General
    GroupBoxMgcamdGeneral.Text = ""
    'Modus
    LabelMgcamdModus.Text = ""
    ' The mode radio buttons get tooltips only. Their checked state is what the ListFile choice
    ' near the top of this method reads.
    ToolTip.SetToolTip(RadioButtonModusMgcamdNewcamd, "")
    ToolTip.SetToolTip(RadioButtonModusMgcamdCCcam, "")
    'Mgcamd File
    LabelMgcamdConfigfiles.Text = ""
    'ConfigMgcamdcfg
    CheckBoxUser1Protocol.Text = GenerateList & ListFile
    ' The caption joins GenerateList with the list-file name chosen above, and the tooltip is
    ' GenerateListProtocol. Both were fixed to the mode selected when this method ran, so toggling
    ' the mode buttons afterwards leaves this caption unchanged until the method is called again.
    ToolTip.SetToolTip(CheckBoxUser1Protocol, GenerateListProtocol)
    CheckBoxUser1MgCfg.Text = ""
    ToolTip.SetToolTip(CheckBoxUser1MgCfg, "")
    'Mgcamd ports
    GroupBoxMgcamdPorts.Text = ""
    'N-Line 1 out
    LabelNLine1PortOut.Text = ""
    ToolTip.SetToolTip(NumericUpDownNLine1PortOut, "")
    'N-Line 2 out
    LabelNLine2PortOut.Text = ""
    ToolTip.SetToolTip(NumericUpDownNLine2PortOut, "")
    'CCCamd out
    LabelCCcamdPortOut.Text = ""
    ToolTip.SetToolTip(NumericUpDownCCcamdPortOut, "")

    'Menu
    'File
    DateiToolStripMenuItem.Text = ""

    'Settings
    EinstellungenToolStripMenuItem.Text = ""

    'New
    NeueKonfigurationToolStripMenuItem.Text = ""
    ' Menu items carry their own ToolTipText property instead of using the form's ToolTip
    ' component.
    NeueKonfigurationToolStripMenuItem.ToolTipText = ""
    'Set Warning
    NewChanges = ""

    'Load File
    KonfigurationLadenToolStripMenuItem.Text = ""
    'Tooltip
    KonfigurationLadenToolStripMenuItem.ToolTipText = ""
    'Load File folder
    OpenFileDialogConfig.Title = ""
    'Load WrongFile
    LoadErrorText = ""
    ' The load result texts are stored only. This method shows none of them, so they reach the
    ' user only when other code reads them.
    LoadPartial = ""
    LoadOK = ""
    LoadErrorLine = ""

    'Save File
    KonfigurationSichernToolStripMenuItem.Text = ""
    'Tooltip
    KonfigurationSichernToolStripMenuItem.ToolTipText = ""
    'Save file folder
    SaveFileDialogConfig.Title = ""
    'ErrorSaveFile
    SaveOK = ""
    ' The save result texts, like the load ones, are only stored for later reads.
    SaveNothing = ""

    'Quit
    BeendenToolStripMenuItem.Text = ""
    'Tooltip
    BeendenToolStripMenuItem.ToolTipText = ""
    'Set Warning
    CloseChanges = ""

    'Changelog
    'Toolstrip
    ChangelogToolStripMenuItem.Text = ""
    'Tooltip
    ChangelogToolStripMenuItem.ToolTipText = ""
    ' Changelog Form
    ChangelogForm.Text = ""
    'ButtonClose
    ChangelogForm.ButtonCloseChangelog.Text = ""
    'Tooltip
    ChangelogForm.ToolTipChangelog.SetToolTip(ChangelogForm.ButtonCloseChangelog, "")

    'Save paths
    'Toolstrip
    SpeicherorteToolStripMenuItem.Text = ""
    'tooltip
    SpeicherorteToolStripMenuItem.ToolTipText = ""

    'Form
    FolderSelectForm.Text = ""
    'Button set path
    FolderSelectForm.ButtonSetFolder.Text = ""
    'Tooltip
    FolderSelectForm.ToolTipFolder.SetToolTip(FolderSelectForm.ButtonSetFolder, "")
    'Button close
    FolderSelectForm.ButtonClose.Text = ""
    'Tooltip
    FolderSelectForm.ToolTipFolder.SetToolTip(FolderSelectForm.ButtonClose, "")
    'Tooltip textbox
    FolderSelectForm.ToolTipFolder.SetToolTip(FolderSelectForm.TextBoxFolder, "" & ConfigPath)

    'Hilfe
    'Toolstrip
    HilfeToolStripMenuItem.Text = ""
    'Kurzanleitung
    KurzanleitungToolStripMenuItem.Text = ""
    'Tooltip
    KurzanleitungToolStripMenuItem.ToolTipText = ""
    'Text
    HilfeText = ""

    ' Returns True boxed in the Object return type. This is the only Return, so the result says
    ' nothing about which texts were applied.
    Return True
  End Function
End Class
