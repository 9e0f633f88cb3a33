' Unpacks a configuration byte buffer, Konfig_Daten, into module-level fields and then writes
' those fields into the controls of Form1. It also offers helpers that split and join 16-, 32- and
' 64-bit values as bytes. Datei_Lesen first copies fixed indices (0 and 130 to 203) into fields.
' It then decodes packed bit fields, and joins low/high byte pairs through Doppelbyte, before
' setting each control. The buffer must be filled before Datei_Lesen runs, because every read
' assumes those indices exist. Einzelbyte and Dbl_Word split values apart, while Doppelbyte and
' Doppelword join bytes back together, all with the lowest byte first; Anfangswerte maps a 3-bit
' code to a fixed byte pair.
Partial Public Module D2XX_Unit_NET

    ''' <summary>
    ''' Filled by Datei_Lesen from buffer bytes 152 (low) and 153 (high) and then shown in
    ''' NumericUpDown_Primärstrom.
    ''' </summary>
    Public Primärstrom As UInt16

    ''' <summary>
    ''' Copied from buffer byte 0; Datei_Lesen stores it without checking it.
    ''' </summary>
    Public Datei_Kennung As Byte


    'Da es nur einen Verwendungszweck für jedes Feld gibt, können alle Variable als Saveables 
    'definiert werden.


    '###########################################################
    'Subroutine zum Einlesen der Konfigurationsdaten             
    '###########################################################

    Sub Datei_Lesen()

        ' Scratch 16-bit result, reused for both the G1 and the G2 fallback values.
        Dim G1_G2 As UInt16

        ' The whole routine reads fixed positions, so Konfig_Daten must hold at least 204 bytes.
        Datei_Kennung = Konfig_Daten(0)

        Ausgang1_1 = Konfig_Daten(130)
        Ausgang2_2 = Konfig_Daten(131)
        Ausgang3_3 = Konfig_Daten(132)
        Ausgang4_4 = Konfig_Daten(133)

        ' These two bytes are the high halves that pair with G1_Wert and G2_Wert (bytes 202 and
        ' 203) when G1 or G2 is in mode 0.
        G1_Wert_4 = Konfig_Daten(139)
        G2_Wert_4 = Konfig_Daten(140)


        ' The "_4" bytes 141 to 149 are only read again by the zero check at the end of this
        ' routine, which may overwrite them.
        Ausgang8_Anf_4 = Konfig_Daten(141)
        Ausgang8_Ende_4 = Konfig_Daten(142)
        Ausgang9_Anf_4 = Konfig_Daten(143)
        Ausgang9_Ende_4 = Konfig_Daten(144)
        Ausgang10_Anf_4 = Konfig_Daten(145)
        Ausgang10_Ende_4 = Konfig_Daten(146)
        Ausgang11_Anf_4 = Konfig_Daten(147)
        Ausgang11_Ende_4 = Konfig_Daten(148)
        Ausgang8_11_Eins_Zwei_4 = Konfig_Daten(149)

        G1_G2_Modus = Konfig_Daten(150)
        Eing_Strom_Einheit_I = Konfig_Daten(151)
        Primärstrom_L = Konfig_Daten(152)
        Primärstrom_H = Konfig_Daten(153)
        Strom_L1_L = Konfig_Daten(154)
        Strom_L1_H = Konfig_Daten(155)
        Strom_L2_L = Konfig_Daten(156)
        Strom_L2_H = Konfig_Daten(157)
        Strom_L3_L = Konfig_Daten(158)
        Strom_L3_H = Konfig_Daten(159)

        Ausgang1 = Konfig_Daten(160)
        Ausgang2 = Konfig_Daten(161)
        Ausgang3 = Konfig_Daten(162)

        Eing_Spg_Messung = Konfig_Daten(163)
        Primärspg_L = Konfig_Daten(164)
        Primärspg_H = Konfig_Daten(165)
        Spannung_L1_L = Konfig_Daten(166)
        Spannung_L1_H = Konfig_Daten(167)
        Spannung_L2_L = Konfig_Daten(168)
        Spannung_L2_H = Konfig_Daten(169)
        Spannung_L3_L = Konfig_Daten(170)
        Spannung_L3_H = Konfig_Daten(171)

        Ausgang4 = Konfig_Daten(172)
        Ausgang5 = Konfig_Daten(173)
        Ausgang6 = Konfig_Daten(174)
        Frequenz_A = Konfig_Daten(175)
        Frequenz_E = Konfig_Daten(176)
        Ausgang7 = Konfig_Daten(177)

        Einheit_PQS = Konfig_Daten(178)
        Beginn_P_L = Konfig_Daten(179)
        Beginn_P_H = Konfig_Daten(180)
        Endwert_P_L = Konfig_Daten(181)
        Endwert_P_H = Konfig_Daten(182)
        Beginn_Q_L = Konfig_Daten(183)
        Beginn_Q_H = Konfig_Daten(184)
        Endwert_Q_L = Konfig_Daten(185)
        Endwert_Q_H = Konfig_Daten(186)
        Beginn_S_L = Konfig_Daten(187)
        Beginn_S_H = Konfig_Daten(188)
        Endwert_S_L = Konfig_Daten(189)
        Endwert_S_H = Konfig_Daten(190)
        Cos_Anf = Konfig_Daten(191)
        Cos_Ende = Konfig_Daten(192)

        Ausgang8_Anf = Konfig_Daten(193)
        Ausgang8_Ende = Konfig_Daten(194)
        Ausgang9_Anf = Konfig_Daten(195)
        Ausgang9_Ende = Konfig_Daten(196)
        Ausgang10_Anf = Konfig_Daten(197)
        Ausgang10_Ende = Konfig_Daten(198)
        Ausgang11_Anf = Konfig_Daten(199)
        Ausgang11_Ende = Konfig_Daten(200)
        Ausgang8_11_Eins_Zwei = Konfig_Daten(201)
        G1_Wert = Konfig_Daten(202)
        G2_Wert = Konfig_Daten(203)

        ' Bits 0-1 of Eing_Spg_Messung select the network type; bits 2-3 and bit 4 of the same
        ' byte are decoded further down.
        Form1.ComboBox_Netzart_Auswahl.SelectedIndex = Eing_Spg_Messung And &H3
        ' G1_G2_Modus holds two modes in its nibbles: 0x21 gives G1 index 1 and G2 index 2; a
        ' nibble above the combo's item count makes the assignment throw.
        Form1.ComboBox_G1.SelectedIndex = (G1_G2_Modus And &HF)
        Form1.ComboBox_G2.SelectedIndex = (G1_G2_Modus And &HF0) >> 4

        ' A nonzero mode stores a 7-bit count plus a flag in bit 7, so 0x85 shows 5 with
        ' ComboBox_G1Min index 1.
        If Form1.ComboBox_G1.SelectedIndex > 0 Then
            Form1.NumericUpDown_G1.Value = G1_Wert And &H7F
            Form1.ComboBox_G1Min.SelectedIndex = (G1_Wert And &H80) >> 7
        Else
            ' Mode 0 instead treats G1_Wert as low byte and G1_Wert_4 as high byte; for example
            ' 0xE8 and 0x03 give 1000.
            Doppelbyte(G1_Wert, G1_Wert_4, G1_G2)
            ' A zero result, as from an unwritten buffer, falls back to 1000 rather than showing
            ' 0.
            If G1_G2 > 0 Then
                Form1.NumericUpDown_KWH.Value = G1_G2
            Else
                Form1.NumericUpDown_KWH.Value = 1000
            End If
        End If

        ' Same decoding as G1, using G2_Wert and G2_Wert_4.
        If Form1.ComboBox_G2.SelectedIndex > 0 Then
            Form1.NumericUpDown_G2.Value = G2_Wert And &H7F
            Form1.ComboBox_G2Min.SelectedIndex = (G2_Wert And &H80) >> 7
        Else
            Doppelbyte(G2_Wert, G2_Wert_4, G1_G2)
            If G1_G2 > 0 Then
                Form1.NumericUpDown_KVARH.Value = G1_G2
            Else
                Form1.NumericUpDown_KVARH.Value = 1000
            End If
        End If

        ' Bits 0-1 select the input current range, and bits 2, 3 and 4 each pick the index (0 or
        ' 1) of one phase combo.
        Form1.ComboBox_Eingangsstrom.SelectedIndex = Eing_Strom_Einheit_I And &H3
        Form1.ComboBox_StromL1.SelectedIndex = (Eing_Strom_Einheit_I And &H4) >> 2
        Form1.ComboBox_StromL2.SelectedIndex = (Eing_Strom_Einheit_I And &H8) >> 3
        Form1.ComboBox_StromL3.SelectedIndex = (Eing_Strom_Einheit_I And &H10) >> 4

        ' Each phase value is stored as a low byte followed by a high byte.
        Doppelbyte(Primärstrom_L, Primärstrom_H, Primärstrom)
        Form1.NumericUpDown_Primärstrom.Value = Primärstrom

        Doppelbyte(Strom_L1_L, Strom_L1_H, Strom_L1)
        Form1.NumericUpDown_StromL1.Value = Strom_L1
        Doppelbyte(Strom_L2_L, Strom_L2_H, Strom_L2)
        Form1.NumericUpDown_StromL2.Value = Strom_L2
        Doppelbyte(Strom_L3_L, Strom_L3_H, Strom_L3)
        Form1.NumericUpDown_StromL3.Value = Strom_L3

        ' Each analog output byte packs a start code in bits 0-2 and an end code in the bits
        ' above; 42 (0x2A) shows start 2 and end 5.
        Form1.NumericUpDown_AnMAA1.Value = Ausgang1 And &H7
        Form1.NumericUpDown_EndMAA1.Value = Ausgang1 >> 3
        Form1.NumericUpDown_AnMAA2.Value = Ausgang2 And &H7
        Form1.NumericUpDown_EndMAA2.Value = Ausgang2 >> 3
        Form1.NumericUpDown_AnMAA3.Value = Ausgang3 And &H7
        Form1.NumericUpDown_EndMAA3.Value = Ausgang3 >> 3

        Form1.ComboBox_Eingangsspg.SelectedIndex = (Eing_Spg_Messung And &HC) >> 2
        ' Only an upper value of exactly 1 selects L-N; 0 and any other value, such as 2, select
        ' L-L.
        If (Eing_Spg_Messung >> 4) = 1 Then
            Form1.RadioButton_L_N.Checked = True
            Form1.RadioButton_L_L.Checked = False
        Else
            Form1.RadioButton_L_N.Checked = False
            Form1.RadioButton_L_L.Checked = True
        End If

        Doppelbyte(Primärspg_L, Primärspg_H, Primärspg)
        Form1.NumericUpDown_Primärspg.Value = Primärspg

        Doppelbyte(Spannung_L1_L, Spannung_L1_H, Spannung_L1)
        Form1.NumericUpDown_SpgL1.Value = Spannung_L1
        Doppelbyte(Spannung_L2_L, Spannung_L2_H, Spannung_L2)
        Form1.NumericUpDown_SpgL2.Value = Spannung_L2
        Doppelbyte(Spannung_L3_L, Spannung_L3_H, Spannung_L3)
        Form1.NumericUpDown_SpgL3.Value = Spannung_L3

        Form1.NumericUpDown_AnMAA4.Value = Ausgang4 And &H7
        Form1.NumericUpDown_EndMAA4.Value = Ausgang4 >> 3
        Form1.NumericUpDown_AnMAA5.Value = Ausgang5 And &H7
        Form1.NumericUpDown_EndMAA5.Value = Ausgang5 >> 3
        Form1.NumericUpDown_AnMAA6.Value = Ausgang6 And &H7
        Form1.NumericUpDown_EndMAA6.Value = Ausgang6 >> 3

        Form1.NumericUpDown_AnFreq.Value = Frequenz_A
        Form1.NumericUpDown_EndFreq.Value = Frequenz_E

        Form1.NumericUpDown_AnMAA7.Value = Ausgang7 And &H7
        Form1.NumericUpDown_EndMAA7.Value = Ausgang7 >> 3

        ' Bits 0-1 choose the W unit, bits 2-3 the VAR unit and all bits from 4 up the VA unit.
        Form1.ComboBox_EinhW.SelectedIndex = Einheit_PQS And &H3
        Form1.ComboBox_EinhVAR.SelectedIndex = (Einheit_PQS And &HC) >> 2
        Form1.ComboBox_EinhVA.SelectedIndex = Einheit_PQS >> 4

        Doppelbyte(Beginn_P_L, Beginn_P_H, Anfang_P)
        ' Start values are kept as unsigned magnitudes and shown negated, so a stored 500 appears
        ' as -500.
        Form1.NumericUpDown_AnWatt.Value = Anfang_P * -1

        Doppelbyte(Endwert_P_L, Endwert_P_H, Ende_P)
        Form1.NumericUpDown_EndWatt.Value = Ende_P

        Doppelbyte(Beginn_Q_L, Beginn_Q_H, Anfang_Q)
        Form1.NumericUpDown_AnVAR.Value = Anfang_Q * -1

        Doppelbyte(Endwert_Q_L, Endwert_Q_H, Ende_Q)
        Form1.NumericUpDown_EndVAR.Value = Ende_Q

        Doppelbyte(Beginn_S_L, Beginn_S_H, Anfang_S)
        Form1.NumericUpDown_AnVA.Value = Anfang_S * -1

        Doppelbyte(Endwert_S_L, Endwert_S_H, Ende_S)
        Form1.NumericUpDown_EndVA.Value = Ende_S

        ' The power factor is stored in hundredths: a stored 85 shows 0.85.
        Form1.NumericUpDown_AnCos.Value = Cos_Anf / 100
        Form1.NumericUpDown_EndCos.Value = Cos_Ende / 100

        ' Bits 0-3 of Ausgang8_11_Eins_Zwei belong to outputs 8 to 11 in order; a set bit checks
        ' "eins" and a clear bit checks "zwei".
        Cos_Ende = Ausgang8_11_Eins_Zwei And &H1
        If (Ausgang8_11_Eins_Zwei And &H1) = 1 Then
            Form1.RadioButton_A8_eins.Checked = True
            Form1.RadioButton_A8_zwei.Checked = False
        Else
            Form1.RadioButton_A8_eins.Checked = False
            Form1.RadioButton_A8_zwei.Checked = True
        End If
        If (Ausgang8_11_Eins_Zwei And &H2) = 2 Then
            Form1.RadioButton_A9_zwei.Checked = False
            Form1.RadioButton_A9_eins.Checked = True
        Else
            Form1.RadioButton_A9_zwei.Checked = True
            Form1.RadioButton_A9_eins.Checked = False
        End If
        If (Ausgang8_11_Eins_Zwei And &H4) = 4 Then
            Form1.RadioButton_A10_zwei.Checked = False
            Form1.RadioButton_A10_eins.Checked = True
        Else
            Form1.RadioButton_A10_zwei.Checked = True
            Form1.RadioButton_A10_eins.Checked = False
        End If
        If (Ausgang8_11_Eins_Zwei And &H8) = 8 Then
            Form1.RadioButton_A11_zwei.Checked = False
            Form1.RadioButton_A11_eins.Checked = True
        Else
            Form1.RadioButton_A11_zwei.Checked = True
            Form1.RadioButton_A11_eins.Checked = False
        End If

        'Negative Werte maskieren:
        If Form1.RadioButton_A8_zwei.Checked = True Then
            Form1.NumericUpDown_AnMAA8.Value = Ausgang8_Anf * -1
        Else : Form1.NumericUpDown_AnMAA8.Value = Ausgang8_Anf
        End If
        Form1.NumericUpDown_EndMAA8.Value = Ausgang8_Ende
        If Form1.RadioButton_A9_zwei.Checked = True Then
            Form1.NumericUpDown_AnMAA9.Value = Ausgang9_Anf * -1
        Else : Form1.NumericUpDown_AnMAA9.Value = Ausgang9_Anf
        End If
        Form1.NumericUpDown_EndMAA9.Value = Ausgang9_Ende
        If Form1.RadioButton_A10_zwei.Checked = True Then
            Form1.NumericUpDown_AnMAA10.Value = Ausgang10_Anf * -1
        Else : Form1.NumericUpDown_AnMAA10.Value = Ausgang10_Anf
        End If
        Form1.NumericUpDown_EndMAA10.Value = Ausgang10_Ende
        If Form1.RadioButton_A11_zwei.Checked = True Then
            Form1.NumericUpDown_AnMAA11.Value = Ausgang11_Anf * -1
        Else : Form1.NumericUpDown_AnMAA11.Value = Ausgang11_Anf
        End If
        Form1.NumericUpDown_EndMAA11.Value = Ausgang11_Ende

        ' A zero end value for output 8 is taken as an unusable stored block, and fixed values
        ' replace all the "_4" fields together; 15 sets all four eins/zwei bits.
        If Ausgang8_Ende_4 = 0 Then                  'Fester Speicherplatz, wenn Speicher überbeschrieben
            Ausgang1_1 = 10
            Ausgang2_2 = 18
            Ausgang3_3 = 2
            Ausgang4_4 = 6
            Ausgang8_Anf_4 = 0
            Ausgang8_Ende_4 = 20
            Ausgang9_Anf_4 = 0
            Ausgang9_Ende_4 = 20
            Ausgang10_Anf_4 = 0
            Ausgang10_Ende_4 = 20
            Ausgang11_Anf_4 = 0
            Ausgang11_Ende_4 = 20
            Ausgang8_11_Eins_Zwei_4 = 15
        End If

    End Sub

    '###########################################################
    'Subroutine für Byte2 (oberes Byte) und Byte1 (unteres Byte)
    'wird für die Auszugebende Stromwandlung und -speicherung gebraucht
    '###########################################################


    Sub Einzelbyte(ByVal Dbl_Byte As UInt16, ByRef Byte_L As Byte, ByRef Byte_H As Byte)

        ' Reverse of Doppelbyte: 4660 (0x1234) gives Byte_H 0x12 and Byte_L 0x34.
        Byte_H = (Dbl_Byte And &HFF00) >> 8 'höherwertiges Byte
        Byte_L = Dbl_Byte And &HFF  'niederwertiges Byte

    End Sub

    '###########################################################
    'Subroutine für 2 Byte
    '###########################################################

    Sub Doppelbyte(ByVal Byte_L As Byte, ByVal Byte_H As Byte, ByRef Dbl_Byte As UInt16)

        Dim Byte_h16 As UInt16

        ' Widening to UInt16 comes first because VB masks a Byte shift count to 0-7, so shifting a
        ' Byte by 8 would not move it at all.
        Byte_h16 = Byte_H   'für Konvertierung auf 16 Bit

        Byte_h16 = Byte_h16 << 8    'höherwertiges Byte

        ' The low byte fills only bits 0-7, so the addition never carries: L 0x34 and H 0x12 give
        ' 0x1234 (4660).
        Dbl_Byte = Byte_h16 + Byte_L    'niederwertiges Byte

    End Sub

    '###########################################################
    ' Subroutine für 4 Byte
    '###########################################################
    Sub Doppelword(ByVal Byte_0 As Byte, ByVal Byte_1 As Byte, ByVal Byte_2 As Byte, ByVal Byte_3 As Byte, ByRef Dbl_Byte As UInt64)

        ' Each byte is widened before use so that the shifts and sums run in 64 bits and no byte
        ' is lost.
        Dim Byte_0_2, Byte_1_2, Byte_2_2, Byte_3_2 As UInt64    'Konvertierung, um 64Bit zu bekommen

        ' Bytes are joined from the highest (Byte_3) down to the lowest (Byte_0), shifting 8 bits
        ' before each addition; bytes 1, 2, 3, 4 give 0x04030201. The result always fits in 32
        ' bits.
        Byte_3_2 = Byte_3
        Dbl_Byte = Byte_3_2 << 8
        Byte_2_2 = Byte_2
        Dbl_Byte = Dbl_Byte + Byte_2_2
        Dbl_Byte = Dbl_Byte << 8
        Byte_1_2 = Byte_1
        Dbl_Byte = Dbl_Byte + Byte_1_2
        Dbl_Byte = Dbl_Byte << 8
        Byte_0_2 = Byte_0
        Dbl_Byte = Dbl_Byte + Byte_0_2

    End Sub

    '###########################################################
    ' Subroutine für Konvertierung 4 Byte auf 4 Single-Byte
    '###########################################################
    Sub Dbl_Word(ByVal Double_Word As UInt32, ByRef Byte_1 As Byte, ByRef Byte_2 As Byte, ByRef Byte_3 As Byte, ByRef Byte_4 As Byte)

        Dim Double_Word2 As UInt32

        ' Each byte is masked out and then shifted down, so 0x04030201 yields Byte_1 = 1, Byte_2 =
        ' 2, Byte_3 = 3 and Byte_4 = 4.
        Double_Word2 = Double_Word And &HFF000000UL
        Byte_4 = Double_Word2 >> 24

        Double_Word2 = Double_Word And &HFF0000UL
        Byte_3 = Double_Word2 >> 16

        Double_Word2 = Double_Word And &HFF00UL
        Byte_2 = Double_Word2 >> 8

        Double_Word2 = Double_Word And &HFFUL
        Byte_1 = Double_Word2

    End Sub

    '###########################################################
    'Subroutine zum Ermitteln der Anfangswerte (bei 4 mA Analog-Ausgang)
    '###########################################################

    Sub Anfangswerte(ByVal Zero As Byte, ByRef Byte_L As Byte, ByRef Byte_H As Byte)
        ' Only the low 3 bits count, giving codes 0 to 7; codes 5 to 7 match no Case, so Byte_L
        ' and Byte_H keep whatever the caller passed in.
        Zero = Zero And &H7

        ' Read as a 16-bit value, codes 0 to 4 give 0, 82, 164, 246 and 328 (1 × 256 + 72), so
        ' each step adds 82.
        Select Case Zero

            Case 0
                Byte_L = 0
                Byte_H = 0
            Case 1
                Byte_L = 82
                Byte_H = 0
            Case 2
                Byte_L = 164
                Byte_H = 0
            Case 3
                Byte_L = 246
                Byte_H = 0
            Case 4
                Byte_L = 72
                Byte_H = 1

        End Select

    End Sub
End Module
