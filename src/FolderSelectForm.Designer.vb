<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FolderSelectForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FolderSelectForm))
        Me.TextBoxFolder = New System.Windows.Forms.TextBox()
        Me.ButtonSetFolder = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.FolderBrowserDialogFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTipFolder = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'TextBoxFolder
        '
        Me.TextBoxFolder.Enabled = False
        Me.TextBoxFolder.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxFolder.Name = "TextBoxFolder"
        Me.TextBoxFolder.Size = New System.Drawing.Size(464, 20)
        Me.TextBoxFolder.TabIndex = 0
        Me.TextBoxFolder.Text = "C:\"
        '
        'ButtonSetFolder
        '
        Me.ButtonSetFolder.Image = My.Resources.ImageResources.folder_wrench
        Me.ButtonSetFolder.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSetFolder.Location = New System.Drawing.Point(298, 38)
        Me.ButtonSetFolder.Name = "ButtonSetFolder"
        Me.ButtonSetFolder.Size = New System.Drawing.Size(86, 23)
        Me.ButtonSetFolder.TabIndex = 1
        Me.ButtonSetFolder.Text = "Set"
        Me.ButtonSetFolder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSetFolder.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Image = My.Resources.ImageResources.cross
        Me.ButtonClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonClose.Location = New System.Drawing.Point(390, 38)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(86, 23)
        Me.ButtonClose.TabIndex = 2
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialogFolder
        '
        Me.FolderBrowserDialogFolder.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'ToolTipFolder
        '
        Me.ToolTipFolder.IsBalloon = True
        '
        'FolderSelectForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 65)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonSetFolder)
        Me.Controls.Add(Me.TextBoxFolder)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FolderSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Select a Folder!"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxFolder As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSetFolder As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialogFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolTipFolder As System.Windows.Forms.ToolTip
End Class
