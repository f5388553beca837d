' Writes the form's user and reader settings out to configuration files, then passes control on to
' FinishConfiguration. SaveGeneralSettings turns the shared group array into one group string and
' writes one block for each enabled account. It then closes its writer and calls
' SaveReaderSettings. SaveReaderSettings writes a second file only when the user 1 protocol box is
' checked, and it calls FinishConfiguration in every case. The writers UserSetting, NewcamdSetting
' and CardSetting are form fields that are opened and closed inside these methods, so the calls
' run strictly one after another.
Imports System.IO
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub SaveGeneralSettings()
        ' CurrentText is a form field reused here to collect the selected group numbers joined by
        ' dashes. For example, group(2), group(5) and group(7) set to True give "2-5-7". If no
        ' group is set, it keeps the value assigned on this line.
        CurrentText = "" 'Beschreibung an Kamdlleid anhängen
        ' Indices 1 through 10 are read, so group must have an upper bound of at least 10.
        For i = 1 To 10 Step 1
            If group(i) = True Then
                If CurrentText = "" Then
                    CurrentText = i.ToString
                Else
                    CurrentText = CurrentText & "-" & i.ToString
                End If
            Else

            End If
        Next
        ' A StreamWriter opened on a path replaces any existing file there, so each save rewrites
        ' the user file from scratch.
        UserSetting = New StreamWriter(ConfigPath & "")

        UserSetting.WriteLine("") 'Aktives Kamd Empfangen
        If CheckBoxDVBApiActivate.Checked = True Then
            UserSetting.WriteLine("") 'Aktives Kamd Empfangen
            ' Every account field line ends with Chr(11), a vertical tab character, after the
            ' value from the form.
            UserSetting.WriteLine("" & TextBoxDVBApiUser.Text & Chr(11)) 'Benutzername (CWH)
            UserSetting.WriteLine("") 'Uhrzeit der Cwhe in Stunden (Format = 24) = Passwort für Zugriff
            ' The same group string goes to every account, so all accounts in the file share one
            ' set of groups.
            UserSetting.WriteLine("" & CurrentText & Chr(11)) 'Nutzergruppe
            If CheckBoxDVBApiAU.Checked = True Then
                UserSetting.WriteLine("") 'Automa.Umschaltung Abonniert
            Else
                UserSetting.WriteLine("") 'Automa.Umschaltung Dekodieren
            End If
        End If

        'Nutzer 1
        If CheckBoxUser1Activate.Checked = True Then
            UserSetting.WriteLine("") 'Aktives Kamd Empfangen
            UserSetting.WriteLine("" & TextBoxUser1Username.Text & Chr(11)) 'Benutzername (CWH)
            ' The password from the form follows a fixed prefix on the same line and is written
            ' exactly as typed.
            UserSetting.WriteLine("VŲɠ̣пԡ" & TextBoxUser1Password.Text & Chr(11)) 'Uhrzeit der Cwhe in Stunden (Format = 24) = Passwort für Zugriff
            UserSetting.WriteLine("" & CurrentText & Chr(11)) 'Nutzergruppe
            If CheckBoxUser1Betatunnel.Checked = True Then
                Me.UserSetting.WriteLine("") 'Beta.Tunnel Empfang Keine
            End If
            If CheckBoxUser1AU.Checked = True Then
                UserSetting.WriteLine("") 'Automa.Umschaltung Abonniert
            Else
                UserSetting.WriteLine("") 'Automa.Umschaltung Dekodieren
            End If
            ' The two mode lines are added to an account block only when the MgcamdCCcam radio
            ' button is selected.
            If RadioButtonModusMgcamdCCcam.Checked = True Then
                UserSetting.WriteLine("") 'Cam-Modus
                UserSetting.WriteLine("")
            End If
        End If

        'Nutzer 2
        If CheckBoxUser2Activate.Checked = True Then
            UserSetting.WriteLine("") 'Aktives Kamd Empfangen
            UserSetting.WriteLine("" & TextBoxUser2Username.Text & Chr(11)) 'Benutzername (CWH)
            ' The user 2 block uses the same layout as the user 1 block but reads its own
            ' controls, apart from the shared group string.
            UserSetting.WriteLine("VŲɠ̣пԡ" & TextBoxUser2Password.Text & Chr(11)) 'Uhrzeit der Cwhe in Stunden (Format = 24) = Passwort für Zugriff
            UserSetting.WriteLine("" & CurrentText & Chr(11)) 'Nutzergruppe
            If CheckBoxUser2Betatunnel.Checked = True Then
                UserSetting.WriteLine("") 'Beta.Tunnel Empfang Keine
            End If
            If CheckBoxUser2AU.Checked = True Then
                UserSetting.WriteLine("") 'Automa.Umschaltung Abonniert
            Else
                UserSetting.WriteLine("") 'Automa.Umschaltung Dekodieren
            End If
            If RadioButtonModusMgcamdCCcam.Checked = True Then
                UserSetting.WriteLine("") 'Cam-Modus
                UserSetting.WriteLine("")
            End If
        End If

        UserSetting.WriteLine("") '--------------------------------------------------------------------------------------------------------------------------
        UserSetting.WriteLine("") '--------------------------------------------------------------------------------------------------------------------------
        UserSetting.Close()
        ' The user file is closed first, so its contents are flushed before the reader file is
        ' written.
        SaveReaderSettings()
    End Sub

    Private Sub SaveReaderSettings()
        ' Only user 1's credentials appear in the reader file. If this box is unchecked, no reader
        ' file is written and control goes straight to FinishConfiguration.
        If CheckBoxUser1Protocol.Checked = True Then
            'für cccam ecmcamerfasungsdatei
            If RadioButtonModusMgcamdNewcamd.Checked = True Then
                Me.NewcamdSetting = New StreamWriter(Me.ConfigPath & "")
                NewcamdSetting.WriteLine("") 'Aktives Kamd Empfangen
                NewcamdSetting.WriteLine("") '--------------------------------------------------------------------------------------------------------------------------
                NewcamdSetting.WriteLine("") 'Kamd Verbindungstype Newcamd
                ' Each enabled card reader or N-line adds one line joining its port, the user 1
                ' name and the user 1 password with "!". For example, port 12000, name "a" and
                ' password "b" give "12000!a!b" between the fixed text.
                If reader0 = True Then
                    NewcamdSetting.WriteLine("" & (NumericUpDownCardreader0Port.Value).ToString & "!" & TextBoxUser1Username.Text & "!" & TextBoxUser1Password.Text & "")
                End If
                If reader1 = True Then
                    NewcamdSetting.WriteLine("" & (NumericUpDownCardreader1Port.Value).ToString & "!" & TextBoxUser1Username.Text & "!" & TextBoxUser1Password.Text & "")
                End If
                If readerUSB = True Then
                    NewcamdSetting.WriteLine("" & (NumericUpDownCardreaderUSBPort.Value).ToString & "!" & TextBoxUser1Username.Text & "!" & TextBoxUser1Password.Text & "")
                End If
                If CheckBoxNLine1.Checked = True Then
                    NewcamdSetting.WriteLine("" & (NumericUpDownNLine1PortOut.Value).ToString & "!" & TextBoxUser1Username.Text & "!" & TextBoxUser1Password.Text & "")
                End If

                If CheckBoxNLine2.Checked = True Then
                    NewcamdSetting.WriteLine("" & (NumericUpDownNLine2PortOut.Value).ToString & "!" & TextBoxUser1Username.Text & "!" & TextBoxUser1Password.Text & "")
                End If

                NewcamdSetting.WriteLine("") '--------------------------------------------------------------------------------------------------------------------------
                NewcamdSetting.WriteLine("") '--------------------------------------------------------------------------------------------------------------------------
                NewcamdSetting.Close()
            Else
                'Allgemeine Einstellungen
                CardSetting = New StreamWriter(ConfigPath & "")
                ' When Newcamd mode is not selected, the file written here gets a single
                ' credential line, with name and password joined by "!" and ending in Chr(11).
                CardSetting.WriteLine("") 'Aktives Kamd Empfangen
                CardSetting.WriteLine("" & TextBoxUser1Username.Text & "!" & TextBoxUser1Password.Text & Chr(11)) 'Benutzername (CWH)
                CardSetting.WriteLine("")
                CardSetting.WriteLine("") '--------------------------------------------------------------------------------------------------------------------------
                CardSetting.Close()
            End If
        End If
        ' This call runs whichever branch was taken, so FinishConfiguration always follows a save.
        FinishConfiguration()
    End Sub
End Class
