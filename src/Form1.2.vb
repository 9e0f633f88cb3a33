Partial Public Class Form1
   Inherits System.Windows.Forms.Form

   Private Sub KonfigSendenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

      Dim Wert As UInt16 = 0
      Dim Daten_Array(256) As Byte
      Dim Versuch As Integer = 0    'Anzahl der Versuche für die Datenübertragung


' Every retry jumps back here and rebuilds the whole file from the form before sending again.
SendenVersuch:

      Wert = 0
      ' Datei_Schreiben sets 10 when an input check fails, so 12 is set again before each attempt.
      Datei_Kennung = 12          'Datenstruktur der aktuellen Datei

      If Gerätetyp = 1 Then
         Datei_Schreiben()
      Else
         Datei_Schreiben_4()
      End If

      If Datei_Kennung = 10 Then     'Wenn die Fehleingabeüberprüfung wahr (10) ist, dann nicht senden
         Exit Sub
      End If

      ' Byte 0 is the send command and overwrites whatever Datei_Schreiben put at index 0.
      Konfig_Daten(0) = &H42S


      Dim Empfangsdaten As Integer
      Dim Anzahl_Rückgabewert As Integer = 0

      ' Bytes 204 to 215 are cleared so the sum sent always covers zeros there. On reading, 204 to
      ' 211 hold the serial number and 212 to 213 the checksum.
      Konfig_Daten(204) = 0   'nur zur Sicherheit (beim Empfangen des Antwort-Frames könnten sich Einträge ändern)
      Konfig_Daten(205) = 0
      Konfig_Daten(206) = 0
      Konfig_Daten(207) = 0
      Konfig_Daten(208) = 0
      Konfig_Daten(209) = 0
      Konfig_Daten(210) = 0
      Konfig_Daten(211) = 0
      Konfig_Daten(212) = 0
      Konfig_Daten(213) = 0
      Konfig_Daten(214) = 0
      Konfig_Daten(215) = 0
      TCP_Connect(Konfig_Daten, Daten_Array, Anzahl_Rückgabewert)

      ' A value above zero ends the command before the progress bar is shown, so nothing needs
      ' resetting.
      If Anzahl_Rückgabewert > 0 Then
         Exit Sub
      End If

      ProgressBar1.Visible = True
      ProgressBar1.Minimum = 0
      ProgressBar1.Maximum = Konfig_Daten.Length
      ProgressBar1.Value = 0

      ' The device answers with its own sum in reply bytes 0 and 1.
      Doppelbyte(Daten_Array(0), Daten_Array(1), Empfangsdaten)

      Dim index As Integer
      For index = 0 To Konfig_Daten.Length - 1

         ' The sum is compared with the device's reply; for 216 bytes it is at most 55080, so it
         ' fits in UInt16.
         Wert += Konfig_Daten(index)

         If ProgressBar1.Value < ProgressBar1.Maximum Then
            ProgressBar1.Value += 1
            ' Adds 15 ms per byte on the UI thread, about 3.2 s for 216 bytes.
            System.Threading.Thread.Sleep(15)
         End If

      Next

      ' Only device type 1 reads a reply of sum plus 1 or plus 2 as a wrong device type. For other
      ' types this counts as a transfer error.
      If Gerätetyp = 1 Then
         If Empfangsdaten = (Wert + 1) Then
            Versuch += 1
            ' Two retries, so at most three attempts before the message.
            If Versuch <= 2 Then
               GoTo SendenVersuch
            End If
            If deu_eng = True Then
               MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
            Else
               MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
            End If
            ProgressBar1.Visible = False
            ProgressBar1.Value = 0
            Exit Sub
         ElseIf Empfangsdaten = (Wert + 2) Then
            Versuch += 1
            If Versuch <= 2 Then
               GoTo SendenVersuch
            End If
            If deu_eng = True Then
               MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
            Else
               MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
            End If
            ProgressBar1.Visible = False
            ProgressBar1.Value = 0
            Exit Sub
         End If
      End If


      ' After the third failed attempt the message is shown and the code falls through to hide the
      ' bar.
      If Empfangsdaten = Wert Then
      Else
         Versuch += 1

         If Versuch <= 2 Then
            GoTo SendenVersuch
         Else
            If deu_eng = True Then
               MsgBox("Fehler bei der Datenübertragung! Bitte versuchen Sie es noch einmal.", MsgBoxStyle.Information)
            Else
               MsgBox("Error in the data transmission! Please try  again.", MsgBoxStyle.Information)
            End If
         End If

      End If
      ProgressBar1.Value = 0
      ProgressBar1.Visible = False

   End Sub
   Private Sub ComboBox_G1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

      ' Index 0 means pulses per kWh; any other choice shows the percentage controls instead.
      If ComboBox_G1.SelectedIndex > 0 Then
         Label155.Text = "%"
         NumericUpDown_KWH.Visible = False
         NumericUpDown_G1.Visible = True
         Label167.Visible = True
         ComboBox_G1Min.Visible = True
      Else
         ' deu_eng True means German, so False gives the English label.
         If deu_eng = False Then
            Label155.Text = "Impulses / kWh"
         Else
            Label155.Text = "Impulse / kWh"
         End If

         NumericUpDown_KWH.Visible = True
         NumericUpDown_G1.Visible = False
         Label167.Visible = False
         ComboBox_G1Min.Visible = False
      End If
   End Sub
   Private Sub ComboBox_G2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
      If ComboBox_G2.SelectedIndex > 0 Then
         Label158.Text = "%"
         NumericUpDown_KVARH.Visible = False
         NumericUpDown_G2.Visible = True
         Label168.Visible = True
         ComboBox_G2Min.Visible = True
      Else
         If deu_eng = False Then
            Label158.Text = "Impulses / kvarh"
         Else
            Label158.Text = "Impulse / kvarh"
         End If
         NumericUpDown_KVARH.Visible = True
         NumericUpDown_G2.Visible = False
         Label168.Visible = False
         ComboBox_G2Min.Visible = False
      End If
   End Sub
   Private Sub KonfigurationAuslesenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

      Dim Seriennr As String = ""
      Dim SeriennrArray(8) As Byte
      Dim Anzahl_Rückgabewert As Integer
      Dim Empfangsdaten As Integer
      Dim Kal_counter As String = ""
      Dim Datenanforderung(0) As Byte
      Dim Wert As UInt16 = 0

      Datenanforderung(0) = &H21S        'Anforderung der aktuellen Konfigurationsdatei

      TextBox_Seriennr.Clear()
      TextBox_LetzteKal.Clear()
      TextBox_NächstKal.Clear()


      Anzahl_Rückgabewert = 0
      Wert = 0

      TCP_Connect(Datenanforderung, Konfig_Daten, Anzahl_Rückgabewert)

      If Anzahl_Rückgabewert > 0 Then
         Exit Sub
      End If

      ProgressBar1.Visible = True
      ProgressBar1.Minimum = 0
      ProgressBar1.Maximum = Konfig_Daten.Length
      ProgressBar1.Value = 0

      Dim Index As Integer = 0

      ' Only bytes 0 to 211 are summed, because 212 and 213 carry the checksum. 212 bytes give at
      ' most 54060.
      Do Until Index > 211
         Wert += Konfig_Daten(Index)

         If ProgressBar1.Value < ProgressBar1.Maximum Then
            ProgressBar1.Value += 1
            System.Threading.Thread.Sleep(15)
         End If

         Index += 1
      Loop

      Doppelbyte(Konfig_Daten(212), Konfig_Daten(213), Empfangsdaten)

      If Empfangsdaten = (Wert + 1) Then
         If deu_eng = True Then
            MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
         Else
            MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
         End If
         ProgressBar1.Visible = False
         ProgressBar1.Value = 0
         Exit Sub
      ElseIf Empfangsdaten = (Wert + 2) Then
         If deu_eng = True Then
            MsgBox("Falschen Gerätetyp ausgewählt! Bitte Programm beenden.", MsgBoxStyle.Information)
         Else
            MsgBox("Wrong type of device selected! Please close the program.", MsgBoxStyle.Information)
         End If
         ProgressBar1.Visible = False
         ProgressBar1.Value = 0
         Exit Sub
      End If

      If Empfangsdaten <> Wert Then
         If deu_eng = True Then
            MsgBox("Fehler bei der Datenübertragung! Bitte versuchen Sie es noch einmal.", MsgBoxStyle.Information)
         Else
            MsgBox("Error in the data transmission! Please try  again.", MsgBoxStyle.Information)
         End If
         ProgressBar1.Visible = False
         ProgressBar1.Value = 0
         Exit Sub
      End If

      ' The form is filled only after the checksum passed, so a bad transfer never changes the
      ' settings shown.
      Datei_Lesen()

      SeriennrArray(0) = Konfig_Daten(204)
      SeriennrArray(1) = Konfig_Daten(205)
      SeriennrArray(2) = Konfig_Daten(206)
      SeriennrArray(3) = Konfig_Daten(207)
      SeriennrArray(4) = Konfig_Daten(208)
      SeriennrArray(5) = Konfig_Daten(209)
      SeriennrArray(6) = Konfig_Daten(210)
      SeriennrArray(7) = Konfig_Daten(211)

      ' Eight ASCII characters: four for the number, then two and two for the calibration date.
      Seriennr = System.Text.Encoding.ASCII.GetString(SeriennrArray, 0, 8)
      TextBox_Seriennr.Text = Seriennr.Substring(0, 4)

      If TextBox_Seriennr.Text = "0001" _
         Or TextBox_Seriennr.Text = "0002" _
         Or TextBox_Seriennr.Text = "0003" Then             'Standard_Ausgangszuweisung

         ' This must come after Datei_Lesen. It fills in default outputs only when outputs 1 and 2
         ' were both read as 0.
         If Ausgang1_1 = 0 And Ausgang2_2 = 0 Then

            Ausgang1_1 = 10
            Ausgang2_2 = 18
            Ausgang3_3 = 2
            Ausgang4_4 = 6
            Ausgang8_11_Eins_Zwei_4 = 9

         End If
      End If

      ' Example: "00010321" shows "03.2021" here and "03.2023" as the next date.
      TextBox_LetzteKal.Text = Seriennr.Substring(4, 2) + ".20" + Seriennr.Substring(6, 2)
      Kal_counter &= Seriennr.Substring(6, 2)
      ' CInt throws if these two characters are not digits.
      Kal_counter = CStr(CInt(Kal_counter) + 2)
      TextBox_NächstKal.Text = Seriennr.Substring(4, 2) + ".20" + Kal_counter

      ProgressBar1.Visible = False
      ProgressBar1.Value = 0

   End Sub
   Private Sub ButtonKonfig_Senden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKonfig_Senden.Click

      Form2.Show()

   End Sub
End Class
