' Parses one "key=value" settings line and loads its value into the matching control on the main
' form, returning True when the line was accepted and False when it was rejected. The line is
' split once through SplitAtSeparator into a key and a value. The first four line numbers are
' treated as header lines and are only checked, never applied. From line five on, one long ElseIf
' chain picks the branch whose key matches, checks the value where a range or list applies, writes
' it into a text box, check box, combo box, numeric box or radio button, and returns at once.
' Lines with no "=" are rejected, and lines whose key matches no branch fall through and count as
' accepted. The number comparisons on strings rely on late-bound conversion, which only compiles
' with Option Strict off.
Option Explicit On
Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Called once per line, with LineNumber counting from 1 so the header checks can tell the
    ''' lines apart. The result is declared As Object but every path returns a Boolean, either
    ''' through Return or through the function-name assignment. A True result only means no check
    ''' failed; it does not mean a control was changed. At most one control is updated per call,
    ''' because every matching branch returns straight away.
    ''' </summary>
    Private Function ApplySetting(ByVal Line As String, ByVal LineNumber As Integer) As Object
        ' The two-element declaration is replaced by whatever SplitAtSeparator returns; from here
        ' on index 0 is used as the key and index 1 as the value.
        Dim SplitString(2) As String
        ' The position is only used to test whether "=" is present at all; the split itself is
        ' left to SplitAtSeparator.
        Dim SeparatorPosition = Line.IndexOf("=")
        If SeparatorPosition >= 0 Then
            SplitString = SplitAtSeparator(Line)
            If LineNumber < 5 Then
                If LineNumber = 1 AndAlso Not SplitString(1) = "" OrElse LineNumber = 2 AndAlso Not SplitString(1).StartsWith("#") OrElse LineNumber = 3 AndAlso Not SplitString(1) = "" OrElse LineNumber = 4 AndAlso Not SplitString(1) = "" Then
                    ' Assigning to the function name and then using Exit Function returns False,
                    ' the same as Return False elsewhere.
                    ApplySetting = False
                    Exit Function
                End If
            ElseIf SplitString(0) = "cputype" Then
                ' Or does not short-circuit, so both comparisons always run; that is harmless here
                ' because both are plain string comparisons.
                If SplitString(1) = "" Or SplitString(1) = "x86" Then
                    ' The box is checked for the other accepted value and unchecked for "x86", so
                    ' the value itself decides the state rather than setting it to a fixed True.
                    CheckBoxFTP.Checked = SplitString(1) <> "x86"
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "gbox_hostname" Then
                ' ImageNames holds the text returned by StringLookup.cs, and the value is then
                ' searched for as a substring of it.
                Dim ImageNames As String = StringLookup.cs("")
                ' IndexOf returns -1 when the text is not found, and 0 when it matches at the very
                ' start; both fail the "> 0" test and the line is rejected.
                If ImageNames.IndexOf(SplitString(1)) > 0 Then
                    ComboBoxFTPImage.SelectedItem = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                Dim DotPosition As Integer = 0
                Dim ValidParts As Integer = 0
                ' The untouched address is kept because the loop below eats SplitString(1) one
                ' part at a time, leaving only the last part behind.
                Dim FtpAddress As String = SplitString(1)
                Do
                    ' Each pass finds the next dot in what is left; the loop stops when no dot
                    ' remains (-1) or when the text starts with a dot (0).
                    DotPosition = SplitString(1).IndexOf(".")
                    If DotPosition > 0 Then
                        ' IsNumeric comes first through AndAlso, so the late-bound
                        ' string-to-number conversions in the range checks only run on numeric
                        ' text. A part outside 0 to 255 is not counted but is still removed, so
                        ' later parts are checked anyway.
                        If IsNumeric(SplitString(1).Substring(0, DotPosition)) AndAlso SplitString(1).Substring(0, DotPosition) >= 0 AndAlso SplitString(1).Substring(0, DotPosition) <= 255 Then
                            ValidParts += 1
                        End If
                        ' Everything up to and including the dot is dropped, so the next pass sees
                        ' the remaining parts.
                        SplitString(1) = SplitString(1).Substring(DotPosition + 1)
                    End If
                Loop While DotPosition > 0
                If ValidParts = 3 AndAlso IsNumeric(SplitString(1)) AndAlso SplitString(1) >= 0 AndAlso SplitString(1) <= 255 Then
                    TextBoxFTPIP.Text = FtpAddress
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "ftpuser" Then
                ' Free-text values such as the user name and password are copied into their text
                ' boxes without any check and are always accepted.
                TextBoxFTPUser.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "ftppassword" Then
                TextBoxFTPPassword.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "usercount" Then
                ' The value is compared as a number through late binding, so only -20 to 20 pass
                ' for whole numbers. Text that cannot be converted to a number throws
                ' InvalidCastException, which is not caught here. And evaluates both sides even
                ' when the first one fails.
                If SplitString(1) > -21 And SplitString(1) < 21 Then
                    ' The string is converted to Decimal on assignment; NumericUpDown throws
                    ' ArgumentOutOfRangeException if the number lies outside the control's own
                    ' Minimum and Maximum, even though it passed the check above.
                    NumericUpDownCPU.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "gbox_my_password" Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    ' Checked is a Boolean, so the string value is converted at run time; VB
                    ' accepts "True"/"False" or numeric text (non-zero gives True) and throws
                    ' InvalidCastException for anything else.
                    CheckBoxLogfile.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "logfile" Then
                TextBoxLogfile.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "logfilesize" Then
                ' Same pattern as the other numeric settings: a late-bound range check from 0 to
                ' 2048 first, then the assignment, which still depends on the control's own
                ' limits.
                If SplitString(1) >= 0 And SplitString(1) <= 2048 Then
                    NumericUpDownLogfileSize.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "loadbalance" Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxLoadbalancer.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxInithistory.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                If SplitString(1) = StringLookup.cs("Pűɷͤ") Or SplitString(1) = "" Then
                    CheckBoxWebifActivate.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "user" Then
                TextBoxWebifUser.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "pwd" Then
                TextBoxWebifPassword.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "port" Then
                ' The 0 to 65535 range is the full TCP/UDP port range; every port setting below
                ' uses the same check before setting its numeric box.
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    NumericUpDownWebifPort.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "httprefresh" Then
                ' Refresh values are accepted from 0 to 3600 inclusive; larger values reject the
                ' line and leave the control unchanged.
                If SplitString(1) >= 0 And SplitString(1) <= 3600 Then
                    NumericUpDownWebifRefresh.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                Dim DotPosition As Integer = 0
                Dim ValidParts As Integer = 0
                ' Same dotted four-part check as the FTP address; the unchanged copy is stored
                ' once all four parts are in range.
                Dim StartAddress As String = SplitString(1)
                Do
                    DotPosition = SplitString(1).IndexOf(".")
                    If DotPosition > 0 Then
                        If IsNumeric(SplitString(1).Substring(0, DotPosition)) AndAlso SplitString(1).Substring(0, DotPosition) >= 0 AndAlso SplitString(1).Substring(0, DotPosition) <= 255 Then
                            ValidParts += 1
                        End If
                        SplitString(1) = SplitString(1).Substring(DotPosition + 1)
                    End If
                Loop While DotPosition > 0
                If ValidParts = 3 AndAlso IsNumeric(SplitString(1)) AndAlso SplitString(1) >= 0 AndAlso SplitString(1) <= 255 Then
                    TextBoxWebifIPStart.Text = StartAddress
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                Dim DotPosition As Integer = 0
                Dim ValidParts As Integer = 0
                ' The stop address is checked on its own; nothing here compares it with the start
                ' address.
                Dim StopAddress As String = SplitString(1)
                Do
                    DotPosition = SplitString(1).IndexOf(".")
                    If DotPosition > 0 Then
                        If IsNumeric(SplitString(1).Substring(0, DotPosition)) AndAlso SplitString(1).Substring(0, DotPosition) >= 0 AndAlso SplitString(1).Substring(0, DotPosition) <= 255 Then
                            ValidParts += 1
                        End If
                        SplitString(1) = SplitString(1).Substring(DotPosition + 1)
                    End If
                Loop While DotPosition > 0
                If ValidParts = 3 AndAlso IsNumeric(SplitString(1)) AndAlso SplitString(1) >= 0 AndAlso SplitString(1) <= 255 Then
                    TextBoxWebifIPStop.Text = StopAddress
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "dyndns" Then
                TextBoxWebifDynIP.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "device" Then
                ' A value already in the combo box list is selected directly; otherwise only the
                ' specific fallback values below are accepted.
                If ComboBoxCardreader1Device.Items.Contains(SplitString(1)) Then
                    ComboBoxCardreader1Device.SelectedItem = SplitString(1)
                    Return True
                ElseIf SplitString(1) = "" Or SplitString(1) = "" Then
                    ' For the accepted fallback value the selection is set to CardreaderUse rather
                    ' than to the text read from the file.
                    ComboBoxCardreader1Device.SelectedItem = CardreaderUse
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    NumericUpDownCardreader1Port.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "device" Then
                If ComboBoxCardreader0Device.Items.Contains(SplitString(1)) Then
                    ComboBoxCardreader0Device.SelectedItem = SplitString(1)
                    Return True
                ElseIf SplitString(1) = "" Or SplitString(1) = "" Then
                    ComboBoxCardreader0Device.SelectedItem = CardreaderUse
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    NumericUpDownCardreader0Port.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "device" Then
                If ComboBoxCardreaderUSBDevice.Items.Contains(SplitString(1)) Then
                    ComboBoxCardreaderUSBDevice.SelectedItem = SplitString(1)
                    Return True
                ElseIf SplitString(1) = "" Or SplitString(1) = "" Then
                    ComboBoxCardreaderUSBDevice.SelectedItem = CardreaderUse
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    NumericUpDownCardreaderUSBPort.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "protocol" Then
                ' Only "phoenix" is accepted, and it can only turn the box on; any other value
                ' rejects the line and leaves the box as it was.
                If SplitString(1) = "phoenix" Then
                    CheckBoxCardreaderUSBPhoenix.Checked = True
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxLLine1.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    ' The value is given to the combo box as the item to select, so it only
                    ' appears selected if an equal item exists in its list.
                    ComboBoxLLine1Protokoll.SelectedItem = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                TextBoxLLine1Server.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "1" Then
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    NumericUpDownLLine1Port.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                TextBoxLline1User.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "1" Then
                TextBoxLline1Password.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) = StringLookup.cs("Pűɷͤ") Or SplitString(1) = "" Then
                    ' The value is compared with the text returned by StringLookup.cs and with one
                    ' other value before it is converted to Boolean for the check box.
                    CheckBoxLLine2.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    ComboBoxLLine2Protokoll.SelectedItem = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                TextBoxLLine2Server.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "2" Then
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    NumericUpDownLLine2Port.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                TextBoxLline2User.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "2" Then
                TextBoxLline2Password.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxCLine1.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                TextBoxCLine1Server.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "1" Then
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    NumericUpDownCLine1Port.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                TextBoxCline1User.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "1" Then
                TextBoxCLine1Password.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxCLine2.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                TextBoxCLine2Server.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "2" Then
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    NumericUpDownCLine2Port.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                TextBoxCLine2User.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "2" Then
                TextBoxCLine2Password.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) = "1" Or SplitString(1) = "" Then
                    CheckBoxNLine1.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                If ComboBoxNLine1Provider.Items.Contains(SplitString(1)) Then
                    ComboBoxNLine1Provider.SelectedItem = SplitString(1)
                    Return True
                ElseIf SplitString(1) = "" Or SplitString(1) = "" Then
                    ' As with the card reader devices, a value that is not in the provider list
                    ' but matches the fallback selects ProviderChoose.
                    ComboBoxNLine1Provider.SelectedItem = ProviderChoose
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                ' The key text is copied as it stands; no length or character check is done here.
                TextBoxNLine1Deskey.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "1" Then
                TextBoxNLine1Server.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "1" Then
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    NumericUpDownNLine1PortIn.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                TextBoxNLine1User.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "1" Then
                TextBoxNLine1Password.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxNLine2.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                If ComboBoxNLine2Provider.Items.Contains(SplitString(1)) Then
                    ComboBoxNLine2Provider.SelectedItem = SplitString(1)
                    Return True
                ElseIf SplitString(1) = "" Or SplitString(1) = "" Then
                    ComboBoxNLine2Provider.SelectedItem = ProviderChoose
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                TextBoxNLine2Deskey.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "2" Then
                TextBoxNLine2Server.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "2" Then
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    ' Incoming port for the second line, with the same 0 to 65535 check as the
                    ' other ports.
                    NumericUpDownNLine2PortIn.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                TextBoxNLine2User.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "2" Then
                TextBoxNLine2Password.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxUser1Activate.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                TextBoxUser1Username.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "1" Then
                TextBoxUser1Password.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "1" Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxUser1AU.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxUser1Betatunnel.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxUser2Activate.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                TextBoxUser2Username.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "2" Then
                TextBoxUser2Password.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = "2" Then
                If SplitString(1) = StringLookup.cs("Pűɷͤ") Or SplitString(1) = "" Then
                    CheckBoxUser2AU.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxUser2Betatunnel.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = StringLookup.cs("") Then
                ' Setting one radio button to True leaves the other to be cleared by WinForms when
                ' both share a container; a value matching neither option rejects the line and
                ' leaves both as they were.
                If SplitString(1) = "" Then
                    RadioButtonModusMgcamdNewcamd.Checked = True
                    Return True
                ElseIf SplitString(1) = StringLookup.cs("") Then
                    RadioButtonModusMgcamdCCcam.Checked = True
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) = StringLookup.cs("Pűɷͤ") Or SplitString(1) = "" Then
                    CheckBoxUser1Protocol.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxUser1MgCfg.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    ' The outgoing ports use the same 0 to 65535 check as the incoming ones but
                    ' write to separate numeric boxes.
                    NumericUpDownNLine1PortOut.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "2" Then
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    NumericUpDownNLine2PortOut.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = "1" Then
                If SplitString(1) >= 0 And SplitString(1) <= 65535 Then
                    NumericUpDownCCcamdPortOut.Value = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    CheckBoxDVBApiActivate.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            ElseIf SplitString(0) = StringLookup.cs("Punkt") Then
                ' The key is the text returned by StringLookup.cs for "Punkt", and the value is
                ' copied into the user text box without a check.
                TextBoxDVBApiUser.Text = SplitString(1)
                Return True
            ElseIf SplitString(0) = StringLookup.cs("") Then
                If SplitString(1) = "" Or SplitString(1) = "" Then
                    ' Same string-to-Boolean conversion as the other check boxes; any value that
                    ' passes the comparison must convert, or InvalidCastException is thrown.
                    CheckBoxDVBApiAU.Checked = SplitString(1)
                    Return True
                Else
                    Return False
                End If
            End If
        Else
            ' A line without "=" is rejected before any split or key lookup happens.
            Return False
        End If
        Return True
    End Function
End Class
