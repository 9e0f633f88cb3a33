' Holds the shared state for exchanging configuration with a networked device, along with helpers
' that both settings windows use. TCP_Connect is the only transport. It takes the host from Form1
' or Multi41 according to Gerätetyp, sends one request and fills a reply buffer whose length the
' caller chooses. Konfig_Senden and Konfig_Lesen both move the 216-byte Konfig_Daten block through
' it and check a 16-bit byte sum, retrying or stopping with a message when the sum does not match.
' The window's own Datei_Schreiben or Datei_Lesen routines convert between the block and the
' window's controls, while the last three subs only toggle or copy values between controls of the
' calling window.
Imports System.Net.Sockets

Partial Public Module D2XX_Unit_NET
    ''' <summary>
    ''' Selects the window and its conversion routines: 1 means Form1 with Datei_Schreiben and
    ''' Datei_Lesen, and any other value means Multi41 with the _4 variants. Konfig_Senden also
    ''' applies its one-or-two-above sum test only when this is 1.
    ''' </summary>
    Public Gerätetyp As Byte
    ''' <summary>
    ''' Overwritten from the chosen window's host box at the start of each TCP_Connect call, so it
    ''' holds the last host tried; the connection-failed message uses it.
    ''' </summary>
    Public Hostname As String
    Public Lesen_Merker As Byte
    ''' <summary>
    ''' VB array bounds are upper indexes, so this holds 66 bytes, Prüf_Byte holds 2 and Cal_Daten
    ''' holds 57.
    ''' </summary>
    Public Mess_Daten(65) As Byte
    Public Prüf_Byte(1) As Byte
    ''' <summary>
    ''' 216 bytes, sent and received as one block. Before sending, byte 0 is set to &amp;H42 and
    ''' bytes 204..215 are zeroed. After reading, bytes 204..211 carry eight ASCII characters
    ''' (serial number, calibration month and year) and bytes 212..213 carry the device's sum.
    ''' Because TCP_Connect reads until the array is full, this length is also the size of the reply
    ''' Konfig_Lesen waits for.
    ''' </summary>
    Public Konfig_Daten(215) As Byte
    Public Cal_Daten(56) As Byte
    Public dateiname As String
    ''' <summary>
    ''' True selects the German text in every message box and label in this module, False the
    ''' English one.
    ''' </summary>
    Public deu_eng As Boolean

    Public Strom_L1 As UInt16
    Public Strom_L2 As UInt16
    Public Strom_L3 As UInt16
    Public Primärspg As UInt16
    Public Spannung_L1 As UInt16
    Public Spannung_L2 As UInt16
    Public Spannung_L3 As UInt16
    Public Anfang_P As UInt16
    Public Ende_P As UInt16
    Public Anfang_Q As UInt16
    Public Ende_Q As UInt16
    Public Anfang_S As UInt16
    Public Ende_S As UInt16
    Public SpreizungL1 As UInt16
    Public SpreizungL2 As UInt16
    Public SpreizungL3 As UInt16
    Public Prüfsumme As UInt16

    Public Ende_I1_L As Byte
    Public Ende_I1_H As Byte
    Public Anfang_I1_L As Byte
    Public Anfang_I1_H As Byte
    Public Ende_I2_L As Byte
    Public Ende_I2_H As Byte
    Public Anfang_I2_L As Byte
    Public Anfang_I2_H As Byte
    Public Ende_I3_L As Byte
    Public Ende_I3_H As Byte
    Public Anfang_I3_L As Byte
    Public Anfang_I3_H As Byte

    Public Ende_U1_L As Byte
    Public Ende_U1_H As Byte
    Public Anfang_U1_L As Byte
    Public Anfang_U1_H As Byte
    Public Ende_U2_L As Byte
    Public Ende_U2_H As Byte
    Public Anfang_U2_L As Byte
    Public Anfang_U2_H As Byte
    Public Ende_U3_L As Byte
    Public Ende_U3_H As Byte
    Public Anfang_U3_L As Byte
    Public Anfang_U3_H As Byte

    Public Anfang_F_L As Byte
    Public Anfang_F_H As Byte
    Public Anfang_P_L As Byte
    Public Anfang_P_H As Byte
    Public Anfang_Q_L As Byte
    Public Anfang_Q_H As Byte
    Public Anfang_S_L As Byte
    Public Anfang_S_H As Byte
    Public Anfang_PH_L As Byte
    Public Anfang_PH_H As Byte

    Public Ende_F_L As Byte
    Public Ende_F_H As Byte
    Public Ende_P_L As Byte
    Public Ende_P_H As Byte
    Public Ende_Q_L As Byte
    Public Ende_Q_H As Byte
    Public Ende_S_L As Byte
    Public Ende_S_H As Byte
    Public Ende_PH_L As Byte
    Public Ende_PH_H As Byte

    Public Ein_Zweiseitig As Byte
    Public Impuls_P_B1 As Byte
    Public Impuls_P_B2 As Byte
    Public Impuls_P_B3 As Byte
    Public Impuls_P_B4 As Byte
    Public Impuls_Q_B1 As Byte
    Public Impuls_Q_B2 As Byte
    Public Impuls_Q_B3 As Byte
    Public Impuls_Q_B4 As Byte
    Public Einseitig_Anfang_P_L As Byte
    Public Einseitig_Anfang_P_H As Byte
    Public Einseitig_Anfang_Q_L As Byte
    Public Einseitig_Anfang_Q_H As Byte
    Public Einseitig_Anfang_S_L As Byte
    Public Einseitig_Anfang_S_H As Byte
    Public Einseitig_Anfang_PH_L As Byte
    Public Einseitig_Anfang_PH_H As Byte

    Public Beginn_F_L As Byte
    Public Beginn_F_H As Byte
    Public Beginn_F1_L As Byte
    Public Beginn_F1_H As Byte

    Public G1_Mod As Byte
    Public G2_Mod As Byte
    Public G1_G2_Modus As Byte

    Public G1_Wert As Byte
    Public G2_Wert As Byte
    Public G1_Wert_4 As Byte
    Public G2_Wert_4 As Byte
    Public Eing_Strom_Einheit_I As Byte

    Public Primärstrom_L As Byte
    Public Primärstrom_H As Byte
    Public Strom_L1_L As Byte
    Public Strom_L1_H As Byte
    Public Strom_L2_L As Byte
    Public Strom_L2_H As Byte
    Public Strom_L3_L As Byte
    Public Strom_L3_H As Byte

    Public Eing_Spg_Messung As Byte
    Public Primärspg_L As Byte
    Public Primärspg_H As Byte
    Public Spannung_L1_L As Byte
    Public Spannung_L1_H As Byte
    Public Spannung_L2_L As Byte
    Public Spannung_L2_H As Byte
    Public Spannung_L3_L As Byte
    Public Spannung_L3_H As Byte

    Public Frequenz_A As Byte
    Public Frequenz_E As Byte
    Public Einheit_PQS As Byte
    Public Beginn_P_L As Byte
    Public Beginn_P_H As Byte
    Public Endwert_P_L As Byte
    Public Endwert_P_H As Byte
    Public Beginn_Q_L As Byte
    Public Beginn_Q_H As Byte
    Public Endwert_Q_L As Byte
    Public Endwert_Q_H As Byte
    Public Beginn_S_L As Byte
    Public Beginn_S_H As Byte
    Public Endwert_S_L As Byte
    Public Endwert_S_H As Byte
    Public Cos_Anf As Byte
    Public Cos_Ende As Byte

    Public Multip_IL1_B0 As Byte
    Public Multip_IL1_B1 As Byte
    Public Multip_IL1_B2 As Byte
    Public Multip_IL1_B3 As Byte
    Public Komma_IL1 As Byte
    Public Multip_IL2_B0 As Byte
    Public Multip_IL2_B1 As Byte
    Public Multip_IL2_B2 As Byte
    Public Multip_IL2_B3 As Byte
    Public Komma_IL2 As Byte
    Public Multip_IL3_B0 As Byte
    Public Multip_IL3_B1 As Byte
    Public Multip_IL3_B2 As Byte
    Public Multip_IL3_B3 As Byte
    Public Komma_IL3 As Byte
    Public Multip_UL1_B0 As Byte
    Public Multip_UL1_B1 As Byte
    Public Multip_UL1_B2 As Byte
    Public Multip_UL1_B3 As Byte
    Public Komma_UL1 As Byte
    Public Multip_UL2_B0 As Byte
    Public Multip_UL2_B1 As Byte
    Public Multip_UL2_B2 As Byte
    Public Multip_UL2_B3 As Byte
    Public Komma_UL2 As Byte
    Public Multip_UL3_B0 As Byte
    Public Multip_UL3_B1 As Byte
    Public Multip_UL3_B2 As Byte
    Public Multip_UL3_B3 As Byte
    Public Komma_UL3 As Byte
    Public Multip_F_B0 As Byte
    Public Multip_F_B1 As Byte
    Public Multip_F_B2 As Byte
    Public Multip_F_B3 As Byte
    Public Anf_F_L As Byte
    Public Anf_F_H As Byte
    Public Multip_P_B0 As Byte
    Public Multip_P_B1 As Byte
    Public Multip_P_B2 As Byte
    Public Multip_P_B3 As Byte
    Public Komma_P As Byte
    Public Multip_Q_B0 As Byte
    Public Multip_Q_B1 As Byte
    Public Multip_Q_B2 As Byte
    Public Multip_Q_B3 As Byte
    Public Komma_Q As Byte
    Public Multip_S_B0 As Byte
    Public Multip_S_B1 As Byte
    Public Multip_S_B2 As Byte
    Public Multip_S_B3 As Byte
    Public Komma_S As Byte
    Public Multip_Phi_B0 As Byte
    Public Multip_Phi_B1 As Byte
    Public Multip_Phi_B2 As Byte
    Public Multip_Phi_B3 As Byte
    Public Anfang_Phi_B0 As Byte
    Public Anfang_Phi_B1 As Byte
    Public Anfang_Phi_B2 As Byte
    Public Anfang_Phi_B3 As Byte
    Public Komma_Phi As Byte

    Public KW_Count_B0 As Byte
    Public KW_Count_B1 As Byte
    Public KW_Count_B2 As Byte
    Public KW_Count_B3 As Byte

    Public StromL1 As String = "Strom L1"
    Public StromL2 As String = "Strom L2"
    Public StromL3 As String = "Strom L3"
    Public SpannungL1 As String = "Spannung L1-N/L1-L2"
    Public SpannungL2 As String = "Spannung L2-N/L2-L3"
    Public SpannungL3 As String = "Spannung L3-N/L3-L1"
    Public Frequenz1 As String = "Frequenz"
    Public Wirkleistung1 As String = "Wirkleistung Summe"
    Public Blindleistung As String = "Blindleistung Summe"
    Public Scheinleistung As String = "Scheinleistung Summe"
    Public Leistungsfaktor As String = "cos phi Summe"
    Public Aus1 As String = ""
    Public Aus2 As String = ""
    Public Aus3 As String = ""
    Public Aus4 As String = ""
    ''' <summary>
    ''' Konfig_Lesen puts Ausgang1_1..Ausgang4_4 back to these start values for serials 0001 to 0003
    ''' when the first two are both 0, but it sets Ausgang8_11_Eins_Zwei_4 to 9 rather than 15.
    ''' </summary>
    Public Ausgang1_1 As Byte = 10
    Public Ausgang2_2 As Byte = 18
    Public Ausgang3_3 As Byte = 2
    Public Ausgang4_4 As Byte = 6
    Public Ausgang8_Anf_4 As Byte = 0
    Public Ausgang8_Ende_4 As Byte = 20
    Public Ausgang9_Anf_4 As Byte = 0
    Public Ausgang9_Ende_4 As Byte = 20
    Public Ausgang10_Anf_4 As Byte = 0
    Public Ausgang10_Ende_4 As Byte = 20
    Public Ausgang11_Anf_4 As Byte = 0
    Public Ausgang11_Ende_4 As Byte = 20
    Public Ausgang8_11_Eins_Zwei_4 As Byte = 15
    Public Ausgang1 As Byte = &HA0
    Public Ausgang2 As Byte = &HA0
    Public Ausgang3 As Byte = &HA0
    Public Ausgang4 As Byte = &HA0
    Public Ausgang5 As Byte = &HA0
    Public Ausgang6 As Byte = &HA0
    Public Ausgang7 As Byte = &HA0
    Public Ausgang8_Anf As Byte = 0
    Public Ausgang8_Ende As Byte = 20
    Public Ausgang9_Anf As Byte = 0
    Public Ausgang9_Ende As Byte = 20
    Public Ausgang10_Anf As Byte = 0
    Public Ausgang10_Ende As Byte = 20
    Public Ausgang11_Anf As Byte = 0
    Public Ausgang11_Ende As Byte = 20
    Public Ausgang8_11_Eins_Zwei As Byte = 15

    ''' <summary>
    ''' Sends write_data in one call and reads the reply until read_data is full. errorbyte is 0 on
    ''' success and 111 on every failure, including an empty host name, so callers can check one value.
    ''' </summary>
    Public Sub TCP_Connect(ByVal write_data() As Byte, ByRef read_data() As Byte, ByRef errorbyte As Integer)
        Dim Port As Integer = 9760
        Dim bytesread As Integer
        errorbyte = 0
        ' Gerätetyp picks which window's host box is read; the other window's box is ignored even
        ' if it is filled.
        If Gerätetyp = 1 Then
            Hostname = Form1.TextBox_Hostname.Text
        Else
            Hostname = Multi41.TextBox_Hostname.Text
        End If

        ' An empty host skips the socket entirely and leaves read_data untouched, so callers must
        ' test errorbyte before using the reply.
        If Hostname = "" Then
            errorbyte = 111
            If deu_eng = True Then
                MsgBox("Bitte IP Adresse oder Hostname eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Please enter IP adress or host name!", MsgBoxStyle.Information)
            End If
        Else
            Try
                ' Resolves the name and connects before returning, so an unknown host or refused
                ' connection raises a SocketException and lands in the first handler.
                ' Using closes the socket also when the write or the read throws.
                Using clientsocket As New TcpClient(Hostname, Port)
                    Dim networkstream As NetworkStream = clientsocket.GetStream()

                    networkstream.Write(write_data, 0, write_data.Length)
                    ' The timeout is set after the write, so only the wait for the reply is
                    ' bounded. If no data arrives for 5000 ms, Read throws an IOException, and the
                    ' general handler reports it as a transmission error, not as a missing
                    ' connection.
                    networkstream.ReadTimeout = 5000
                    ' The reply may come in several pieces: Read runs until read_data is full. A peer
                    ' that closes first leaves it short, which is reported as a transmission error.
                    bytesread = 0
                    ' The loop ends only when read_data is full; for example, a two-byte buffer
                    ' needs exactly two bytes, whether they arrive together or separately.
                    Do While bytesread < read_data.Length
                        Dim Anzahl As Integer = networkstream.Read(read_data, bytesread, read_data.Length - bytesread)
                        If Anzahl = 0 Then Throw New IO.EndOfStreamException()
                        bytesread += Anzahl
                    Loop

                    networkstream.Close()
                    clientsocket.Close()
                End Using
            Catch err As SocketException
                errorbyte = 111
                If deu_eng = True Then
                    MsgBox("Keine Vebindung zu " + Hostname + " !" + vbCr + "Bitte überprüfen Sie die Verbindung" + vbCr + "und das Network-Setup!", MsgBoxStyle.Information)
                Else
                    MsgBox("No connection to " + Hostname + " !" + vbCr + "Please check the connection" + vbCr + "and the network setup!", MsgBoxStyle.Information)
                End If
            Catch ex As Exception
                errorbyte = 111
                If deu_eng = True Then
                    MsgBox("Fehler bei der Datenübertragung! Bitte versuchen Sie es noch einmal.", MsgBoxStyle.Information)
                Else
                    MsgBox("Error in the data transmission! Please try again.", MsgBoxStyle.Information)
                End If
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Sends the open window's settings (Datei_Schreiben or Datei_Schreiben_4 by Gerätetyp) and checks
    ''' the sum the device answers; ProgressBar1 is that window's progress bar.
    ''' </summary>
    Public Sub Konfig_Senden(ByVal ProgressBar1 As ProgressBar)

        ' The byte sum is kept in 16 bits; at most 216 × 255 = 55080, so the addition cannot
        ' overflow.
        Dim Wert As UInt16 = 0
        Dim Daten_Array(1) As Byte    'Antwort des Geräts: seine Summe, zwei Bytes
        ' Each mismatch increments this and jumps back while it is at most 2, so the block is sent
        ' at most three times.
        Dim Versuch As Integer = 0    'Anzahl der Versuche für die Datenübertragung


