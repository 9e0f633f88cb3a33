Imports System.Net.Sockets

Partial Public Module D2XX_Unit_NET
    Public Gerätetyp As Byte
    ''' <summary>
    ''' Overwritten from the selected form's text box on every TCP_Connect call, so it always
    ''' reflects the last attempt.
    ''' </summary>
    Public Hostname As String
    Public Lesen_Merker As Byte
    ''' <summary>
    ''' VB gives the upper bound, so this holds 66 bytes (0 to 65).
    ''' </summary>
    Public Mess_Daten(65) As Byte
    ''' <summary>
    ''' Two bytes, indices 0 and 1.
    ''' </summary>
    Public Prüf_Byte(1) As Byte
    ''' <summary>
    ''' 216 bytes, indices 0 to 215.
    ''' </summary>
    Public Konfig_Daten(215) As Byte
    ''' <summary>
    ''' 57 bytes, indices 0 to 56.
    ''' </summary>
    Public Cal_Daten(56) As Byte
    Public dateiname As String
    ''' <summary>
    ''' True selects the German message texts, False the English ones.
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
    ''' Sends write_data in one call and reads the reply into read_data. errorbyte is 0 on success
    ''' and 111 on every failure, including an empty host name, so callers can check one value.
    ''' </summary>
    Public Sub TCP_Connect(ByVal write_data() As Byte, ByRef read_data() As Byte, ByRef errorbyte As Integer)
        Dim Port As Integer = 9760
        Dim buildnumber As Integer
        ' Reset first, because the caller's variable is passed ByRef and may still hold 111 from
        ' an earlier failed call.
        errorbyte = 0
        ' Only the value 1 selects Form1; every other device type, including 0, takes the host
        ' name from Multi41.
        If Gerätetyp = 1 Then
            Hostname = Form1.TextBox_Hostname.Text
        Else
            Hostname = Multi41.TextBox_Hostname.Text
        End If

        ' An empty host name returns without opening a socket. The spaces-only case is not caught
        ' here and reaches the connect attempt.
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
                Dim clientsocket As New TcpClient(Hostname, Port)
                Dim networkstream As NetworkStream = clientsocket.GetStream()

                ' The whole command goes out in one call. A null write_data throws inside the Try
                ' and is reported as a transmission error.
                networkstream.Write(write_data, 0, write_data.Length)
                ' Set after the write, so the 5000 ms limit applies only to waiting for the reply.
                ' When it expires, Read throws an IOException, which the general handler reports.
                networkstream.ReadTimeout = 5000
                ' A single Read returns as soon as any data arrives, so it may fill fewer than
                ' read_data.Length bytes. buildnumber holds that count, and bytes past it keep
                ' whatever the array held before.
                buildnumber = networkstream.Read(read_data, 0, read_data.Length)

                networkstream.Close()
                clientsocket.Close()
            Catch err As SocketException
                ' Refused connections and name-resolution failures end here.
                errorbyte = 111
                If deu_eng = True Then
                    MsgBox("Keine Vebindung zu " + Hostname + " !" + vbCr + "Bitte überprüfen Sie die Verbindung" + vbCr + "und das Network-Setup!", MsgBoxStyle.Information)
                Else
                    MsgBox("No connection to " + Hostname + " !" + vbCr + "Please check the connection" + vbCr + "and the network setup!", MsgBoxStyle.Information)
                End If
            Catch ex As Exception
                ' Read timeouts, closed streams and null buffers end here, with the "try again"
                ' message instead of the network-setup hint.
                errorbyte = 111
                If deu_eng = True Then
                    MsgBox("Fehler bei der Datenübertragung! Bitte versuchen Sie es noch einmal.", MsgBoxStyle.Information)
                Else
                    MsgBox("Error in the data transmission! Please try again.", MsgBoxStyle.Information)
                End If
            End Try
        End If

    End Sub

End Module
