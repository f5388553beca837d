<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangelogForm
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ButtonCloseChangelog = New System.Windows.Forms.Button()
        Me.ToolTipChangelog = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'ButtonCloseChangelog
        '
        Me.ButtonCloseChangelog.Image = My.Resources.ImageResources.cross
        Me.ButtonCloseChangelog.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonCloseChangelog.Location = New System.Drawing.Point(390, 222)
        Me.ButtonCloseChangelog.Name = "ButtonCloseChangelog"
        Me.ButtonCloseChangelog.Size = New System.Drawing.Size(86, 23)
        Me.ButtonCloseChangelog.TabIndex = 0
        Me.ButtonCloseChangelog.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonCloseChangelog.UseVisualStyleBackColor = True
        '
        'ToolTipChangelog
        '
        Me.ToolTipChangelog.IsBalloon = True
        '
        'ChangelogForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 257)
        Me.Controls.Add(Me.ButtonCloseChangelog)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChangelogForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonCloseChangelog As System.Windows.Forms.Button
    Friend WithEvents ToolTipChangelog As System.Windows.Forms.ToolTip
End Class
