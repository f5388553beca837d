Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.TabControlMainConfig = New System.Windows.Forms.TabControl()
        Me.TabPageGeneral = New System.Windows.Forms.TabPage()
        Me.GroupBoxWebinterface = New System.Windows.Forms.GroupBox()
        Me.LabelWebifDynIP = New System.Windows.Forms.Label()
        Me.TextBoxWebifDynIP = New System.Windows.Forms.TextBox()
        Me.LabelWebifIPStop = New System.Windows.Forms.Label()
        Me.TextBoxWebifIPStop = New System.Windows.Forms.TextBox()
        Me.LabelWebifIPStart = New System.Windows.Forms.Label()
        Me.TextBoxWebifIPStart = New System.Windows.Forms.TextBox()
        Me.NumericUpDownWebifRefresh = New System.Windows.Forms.NumericUpDown()
        Me.LabelWebifRefresh = New System.Windows.Forms.Label()
        Me.NumericUpDownWebifPort = New System.Windows.Forms.NumericUpDown()
        Me.LabelWebifPort = New System.Windows.Forms.Label()
        Me.LabelWebifPassword = New System.Windows.Forms.Label()
        Me.TextBoxWebifPassword = New System.Windows.Forms.TextBox()
        Me.LabelWebifUser = New System.Windows.Forms.Label()
        Me.TextBoxWebifUser = New System.Windows.Forms.TextBox()
        Me.CheckBoxWebifActivate = New System.Windows.Forms.CheckBox()
        Me.GroupBoxGeneral = New System.Windows.Forms.GroupBox()
        Me.CheckBoxLoadbalancer = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownLogfileSize = New System.Windows.Forms.NumericUpDown()
        Me.LabelLogfileSize = New System.Windows.Forms.Label()
        Me.CheckBoxInithistory = New System.Windows.Forms.CheckBox()
        Me.TextBoxLogfile = New System.Windows.Forms.TextBox()
        Me.CheckBoxLogfile = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownCPU = New System.Windows.Forms.NumericUpDown()
        Me.LabelCPU = New System.Windows.Forms.Label()
        Me.TabPageSmartcard = New System.Windows.Forms.TabPage()
        Me.TabControlSmartcard = New System.Windows.Forms.TabControl()
        Me.TabPageSmartcardLocal = New System.Windows.Forms.TabPage()
        Me.GroupBoxSmartcardExternal = New System.Windows.Forms.GroupBox()
        Me.CheckBoxCardreaderUSBPhoenix = New System.Windows.Forms.CheckBox()
        Me.LabelCardreaderUSBPort = New System.Windows.Forms.Label()
        Me.NumericUpDownCardreaderUSBPort = New System.Windows.Forms.NumericUpDown()
        Me.LabelCardreaderUSBDevice = New System.Windows.Forms.Label()
        Me.ComboBoxCardreaderUSBDevice = New System.Windows.Forms.ComboBox()
        Me.GroupBoxSmartcardLocal = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NumericUpDownCardreader0Port = New System.Windows.Forms.NumericUpDown()
        Me.LabelCardreader1Port = New System.Windows.Forms.Label()
        Me.NumericUpDownCardreader1Port = New System.Windows.Forms.NumericUpDown()
        Me.LabelCardreader0Device = New System.Windows.Forms.Label()
        Me.ComboBoxCardreader0Device = New System.Windows.Forms.ComboBox()
        Me.LabelCardreader1Device = New System.Windows.Forms.Label()
        Me.ComboBoxCardreader1Device = New System.Windows.Forms.ComboBox()
        Me.TabPageSmartcardCamd3 = New System.Windows.Forms.TabPage()
        Me.GroupBoxSmartcardCamd3 = New System.Windows.Forms.GroupBox()
        Me.LabelLline2Protokoll = New System.Windows.Forms.Label()
        Me.LabelLline1Protokoll = New System.Windows.Forms.Label()
        Me.ComboBoxLLine2Protokoll = New System.Windows.Forms.ComboBox()
        Me.ComboBoxLLine1Protokoll = New System.Windows.Forms.ComboBox()
        Me.TextBoxLline2Password = New System.Windows.Forms.TextBox()
        Me.TextBoxLline2User = New System.Windows.Forms.TextBox()
        Me.NumericUpDownLLine2Port = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxLLine2Server = New System.Windows.Forms.TextBox()
        Me.LabelLLine2Password = New System.Windows.Forms.Label()
        Me.LabelLLine2User = New System.Windows.Forms.Label()
        Me.LabelLLine2Port = New System.Windows.Forms.Label()
        Me.LabelLLine2Server = New System.Windows.Forms.Label()
        Me.CheckBoxLLine2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxLline1Password = New System.Windows.Forms.TextBox()
        Me.TextBoxLline1User = New System.Windows.Forms.TextBox()
        Me.NumericUpDownLLine1Port = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxLLine1Server = New System.Windows.Forms.TextBox()
        Me.LabelLLine1Password = New System.Windows.Forms.Label()
        Me.LabelLLine1User = New System.Windows.Forms.Label()
        Me.LabelLLine1Port = New System.Windows.Forms.Label()
        Me.LabelLLine1Server = New System.Windows.Forms.Label()
        Me.CheckBoxLLine1 = New System.Windows.Forms.CheckBox()
        Me.TabPageSmartcardCCcam = New System.Windows.Forms.TabPage()
        Me.GroupBoxSmartcardCCcam = New System.Windows.Forms.GroupBox()
        Me.TextBoxCLine2Password = New System.Windows.Forms.TextBox()
        Me.TextBoxCLine2User = New System.Windows.Forms.TextBox()
        Me.NumericUpDownCLine2Port = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxCLine2Server = New System.Windows.Forms.TextBox()
        Me.LabelCLine2Password = New System.Windows.Forms.Label()
        Me.LabelCLine2User = New System.Windows.Forms.Label()
        Me.LabelCLine2Port = New System.Windows.Forms.Label()
        Me.LabelCLine2Server = New System.Windows.Forms.Label()
        Me.CheckBoxCLine2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxCLine1Password = New System.Windows.Forms.TextBox()
        Me.TextBoxCline1User = New System.Windows.Forms.TextBox()
        Me.NumericUpDownCLine1Port = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxCLine1Server = New System.Windows.Forms.TextBox()
        Me.LabelCLine1Password = New System.Windows.Forms.Label()
        Me.LabelCLine1User = New System.Windows.Forms.Label()
        Me.LabelCLine1Port = New System.Windows.Forms.Label()
        Me.LabelCLine1Server = New System.Windows.Forms.Label()
        Me.CheckBoxCLine1 = New System.Windows.Forms.CheckBox()
        Me.TabPageSmartcardNewcamd = New System.Windows.Forms.TabPage()
        Me.GroupBoxSmartcardNewcamd = New System.Windows.Forms.GroupBox()
        Me.LabelNLine2Deskey = New System.Windows.Forms.Label()
        Me.TextBoxNLine2Deskey = New System.Windows.Forms.TextBox()
        Me.TextBoxNLine1Deskey = New System.Windows.Forms.TextBox()
        Me.LabelNLine1Deskey = New System.Windows.Forms.Label()
        Me.LabelNLine2Provider = New System.Windows.Forms.Label()
        Me.ComboBoxNLine2Provider = New System.Windows.Forms.ComboBox()
        Me.LabelNLine1Provider = New System.Windows.Forms.Label()
        Me.ComboBoxNLine1Provider = New System.Windows.Forms.ComboBox()
        Me.TextBoxNLine2Password = New System.Windows.Forms.TextBox()
        Me.TextBoxNLine2User = New System.Windows.Forms.TextBox()
        Me.NumericUpDownNLine2PortIn = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxNLine2Server = New System.Windows.Forms.TextBox()
        Me.LabelNLine2Password = New System.Windows.Forms.Label()
        Me.LabelNLine2User = New System.Windows.Forms.Label()
        Me.LabelNLine2Port = New System.Windows.Forms.Label()
        Me.LabelNLine2Server = New System.Windows.Forms.Label()
        Me.CheckBoxNLine2 = New System.Windows.Forms.CheckBox()
        Me.TextBoxNLine1Password = New System.Windows.Forms.TextBox()
        Me.TextBoxNLine1User = New System.Windows.Forms.TextBox()
        Me.NumericUpDownNLine1PortIn = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxNLine1Server = New System.Windows.Forms.TextBox()
        Me.LabelNLine1Password = New System.Windows.Forms.Label()
        Me.LabelNLine1User = New System.Windows.Forms.Label()
        Me.LabelNLine1Port = New System.Windows.Forms.Label()
        Me.LabelNLine1Server = New System.Windows.Forms.Label()
        Me.CheckBoxNLine1 = New System.Windows.Forms.CheckBox()
        Me.TabPageUser = New System.Windows.Forms.TabPage()
        Me.GroupBoxUser2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxUser2Activate = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUser2Betatunnel = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUser2AU = New System.Windows.Forms.CheckBox()
        Me.LabelUser2Password = New System.Windows.Forms.Label()
        Me.TextBoxUser2Password = New System.Windows.Forms.TextBox()
        Me.LabelUser2Username = New System.Windows.Forms.Label()
        Me.TextBoxUser2Username = New System.Windows.Forms.TextBox()
        Me.GroupBoxUser1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxUser1Activate = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUser1Betatunnel = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUser1AU = New System.Windows.Forms.CheckBox()
        Me.LabelUser1Password = New System.Windows.Forms.Label()
        Me.TextBoxUser1Password = New System.Windows.Forms.TextBox()
        Me.LabelUser1Username = New System.Windows.Forms.Label()
        Me.TextBoxUser1Username = New System.Windows.Forms.TextBox()
        Me.TabPageMgcamd = New System.Windows.Forms.TabPage()
        Me.GroupBoxMgcamdPorts = New System.Windows.Forms.GroupBox()
        Me.LabelCCcamdPortOut = New System.Windows.Forms.Label()
        Me.NumericUpDownCCcamdPortOut = New System.Windows.Forms.NumericUpDown()
        Me.LabelNLine2PortOut = New System.Windows.Forms.Label()
        Me.NumericUpDownNLine2PortOut = New System.Windows.Forms.NumericUpDown()
        Me.LabelNLine1PortOut = New System.Windows.Forms.Label()
        Me.NumericUpDownNLine1PortOut = New System.Windows.Forms.NumericUpDown()
        Me.GroupBoxMgcamdGeneral = New System.Windows.Forms.GroupBox()
        Me.LabelMgcamdConfigfiles = New System.Windows.Forms.Label()
        Me.CheckBoxUser1MgCfg = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUser1Protocol = New System.Windows.Forms.CheckBox()
        Me.LabelMgcamdModus = New System.Windows.Forms.Label()
        Me.RadioButtonModusMgcamdNewcamd = New System.Windows.Forms.RadioButton()
        Me.RadioButtonModusMgcamdCCcam = New System.Windows.Forms.RadioButton()
        Me.TabPageDVBApi = New System.Windows.Forms.TabPage()
        Me.GroupBoxDVBApiGeneral = New System.Windows.Forms.GroupBox()
        Me.LabelDVBApiUser = New System.Windows.Forms.Label()
        Me.TextBoxDVBApiUser = New System.Windows.Forms.TextBox()
        Me.CheckBoxDVBApiActivate = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDVBApiAU = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.GroupBoxFTP = New System.Windows.Forms.GroupBox()
        Me.PictureBoxGetIP = New System.Windows.Forms.PictureBox()
        Me.CheckBoxFTP = New System.Windows.Forms.CheckBox()
        Me.LabelFTPPassword = New System.Windows.Forms.Label()
        Me.TextBoxFTPPassword = New System.Windows.Forms.TextBox()
        Me.LabelFTPUser = New System.Windows.Forms.Label()
        Me.TextBoxFTPUser = New System.Windows.Forms.TextBox()
        Me.LabelFTPIP = New System.Windows.Forms.Label()
        Me.LabelFTPImage = New System.Windows.Forms.Label()
        Me.TextBoxFTPIP = New System.Windows.Forms.TextBox()
        Me.ComboBoxFTPImage = New System.Windows.Forms.ComboBox()
        Me.LabelLanguage = New System.Windows.Forms.Label()
        Me.GroupBoxAdditional = New System.Windows.Forms.GroupBox()
        Me.LabelTooltip = New System.Windows.Forms.Label()
        Me.PictureBoxTooltip = New System.Windows.Forms.PictureBox()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.PictureBoxEnglish = New System.Windows.Forms.PictureBox()
        Me.PictureBoxGerman = New System.Windows.Forms.PictureBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.TimerIP = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBoxUpdate = New System.Windows.Forms.PictureBox()
        Me.MenuStripMain = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeueKonfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KonfigurationLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KonfigurationSichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangelogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeicherorteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KurzanleitungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStripMain = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.LinkLabelCoolstream = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LabelCopyright = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SaveFileDialogConfig = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialogConfig = New System.Windows.Forms.OpenFileDialog()
        Me.TabControlMainConfig.SuspendLayout()
        Me.TabPageGeneral.SuspendLayout()
        Me.GroupBoxWebinterface.SuspendLayout()
        CType(Me.NumericUpDownWebifRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownWebifPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxGeneral.SuspendLayout()
        CType(Me.NumericUpDownLogfileSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCPU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSmartcard.SuspendLayout()
        Me.TabControlSmartcard.SuspendLayout()
        Me.TabPageSmartcardLocal.SuspendLayout()
        Me.GroupBoxSmartcardExternal.SuspendLayout()
        CType(Me.NumericUpDownCardreaderUSBPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSmartcardLocal.SuspendLayout()
        CType(Me.NumericUpDownCardreader0Port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCardreader1Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSmartcardCamd3.SuspendLayout()
        Me.GroupBoxSmartcardCamd3.SuspendLayout()
        CType(Me.NumericUpDownLLine2Port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLLine1Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSmartcardCCcam.SuspendLayout()
        Me.GroupBoxSmartcardCCcam.SuspendLayout()
        CType(Me.NumericUpDownCLine2Port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCLine1Port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSmartcardNewcamd.SuspendLayout()
        Me.GroupBoxSmartcardNewcamd.SuspendLayout()
        CType(Me.NumericUpDownNLine2PortIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownNLine1PortIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageUser.SuspendLayout()
        Me.GroupBoxUser2.SuspendLayout()
        Me.GroupBoxUser1.SuspendLayout()
        Me.TabPageMgcamd.SuspendLayout()
        Me.GroupBoxMgcamdPorts.SuspendLayout()
        CType(Me.NumericUpDownCCcamdPortOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownNLine2PortOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownNLine1PortOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxMgcamdGeneral.SuspendLayout()
        Me.TabPageDVBApi.SuspendLayout()
        Me.GroupBoxDVBApiGeneral.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxFTP.SuspendLayout()
        CType(Me.PictureBoxGetIP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAdditional.SuspendLayout()
        CType(Me.PictureBoxTooltip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGerman, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxUpdate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStripMain.SuspendLayout()
        Me.StatusStripMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlMainConfig
        '
        Me.TabControlMainConfig.Controls.Add(Me.TabPageGeneral)
        Me.TabControlMainConfig.Controls.Add(Me.TabPageSmartcard)
        Me.TabControlMainConfig.Controls.Add(Me.TabPageUser)
        Me.TabControlMainConfig.Controls.Add(Me.TabPageMgcamd)
        Me.TabControlMainConfig.Controls.Add(Me.TabPageDVBApi)
        Me.TabControlMainConfig.HotTrack = True
        resources.ApplyResources(Me.TabControlMainConfig, "TabControlMainConfig")
        Me.TabControlMainConfig.Name = "TabControlMainConfig"
        Me.TabControlMainConfig.SelectedIndex = 0
        '
        'TabPageGeneral
        '
        Me.TabPageGeneral.BackColor = System.Drawing.Color.Transparent
        Me.TabPageGeneral.Controls.Add(Me.GroupBoxWebinterface)
        Me.TabPageGeneral.Controls.Add(Me.GroupBoxGeneral)
        resources.ApplyResources(Me.TabPageGeneral, "TabPageGeneral")
        Me.TabPageGeneral.Name = "TabPageGeneral"
        Me.TabPageGeneral.UseVisualStyleBackColor = True
        '
        'GroupBoxWebinterface
        '
        Me.GroupBoxWebinterface.Controls.Add(Me.LabelWebifDynIP)
        Me.GroupBoxWebinterface.Controls.Add(Me.TextBoxWebifDynIP)
        Me.GroupBoxWebinterface.Controls.Add(Me.LabelWebifIPStop)
        Me.GroupBoxWebinterface.Controls.Add(Me.TextBoxWebifIPStop)
        Me.GroupBoxWebinterface.Controls.Add(Me.LabelWebifIPStart)
        Me.GroupBoxWebinterface.Controls.Add(Me.TextBoxWebifIPStart)
        Me.GroupBoxWebinterface.Controls.Add(Me.NumericUpDownWebifRefresh)
        Me.GroupBoxWebinterface.Controls.Add(Me.LabelWebifRefresh)
        Me.GroupBoxWebinterface.Controls.Add(Me.NumericUpDownWebifPort)
        Me.GroupBoxWebinterface.Controls.Add(Me.LabelWebifPort)
        Me.GroupBoxWebinterface.Controls.Add(Me.LabelWebifPassword)
        Me.GroupBoxWebinterface.Controls.Add(Me.TextBoxWebifPassword)
        Me.GroupBoxWebinterface.Controls.Add(Me.LabelWebifUser)
        Me.GroupBoxWebinterface.Controls.Add(Me.TextBoxWebifUser)
        Me.GroupBoxWebinterface.Controls.Add(Me.CheckBoxWebifActivate)
        resources.ApplyResources(Me.GroupBoxWebinterface, "GroupBoxWebinterface")
        Me.GroupBoxWebinterface.Name = "GroupBoxWebinterface"
        Me.GroupBoxWebinterface.TabStop = False
        '
        'LabelWebifDynIP
        '
        resources.ApplyResources(Me.LabelWebifDynIP, "LabelWebifDynIP")
        Me.LabelWebifDynIP.Name = "LabelWebifDynIP"
        '
        'TextBoxWebifDynIP
        '
        resources.ApplyResources(Me.TextBoxWebifDynIP, "TextBoxWebifDynIP")
        Me.TextBoxWebifDynIP.Name = "TextBoxWebifDynIP"
        '
        'LabelWebifIPStop
        '
        resources.ApplyResources(Me.LabelWebifIPStop, "LabelWebifIPStop")
        Me.LabelWebifIPStop.Name = "LabelWebifIPStop"
        '
        'TextBoxWebifIPStop
        '
        resources.ApplyResources(Me.TextBoxWebifIPStop, "TextBoxWebifIPStop")
        Me.TextBoxWebifIPStop.Name = "TextBoxWebifIPStop"
        '
        'LabelWebifIPStart
        '
        resources.ApplyResources(Me.LabelWebifIPStart, "LabelWebifIPStart")
        Me.LabelWebifIPStart.Name = "LabelWebifIPStart"
        '
        'TextBoxWebifIPStart
        '
        resources.ApplyResources(Me.TextBoxWebifIPStart, "TextBoxWebifIPStart")
        Me.TextBoxWebifIPStart.Name = "TextBoxWebifIPStart"
        '
        'NumericUpDownWebifRefresh
        '
        resources.ApplyResources(Me.NumericUpDownWebifRefresh, "NumericUpDownWebifRefresh")
        Me.NumericUpDownWebifRefresh.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDownWebifRefresh.Name = "NumericUpDownWebifRefresh"
        Me.NumericUpDownWebifRefresh.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'LabelWebifRefresh
        '
        resources.ApplyResources(Me.LabelWebifRefresh, "LabelWebifRefresh")
        Me.LabelWebifRefresh.Name = "LabelWebifRefresh"
        '
        'NumericUpDownWebifPort
        '
        resources.ApplyResources(Me.NumericUpDownWebifPort, "NumericUpDownWebifPort")
        Me.NumericUpDownWebifPort.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownWebifPort.Name = "NumericUpDownWebifPort"
        Me.NumericUpDownWebifPort.Value = New Decimal(New Integer() {3001, 0, 0, 0})
        '
        'LabelWebifPort
        '
        resources.ApplyResources(Me.LabelWebifPort, "LabelWebifPort")
        Me.LabelWebifPort.Name = "LabelWebifPort"
        '
        'LabelWebifPassword
        '
        resources.ApplyResources(Me.LabelWebifPassword, "LabelWebifPassword")
        Me.LabelWebifPassword.Name = "LabelWebifPassword"
        '
        'TextBoxWebifPassword
        '
        resources.ApplyResources(Me.TextBoxWebifPassword, "TextBoxWebifPassword")
        Me.TextBoxWebifPassword.Name = "TextBoxWebifPassword"
        '
        'LabelWebifUser
        '
        resources.ApplyResources(Me.LabelWebifUser, "LabelWebifUser")
        Me.LabelWebifUser.Name = "LabelWebifUser"
        '
        'TextBoxWebifUser
        '
        resources.ApplyResources(Me.TextBoxWebifUser, "TextBoxWebifUser")
        Me.TextBoxWebifUser.Name = "TextBoxWebifUser"
        '
        'CheckBoxWebifActivate
        '
        resources.ApplyResources(Me.CheckBoxWebifActivate, "CheckBoxWebifActivate")
        Me.CheckBoxWebifActivate.Checked = True
        Me.CheckBoxWebifActivate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxWebifActivate.Name = "CheckBoxWebifActivate"
        Me.CheckBoxWebifActivate.UseVisualStyleBackColor = True
        '
        'GroupBoxGeneral
        '
        Me.GroupBoxGeneral.Controls.Add(Me.CheckBoxLoadbalancer)
        Me.GroupBoxGeneral.Controls.Add(Me.NumericUpDownLogfileSize)
        Me.GroupBoxGeneral.Controls.Add(Me.LabelLogfileSize)
        Me.GroupBoxGeneral.Controls.Add(Me.CheckBoxInithistory)
        Me.GroupBoxGeneral.Controls.Add(Me.TextBoxLogfile)
        Me.GroupBoxGeneral.Controls.Add(Me.CheckBoxLogfile)
        Me.GroupBoxGeneral.Controls.Add(Me.NumericUpDownCPU)
        Me.GroupBoxGeneral.Controls.Add(Me.LabelCPU)
        resources.ApplyResources(Me.GroupBoxGeneral, "GroupBoxGeneral")
        Me.GroupBoxGeneral.Name = "GroupBoxGeneral"
        Me.GroupBoxGeneral.TabStop = False
        '
        'CheckBoxLoadbalancer
        '
        resources.ApplyResources(Me.CheckBoxLoadbalancer, "CheckBoxLoadbalancer")
        Me.CheckBoxLoadbalancer.Checked = True
        Me.CheckBoxLoadbalancer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxLoadbalancer.Name = "CheckBoxLoadbalancer"
        Me.CheckBoxLoadbalancer.UseVisualStyleBackColor = True
        '
        'NumericUpDownLogfileSize
        '
        resources.ApplyResources(Me.NumericUpDownLogfileSize, "NumericUpDownLogfileSize")
        Me.NumericUpDownLogfileSize.Maximum = New Decimal(New Integer() {2048, 0, 0, 0})
        Me.NumericUpDownLogfileSize.Name = "NumericUpDownLogfileSize"
        Me.NumericUpDownLogfileSize.Value = New Decimal(New Integer() {256, 0, 0, 0})
        '
        'LabelLogfileSize
        '
        resources.ApplyResources(Me.LabelLogfileSize, "LabelLogfileSize")
        Me.LabelLogfileSize.Name = "LabelLogfileSize"
        '
        'CheckBoxInithistory
        '
        resources.ApplyResources(Me.CheckBoxInithistory, "CheckBoxInithistory")
        Me.CheckBoxInithistory.Checked = True
        Me.CheckBoxInithistory.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxInithistory.Name = "CheckBoxInithistory"
        Me.CheckBoxInithistory.UseVisualStyleBackColor = True
        '
        'TextBoxLogfile
        '
        resources.ApplyResources(Me.TextBoxLogfile, "TextBoxLogfile")
        Me.TextBoxLogfile.Name = "TextBoxLogfile"
        '
        'CheckBoxLogfile
        '
        resources.ApplyResources(Me.CheckBoxLogfile, "CheckBoxLogfile")
        Me.CheckBoxLogfile.Checked = True
        Me.CheckBoxLogfile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxLogfile.Name = "CheckBoxLogfile"
        Me.CheckBoxLogfile.UseVisualStyleBackColor = True
        '
        'NumericUpDownCPU
        '
        resources.ApplyResources(Me.NumericUpDownCPU, "NumericUpDownCPU")
        Me.NumericUpDownCPU.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDownCPU.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownCPU.Name = "NumericUpDownCPU"
        Me.NumericUpDownCPU.Value = New Decimal(New Integer() {1, 0, 0, -2147483648})
        '
        'LabelCPU
        '
        resources.ApplyResources(Me.LabelCPU, "LabelCPU")
        Me.LabelCPU.Name = "LabelCPU"
        '
        'TabPageSmartcard
        '
        Me.TabPageSmartcard.BackColor = System.Drawing.Color.Transparent
        Me.TabPageSmartcard.Controls.Add(Me.TabControlSmartcard)
        resources.ApplyResources(Me.TabPageSmartcard, "TabPageSmartcard")
        Me.TabPageSmartcard.Name = "TabPageSmartcard"
        Me.TabPageSmartcard.UseVisualStyleBackColor = True
        '
        'TabControlSmartcard
        '
        Me.TabControlSmartcard.Controls.Add(Me.TabPageSmartcardLocal)
        Me.TabControlSmartcard.Controls.Add(Me.TabPageSmartcardCamd3)
        Me.TabControlSmartcard.Controls.Add(Me.TabPageSmartcardCCcam)
        Me.TabControlSmartcard.Controls.Add(Me.TabPageSmartcardNewcamd)
        Me.TabControlSmartcard.HotTrack = True
        resources.ApplyResources(Me.TabControlSmartcard, "TabControlSmartcard")
        Me.TabControlSmartcard.Multiline = True
        Me.TabControlSmartcard.Name = "TabControlSmartcard"
        Me.TabControlSmartcard.SelectedIndex = 0
        '
        'TabPageSmartcardLocal
        '
        Me.TabPageSmartcardLocal.Controls.Add(Me.GroupBoxSmartcardExternal)
        Me.TabPageSmartcardLocal.Controls.Add(Me.GroupBoxSmartcardLocal)
        resources.ApplyResources(Me.TabPageSmartcardLocal, "TabPageSmartcardLocal")
        Me.TabPageSmartcardLocal.Name = "TabPageSmartcardLocal"
        Me.TabPageSmartcardLocal.UseVisualStyleBackColor = True
        '
        'GroupBoxSmartcardExternal
        '
        Me.GroupBoxSmartcardExternal.Controls.Add(Me.CheckBoxCardreaderUSBPhoenix)
        Me.GroupBoxSmartcardExternal.Controls.Add(Me.LabelCardreaderUSBPort)
        Me.GroupBoxSmartcardExternal.Controls.Add(Me.NumericUpDownCardreaderUSBPort)
        Me.GroupBoxSmartcardExternal.Controls.Add(Me.LabelCardreaderUSBDevice)
        Me.GroupBoxSmartcardExternal.Controls.Add(Me.ComboBoxCardreaderUSBDevice)
        resources.ApplyResources(Me.GroupBoxSmartcardExternal, "GroupBoxSmartcardExternal")
        Me.GroupBoxSmartcardExternal.Name = "GroupBoxSmartcardExternal"
        Me.GroupBoxSmartcardExternal.TabStop = False
        '
        'CheckBoxCardreaderUSBPhoenix
        '
        resources.ApplyResources(Me.CheckBoxCardreaderUSBPhoenix, "CheckBoxCardreaderUSBPhoenix")
        Me.CheckBoxCardreaderUSBPhoenix.Name = "CheckBoxCardreaderUSBPhoenix"
        Me.CheckBoxCardreaderUSBPhoenix.UseVisualStyleBackColor = True
        '
        'LabelCardreaderUSBPort
        '
        resources.ApplyResources(Me.LabelCardreaderUSBPort, "LabelCardreaderUSBPort")
        Me.LabelCardreaderUSBPort.Name = "LabelCardreaderUSBPort"
        '
        'NumericUpDownCardreaderUSBPort
        '
        resources.ApplyResources(Me.NumericUpDownCardreaderUSBPort, "NumericUpDownCardreaderUSBPort")
        Me.NumericUpDownCardreaderUSBPort.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownCardreaderUSBPort.Name = "NumericUpDownCardreaderUSBPort"
        Me.NumericUpDownCardreaderUSBPort.Value = New Decimal(New Integer() {10002, 0, 0, 0})
        '
        'LabelCardreaderUSBDevice
        '
        resources.ApplyResources(Me.LabelCardreaderUSBDevice, "LabelCardreaderUSBDevice")
        Me.LabelCardreaderUSBDevice.Name = "LabelCardreaderUSBDevice"
        '
        'ComboBoxCardreaderUSBDevice
        '
        Me.ComboBoxCardreaderUSBDevice.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxCardreaderUSBDevice, "ComboBoxCardreaderUSBDevice")
        Me.ComboBoxCardreaderUSBDevice.Name = "ComboBoxCardreaderUSBDevice"
        '
        'GroupBoxSmartcardLocal
        '
        Me.GroupBoxSmartcardLocal.Controls.Add(Me.Label12)
        Me.GroupBoxSmartcardLocal.Controls.Add(Me.NumericUpDownCardreader0Port)
        Me.GroupBoxSmartcardLocal.Controls.Add(Me.LabelCardreader1Port)
        Me.GroupBoxSmartcardLocal.Controls.Add(Me.NumericUpDownCardreader1Port)
        Me.GroupBoxSmartcardLocal.Controls.Add(Me.LabelCardreader0Device)
        Me.GroupBoxSmartcardLocal.Controls.Add(Me.ComboBoxCardreader0Device)
        Me.GroupBoxSmartcardLocal.Controls.Add(Me.LabelCardreader1Device)
        Me.GroupBoxSmartcardLocal.Controls.Add(Me.ComboBoxCardreader1Device)
        resources.ApplyResources(Me.GroupBoxSmartcardLocal, "GroupBoxSmartcardLocal")
        Me.GroupBoxSmartcardLocal.Name = "GroupBoxSmartcardLocal"
        Me.GroupBoxSmartcardLocal.TabStop = False
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'NumericUpDownCardreader0Port
        '
        resources.ApplyResources(Me.NumericUpDownCardreader0Port, "NumericUpDownCardreader0Port")
        Me.NumericUpDownCardreader0Port.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownCardreader0Port.Name = "NumericUpDownCardreader0Port"
        Me.NumericUpDownCardreader0Port.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'LabelCardreader1Port
        '
        resources.ApplyResources(Me.LabelCardreader1Port, "LabelCardreader1Port")
        Me.LabelCardreader1Port.Name = "LabelCardreader1Port"
        '
        'NumericUpDownCardreader1Port
        '
        resources.ApplyResources(Me.NumericUpDownCardreader1Port, "NumericUpDownCardreader1Port")
        Me.NumericUpDownCardreader1Port.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownCardreader1Port.Name = "NumericUpDownCardreader1Port"
        Me.NumericUpDownCardreader1Port.Value = New Decimal(New Integer() {10001, 0, 0, 0})
        '
        'LabelCardreader0Device
        '
        resources.ApplyResources(Me.LabelCardreader0Device, "LabelCardreader0Device")
        Me.LabelCardreader0Device.Name = "LabelCardreader0Device"
        '
        'ComboBoxCardreader0Device
        '
        Me.ComboBoxCardreader0Device.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxCardreader0Device, "ComboBoxCardreader0Device")
        Me.ComboBoxCardreader0Device.Name = "ComboBoxCardreader0Device"
        '
        'LabelCardreader1Device
        '
        resources.ApplyResources(Me.LabelCardreader1Device, "LabelCardreader1Device")
        Me.LabelCardreader1Device.Name = "LabelCardreader1Device"
        '
        'ComboBoxCardreader1Device
        '
        Me.ComboBoxCardreader1Device.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxCardreader1Device, "ComboBoxCardreader1Device")
        Me.ComboBoxCardreader1Device.Name = "ComboBoxCardreader1Device"
        '
        'TabPageSmartcardCamd3
        '
        Me.TabPageSmartcardCamd3.Controls.Add(Me.GroupBoxSmartcardCamd3)
        resources.ApplyResources(Me.TabPageSmartcardCamd3, "TabPageSmartcardCamd3")
        Me.TabPageSmartcardCamd3.Name = "TabPageSmartcardCamd3"
        Me.TabPageSmartcardCamd3.UseVisualStyleBackColor = True
        '
        'GroupBoxSmartcardCamd3
        '
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.LabelLline2Protokoll)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.LabelLline1Protokoll)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.ComboBoxLLine2Protokoll)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.ComboBoxLLine1Protokoll)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.TextBoxLline2Password)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.TextBoxLline2User)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.NumericUpDownLLine2Port)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.TextBoxLLine2Server)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.LabelLLine2Password)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.LabelLLine2User)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.LabelLLine2Port)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.LabelLLine2Server)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.CheckBoxLLine2)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.TextBoxLline1Password)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.TextBoxLline1User)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.NumericUpDownLLine1Port)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.TextBoxLLine1Server)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.LabelLLine1Password)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.LabelLLine1User)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.LabelLLine1Port)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.LabelLLine1Server)
        Me.GroupBoxSmartcardCamd3.Controls.Add(Me.CheckBoxLLine1)
        resources.ApplyResources(Me.GroupBoxSmartcardCamd3, "GroupBoxSmartcardCamd3")
        Me.GroupBoxSmartcardCamd3.Name = "GroupBoxSmartcardCamd3"
        Me.GroupBoxSmartcardCamd3.TabStop = False
        '
        'LabelLline2Protokoll
        '
        resources.ApplyResources(Me.LabelLline2Protokoll, "LabelLline2Protokoll")
        Me.LabelLline2Protokoll.Name = "LabelLline2Protokoll"
        '
        'LabelLline1Protokoll
        '
        resources.ApplyResources(Me.LabelLline1Protokoll, "LabelLline1Protokoll")
        Me.LabelLline1Protokoll.Name = "LabelLline1Protokoll"
        '
        'ComboBoxLLine2Protokoll
        '
        resources.ApplyResources(Me.ComboBoxLLine2Protokoll, "ComboBoxLLine2Protokoll")
        Me.ComboBoxLLine2Protokoll.FormattingEnabled = True
        Me.ComboBoxLLine2Protokoll.Items.AddRange(New Object() {resources.GetString("ComboBoxLLine2Protokoll.Items"), resources.GetString("ComboBoxLLine2Protokoll.Items1")})
        Me.ComboBoxLLine2Protokoll.Name = "ComboBoxLLine2Protokoll"
        '
        'ComboBoxLLine1Protokoll
        '
        resources.ApplyResources(Me.ComboBoxLLine1Protokoll, "ComboBoxLLine1Protokoll")
        Me.ComboBoxLLine1Protokoll.FormattingEnabled = True
        Me.ComboBoxLLine1Protokoll.Items.AddRange(New Object() {resources.GetString("ComboBoxLLine1Protokoll.Items"), resources.GetString("ComboBoxLLine1Protokoll.Items1")})
        Me.ComboBoxLLine1Protokoll.Name = "ComboBoxLLine1Protokoll"
        '
        'TextBoxLline2Password
        '
        resources.ApplyResources(Me.TextBoxLline2Password, "TextBoxLline2Password")
        Me.TextBoxLline2Password.Name = "TextBoxLline2Password"
        '
        'TextBoxLline2User
        '
        resources.ApplyResources(Me.TextBoxLline2User, "TextBoxLline2User")
        Me.TextBoxLline2User.Name = "TextBoxLline2User"
        '
        'NumericUpDownLLine2Port
        '
        resources.ApplyResources(Me.NumericUpDownLLine2Port, "NumericUpDownLLine2Port")
        Me.NumericUpDownLLine2Port.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownLLine2Port.Name = "NumericUpDownLLine2Port"
        Me.NumericUpDownLLine2Port.Value = New Decimal(New Integer() {20001, 0, 0, 0})
        '
        'TextBoxLLine2Server
        '
        resources.ApplyResources(Me.TextBoxLLine2Server, "TextBoxLLine2Server")
        Me.TextBoxLLine2Server.Name = "TextBoxLLine2Server"
        '
        'LabelLLine2Password
        '
        resources.ApplyResources(Me.LabelLLine2Password, "LabelLLine2Password")
        Me.LabelLLine2Password.Name = "LabelLLine2Password"
        '
        'LabelLLine2User
        '
        resources.ApplyResources(Me.LabelLLine2User, "LabelLLine2User")
        Me.LabelLLine2User.Name = "LabelLLine2User"
        '
        'LabelLLine2Port
        '
        resources.ApplyResources(Me.LabelLLine2Port, "LabelLLine2Port")
        Me.LabelLLine2Port.Name = "LabelLLine2Port"
        '
        'LabelLLine2Server
        '
        resources.ApplyResources(Me.LabelLLine2Server, "LabelLLine2Server")
        Me.LabelLLine2Server.Name = "LabelLLine2Server"
        '
        'CheckBoxLLine2
        '
        resources.ApplyResources(Me.CheckBoxLLine2, "CheckBoxLLine2")
        Me.CheckBoxLLine2.Name = "CheckBoxLLine2"
        Me.CheckBoxLLine2.UseVisualStyleBackColor = True
        '
        'TextBoxLline1Password
        '
        resources.ApplyResources(Me.TextBoxLline1Password, "TextBoxLline1Password")
        Me.TextBoxLline1Password.Name = "TextBoxLline1Password"
        '
        'TextBoxLline1User
        '
        resources.ApplyResources(Me.TextBoxLline1User, "TextBoxLline1User")
        Me.TextBoxLline1User.Name = "TextBoxLline1User"
        '
        'NumericUpDownLLine1Port
        '
        resources.ApplyResources(Me.NumericUpDownLLine1Port, "NumericUpDownLLine1Port")
        Me.NumericUpDownLLine1Port.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownLLine1Port.Name = "NumericUpDownLLine1Port"
        Me.NumericUpDownLLine1Port.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'TextBoxLLine1Server
        '
        resources.ApplyResources(Me.TextBoxLLine1Server, "TextBoxLLine1Server")
        Me.TextBoxLLine1Server.Name = "TextBoxLLine1Server"
        '
        'LabelLLine1Password
        '
        resources.ApplyResources(Me.LabelLLine1Password, "LabelLLine1Password")
        Me.LabelLLine1Password.Name = "LabelLLine1Password"
        '
        'LabelLLine1User
        '
        resources.ApplyResources(Me.LabelLLine1User, "LabelLLine1User")
        Me.LabelLLine1User.Name = "LabelLLine1User"
        '
        'LabelLLine1Port
        '
        resources.ApplyResources(Me.LabelLLine1Port, "LabelLLine1Port")
        Me.LabelLLine1Port.Name = "LabelLLine1Port"
        '
        'LabelLLine1Server
        '
        resources.ApplyResources(Me.LabelLLine1Server, "LabelLLine1Server")
        Me.LabelLLine1Server.Name = "LabelLLine1Server"
        '
        'CheckBoxLLine1
        '
        resources.ApplyResources(Me.CheckBoxLLine1, "CheckBoxLLine1")
        Me.CheckBoxLLine1.Name = "CheckBoxLLine1"
        Me.CheckBoxLLine1.UseVisualStyleBackColor = True
        '
        'TabPageSmartcardCCcam
        '
        Me.TabPageSmartcardCCcam.Controls.Add(Me.GroupBoxSmartcardCCcam)
        resources.ApplyResources(Me.TabPageSmartcardCCcam, "TabPageSmartcardCCcam")
        Me.TabPageSmartcardCCcam.Name = "TabPageSmartcardCCcam"
        Me.TabPageSmartcardCCcam.UseVisualStyleBackColor = True
        '
        'GroupBoxSmartcardCCcam
        '
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.TextBoxCLine2Password)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.TextBoxCLine2User)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.NumericUpDownCLine2Port)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.TextBoxCLine2Server)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.LabelCLine2Password)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.LabelCLine2User)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.LabelCLine2Port)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.LabelCLine2Server)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.CheckBoxCLine2)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.TextBoxCLine1Password)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.TextBoxCline1User)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.NumericUpDownCLine1Port)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.TextBoxCLine1Server)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.LabelCLine1Password)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.LabelCLine1User)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.LabelCLine1Port)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.LabelCLine1Server)
        Me.GroupBoxSmartcardCCcam.Controls.Add(Me.CheckBoxCLine1)
        resources.ApplyResources(Me.GroupBoxSmartcardCCcam, "GroupBoxSmartcardCCcam")
        Me.GroupBoxSmartcardCCcam.Name = "GroupBoxSmartcardCCcam"
        Me.GroupBoxSmartcardCCcam.TabStop = False
        '
        'TextBoxCLine2Password
        '
        resources.ApplyResources(Me.TextBoxCLine2Password, "TextBoxCLine2Password")
        Me.TextBoxCLine2Password.Name = "TextBoxCLine2Password"
        '
        'TextBoxCLine2User
        '
        resources.ApplyResources(Me.TextBoxCLine2User, "TextBoxCLine2User")
        Me.TextBoxCLine2User.Name = "TextBoxCLine2User"
        '
        'NumericUpDownCLine2Port
        '
        resources.ApplyResources(Me.NumericUpDownCLine2Port, "NumericUpDownCLine2Port")
        Me.NumericUpDownCLine2Port.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownCLine2Port.Name = "NumericUpDownCLine2Port"
        Me.NumericUpDownCLine2Port.Value = New Decimal(New Integer() {30001, 0, 0, 0})
        '
        'TextBoxCLine2Server
        '
        resources.ApplyResources(Me.TextBoxCLine2Server, "TextBoxCLine2Server")
        Me.TextBoxCLine2Server.Name = "TextBoxCLine2Server"
        '
        'LabelCLine2Password
        '
        resources.ApplyResources(Me.LabelCLine2Password, "LabelCLine2Password")
        Me.LabelCLine2Password.Name = "LabelCLine2Password"
        '
        'LabelCLine2User
        '
        resources.ApplyResources(Me.LabelCLine2User, "LabelCLine2User")
        Me.LabelCLine2User.Name = "LabelCLine2User"
        '
        'LabelCLine2Port
        '
        resources.ApplyResources(Me.LabelCLine2Port, "LabelCLine2Port")
        Me.LabelCLine2Port.Name = "LabelCLine2Port"
        '
        'LabelCLine2Server
        '
        resources.ApplyResources(Me.LabelCLine2Server, "LabelCLine2Server")
        Me.LabelCLine2Server.Name = "LabelCLine2Server"
        '
        'CheckBoxCLine2
        '
        resources.ApplyResources(Me.CheckBoxCLine2, "CheckBoxCLine2")
        Me.CheckBoxCLine2.Name = "CheckBoxCLine2"
        Me.CheckBoxCLine2.UseVisualStyleBackColor = True
        '
        'TextBoxCLine1Password
        '
        resources.ApplyResources(Me.TextBoxCLine1Password, "TextBoxCLine1Password")
        Me.TextBoxCLine1Password.Name = "TextBoxCLine1Password"
        '
        'TextBoxCline1User
        '
        resources.ApplyResources(Me.TextBoxCline1User, "TextBoxCline1User")
        Me.TextBoxCline1User.Name = "TextBoxCline1User"
        '
        'NumericUpDownCLine1Port
        '
        resources.ApplyResources(Me.NumericUpDownCLine1Port, "NumericUpDownCLine1Port")
        Me.NumericUpDownCLine1Port.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownCLine1Port.Name = "NumericUpDownCLine1Port"
        Me.NumericUpDownCLine1Port.Value = New Decimal(New Integer() {30000, 0, 0, 0})
        '
        'TextBoxCLine1Server
        '
        resources.ApplyResources(Me.TextBoxCLine1Server, "TextBoxCLine1Server")
        Me.TextBoxCLine1Server.Name = "TextBoxCLine1Server"
        '
        'LabelCLine1Password
        '
        resources.ApplyResources(Me.LabelCLine1Password, "LabelCLine1Password")
        Me.LabelCLine1Password.Name = "LabelCLine1Password"
        '
        'LabelCLine1User
        '
        resources.ApplyResources(Me.LabelCLine1User, "LabelCLine1User")
        Me.LabelCLine1User.Name = "LabelCLine1User"
        '
        'LabelCLine1Port
        '
        resources.ApplyResources(Me.LabelCLine1Port, "LabelCLine1Port")
        Me.LabelCLine1Port.Name = "LabelCLine1Port"
        '
        'LabelCLine1Server
        '
        resources.ApplyResources(Me.LabelCLine1Server, "LabelCLine1Server")
        Me.LabelCLine1Server.Name = "LabelCLine1Server"
        '
        'CheckBoxCLine1
        '
        resources.ApplyResources(Me.CheckBoxCLine1, "CheckBoxCLine1")
        Me.CheckBoxCLine1.Name = "CheckBoxCLine1"
        Me.CheckBoxCLine1.UseVisualStyleBackColor = True
        '
        'TabPageSmartcardNewcamd
        '
        Me.TabPageSmartcardNewcamd.Controls.Add(Me.GroupBoxSmartcardNewcamd)
        resources.ApplyResources(Me.TabPageSmartcardNewcamd, "TabPageSmartcardNewcamd")
        Me.TabPageSmartcardNewcamd.Name = "TabPageSmartcardNewcamd"
        Me.TabPageSmartcardNewcamd.UseVisualStyleBackColor = True
        '
        'GroupBoxSmartcardNewcamd
        '
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.LabelNLine2Deskey)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.TextBoxNLine2Deskey)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.TextBoxNLine1Deskey)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.LabelNLine1Deskey)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.LabelNLine2Provider)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.ComboBoxNLine2Provider)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.LabelNLine1Provider)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.ComboBoxNLine1Provider)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.TextBoxNLine2Password)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.TextBoxNLine2User)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.NumericUpDownNLine2PortIn)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.TextBoxNLine2Server)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.LabelNLine2Password)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.LabelNLine2User)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.LabelNLine2Port)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.LabelNLine2Server)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.CheckBoxNLine2)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.TextBoxNLine1Password)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.TextBoxNLine1User)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.NumericUpDownNLine1PortIn)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.TextBoxNLine1Server)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.LabelNLine1Password)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.LabelNLine1User)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.LabelNLine1Port)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.LabelNLine1Server)
        Me.GroupBoxSmartcardNewcamd.Controls.Add(Me.CheckBoxNLine1)
        resources.ApplyResources(Me.GroupBoxSmartcardNewcamd, "GroupBoxSmartcardNewcamd")
        Me.GroupBoxSmartcardNewcamd.Name = "GroupBoxSmartcardNewcamd"
        Me.GroupBoxSmartcardNewcamd.TabStop = False
        '
        'LabelNLine2Deskey
        '
        resources.ApplyResources(Me.LabelNLine2Deskey, "LabelNLine2Deskey")
        Me.LabelNLine2Deskey.Name = "LabelNLine2Deskey"
        '
        'TextBoxNLine2Deskey
        '
        resources.ApplyResources(Me.TextBoxNLine2Deskey, "TextBoxNLine2Deskey")
        Me.TextBoxNLine2Deskey.Name = "TextBoxNLine2Deskey"
        '
        'TextBoxNLine1Deskey
        '
        resources.ApplyResources(Me.TextBoxNLine1Deskey, "TextBoxNLine1Deskey")
        Me.TextBoxNLine1Deskey.Name = "TextBoxNLine1Deskey"
        '
        'LabelNLine1Deskey
        '
        resources.ApplyResources(Me.LabelNLine1Deskey, "LabelNLine1Deskey")
        Me.LabelNLine1Deskey.Name = "LabelNLine1Deskey"
        '
        'LabelNLine2Provider
        '
        resources.ApplyResources(Me.LabelNLine2Provider, "LabelNLine2Provider")
        Me.LabelNLine2Provider.Name = "LabelNLine2Provider"
        '
        'ComboBoxNLine2Provider
        '
        resources.ApplyResources(Me.ComboBoxNLine2Provider, "ComboBoxNLine2Provider")
        Me.ComboBoxNLine2Provider.FormattingEnabled = True
        Me.ComboBoxNLine2Provider.Name = "ComboBoxNLine2Provider"
        '
        'LabelNLine1Provider
        '
        resources.ApplyResources(Me.LabelNLine1Provider, "LabelNLine1Provider")
        Me.LabelNLine1Provider.Name = "LabelNLine1Provider"
        '
        'ComboBoxNLine1Provider
        '
        resources.ApplyResources(Me.ComboBoxNLine1Provider, "ComboBoxNLine1Provider")
        Me.ComboBoxNLine1Provider.FormattingEnabled = True
        Me.ComboBoxNLine1Provider.Name = "ComboBoxNLine1Provider"
        '
        'TextBoxNLine2Password
        '
        resources.ApplyResources(Me.TextBoxNLine2Password, "TextBoxNLine2Password")
        Me.TextBoxNLine2Password.Name = "TextBoxNLine2Password"
        '
        'TextBoxNLine2User
        '
        resources.ApplyResources(Me.TextBoxNLine2User, "TextBoxNLine2User")
        Me.TextBoxNLine2User.Name = "TextBoxNLine2User"
        '
        'NumericUpDownNLine2PortIn
        '
        resources.ApplyResources(Me.NumericUpDownNLine2PortIn, "NumericUpDownNLine2PortIn")
        Me.NumericUpDownNLine2PortIn.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownNLine2PortIn.Name = "NumericUpDownNLine2PortIn"
        Me.NumericUpDownNLine2PortIn.Value = New Decimal(New Integer() {40001, 0, 0, 0})
        '
        'TextBoxNLine2Server
        '
        resources.ApplyResources(Me.TextBoxNLine2Server, "TextBoxNLine2Server")
        Me.TextBoxNLine2Server.Name = "TextBoxNLine2Server"
        '
        'LabelNLine2Password
        '
        resources.ApplyResources(Me.LabelNLine2Password, "LabelNLine2Password")
        Me.LabelNLine2Password.Name = "LabelNLine2Password"
        '
        'LabelNLine2User
        '
        resources.ApplyResources(Me.LabelNLine2User, "LabelNLine2User")
        Me.LabelNLine2User.Name = "LabelNLine2User"
        '
        'LabelNLine2Port
        '
        resources.ApplyResources(Me.LabelNLine2Port, "LabelNLine2Port")
        Me.LabelNLine2Port.Name = "LabelNLine2Port"
        '
        'LabelNLine2Server
        '
        resources.ApplyResources(Me.LabelNLine2Server, "LabelNLine2Server")
        Me.LabelNLine2Server.Name = "LabelNLine2Server"
        '
        'CheckBoxNLine2
        '
        resources.ApplyResources(Me.CheckBoxNLine2, "CheckBoxNLine2")
        Me.CheckBoxNLine2.Name = "CheckBoxNLine2"
        Me.CheckBoxNLine2.UseVisualStyleBackColor = True
        '
        'TextBoxNLine1Password
        '
        resources.ApplyResources(Me.TextBoxNLine1Password, "TextBoxNLine1Password")
        Me.TextBoxNLine1Password.Name = "TextBoxNLine1Password"
        '
        'TextBoxNLine1User
        '
        resources.ApplyResources(Me.TextBoxNLine1User, "TextBoxNLine1User")
        Me.TextBoxNLine1User.Name = "TextBoxNLine1User"
        '
        'NumericUpDownNLine1PortIn
        '
        resources.ApplyResources(Me.NumericUpDownNLine1PortIn, "NumericUpDownNLine1PortIn")
        Me.NumericUpDownNLine1PortIn.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownNLine1PortIn.Name = "NumericUpDownNLine1PortIn"
        Me.NumericUpDownNLine1PortIn.Value = New Decimal(New Integer() {40000, 0, 0, 0})
        '
        'TextBoxNLine1Server
        '
        resources.ApplyResources(Me.TextBoxNLine1Server, "TextBoxNLine1Server")
        Me.TextBoxNLine1Server.Name = "TextBoxNLine1Server"
        '
        'LabelNLine1Password
        '
        resources.ApplyResources(Me.LabelNLine1Password, "LabelNLine1Password")
        Me.LabelNLine1Password.Name = "LabelNLine1Password"
        '
        'LabelNLine1User
        '
        resources.ApplyResources(Me.LabelNLine1User, "LabelNLine1User")
        Me.LabelNLine1User.Name = "LabelNLine1User"
        '
        'LabelNLine1Port
        '
        resources.ApplyResources(Me.LabelNLine1Port, "LabelNLine1Port")
        Me.LabelNLine1Port.Name = "LabelNLine1Port"
        '
        'LabelNLine1Server
        '
        resources.ApplyResources(Me.LabelNLine1Server, "LabelNLine1Server")
        Me.LabelNLine1Server.Name = "LabelNLine1Server"
        '
        'CheckBoxNLine1
        '
        resources.ApplyResources(Me.CheckBoxNLine1, "CheckBoxNLine1")
        Me.CheckBoxNLine1.Name = "CheckBoxNLine1"
        Me.CheckBoxNLine1.UseVisualStyleBackColor = True
        '
        'TabPageUser
        '
        Me.TabPageUser.BackColor = System.Drawing.Color.Transparent
        Me.TabPageUser.Controls.Add(Me.GroupBoxUser2)
        Me.TabPageUser.Controls.Add(Me.GroupBoxUser1)
        resources.ApplyResources(Me.TabPageUser, "TabPageUser")
        Me.TabPageUser.Name = "TabPageUser"
        Me.TabPageUser.UseVisualStyleBackColor = True
        '
        'GroupBoxUser2
        '
        Me.GroupBoxUser2.Controls.Add(Me.CheckBoxUser2Activate)
        Me.GroupBoxUser2.Controls.Add(Me.CheckBoxUser2Betatunnel)
        Me.GroupBoxUser2.Controls.Add(Me.CheckBoxUser2AU)
        Me.GroupBoxUser2.Controls.Add(Me.LabelUser2Password)
        Me.GroupBoxUser2.Controls.Add(Me.TextBoxUser2Password)
        Me.GroupBoxUser2.Controls.Add(Me.LabelUser2Username)
        Me.GroupBoxUser2.Controls.Add(Me.TextBoxUser2Username)
        resources.ApplyResources(Me.GroupBoxUser2, "GroupBoxUser2")
        Me.GroupBoxUser2.Name = "GroupBoxUser2"
        Me.GroupBoxUser2.TabStop = False
        '
        'CheckBoxUser2Activate
        '
        resources.ApplyResources(Me.CheckBoxUser2Activate, "CheckBoxUser2Activate")
        Me.CheckBoxUser2Activate.Name = "CheckBoxUser2Activate"
        Me.CheckBoxUser2Activate.UseVisualStyleBackColor = True
        '
        'CheckBoxUser2Betatunnel
        '
        resources.ApplyResources(Me.CheckBoxUser2Betatunnel, "CheckBoxUser2Betatunnel")
        Me.CheckBoxUser2Betatunnel.Name = "CheckBoxUser2Betatunnel"
        Me.CheckBoxUser2Betatunnel.UseVisualStyleBackColor = True
        '
        'CheckBoxUser2AU
        '
        resources.ApplyResources(Me.CheckBoxUser2AU, "CheckBoxUser2AU")
        Me.CheckBoxUser2AU.Checked = True
        Me.CheckBoxUser2AU.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUser2AU.Name = "CheckBoxUser2AU"
        Me.CheckBoxUser2AU.UseVisualStyleBackColor = True
        '
        'LabelUser2Password
        '
        resources.ApplyResources(Me.LabelUser2Password, "LabelUser2Password")
        Me.LabelUser2Password.Name = "LabelUser2Password"
        '
        'TextBoxUser2Password
        '
        resources.ApplyResources(Me.TextBoxUser2Password, "TextBoxUser2Password")
        Me.TextBoxUser2Password.Name = "TextBoxUser2Password"
        '
        'LabelUser2Username
        '
        resources.ApplyResources(Me.LabelUser2Username, "LabelUser2Username")
        Me.LabelUser2Username.Name = "LabelUser2Username"
        '
        'TextBoxUser2Username
        '
        resources.ApplyResources(Me.TextBoxUser2Username, "TextBoxUser2Username")
        Me.TextBoxUser2Username.Name = "TextBoxUser2Username"
        '
        'GroupBoxUser1
        '
        Me.GroupBoxUser1.Controls.Add(Me.CheckBoxUser1Activate)
        Me.GroupBoxUser1.Controls.Add(Me.CheckBoxUser1Betatunnel)
        Me.GroupBoxUser1.Controls.Add(Me.CheckBoxUser1AU)
        Me.GroupBoxUser1.Controls.Add(Me.LabelUser1Password)
        Me.GroupBoxUser1.Controls.Add(Me.TextBoxUser1Password)
        Me.GroupBoxUser1.Controls.Add(Me.LabelUser1Username)
        Me.GroupBoxUser1.Controls.Add(Me.TextBoxUser1Username)
        resources.ApplyResources(Me.GroupBoxUser1, "GroupBoxUser1")
        Me.GroupBoxUser1.Name = "GroupBoxUser1"
        Me.GroupBoxUser1.TabStop = False
        '
        'CheckBoxUser1Activate
        '
        resources.ApplyResources(Me.CheckBoxUser1Activate, "CheckBoxUser1Activate")
        Me.CheckBoxUser1Activate.Name = "CheckBoxUser1Activate"
        Me.CheckBoxUser1Activate.UseVisualStyleBackColor = True
        '
        'CheckBoxUser1Betatunnel
        '
        resources.ApplyResources(Me.CheckBoxUser1Betatunnel, "CheckBoxUser1Betatunnel")
        Me.CheckBoxUser1Betatunnel.Name = "CheckBoxUser1Betatunnel"
        Me.CheckBoxUser1Betatunnel.UseVisualStyleBackColor = True
        '
        'CheckBoxUser1AU
        '
        resources.ApplyResources(Me.CheckBoxUser1AU, "CheckBoxUser1AU")
        Me.CheckBoxUser1AU.Checked = True
        Me.CheckBoxUser1AU.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUser1AU.Name = "CheckBoxUser1AU"
        Me.CheckBoxUser1AU.UseVisualStyleBackColor = True
        '
        'LabelUser1Password
        '
        resources.ApplyResources(Me.LabelUser1Password, "LabelUser1Password")
        Me.LabelUser1Password.Name = "LabelUser1Password"
        '
        'TextBoxUser1Password
        '
        resources.ApplyResources(Me.TextBoxUser1Password, "TextBoxUser1Password")
        Me.TextBoxUser1Password.Name = "TextBoxUser1Password"
        '
        'LabelUser1Username
        '
        resources.ApplyResources(Me.LabelUser1Username, "LabelUser1Username")
        Me.LabelUser1Username.Name = "LabelUser1Username"
        '
        'TextBoxUser1Username
        '
        resources.ApplyResources(Me.TextBoxUser1Username, "TextBoxUser1Username")
        Me.TextBoxUser1Username.Name = "TextBoxUser1Username"
        '
        'TabPageMgcamd
        '
        Me.TabPageMgcamd.Controls.Add(Me.GroupBoxMgcamdPorts)
        Me.TabPageMgcamd.Controls.Add(Me.GroupBoxMgcamdGeneral)
        resources.ApplyResources(Me.TabPageMgcamd, "TabPageMgcamd")
        Me.TabPageMgcamd.Name = "TabPageMgcamd"
        Me.TabPageMgcamd.UseVisualStyleBackColor = True
        '
        'GroupBoxMgcamdPorts
        '
        Me.GroupBoxMgcamdPorts.Controls.Add(Me.LabelCCcamdPortOut)
        Me.GroupBoxMgcamdPorts.Controls.Add(Me.NumericUpDownCCcamdPortOut)
        Me.GroupBoxMgcamdPorts.Controls.Add(Me.LabelNLine2PortOut)
        Me.GroupBoxMgcamdPorts.Controls.Add(Me.NumericUpDownNLine2PortOut)
        Me.GroupBoxMgcamdPorts.Controls.Add(Me.LabelNLine1PortOut)
        Me.GroupBoxMgcamdPorts.Controls.Add(Me.NumericUpDownNLine1PortOut)
        resources.ApplyResources(Me.GroupBoxMgcamdPorts, "GroupBoxMgcamdPorts")
        Me.GroupBoxMgcamdPorts.Name = "GroupBoxMgcamdPorts"
        Me.GroupBoxMgcamdPorts.TabStop = False
        '
        'LabelCCcamdPortOut
        '
        resources.ApplyResources(Me.LabelCCcamdPortOut, "LabelCCcamdPortOut")
        Me.LabelCCcamdPortOut.Name = "LabelCCcamdPortOut"
        '
        'NumericUpDownCCcamdPortOut
        '
        resources.ApplyResources(Me.NumericUpDownCCcamdPortOut, "NumericUpDownCCcamdPortOut")
        Me.NumericUpDownCCcamdPortOut.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownCCcamdPortOut.Name = "NumericUpDownCCcamdPortOut"
        Me.NumericUpDownCCcamdPortOut.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'LabelNLine2PortOut
        '
        resources.ApplyResources(Me.LabelNLine2PortOut, "LabelNLine2PortOut")
        Me.LabelNLine2PortOut.Name = "LabelNLine2PortOut"
        '
        'NumericUpDownNLine2PortOut
        '
        resources.ApplyResources(Me.NumericUpDownNLine2PortOut, "NumericUpDownNLine2PortOut")
        Me.NumericUpDownNLine2PortOut.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownNLine2PortOut.Name = "NumericUpDownNLine2PortOut"
        Me.NumericUpDownNLine2PortOut.Value = New Decimal(New Integer() {50001, 0, 0, 0})
        '
        'LabelNLine1PortOut
        '
        resources.ApplyResources(Me.LabelNLine1PortOut, "LabelNLine1PortOut")
        Me.LabelNLine1PortOut.Name = "LabelNLine1PortOut"
        '
        'NumericUpDownNLine1PortOut
        '
        resources.ApplyResources(Me.NumericUpDownNLine1PortOut, "NumericUpDownNLine1PortOut")
        Me.NumericUpDownNLine1PortOut.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownNLine1PortOut.Name = "NumericUpDownNLine1PortOut"
        Me.NumericUpDownNLine1PortOut.Value = New Decimal(New Integer() {50000, 0, 0, 0})
        '
        'GroupBoxMgcamdGeneral
        '
        Me.GroupBoxMgcamdGeneral.Controls.Add(Me.LabelMgcamdConfigfiles)
        Me.GroupBoxMgcamdGeneral.Controls.Add(Me.CheckBoxUser1MgCfg)
        Me.GroupBoxMgcamdGeneral.Controls.Add(Me.CheckBoxUser1Protocol)
        Me.GroupBoxMgcamdGeneral.Controls.Add(Me.LabelMgcamdModus)
        Me.GroupBoxMgcamdGeneral.Controls.Add(Me.RadioButtonModusMgcamdNewcamd)
        Me.GroupBoxMgcamdGeneral.Controls.Add(Me.RadioButtonModusMgcamdCCcam)
        resources.ApplyResources(Me.GroupBoxMgcamdGeneral, "GroupBoxMgcamdGeneral")
        Me.GroupBoxMgcamdGeneral.Name = "GroupBoxMgcamdGeneral"
        Me.GroupBoxMgcamdGeneral.TabStop = False
        '
        'LabelMgcamdConfigfiles
        '
        resources.ApplyResources(Me.LabelMgcamdConfigfiles, "LabelMgcamdConfigfiles")
        Me.LabelMgcamdConfigfiles.Name = "LabelMgcamdConfigfiles"
        '
        'CheckBoxUser1MgCfg
        '
        resources.ApplyResources(Me.CheckBoxUser1MgCfg, "CheckBoxUser1MgCfg")
        Me.CheckBoxUser1MgCfg.Name = "CheckBoxUser1MgCfg"
        Me.CheckBoxUser1MgCfg.UseVisualStyleBackColor = True
        '
        'CheckBoxUser1Protocol
        '
        resources.ApplyResources(Me.CheckBoxUser1Protocol, "CheckBoxUser1Protocol")
        Me.CheckBoxUser1Protocol.Name = "CheckBoxUser1Protocol"
        Me.CheckBoxUser1Protocol.UseVisualStyleBackColor = True
        '
        'LabelMgcamdModus
        '
        resources.ApplyResources(Me.LabelMgcamdModus, "LabelMgcamdModus")
        Me.LabelMgcamdModus.Name = "LabelMgcamdModus"
        '
        'RadioButtonModusMgcamdNewcamd
        '
        resources.ApplyResources(Me.RadioButtonModusMgcamdNewcamd, "RadioButtonModusMgcamdNewcamd")
        Me.RadioButtonModusMgcamdNewcamd.Checked = True
        Me.RadioButtonModusMgcamdNewcamd.Name = "RadioButtonModusMgcamdNewcamd"
        Me.RadioButtonModusMgcamdNewcamd.TabStop = True
        Me.RadioButtonModusMgcamdNewcamd.UseVisualStyleBackColor = True
        '
        'RadioButtonModusMgcamdCCcam
        '
        resources.ApplyResources(Me.RadioButtonModusMgcamdCCcam, "RadioButtonModusMgcamdCCcam")
        Me.RadioButtonModusMgcamdCCcam.Name = "RadioButtonModusMgcamdCCcam"
        Me.RadioButtonModusMgcamdCCcam.UseVisualStyleBackColor = True
        '
        'TabPageDVBApi
        '
        Me.TabPageDVBApi.BackColor = System.Drawing.Color.Transparent
        Me.TabPageDVBApi.Controls.Add(Me.GroupBoxDVBApiGeneral)
        resources.ApplyResources(Me.TabPageDVBApi, "TabPageDVBApi")
        Me.TabPageDVBApi.Name = "TabPageDVBApi"
        Me.TabPageDVBApi.UseVisualStyleBackColor = True
        '
        'GroupBoxDVBApiGeneral
        '
        Me.GroupBoxDVBApiGeneral.Controls.Add(Me.LabelDVBApiUser)
        Me.GroupBoxDVBApiGeneral.Controls.Add(Me.TextBoxDVBApiUser)
        Me.GroupBoxDVBApiGeneral.Controls.Add(Me.CheckBoxDVBApiActivate)
        Me.GroupBoxDVBApiGeneral.Controls.Add(Me.CheckBoxDVBApiAU)
        resources.ApplyResources(Me.GroupBoxDVBApiGeneral, "GroupBoxDVBApiGeneral")
        Me.GroupBoxDVBApiGeneral.Name = "GroupBoxDVBApiGeneral"
        Me.GroupBoxDVBApiGeneral.TabStop = False
        '
        'LabelDVBApiUser
        '
        resources.ApplyResources(Me.LabelDVBApiUser, "LabelDVBApiUser")
        Me.LabelDVBApiUser.Name = "LabelDVBApiUser"
        '
        'TextBoxDVBApiUser
        '
        resources.ApplyResources(Me.TextBoxDVBApiUser, "TextBoxDVBApiUser")
        Me.TextBoxDVBApiUser.Name = "TextBoxDVBApiUser"
        '
        'CheckBoxDVBApiActivate
        '
        resources.ApplyResources(Me.CheckBoxDVBApiActivate, "CheckBoxDVBApiActivate")
        Me.CheckBoxDVBApiActivate.Name = "CheckBoxDVBApiActivate"
        Me.CheckBoxDVBApiActivate.UseVisualStyleBackColor = True
        '
        'CheckBoxDVBApiAU
        '
        resources.ApplyResources(Me.CheckBoxDVBApiAU, "CheckBoxDVBApiAU")
        Me.CheckBoxDVBApiAU.Checked = True
        Me.CheckBoxDVBApiAU.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDVBApiAU.Name = "CheckBoxDVBApiAU"
        Me.CheckBoxDVBApiAU.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'NumericUpDown4
        '
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {65999, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'NumericUpDown5
        '
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {65999, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Value = New Decimal(New Integer() {10001, 0, 0, 0})
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        '
        'GroupBoxFTP
        '
        Me.GroupBoxFTP.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxFTP.Controls.Add(Me.PictureBoxGetIP)
        Me.GroupBoxFTP.Controls.Add(Me.CheckBoxFTP)
        Me.GroupBoxFTP.Controls.Add(Me.LabelFTPPassword)
        Me.GroupBoxFTP.Controls.Add(Me.TextBoxFTPPassword)
        Me.GroupBoxFTP.Controls.Add(Me.LabelFTPUser)
        Me.GroupBoxFTP.Controls.Add(Me.TextBoxFTPUser)
        Me.GroupBoxFTP.Controls.Add(Me.LabelFTPIP)
        Me.GroupBoxFTP.Controls.Add(Me.LabelFTPImage)
        Me.GroupBoxFTP.Controls.Add(Me.TextBoxFTPIP)
        Me.GroupBoxFTP.Controls.Add(Me.ComboBoxFTPImage)
        resources.ApplyResources(Me.GroupBoxFTP, "GroupBoxFTP")
        Me.GroupBoxFTP.Name = "GroupBoxFTP"
        Me.GroupBoxFTP.TabStop = False
        '
        'PictureBoxGetIP
        '
        Me.PictureBoxGetIP.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxGetIP, "PictureBoxGetIP")
        Me.PictureBoxGetIP.Image = My.Resources.ImageResources.connect_disabled
        Me.PictureBoxGetIP.Name = "PictureBoxGetIP"
        Me.PictureBoxGetIP.TabStop = False
        '
        'CheckBoxFTP
        '
        resources.ApplyResources(Me.CheckBoxFTP, "CheckBoxFTP")
        Me.CheckBoxFTP.Name = "CheckBoxFTP"
        Me.CheckBoxFTP.UseVisualStyleBackColor = True
        '
        'LabelFTPPassword
        '
        resources.ApplyResources(Me.LabelFTPPassword, "LabelFTPPassword")
        Me.LabelFTPPassword.Name = "LabelFTPPassword"
        '
        'TextBoxFTPPassword
        '
        resources.ApplyResources(Me.TextBoxFTPPassword, "TextBoxFTPPassword")
        Me.TextBoxFTPPassword.Name = "TextBoxFTPPassword"
        Me.TextBoxFTPPassword.UseSystemPasswordChar = True
        '
        'LabelFTPUser
        '
        resources.ApplyResources(Me.LabelFTPUser, "LabelFTPUser")
        Me.LabelFTPUser.Name = "LabelFTPUser"
        '
        'TextBoxFTPUser
        '
        resources.ApplyResources(Me.TextBoxFTPUser, "TextBoxFTPUser")
        Me.TextBoxFTPUser.Name = "TextBoxFTPUser"
        '
        'LabelFTPIP
        '
        resources.ApplyResources(Me.LabelFTPIP, "LabelFTPIP")
        Me.LabelFTPIP.Name = "LabelFTPIP"
        '
        'LabelFTPImage
        '
        resources.ApplyResources(Me.LabelFTPImage, "LabelFTPImage")
        Me.LabelFTPImage.Name = "LabelFTPImage"
        '
        'TextBoxFTPIP
        '
        resources.ApplyResources(Me.TextBoxFTPIP, "TextBoxFTPIP")
        Me.TextBoxFTPIP.Name = "TextBoxFTPIP"
        '
        'ComboBoxFTPImage
        '
        resources.ApplyResources(Me.ComboBoxFTPImage, "ComboBoxFTPImage")
        Me.ComboBoxFTPImage.FormattingEnabled = True
        Me.ComboBoxFTPImage.Items.AddRange(New Object() {resources.GetString("ComboBoxFTPImage.Items"), resources.GetString("ComboBoxFTPImage.Items1"), resources.GetString("ComboBoxFTPImage.Items2"), resources.GetString("ComboBoxFTPImage.Items3"), resources.GetString("ComboBoxFTPImage.Items4"), resources.GetString("ComboBoxFTPImage.Items5")})
        Me.ComboBoxFTPImage.Name = "ComboBoxFTPImage"
        Me.ComboBoxFTPImage.Sorted = True
        '
        'LabelLanguage
        '
        resources.ApplyResources(Me.LabelLanguage, "LabelLanguage")
        Me.LabelLanguage.Name = "LabelLanguage"
        '
        'GroupBoxAdditional
        '
        Me.GroupBoxAdditional.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxAdditional.Controls.Add(Me.LabelTooltip)
        Me.GroupBoxAdditional.Controls.Add(Me.PictureBoxTooltip)
        Me.GroupBoxAdditional.Controls.Add(Me.LabelLanguage)
        Me.GroupBoxAdditional.Controls.Add(Me.ButtonSave)
        Me.GroupBoxAdditional.Controls.Add(Me.PictureBoxEnglish)
        Me.GroupBoxAdditional.Controls.Add(Me.PictureBoxGerman)
        resources.ApplyResources(Me.GroupBoxAdditional, "GroupBoxAdditional")
        Me.GroupBoxAdditional.Name = "GroupBoxAdditional"
        Me.GroupBoxAdditional.TabStop = False
        '
        'LabelTooltip
        '
        resources.ApplyResources(Me.LabelTooltip, "LabelTooltip")
        Me.LabelTooltip.Name = "LabelTooltip"
        '
        'PictureBoxTooltip
        '
        Me.PictureBoxTooltip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxTooltip.Image = My.Resources.ImageResources.comment_add
        resources.ApplyResources(Me.PictureBoxTooltip, "PictureBoxTooltip")
        Me.PictureBoxTooltip.Name = "PictureBoxTooltip"
        Me.PictureBoxTooltip.TabStop = False
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSave.Image = My.Resources.ImageResources.drive_disk
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'PictureBoxEnglish
        '
        Me.PictureBoxEnglish.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxEnglish.Image = My.Resources.ImageResources.UK_icon
        resources.ApplyResources(Me.PictureBoxEnglish, "PictureBoxEnglish")
        Me.PictureBoxEnglish.Name = "PictureBoxEnglish"
        Me.PictureBoxEnglish.TabStop = False
        '
        'PictureBoxGerman
        '
        Me.PictureBoxGerman.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxGerman.Image = My.Resources.ImageResources.German_icon
        resources.ApplyResources(Me.PictureBoxGerman, "PictureBoxGerman")
        Me.PictureBoxGerman.Name = "PictureBoxGerman"
        Me.PictureBoxGerman.TabStop = False
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'TextBox8
        '
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        '
        'NumericUpDown6
        '
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {65999, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Value = New Decimal(New Integer() {20001, 0, 0, 0})
        '
        'TextBox9
        '
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        '
        'NumericUpDown7
        '
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {65999, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'TextBox12
        '
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.Active = False
        Me.ToolTip.IsBalloon = True
        '
        'LabelVersion
        '
        resources.ApplyResources(Me.LabelVersion, "LabelVersion")
        Me.LabelVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelVersion.ForeColor = System.Drawing.Color.Black
        Me.LabelVersion.Name = "LabelVersion"
        '
        'TimerIP
        '
        Me.TimerIP.Interval = 1500
        '
        'PictureBoxUpdate
        '
        Me.PictureBoxUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxUpdate.Image = My.Resources.ImageResources.arrow_refresh
        resources.ApplyResources(Me.PictureBoxUpdate, "PictureBoxUpdate")
        Me.PictureBoxUpdate.Name = "PictureBoxUpdate"
        Me.PictureBoxUpdate.TabStop = False
        '
        'MenuStripMain
        '
        Me.MenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.EinstellungenToolStripMenuItem, Me.HilfeToolStripMenuItem})
        resources.ApplyResources(Me.MenuStripMain, "MenuStripMain")
        Me.MenuStripMain.Name = "MenuStripMain"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeueKonfigurationToolStripMenuItem, Me.KonfigurationLadenToolStripMenuItem, Me.KonfigurationSichernToolStripMenuItem, Me.ToolStripSeparator1, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        resources.ApplyResources(Me.DateiToolStripMenuItem, "DateiToolStripMenuItem")
        '
        'NeueKonfigurationToolStripMenuItem
        '
        Me.NeueKonfigurationToolStripMenuItem.Image = My.Resources.ImageResources.page
        Me.NeueKonfigurationToolStripMenuItem.Name = "NeueKonfigurationToolStripMenuItem"
        resources.ApplyResources(Me.NeueKonfigurationToolStripMenuItem, "NeueKonfigurationToolStripMenuItem")
        '
        'KonfigurationLadenToolStripMenuItem
        '
        Me.KonfigurationLadenToolStripMenuItem.Image = My.Resources.ImageResources.folder_page
        Me.KonfigurationLadenToolStripMenuItem.Name = "KonfigurationLadenToolStripMenuItem"
        resources.ApplyResources(Me.KonfigurationLadenToolStripMenuItem, "KonfigurationLadenToolStripMenuItem")
        '
        'KonfigurationSichernToolStripMenuItem
        '
        Me.KonfigurationSichernToolStripMenuItem.Image = My.Resources.ImageResources.page_save
        Me.KonfigurationSichernToolStripMenuItem.Name = "KonfigurationSichernToolStripMenuItem"
        resources.ApplyResources(Me.KonfigurationSichernToolStripMenuItem, "KonfigurationSichernToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Image = My.Resources.ImageResources.door_in
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        resources.ApplyResources(Me.BeendenToolStripMenuItem, "BeendenToolStripMenuItem")
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangelogToolStripMenuItem, Me.SpeicherorteToolStripMenuItem})
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        resources.ApplyResources(Me.EinstellungenToolStripMenuItem, "EinstellungenToolStripMenuItem")
        '
        'ChangelogToolStripMenuItem
        '
        Me.ChangelogToolStripMenuItem.Image = My.Resources.ImageResources.page_white_text
        Me.ChangelogToolStripMenuItem.Name = "ChangelogToolStripMenuItem"
        resources.ApplyResources(Me.ChangelogToolStripMenuItem, "ChangelogToolStripMenuItem")
        '
        'SpeicherorteToolStripMenuItem
        '
        Me.SpeicherorteToolStripMenuItem.Image = My.Resources.ImageResources.folder_wrench
        Me.SpeicherorteToolStripMenuItem.Name = "SpeicherorteToolStripMenuItem"
        resources.ApplyResources(Me.SpeicherorteToolStripMenuItem, "SpeicherorteToolStripMenuItem")
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KurzanleitungToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        resources.ApplyResources(Me.HilfeToolStripMenuItem, "HilfeToolStripMenuItem")
        '
        'KurzanleitungToolStripMenuItem
        '
        Me.KurzanleitungToolStripMenuItem.Image = My.Resources.ImageResources.help
        Me.KurzanleitungToolStripMenuItem.Name = "KurzanleitungToolStripMenuItem"
        resources.ApplyResources(Me.KurzanleitungToolStripMenuItem, "KurzanleitungToolStripMenuItem")
        '
        'StatusStripMain
        '
        Me.StatusStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar, Me.LinkLabelCoolstream, Me.LabelCopyright})
        resources.ApplyResources(Me.StatusStripMain, "StatusStripMain")
        Me.StatusStripMain.Name = "StatusStripMain"
        Me.StatusStripMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusStripMain.ShowItemToolTips = True
        Me.StatusStripMain.SizingGrip = False
        '
        'ToolStripProgressBar
        '
        Me.ToolStripProgressBar.Maximum = 110
        Me.ToolStripProgressBar.Name = "ToolStripProgressBar"
        Me.ToolStripProgressBar.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        resources.ApplyResources(Me.ToolStripProgressBar, "ToolStripProgressBar")
        '
        'LinkLabelCoolstream
        '
        Me.LinkLabelCoolstream.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LinkLabelCoolstream.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.LinkLabelCoolstream, "LinkLabelCoolstream")
        Me.LinkLabelCoolstream.IsLink = True
        Me.LinkLabelCoolstream.LinkColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LinkLabelCoolstream.Name = "LinkLabelCoolstream"
        Me.LinkLabelCoolstream.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.LinkLabelCoolstream.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'LabelCopyright
        '
        Me.LabelCopyright.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.LabelCopyright, "LabelCopyright")
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Spring = True
        '
        'SaveFileDialogConfig
        '
        Me.SaveFileDialogConfig.DefaultExt = resources.GetString("SaveFileDialogConfig.DefaultExt")
        resources.ApplyResources(Me.SaveFileDialogConfig, "SaveFileDialogConfig")
        '
        'OpenFileDialogConfig
        '
        Me.OpenFileDialogConfig.DefaultExt = resources.GetString("OpenFileDialogConfig.DefaultExt")
        resources.ApplyResources(Me.OpenFileDialogConfig, "OpenFileDialogConfig")
        '
        'MainForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StatusStripMain)
        Me.Controls.Add(Me.PictureBoxUpdate)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.GroupBoxAdditional)
        Me.Controls.Add(Me.GroupBoxFTP)
        Me.Controls.Add(Me.TabControlMainConfig)
        Me.Controls.Add(Me.MenuStripMain)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStripMain
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.TabControlMainConfig.ResumeLayout(false)
        Me.TabPageGeneral.ResumeLayout(false)
        Me.GroupBoxWebinterface.ResumeLayout(false)
        Me.GroupBoxWebinterface.PerformLayout
        CType(Me.NumericUpDownWebifRefresh,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownWebifPort,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBoxGeneral.ResumeLayout(false)
        Me.GroupBoxGeneral.PerformLayout
        CType(Me.NumericUpDownLogfileSize,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownCPU,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPageSmartcard.ResumeLayout(false)
        Me.TabControlSmartcard.ResumeLayout(false)
        Me.TabPageSmartcardLocal.ResumeLayout(false)
        Me.GroupBoxSmartcardExternal.ResumeLayout(false)
        Me.GroupBoxSmartcardExternal.PerformLayout
        CType(Me.NumericUpDownCardreaderUSBPort,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBoxSmartcardLocal.ResumeLayout(false)
        Me.GroupBoxSmartcardLocal.PerformLayout
        CType(Me.NumericUpDownCardreader0Port,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownCardreader1Port,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPageSmartcardCamd3.ResumeLayout(false)
        Me.GroupBoxSmartcardCamd3.ResumeLayout(false)
        Me.GroupBoxSmartcardCamd3.PerformLayout
        CType(Me.NumericUpDownLLine2Port,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownLLine1Port,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPageSmartcardCCcam.ResumeLayout(false)
        Me.GroupBoxSmartcardCCcam.ResumeLayout(false)
        Me.GroupBoxSmartcardCCcam.PerformLayout
        CType(Me.NumericUpDownCLine2Port,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownCLine1Port,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPageSmartcardNewcamd.ResumeLayout(false)
        Me.GroupBoxSmartcardNewcamd.ResumeLayout(false)
        Me.GroupBoxSmartcardNewcamd.PerformLayout
        CType(Me.NumericUpDownNLine2PortIn,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownNLine1PortIn,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPageUser.ResumeLayout(false)
        Me.GroupBoxUser2.ResumeLayout(false)
        Me.GroupBoxUser2.PerformLayout
        Me.GroupBoxUser1.ResumeLayout(false)
        Me.GroupBoxUser1.PerformLayout
        Me.TabPageMgcamd.ResumeLayout(false)
        Me.GroupBoxMgcamdPorts.ResumeLayout(false)
        Me.GroupBoxMgcamdPorts.PerformLayout
        CType(Me.NumericUpDownCCcamdPortOut,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownNLine2PortOut,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDownNLine1PortOut,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBoxMgcamdGeneral.ResumeLayout(false)
        Me.GroupBoxMgcamdGeneral.PerformLayout
        Me.TabPageDVBApi.ResumeLayout(false)
        Me.GroupBoxDVBApiGeneral.ResumeLayout(false)
        Me.GroupBoxDVBApiGeneral.PerformLayout
        CType(Me.NumericUpDown4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown5,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBoxFTP.ResumeLayout(false)
        Me.GroupBoxFTP.PerformLayout
        CType(Me.PictureBoxGetIP,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBoxAdditional.ResumeLayout(false)
        Me.GroupBoxAdditional.PerformLayout
        CType(Me.PictureBoxTooltip,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxEnglish,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxGerman,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.NumericUpDown7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBoxUpdate,System.ComponentModel.ISupportInitialize).EndInit
        Me.MenuStripMain.ResumeLayout(false)
        Me.MenuStripMain.PerformLayout
        Me.StatusStripMain.ResumeLayout(false)
        Me.StatusStripMain.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

    End Sub
End Class