SendenVersuch:

        ' Reset on each round: a retry rebuilds the block from the window and sums it again from
        ' zero.
        Wert = 0
        Datei_Kennung = 12          'Datenstruktur der aktuellen Datei

        ' Gerätetyp 1 fills the block from Form1's controls, any other value from the four-channel
        ' variant.
        If Gerätetyp = 1 Then
            Datei_Schreiben()
        Else
            Datei_Schreiben_4()
        End If

        If Datei_Kennung = 10 Then     'Wenn die Fehleingabeüberprüfung wahr (10) ist, dann nicht senden
            Exit Sub
        End If

        ' Set after the window's routine, so whatever that routine wrote to byte 0 is replaced by
        ' &H42 in the frame sent.
        Konfig_Daten(0) = &H42S


        Dim Empfangsdaten As Integer
        Dim Fehlerbyte As Integer = 0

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
        ' The reply buffer is two bytes, so TCP_Connect returns once exactly two bytes have
        ' arrived. On failure it has already shown its message, so this sub leaves without a
        ' retry.
        TCP_Connect(Konfig_Daten, Daten_Array, Fehlerbyte)

        If Fehlerbyte > 0 Then
            Exit Sub
        End If

        ' The maximum is the block length, so the bar moves once per summed byte; at 15 ms per
        ' byte the loop takes about 216 × 15 = 3240 ms.
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = Konfig_Daten.Length
        ProgressBar1.Value = 0

        ' Doppelbyte combines the two reply bytes into Empfangsdaten, which is compared with the
        ' local sum below.
        Doppelbyte(Daten_Array(0), Daten_Array(1), Empfangsdaten)

        Dim index As Integer
        For index = 0 To Konfig_Daten.Length - 1

            ' Sums the block exactly as sent, including the zeroed bytes 204..215. Example: &H42
            ' in byte 0, 5 and 7 in two other bytes and zeros elsewhere give 66 + 5 + 7 = 78.
            Wert += Konfig_Daten(index)

            If ProgressBar1.Value < ProgressBar1.Maximum Then
                ProgressBar1.Value += 1
                System.Threading.Thread.Sleep(15)
            End If

        Next

        ' Only for Gerätetyp 1: a reply one or two above the local sum (79 or 80 for a sum of 78)
        ' is retried like any mismatch, but after the third round it ends with the wrong-device
        ' message. For other types these values reach the general check below.
        If Gerätetyp = 1 Then
            If Empfangsdaten = (Wert + 1) Then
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


        ' An equal sum means success; no action is needed beyond resetting the bar below.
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
        ' Reached on success and after the final transmission-error message; the wrong-device
        ' branches reset the bar themselves before leaving.
        ProgressBar1.Value = 0
        ProgressBar1.Visible = False

    End Sub

    ''' <summary>
    ''' Reads the device's configuration block into the open window (Datei_Lesen or Datei_Lesen_4 by
    ''' Gerätetyp) and shows serial number and calibration dates in that window's text boxes.
    ''' </summary>
    Public Sub Konfig_Lesen(ByVal ProgressBar1 As ProgressBar, ByVal TextBox_Seriennr As TextBox, ByVal TextBox_LetzteKal As TextBox, ByVal TextBox_NächstKal As TextBox)

        Dim Seriennr As String = ""
        Dim SeriennrArray(8) As Byte
        Dim Fehlerbyte As Integer
        Dim Empfangsdaten As Integer
        Dim Kal_counter As String = ""
        Dim Datenanforderung(0) As Byte
        Dim Wert As UInt16 = 0

        Datenanforderung(0) = &H21S        'Anforderung der aktuellen Konfigurationsdatei

        ' Cleared first, so a failed read leaves the boxes empty rather than showing the previous
        ' device's values.
        TextBox_Seriennr.Clear()
        TextBox_LetzteKal.Clear()
        TextBox_NächstKal.Clear()


        Fehlerbyte = 0
        Wert = 0

        ' Konfig_Daten itself is the reply buffer, so the whole block is overwritten even when the
        ' sum check fails afterwards. A reply shorter than 216 bytes makes TCP_Connect report an
        ' error instead.
        TCP_Connect(Datenanforderung, Konfig_Daten, Fehlerbyte)

        If Fehlerbyte > 0 Then
            Exit Sub
        End If

        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = Konfig_Daten.Length
        ProgressBar1.Value = 0

        Dim Index As Integer = 0

        ' Sums bytes 0..211 only, because 212..213 hold the device's own sum. The largest possible
        ' total is 212 × 255 = 54060, which fits in the UInt16.
        Do Until Index > 211
            Wert += Konfig_Daten(Index)

            ' The bar maximum is 216 but only 212 steps are taken, so the bar stops just short of
            ' full.
            If ProgressBar1.Value < ProgressBar1.Maximum Then
                ProgressBar1.Value += 1
                System.Threading.Thread.Sleep(15)
            End If

            Index += 1
        Loop

        Doppelbyte(Konfig_Daten(212), Konfig_Daten(213), Empfangsdaten)

        ' Unlike Konfig_Senden, this test runs for every Gerätetyp and there is no retry. A sum
        ' one or two above gives the wrong-device message, any other difference gives the
        ' transmission message, and in both cases the window is left unfilled.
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

        ' Only a block whose sum matched reaches the window's conversion routine.
        If Gerätetyp = 1 Then
            Datei_Lesen()
        Else
            Datei_Lesen_4()
        End If

        SeriennrArray(0) = Konfig_Daten(204)
        SeriennrArray(1) = Konfig_Daten(205)
        SeriennrArray(2) = Konfig_Daten(206)
        SeriennrArray(3) = Konfig_Daten(207)
        SeriennrArray(4) = Konfig_Daten(208)
        SeriennrArray(5) = Konfig_Daten(209)
        SeriennrArray(6) = Konfig_Daten(210)
        SeriennrArray(7) = Konfig_Daten(211)

        ' The eight bytes become eight characters: 0..3 are the serial number shown, 4..5 the
        ' calibration month and 6..7 the two-digit year.
        Seriennr = System.Text.Encoding.ASCII.GetString(SeriennrArray, 0, 8)
        TextBox_Seriennr.Text = Seriennr.Substring(0, 4)

        If TextBox_Seriennr.Text = "0001" _
            Or TextBox_Seriennr.Text = "0002" _
            Or TextBox_Seriennr.Text = "0003" Then             'Standard_Ausgangszuweisung

            ' Runs after the window routine, only for serials 0001 to 0003 and only when both of
            ' the first two assignments are 0. It restores their start values, except that
            ' Ausgang8_11_Eins_Zwei_4 becomes 9.
            If Ausgang1_1 = 0 And Ausgang2_2 = 0 Then

                Ausgang1_1 = 10
                Ausgang2_2 = 18
                Ausgang3_3 = 2
                Ausgang4_4 = 6
                Ausgang8_11_Eins_Zwei_4 = 9

            End If
        End If

        ' Kal_counter holds just the two year characters. CInt parses them and adds 2 while the
        ' month stays the same, so 18 becomes 20. Characters that are not digits make CInt throw
        ' an InvalidCastException.
        TextBox_LetzteKal.Text = Seriennr.Substring(4, 2) + ".20" + Seriennr.Substring(6, 2)
        Kal_counter &= Seriennr.Substring(6, 2)
        Kal_counter = CStr(CInt(Kal_counter) + 2)
        TextBox_NächstKal.Text = Seriennr.Substring(4, 2) + ".20" + Kal_counter

        ProgressBar1.Visible = False
        ProgressBar1.Value = 0

    End Sub

    ''' <summary>
    ''' G1 or G2 choice in either window: index 0 shows the pulses per kWh or kvarh (Arbeit), any
    ''' other index the % limit with its switching point.
    ''' </summary>
    Public Sub G_Auswahl(ByVal ComboBox_G As ComboBox, ByVal Label_Einheit As Label, ByVal NumericUpDown_Impulse As NumericUpDown, ByVal NumericUpDown_G As NumericUpDown, ByVal Label_Schaltpunkt As Label, ByVal ComboBox_GMin As ComboBox, ByVal Arbeit As String)

        ' Index 0 is the pulse mode. Every higher index is a limit mode, which shows the % value,
        ' the switching point and its choice box instead of the pulse count.
        If ComboBox_G.SelectedIndex > 0 Then
            Label_Einheit.Text = "%"
            NumericUpDown_Impulse.Visible = False
            NumericUpDown_G.Visible = True
            Label_Schaltpunkt.Visible = True
            ComboBox_GMin.Visible = True
        Else
            ' Arbeit is appended as passed, so the caller supplies the unit text, such as kWh or
            ' kvarh.
            If deu_eng = False Then
                Label_Einheit.Text = "Impulses / " + Arbeit
            Else
                Label_Einheit.Text = "Impulse / " + Arbeit
            End If

            NumericUpDown_Impulse.Visible = True
            NumericUpDown_G.Visible = False
            Label_Schaltpunkt.Visible = False
            ComboBox_GMin.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Input voltage or current in either window: the transformer's primary value and its label can
    ''' be changed only while a transformer is used, the only case in which Datei_Schreiben uses it.
    ''' </summary>
    Public Sub Wandler_Auswahl(ByVal Wandler As Boolean, ByVal NumericUpDown_Primär As NumericUpDown, ByVal Label_Primär As Label)
        NumericUpDown_Primär.Enabled = Wandler
        Label_Primär.Enabled = Wandler
    End Sub

    ''' <summary>
    ''' With a transformer the L1..L3 ranges are in primary units, so a new primary value becomes the
    ''' range of all three. Without one the primary value is not used and the ranges stay.
    ''' </summary>
    Public Sub Primärwert_Übernehmen(ByVal Wandler As Boolean, ByVal NumericUpDown_Primär As NumericUpDown, ByVal NumericUpDown_L1 As NumericUpDown, ByVal NumericUpDown_L2 As NumericUpDown, ByVal NumericUpDown_L3 As NumericUpDown)
        If Wandler Then
            ' Setting Value outside a NumericUpDown's Minimum..Maximum throws
            ' ArgumentOutOfRangeException, so the L1..L3 controls must admit every value the
            ' primary control allows.
            NumericUpDown_L1.Value = NumericUpDown_Primär.Value
            NumericUpDown_L2.Value = NumericUpDown_Primär.Value
            NumericUpDown_L3.Value = NumericUpDown_Primär.Value
        End If
    End Sub

End Module
