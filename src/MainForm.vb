' Declares a window's controls and private state: WithEvents control fields that methods can bind
' to with Handles clauses, message-box results, Object-typed settings holders, string fields for
' user-facing messages, and values grouped under a ping region.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets any type in the assembly reach these controls and lets methods of
    ''' this class attach to their events through Handles clauses; assigning a different object to
    ''' such a field detaches those handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents CheckBoxUser1MgCfg As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUser1Protocol As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxMgcamdPorts As System.Windows.Forms.GroupBox
    Friend WithEvents LabelNLine2PortOut As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown keeps its Value as a Decimal between Minimum and Maximum, and setting Value
    ''' outside that range throws ArgumentOutOfRangeException, so loaded port or size numbers must
    ''' fit the configured range.
    ''' </summary>
    Friend WithEvents NumericUpDownNLine2PortOut As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelNLine1PortOut As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownNLine1PortOut As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelMgcamdConfigfiles As System.Windows.Forms.Label
    Friend WithEvents LabelCCcamdPortOut As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownCCcamdPortOut As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBoxGetIP As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so a Tick handler can update
    ''' these controls directly without Invoke.
    ''' </summary>
    Friend WithEvents TimerIP As System.Windows.Forms.Timer
    Friend WithEvents NumericUpDownLogfileSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelLogfileSize As System.Windows.Forms.Label
    Friend WithEvents PictureBoxUpdate As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxLoadbalancer As System.Windows.Forms.CheckBox
    Friend WithEvents MenuStripMain As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangelogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeicherorteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KonfigurationSichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KonfigurationLadenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStripMain As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents LinkLabelCoolstream As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LabelCopyright As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents NeueKonfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ShowDialog on these dialogs returns a DialogResult, and FileName holds the chosen path once
    ''' it returns OK.
    ''' </summary>
    Friend WithEvents SaveFileDialogConfig As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialogConfig As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ComboBoxLLine1Protokoll As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxLLine2Protokoll As System.Windows.Forms.ComboBox
    Friend WithEvents LabelLline2Protokoll As System.Windows.Forms.Label
    Friend WithEvents LabelLline1Protokoll As System.Windows.Forms.Label
    Friend WithEvents CheckBoxCardreaderUSBPhoenix As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KurzanleitungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region "Declaration"

#Region "Dialogs/MsgBox"

    ''' <summary>
    ''' Each MsgBoxResult field starts at zero, which matches no MsgBoxResult member (Ok is 1),
    ''' until a message box result is stored in it.
    ''' </summary>
    Private response As MsgBoxResult
    Private updateResponse As MsgBoxResult
    Private nocard As MsgBoxResult

#End Region

#Region "Public"

#End Region

#Region "Private"

#Region "Necessary Dataformats & Tools"

    ''' <summary>
    ''' These Boolean fields start as False until assigned.
    ''' </summary>
    Private Tooltipps As Boolean
    Private speichern As Boolean
    Private ProgramVersion As String
    ''' <summary>
    ''' Declared As Object, so member access on these settings holders is either late-bound at run
    ''' time, which needs Option Strict Off, or needs an explicit cast; a misspelled member name
    ''' then fails only when that line runs.
    ''' </summary>
    Private ConfSetting As Object
    Private ServerSetting As Object
    Private UserSetting As Object
    Private NewcamdSetting As Object
    Private CardSetting As Object
    Private MgcamdSetting As Object
    ''' <summary>
    ''' Dim at class level declares Private fields, so these differ from the Private declarations
    ''' above only in spelling; each string starts as Nothing.
    ''' </summary>
    Dim imagepfad As String
    Dim CardreaderUse As String
    Dim ProviderChoose As String
    Dim ButtonSaveText As String
    Dim ButtonSaveTooltipp As String
    Dim ButtonSaveFTPText As String
    Dim ButtonSaveFTPTooltipp As String
    Dim CaidNLine1Manuel As String
    Dim CaidNLine2Manuel As String

#End Region

#Region "Language Specific Content"

    ''' <summary>
    ''' Each message field is Nothing until a value is assigned, so calling a string member such as
    ''' Length on it before then throws NullReferenceException.
    ''' </summary>
    Private ConfigSaveMessage As String
    Private FTPErrorMessage As String
    Private FTPErrorMessageTitle As String
    Private ConfigFTPMessage As String
    Private MgcamdModusMessage As String
    Private ConfigWarnMessage As String
    Private ListFile As String
    Private CCCamd As String
    Private Newcamd As String
    Private GenerateList As String
    Private GenerateListProtocol As String
    Private GenerateListProtocolCCCamd As String
    Private GenerateListProtocolNewcamd As String
    Private CoolstreamIP4Found As String
    Private CoolstreamIP6Found As String
    Private CoolstreamIP4NotFound As String
    Private UpdateCheckNew As String
    Private UpdateCheckOld As String
    Private UpdateNoServer As String
    Private ProgressIP As String
    Private ProgressFTP As String
    Private NoCardText As String
    Private NoBoxFound As String
    Private LoadError As String
    Private LoadErrorText As String
    Private LoadPartial As String
    Private LoadOK As String
    Private LoadErrorLine As String
    Private SaveOK As String
    Private SaveNothing As String
    Private CloseChanges As String
    Private NewChanges As String
    Private HilfeText As String

#End Region

#Region "Ping"

    ''' <summary>
    ''' mUserToken stays Nothing until an array is assigned, mTimeOut starts at 0 and mHost at
    ''' Nothing.
    ''' </summary>
    Private mUserToken As Byte()
    Private mTimeOut As Integer
    Private mHost As String

#End Region

#End Region

#End Region

End Class
