' Keeps the form's input controls enabled or disabled to match the check boxes and radio buttons
' that switch each section on or off, and handles the two language pictures. Each line check box
' enables its own server, port, user and password fields. The four C- and L-line handlers also
' share one rule: the Mgcamd mode is locked to the CCcam radio button while any of those lines is
' checked, and unlocked once none is. Forcing that radio button raises OnModusMgcamdChanged, which
' sets ListFile, the protocol check box caption and its tooltip together. The two Betatunnel
' handlers keep both user check boxes and the shared betatunnel field equal. The language handlers
' apply a text set, record it in Programlanguage and refill the selectors with their current
' indices.
Partial Public Class MainForm
    Inherits Form

#Region "Declarations"

#End Region

#Region "Events"

#Region "mainForm"


#Region "GUI actions"

    Private Sub OnCLine1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCLine1.CheckedChanged
        If CheckBoxCLine1.Checked = True Then
            TextBoxCLine1Server.Enabled = True
            NumericUpDownCLine1Port.Enabled = True
            TextBoxCline1User.Enabled = True
            TextBoxCLine1Password.Enabled = True
            LabelCLine1Server.Enabled = True
            LabelCLine1Port.Enabled = True
            LabelCLine1User.Enabled = True
            LabelCLine1Password.Enabled = True

            If CheckBoxLLine2.Checked = False And _
            CheckBoxLLine1.Checked = False And _
            CheckBoxCLine2.Checked = False Then

                ' The hint appears only when LoadActive equals the looked-up value. The lock below
                ' applies whether or not the hint is shown.
                If LoadActive = StringLookup.cs("lŮ") Then
                    MsgBox(MgcamdModusMessage, vbInformation, HintTitle)
                End If
                ' Checked is set before the buttons are disabled. If the CCcam button was not
                ' checked, this raises OnModusMgcamdChanged, which switches ListFile to CCCamd and
                ' updates the protocol caption and tooltip. Both radio buttons and their label are
                ' then disabled, so the mode cannot be changed while a line is active.
                RadioButtonModusMgcamdCCcam.Checked = True
                RadioButtonModusMgcamdNewcamd.Enabled = False
                RadioButtonModusMgcamdCCcam.Enabled = False
                LabelMgcamdModus.Enabled = False
            End If
        Else
            TextBoxCLine1Server.Enabled = False
            NumericUpDownCLine1Port.Enabled = False
            TextBoxCline1User.Enabled = False
            TextBoxCLine1Password.Enabled = False
            LabelCLine1Server.Enabled = False
            LabelCLine1Port.Enabled = False
            LabelCLine1User.Enabled = False
            LabelCLine1Password.Enabled = False

            If CheckBoxLLine1.Checked = False And _
            CheckBoxLLine2.Checked = False And _
            CheckBoxCLine1.Checked = False And _
            CheckBoxCLine2.Checked = False Then

                RadioButtonModusMgcamdCCcam.Enabled = True
                RadioButtonModusMgcamdNewcamd.Enabled = True
                LabelMgcamdModus.Enabled = True
            End If
        End If
    End Sub

    Private Sub OnCLine2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCLine2.CheckedChanged
        If CheckBoxCLine2.Checked = True Then
            TextBoxCLine2Server.Enabled = True
            NumericUpDownCLine2Port.Enabled = True
            TextBoxCLine2User.Enabled = True
            TextBoxCLine2Password.Enabled = True
            LabelCLine2Server.Enabled = True
            LabelCLine2Port.Enabled = True
            LabelCLine2User.Enabled = True
            LabelCLine2Password.Enabled = True

            If CheckBoxLLine2.Checked = False And _
            CheckBoxCLine1.Checked = False And _
            CheckBoxLLine1.Checked = False Then

                If LoadActive = StringLookup.cs("lŮ") Then
                    MsgBox(MgcamdModusMessage, vbInformation, HintTitle)
                End If
                RadioButtonModusMgcamdCCcam.Checked = True
                RadioButtonModusMgcamdNewcamd.Enabled = False
                RadioButtonModusMgcamdCCcam.Enabled = False
                LabelMgcamdModus.Enabled = False
            End If
        Else
            TextBoxCLine2Server.Enabled = False
            NumericUpDownCLine2Port.Enabled = False
            TextBoxCLine2User.Enabled = False
            TextBoxCLine2Password.Enabled = False
            LabelCLine2Server.Enabled = False
            LabelCLine2Port.Enabled = False
            LabelCLine2User.Enabled = False
            LabelCLine2Password.Enabled = False

            If CheckBoxLLine1.Checked = False And _
            CheckBoxLLine2.Checked = False And _
            CheckBoxCLine1.Checked = False And _
            CheckBoxCLine2.Checked = False Then

                RadioButtonModusMgcamdCCcam.Enabled = True
                RadioButtonModusMgcamdNewcamd.Enabled = True
                LabelMgcamdModus.Enabled = True
            End If
        End If
    End Sub

    Private Sub OnLLine1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLLine1.CheckedChanged
        If CheckBoxLLine1.Checked = True Then
            TextBoxLLine1Server.Enabled = True
            NumericUpDownLLine1Port.Enabled = True
            TextBoxLline1User.Enabled = True
            TextBoxLline1Password.Enabled = True
            LabelLLine1Server.Enabled = True
            LabelLLine1Port.Enabled = True
            LabelLLine1User.Enabled = True
            LabelLLine1Password.Enabled = True

            If CheckBoxLLine2.Checked = False And _
            CheckBoxCLine1.Checked = False And _
            CheckBoxCLine2.Checked = False Then

                If LoadActive = StringLookup.cs("lŮ") Then
                    MsgBox(MgcamdModusMessage, vbInformation, HintTitle)
                End If
                RadioButtonModusMgcamdCCcam.Checked = True
                RadioButtonModusMgcamdNewcamd.Enabled = False
                RadioButtonModusMgcamdCCcam.Enabled = False
                LabelMgcamdModus.Enabled = False
            End If
        Else
            TextBoxLLine1Server.Enabled = False
            NumericUpDownLLine1Port.Enabled = False
            TextBoxLline1User.Enabled = False
            TextBoxLline1Password.Enabled = False
            LabelLLine1Server.Enabled = False
            LabelLLine1Port.Enabled = False
            LabelLLine1User.Enabled = False
            LabelLLine1Password.Enabled = False

            ' Unlocking again needs all four lines clear, so one remaining checked line keeps the
            ' mode fixed on CCcam.
            If CheckBoxLLine1.Checked = False And _
            CheckBoxLLine2.Checked = False And _
            CheckBoxCLine1.Checked = False And _
            CheckBoxCLine2.Checked = False Then

                RadioButtonModusMgcamdCCcam.Enabled = True
                RadioButtonModusMgcamdNewcamd.Enabled = True
                LabelMgcamdModus.Enabled = True
            End If
        End If
    End Sub

    Private Sub OnLLine2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLLine2.CheckedChanged
        If CheckBoxLLine2.Checked = True Then
            TextBoxLLine2Server.Enabled = True
            NumericUpDownLLine2Port.Enabled = True
            TextBoxLline2User.Enabled = True
            TextBoxLline2Password.Enabled = True
            LabelLLine2Server.Enabled = True
            LabelLLine2Port.Enabled = True
            LabelLLine2User.Enabled = True
            LabelLLine2Password.Enabled = True

            If CheckBoxLLine1.Checked = False And _
            CheckBoxCLine1.Checked = False And _
            CheckBoxCLine2.Checked = False Then

                If LoadActive = StringLookup.cs("lŮ") Then
                    MsgBox(MgcamdModusMessage, vbInformation, HintTitle)
                End If
                RadioButtonModusMgcamdCCcam.Checked = True
                RadioButtonModusMgcamdNewcamd.Enabled = False
                RadioButtonModusMgcamdCCcam.Enabled = False
                LabelMgcamdModus.Enabled = False
            End If
        Else
            TextBoxLLine2Server.Enabled = False
            NumericUpDownLLine2Port.Enabled = False
            TextBoxLline2User.Enabled = False
            TextBoxLline2Password.Enabled = False
            LabelLLine2Server.Enabled = False
            LabelLLine2Port.Enabled = False
            LabelLLine2User.Enabled = False
            LabelLLine2Password.Enabled = False

            If CheckBoxLLine1.Checked = False And _
            CheckBoxLLine2.Checked = False And _
            CheckBoxCLine1.Checked = False And _
            CheckBoxCLine2.Checked = False Then

                RadioButtonModusMgcamdCCcam.Enabled = True
                RadioButtonModusMgcamdNewcamd.Enabled = True
                LabelMgcamdModus.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only toggles its own twelve controls, including the provider combo box and the key field.
    ''' The N lines take no part in the Mgcamd mode lock.
    ''' </summary>
    Private Sub OnNLine1CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNLine1.CheckedChanged
        If CheckBoxNLine1.Checked = True Then
            LabelNLine1Provider.Enabled = True
            ComboBoxNLine1Provider.Enabled = True
            LabelNLine1Server.Enabled = True
            LabelNLine1Port.Enabled = True
            LabelNLine1User.Enabled = True
            LabelNLine1Password.Enabled = True
            TextBoxNLine1Server.Enabled = True
            NumericUpDownNLine1PortIn.Enabled = True
            TextBoxNLine1User.Enabled = True
            TextBoxNLine1Password.Enabled = True
            LabelNLine1Deskey.Enabled = True
            TextBoxNLine1Deskey.Enabled = True
        Else
            LabelNLine1Provider.Enabled = False
            ComboBoxNLine1Provider.Enabled = False
            LabelNLine1Server.Enabled = False
            LabelNLine1Port.Enabled = False
            LabelNLine1User.Enabled = False
            LabelNLine1Password.Enabled = False
            TextBoxNLine1Server.Enabled = False
            NumericUpDownNLine1PortIn.Enabled = False
            TextBoxNLine1User.Enabled = False
            TextBoxNLine1Password.Enabled = False
            LabelNLine1Deskey.Enabled = False
            TextBoxNLine1Deskey.Enabled = False
        End If
    End Sub

    Private Sub OnNLine2CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNLine2.CheckedChanged
        If CheckBoxNLine2.Checked = True Then
            LabelNLine2Provider.Enabled = True
            ComboBoxNLine2Provider.Enabled = True
            LabelNLine2Server.Enabled = True
            LabelNLine2Port.Enabled = True
            LabelNLine2User.Enabled = True
            LabelNLine2Password.Enabled = True
            TextBoxNLine2Server.Enabled = True
            NumericUpDownNLine2PortIn.Enabled = True
            TextBoxNLine2User.Enabled = True
            TextBoxNLine2Password.Enabled = True
            LabelNLine2Deskey.Enabled = True
            TextBoxNLine2Deskey.Enabled = True
        Else
            LabelNLine2Provider.Enabled = False
            ComboBoxNLine2Provider.Enabled = False
            LabelNLine2Server.Enabled = False
            LabelNLine2Port.Enabled = False
            LabelNLine2User.Enabled = False
            LabelNLine2Password.Enabled = False
            TextBoxNLine2Server.Enabled = False
            NumericUpDownNLine2PortIn.Enabled = False
            TextBoxNLine2User.Enabled = False
            TextBoxNLine2Password.Enabled = False
            LabelNLine2Deskey.Enabled = False
            TextBoxNLine2Deskey.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles eight controls. These include the protocol and MgCfg check boxes, which the second
    ''' user section does not have.
    ''' </summary>
    Private Sub OnUser1ActivateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUser1Activate.CheckedChanged
        If CheckBoxUser1Activate.Checked = True Then
            LabelUser1Username.Enabled = True
            LabelUser1Password.Enabled = True
            TextBoxUser1Username.Enabled = True
            TextBoxUser1Password.Enabled = True
            CheckBoxUser1Protocol.Enabled = True
            CheckBoxUser1AU.Enabled = True
            CheckBoxUser1Betatunnel.Enabled = True
            CheckBoxUser1MgCfg.Enabled = True
        Else
            LabelUser1Username.Enabled = False
            LabelUser1Password.Enabled = False
            TextBoxUser1Username.Enabled = False
            TextBoxUser1Password.Enabled = False
            CheckBoxUser1Protocol.Enabled = False
            CheckBoxUser1AU.Enabled = False
            CheckBoxUser1Betatunnel.Enabled = False
            CheckBoxUser1MgCfg.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles six controls. There is no protocol or MgCfg check box here, so those two settings
    ''' belong only to user 1.
    ''' </summary>
    Private Sub OnUser2ActivateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUser2Activate.CheckedChanged
        If CheckBoxUser2Activate.Checked = True Then
            LabelUser2Username.Enabled = True
            LabelUser2Password.Enabled = True
            TextBoxUser2Username.Enabled = True
            TextBoxUser2Password.Enabled = True
            CheckBoxUser2AU.Enabled = True
            CheckBoxUser2Betatunnel.Enabled = True
        Else
            LabelUser2Username.Enabled = False
            LabelUser2Password.Enabled = False
            TextBoxUser2Username.Enabled = False
            TextBoxUser2Password.Enabled = False
            CheckBoxUser2AU.Enabled = False
            CheckBoxUser2Betatunnel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles the user label, the user text box and the AU check box of the DVB API section
    ''' together.
    ''' </summary>
    Private Sub OnDvbApiActivateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDVBApiActivate.CheckedChanged
        If CheckBoxDVBApiActivate.Checked = True Then
            LabelDVBApiUser.Enabled = True
            CheckBoxDVBApiAU.Enabled = True
            TextBoxDVBApiUser.Enabled = True
        Else
            LabelDVBApiUser.Enabled = False
            CheckBoxDVBApiAU.Enabled = False
            TextBoxDVBApiUser.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the state into the user 2 check box and the shared betatunnel field. Setting the
    ''' other box raises its handler, which sets this box to the value it already has. A check box
    ''' raises CheckedChanged only on an actual change, so the exchange stops after one round.
    ''' Setting Checked works even when the other box is disabled, so both boxes stay equal
    ''' whichever section is active.
    ''' </summary>
    Private Sub OnUser1BetatunnelChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUser1Betatunnel.CheckedChanged
        If CheckBoxUser1Betatunnel.Checked = True Then
            betatunnel = True
            CheckBoxUser2Betatunnel.Checked = True
        Else
            betatunnel = False
            CheckBoxUser2Betatunnel.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the user 1 handler. Either box can start the change, and both boxes and betatunnel
    ''' end with the same value.
    ''' </summary>
    Private Sub OnUser2BetatunnelChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUser2Betatunnel.CheckedChanged
        If CheckBoxUser2Betatunnel.Checked = True Then
            betatunnel = True
            CheckBoxUser1Betatunnel.Checked = True
        Else
            betatunnel = False
            CheckBoxUser1Betatunnel.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Only the CCcam button's event is handled. The else branch runs when that button becomes
    ''' unchecked, and that case is treated as Newcamd. ListFile, the protocol caption and its
    ''' tooltip are always updated together, so they cannot disagree.
    ''' </summary>
    Private Sub OnModusMgcamdChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonModusMgcamdCCcam.CheckedChanged
        If RadioButtonModusMgcamdCCcam.Checked = True Then
            ListFile = CCCamd
            CheckBoxUser1Protocol.Text = GenerateList & CCCamd
            ToolTip.SetToolTip(Me.CheckBoxUser1Protocol, GenerateListProtocolCCCamd)
        Else
            ListFile = Newcamd
            CheckBoxUser1Protocol.Text = GenerateList & Newcamd
            ToolTip.SetToolTip(CheckBoxUser1Protocol, GenerateListProtocolNewcamd)
        End If
    End Sub

    ''' <summary>
    ''' Returns True whatever the argument is, including when no case matches. Callers therefore
    ''' cannot use the result to tell whether any texts were applied.
    ''' </summary>
    Private Function SetLanguageTexts(ByVal language As String) As Object

        Select Case language
            Case ""
                SetGermanTexts()
            Case ""
                SetEnglishTexts()
        End Select

        Return True
    End Function

    Private Sub PictureBoxGerman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxGerman.Click
        ' If Programlanguage matches the first case, only a message is shown and nothing is
        ' reapplied. Otherwise Programlanguage and the selectors are updated only when
        ' SetGermanTexts returns True.
        Select Case Programlanguage
            Case ""
                MsgBox("", vbInformation, "")
            Case Else
                If SetGermanTexts() = True Then
                    Programlanguage = ""
                    ' The selected index of each of the five combo boxes is read before
                    ' PopulateSelectors runs and is passed to it while the lists are refilled.
                    PopulateSelectors(ComboBoxCardreader0Device.SelectedIndex, ComboBoxCardreader1Device.SelectedIndex, ComboBoxCardreaderUSBDevice.SelectedIndex, ComboBoxNLine1Provider.SelectedIndex, ComboBoxNLine2Provider.SelectedIndex)
                End If
        End Select
    End Sub

    Private Sub PictureBoxEnglish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxEnglish.Click
        ' English counterpart of the German handler. A matching Programlanguage gives only a
        ' message, and otherwise the state changes only if SetEnglishTexts returns True.
        Select Case Programlanguage
            Case ""
                MsgBox("", vbInformation, StringLookup.cs("LŪɬ͵"))
            Case Else
                If SetEnglishTexts() = True Then
                    Programlanguage = ""
                    ' Passes the current selected index of each selector, read before the refill,
                    ' in the same order as the German handler.
                    PopulateSelectors(ComboBoxCardreader0Device.SelectedIndex, ComboBoxCardreader1Device.SelectedIndex, ComboBoxCardreaderUSBDevice.SelectedIndex, ComboBoxNLine1Provider.SelectedIndex, ComboBoxNLine2Provider.SelectedIndex)
                End If
        End Select
    End Sub
#End Region

#End Region

#End Region

End Class
