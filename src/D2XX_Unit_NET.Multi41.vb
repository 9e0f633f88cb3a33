Option Strict Off
Option Explicit On
Imports FTD2XX_NET
Imports System.IO.Ports

Partial Public Module D2XX_Unit_NET


#Region "Konfigurationsliste - Laden /Speichern/ Lesen "


    ''' <summary>
    ''' Reads a configuration block from fixed positions in Konfig_Daten into the module fields,
    ''' then fills the Multi41 window from them. The positions are a fixed layout, so moving one
    ''' index shifts the meaning of every field read from it.
    ''' </summary>
    Public Sub Datei_Lesen_4()

        ' Datei beim klicken des Button "Laden" in die ComboBox laden

        Datei_Kennung = Konfig_Daten(0) ' Low-Byte = Kennung  High-Byte = 0
        ' Ausgang1_1 = Low-Byte : Eingang zu Ausgang,  High-Byte: 0 / 1 ( 0=analog 1=Relais)
        ' Ausgang2_2 = Low-Byte : Eingang zu Ausgang,  High-Byte: 0 / 1 ( 0=analog 1=Relais)
        ' Ausgang3_3 = Low-Byte : Eingang zu Ausgang,  High-Byte: 0 / 1 ( 0=analog 1=Relais)
        ' Ausgang4_4 = Low-Byte : Eingang zu Ausgang,  High-Byte: 0 / 1 ( 0=analog 1=Relais)

        Ausgang1_1 = Konfig_Daten(130)
        Ausgang2_2 = Konfig_Daten(131)
        Ausgang3_3 = Konfig_Daten(132)
        Ausgang4_4 = Konfig_Daten(133)

        ' Ausgang8_Anf_4 = Low-Byte : 0 .. 20 mA  / Start    High-Byte  Eins/Zwei
        ' Ausgang8_Ende_4 = Low-Byte : 0 .. 20 mA  / Ende
        ' Ausgang9_Anf_4 = Low-Byte : 0 .. 20 mA  / Start
        ' Ausgang9_Ende_4 = Low-Byte : 0 .. 20 mA  / Ende
        ' Ausgang10_Anf_4 = Low-Byte : 0 .. 20 mA  / Start
        ' Ausgang10_Ende_4 = Low-Byte : 0 .. 20 mA  / Ende
        ' Ausgang11_Anf_4 = Low-Byte : 0 .. 20 mA  / Start
        ' Ausgang11_Ende_4 = Low-Byte : 0 .. 20 mA  / Ende
        ' Ausgang8_11_Eins_Zwei_4

        ' G1_Wert_4 = Low-Byte (Grenze 1 )  / High-Byte  ( Min/Max)
        ' G2_Wert_4 = Low-Byte (Grenze 2 )  / High-Byte  ( Min/Max)

        G1_Wert_4 = Konfig_Daten(139)
        G2_Wert_4 = Konfig_Daten(140)

        Ausgang8_Anf_4 = Konfig_Daten(141)
        Ausgang8_Ende_4 = Konfig_Daten(142)
        Ausgang9_Anf_4 = Konfig_Daten(143)
        Ausgang9_Ende_4 = Konfig_Daten(144)
        Ausgang10_Anf_4 = Konfig_Daten(145)
        Ausgang10_Ende_4 = Konfig_Daten(146)
        Ausgang11_Anf_4 = Konfig_Daten(147)
        Ausgang11_Ende_4 = Konfig_Daten(148)
        Ausgang8_11_Eins_Zwei_4 = Konfig_Daten(149)    ' Bit0-3 Ausgang 8-11    8=Bit0  9=Bit1 10=Bit2 11=bit3   0=MAAxE1   1=MAAxE2

        ' G1_G2_Modus = Low-Nibble (G1)  /  High-Nibble (G2)
        ' Strom_Skalierung = Low-Byte n / High-Byte n
        ' Primärstrom_L = Low-Byte / Primärstrom_H = High-Byte
        ' Sekundärstrom_L = Low-Byte / Sekundärstrom_H = High-Byte
        ' Spannung_Eingang_Mes = Low-Nibble ( 0=stJNL / 1=hJNH )  / High-Nibble ( 0= L-N / 1=L-L )
        ' Primärspg_L = Low-Byte / Primärspg_H = High-Byte
        ' SekundärSpg_L = Low-Byte / SekundärSpg_H = High-Byte
        ' Frequenz_Anf = Low-Byte ( 42 - 67 ) / High-Byte ( nicht belegt )
        ' Frequenz_Ende = Low-Byte ( 42 - 67 ) / High-Byte ( nicht belegt )
        ' Einheit_PQS = Low-Nibble P ( 0=kW / 1=MW )  / High-Nibble Q ( 0=kVAR / 1=MVAR )
        ' Einheit_VA =High-Nibble S ( 0=kVA / 1=MVA )
        ' Beginn_P_L Low-Byte / Beginn_P_H High-Byte
        ' Endwert_P_L  Low-Byte / Endwert_P_H = High-Byte
        ' Anfang_Q_L Low-Byte / Anfang_Q_H = High-Byte
        ' Endwert_Q_L Low-Byte / Endwert_Q_H = High-Byte
        ' Anfang_S_L Low-Byte / Anfang_S_H = High-Byte
        ' Endwert_S_L Low-Byte / Endwert_S_H = High-Byte
        ' Cosinus_Anf Low-Byte Wert n (Wert*100) / High-Byte ( nicht belegt )
        ' Cosinus_Ende Low-Byte Wert n (Wert*100) / High-Byte ( nicht belegt )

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
        ' Read below as three fields: bits 0-1 give ComboBox_Netzart_Auswahl, bits 2-3 give
        ' ComboBox_Eingangsspg, and the upper nibble chooses L-N or L-L. Example: &H16 gives
        ' Netzart 2, Eingangsspg 1 and L-N.
        Eing_Spg_Messung = Konfig_Daten(163)    ' Bit0.1 Spg-Messung 0=L-N 1=L-L  0=1xJN  1=10xJN 2=nur L2 angeschlossen
        ' Bit2 X.0=stJNL  X.1=hJNH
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


        Einheit_PQS = Konfig_Daten(178)     ' bit0-1Watt  2-3=VAR  4-7=VA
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
        Ausgang8_11_Eins_Zwei = Konfig_Daten(201)  ' Bit0-3 Ausgang 8-11    8=Bit0  9=Bit1 10=Bit2 11=bit3   0=MAAxE1   1=MAAxE2
        ' Bit 4 Ausgang 8  0=nicht invertiert  1= invertiert
        ' Bit 5 Ausgang 9  0=nicht invertiert  1= invertiert
        ' Bit 6 Ausgang 10  0=nicht invertiert  1= invertiert
        ' Bit 7 Ausgang 11  0=nicht invertiert  1= invertiert

        G1_Wert = Konfig_Daten(202) ' Low-Byte (Grenze 1 )  / High-Byte  ( Min/Max)
        G2_Wert = Konfig_Daten(203) ' Low-Byte (Grenze 2 )  / High-Byte  ( Min/Max)

        'Standard-Werte setzen

        If Ausgang8_Ende_4 = 0 Then
            ' A zero end value for output 8 marks the output block as unset. The whole output set
            ' is then replaced, including the four assignments read at 130-133. Under Gerätetyp 2,
            ' the codes 10, 18, 2 and 6 select StromL1, SpannungL1, Wirkleistung1 and
            ' Leistungsfaktor below. These four are distinct, so each assignment list below keeps
            ' its own selected entry.
            Ausgang1_1 = 10
            Ausgang2_2 = 18
            Ausgang3_3 = 2
            Ausgang4_4 = 6

            ' Ausgang8_Anf_4 = Low-Byte : 0 .. 20 mA  / Start    High-Byte  Eins/Zwei
            ' Ausgang8_Ende_4 = Low-Byte : 0 .. 20 mA  / Ende
            ' Ausgang9_Anf_4 = Low-Byte : 0 .. 20 mA  / Start
            ' Ausgang9_Ende_4 = Low-Byte : 0 .. 20 mA  / Ende
            ' Ausgang10_Anf_4 = Low-Byte : 0 .. 20 mA  / Start
            ' Ausgang10_Ende_4 = Low-Byte : 0 .. 20 mA  / Ende
            ' Ausgang11_Anf_4 = Low-Byte : 0 .. 20 mA  / Start
            ' Ausgang11_Ende_4 = Low-Byte : 0 .. 20 mA  / Ende

            'Standard-Werte setzen
            Ausgang8_Anf_4 = 0     ' mA Eins/Zwei COS-Funktion negativ : Phi größer 90 Grad
            ' The default range for every analog output is 0 to 20.
            Ausgang8_Ende_4 = 20
            Ausgang9_Anf_4 = 0     ' Eins/Zwei
            Ausgang9_Ende_4 = 20
            Ausgang10_Anf_4 = 0     ' Eins/Zwei
            Ausgang10_Ende_4 = 20
            Ausgang11_Anf_4 = 0     ' Eins/Zwei
            Ausgang11_Ende_4 = 20
            ' 15 is binary 1111, which sets bits 0-3. Every bit test below then sees the eins
            ' state, so with these defaults no start value is negated.
            Ausgang8_11_Eins_Zwei_4 = 15  ' Bit0-3 Ausgang 8-11    8=Bit0  9=Bit1 10=Bit2 11=bit3   0=MAAxE1   1=MAAxE2




        End If


        ' Werte in Fenster setzen

        ' Netzart Auswählen ( L1-SpgN / L1-L2 (ab FW 2,8)

        Multi41.ComboBox_Netzart_Auswahl.SelectedIndex = Eing_Spg_Messung And &H3

        ' Each nibble becomes a list index. Example: &H21 gives G1 index 1 and G2 index 2. Setting
        ' SelectedIndex at or beyond the item count throws ArgumentOutOfRangeException, so each
        ' nibble must stay below its list's count.
        Multi41.ComboBox_G1.SelectedIndex = G1_G2_Modus And &HF   ' (G1 Low-Nibble )
        Multi41.ComboBox_G2.SelectedIndex = (G1_G2_Modus And &HF0) >> 4  ' (G2 High-Nibble )

        ' Receives the combined 16-bit value for G1 or G2 when that limit's mode is 0.
        Dim wert_tmp As UInt16                            ' temporärer Wert mit Messbereich KW/H  KV25

        ' G1 Lesen und setzen
        If Multi41.ComboBox_G1.SelectedIndex > 0 Then
            ' Bits 0-6 are the limit value (0-127) and bit 7 is the Min/Max choice. Example: &H85
            ' gives value 5 with ComboBox_G1Min index 1.
            Multi41.NumericUpDown_G1.Value = G1_Wert And &H7F  ' Low-Byte unter Berücksichtigung des Vorzeichens
            Multi41.ComboBox_G1Min.SelectedIndex = (G1_Wert And &H80) >> 7  ' 1 = Min bei MSB = 1

        Else   '---- Temp-Wert setzen bei KW/H oder KW/25 -----

            ' In mode 0 the byte is not a limit. Here G1_Wert is the low byte and G1_Wert_4 the
            ' high byte of one 16-bit value.
            Doppelbyte(G1_Wert, G1_Wert_4, wert_tmp)
            If wert_tmp > 0 Then
                Multi41.NumericUpDown_KWH.Value = wert_tmp
            Else
                ' A combined value of zero is shown as 1000 instead, so the control never shows 0.
                Multi41.NumericUpDown_KWH.Value = 1000
            End If
        End If
        ' G2 Lesen und setzen
        If Multi41.ComboBox_G2.SelectedIndex > 0 Then
            ' Same layout as G1: bits 0-6 are the value and bit 7 selects ComboBox_G2Min.
            Multi41.NumericUpDown_G2.Value = G2_Wert And &H7F  ' Low-Byte unter Berücksichtigung des Vorzeichens
            Multi41.ComboBox_G2Min.SelectedIndex = (G2_Wert And &H80) >> 7  ' 1 = Min bei MSB = 1

        Else  '---- Temp-Wert setzen bei KVARH  oder KV25 -----

            ' Mode 0 for G2 combines G2_Wert (low) and G2_Wert_4 (high), with the same
            ' zero-to-1000 fallback.
            Doppelbyte(G2_Wert, G2_Wert_4, wert_tmp)
            If wert_tmp > 0 Then
                Multi41.NumericUpDown_KVARH.Value = wert_tmp
            Else
                Multi41.NumericUpDown_KVARH.Value = 1000
            End If


        End If

        ' Strommessung
        Multi41.ComboBox_Eingangsstrom.SelectedIndex = Eing_Strom_Einheit_I And &H3

        ' Bits 0-1 select the input current range. Bits 2, 3 and 4 each give a 0/1 index for L1,
        ' L2 and L3. Example: &H15 (10101) gives range 1, L1 1, L2 0 and L3 1.
        Multi41.ComboBox_StromL1.SelectedIndex = (Eing_Strom_Einheit_I And &H4) >> 2
        Multi41.ComboBox_StromL2.SelectedIndex = (Eing_Strom_Einheit_I And &H8) >> 3
        Multi41.ComboBox_StromL3.SelectedIndex = (Eing_Strom_Einheit_I And &H10) >> 4

        ' Setting NumericUpDown.Value outside Minimum..Maximum throws ArgumentOutOfRangeException.
        ' Every combined value here must therefore fit its control's range.
        Doppelbyte(Primärstrom_L, Primärstrom_H, Primärstrom)
        Multi41.NumericUpDown_Primärstrom.Value = Primärstrom

        Doppelbyte(Strom_L1_L, Strom_L1_H, Strom_L1)
        Multi41.NumericUpDown_StromL1.Value = Strom_L1

        Doppelbyte(Strom_L2_L, Strom_L2_H, Strom_L2)
        Multi41.NumericUpDown_StromL2.Value = Strom_L2
        Doppelbyte(Strom_L3_L, Strom_L3_H, Strom_L3)
        Multi41.NumericUpDown_StromL3.Value = Strom_L3

        ' Gesamtspannungsmessung
        Multi41.ComboBox_Eingangsspg.SelectedIndex = (Eing_Spg_Messung And &HC) >> 2

        ' Only an upper nibble of exactly 1 selects L-N. Any other upper value, including 0,
        ' selects L-L.
        If (Eing_Spg_Messung >> 4) = 1 Then
            Multi41.RadioButton_L_N.Checked = True
            Multi41.RadioButton_L_L.Checked = False
        Else
            Multi41.RadioButton_L_N.Checked = False
            Multi41.RadioButton_L_L.Checked = True
        End If
        Doppelbyte(Primärspg_L, Primärspg_H, Primärspg)
        Multi41.NumericUpDown_Primärspg.Value = Primärspg

        ' Spannungsmessung L1 L2 L3

        Doppelbyte(Spannung_L1_L, Spannung_L1_H, Spannung_L1)
        Multi41.NumericUpDown_SpgL1.Value = Spannung_L1

        Doppelbyte(Spannung_L2_L, Spannung_L2_H, Spannung_L2)
        Multi41.NumericUpDown_SpgL2.Value = Spannung_L2
        Doppelbyte(Spannung_L3_L, Spannung_L3_H, Spannung_L3)
        Multi41.NumericUpDown_SpgL3.Value = Spannung_L3
        ' Frequenz
        Multi41.NumericUpDown_AnFreq.Value = Frequenz_A
        Multi41.NumericUpDown_EndFreq.Value = Frequenz_E

        ' PQS Eingab-Form

        Multi41.ComboBox_EinhW.SelectedIndex = Einheit_PQS And &H3  ' Bit 0 und Bit 1 für Einheit (W)
        ' Bits 2-3 give a 0-3 index. Example: &H24 gives W index 0, VAR index 1 and VA index 2.
        Multi41.ComboBox_EinhVAR.SelectedIndex = (Einheit_PQS And &HC) >> 2  ' Bit 2 und Bit 3 für Einheit (VAR)
        ' This shift keeps all of bits 4-7 as the index, so those four bits together must stay
        ' below the item count of ComboBox_EinhVA.
        Multi41.ComboBox_EinhVA.SelectedIndex = Einheit_PQS >> 4  ' Bit 4 und Bit 5 für Einheit (VA)

        '  Wirkleistung anfang und Ende
        ' Anfang invers behandeln
        Doppelbyte(Beginn_P_L, Beginn_P_H, Anfang_P)
        ' Start values are stored as magnitudes and shown negated. Example: a stored 500 appears
        ' as -500. The control's Minimum must allow the negative value.
        Multi41.NumericUpDown_AnWatt.Value = Anfang_P * -1

        Doppelbyte(Endwert_P_L, Endwert_P_H, Ende_P)
        Multi41.NumericUpDown_EndWatt.Value = Ende_P

        ' Blindleistung anfang und Ende
        Doppelbyte(Beginn_Q_L, Beginn_Q_H, Anfang_Q)

        ' Anfang invers behandeln
        Multi41.NumericUpDown_AnVAR.Value = Anfang_Q * -1

        Doppelbyte(Endwert_Q_L, Endwert_Q_H, Ende_Q)
        Multi41.NumericUpDown_EndVAR.Value = Ende_Q

        ' Scheinleistung anfang und Ende
        Doppelbyte(Beginn_S_L, Beginn_S_H, Anfang_S)
        ' Anfang invers behandeln
        Multi41.NumericUpDown_AnVA.Value = Anfang_S * -1

        Doppelbyte(Endwert_S_L, Endwert_S_H, Ende_S)
        Multi41.NumericUpDown_EndVA.Value = Ende_S

        'cos-Phi - Konfiguration

        Multi41.NumericUpDown_AnCos.Value = Cos_Anf / 100    '  dezimal 95
        Multi41.NumericUpDown_EndCos.Value = Cos_Ende / 100

        ' MA-Ausgänge zuweisen und MAAxE1 bzw. Ana einstellen
        Cos_Ende = Ausgang8_11_Eins_Zwei_4 And &H1


        ' Only for Gerätetyp 2 are the output codes mapped to names and the eins/zwei and mA
        ' fields filled. For other types Aus1..Aus4 and those controls keep whatever they held
        ' before this call.
        If Gerätetyp = 2 Then

            '--------------------------------

            ' Ausgang1 -----------------------
            Select Case Ausgang1_1
                ' Output codes are even numbers from 0 to 20. A code not listed leaves Aus1
                ' unchanged from its previous value.
                Case 10
                    Aus1 = StromL1
                Case 12
                    Aus1 = StromL2

                Case 8
                    Aus1 = StromL3
                Case 18
                    Aus1 = SpannungL1

                Case 20
                    Aus1 = SpannungL2

                Case 16
                    Aus1 = SpannungL3

                Case 14
                    Aus1 = Frequenz1

                Case 2
                    Aus1 = Wirkleistung1

                    ' The bit tested follows the chosen quantity, not the output: bit 0 for
                    ' Wirkleistung1, bit 1 for Blindleistung, bit 2 for Scheinleistung, bit 3 for
                    ' Leistungsfaktor. A set bit checks eins. Current, voltage and frequency leave
                    ' both radio buttons as they were.
                    If (Ausgang8_11_Eins_Zwei_4 And 1) = 1 Then
                        Multi41.RadioButton_A8_eins.Checked = True
                        Multi41.RadioButton_A8_zwei.Checked = False
                    Else
                        Multi41.RadioButton_A8_eins.Checked = False
                        Multi41.RadioButton_A8_zwei.Checked = True
                    End If

                Case 4
                    Aus1 = Blindleistung

                    If (Ausgang8_11_Eins_Zwei_4 And 2) = 2 Then
                        Multi41.RadioButton_A8_zwei.Checked = False
                        Multi41.RadioButton_A8_eins.Checked = True
                    Else
                        Multi41.RadioButton_A8_zwei.Checked = True
                        Multi41.RadioButton_A8_eins.Checked = False

                    End If

                Case 0
                    Aus1 = Scheinleistung

                    If (Ausgang8_11_Eins_Zwei_4 And 4) = 4 Then
                        Multi41.RadioButton_A8_zwei.Checked = False
                        Multi41.RadioButton_A8_eins.Checked = True
                    Else
                        Multi41.RadioButton_A8_zwei.Checked = True
                        Multi41.RadioButton_A8_eins.Checked = False
                    End If


                Case 6
                    Aus1 = Leistungsfaktor
                    If (Ausgang8_11_Eins_Zwei_4 And 8) = 8 Then
                        Multi41.RadioButton_A8_zwei.Checked = False
                        Multi41.RadioButton_A8_eins.Checked = True
                    Else
                        Multi41.RadioButton_A8_zwei.Checked = True
                        Multi41.RadioButton_A8_eins.Checked = False
                    End If

            End Select

            '--------------------------------

            ' Ausgang2 -----------------------
            Select Case Ausgang2_2
                ' Same code table as output 1. Power and power-factor choices set the A9 radio
                ' buttons.
                Case 10
                    Aus2 = StromL1

                Case 12
                    Aus2 = StromL2

                Case 8
                    Aus2 = StromL3
                Case 18
                    Aus2 = SpannungL1

                Case 20
                    Aus2 = SpannungL2

                Case 16
                    Aus2 = SpannungL3

                Case 14
                    Aus2 = Frequenz1

                Case 2
                    Aus2 = Wirkleistung1

                    If (Ausgang8_11_Eins_Zwei_4 And 1) = 1 Then
                        Multi41.RadioButton_A9_zwei.Checked = False
                        Multi41.RadioButton_A9_eins.Checked = True

                    Else
                        Multi41.RadioButton_A9_zwei.Checked = True
                        Multi41.RadioButton_A9_eins.Checked = False
                    End If
                Case 4
                    Aus2 = Blindleistung
                    If (Ausgang8_11_Eins_Zwei_4 And 2) = 2 Then
                        Multi41.RadioButton_A9_zwei.Checked = False
                        Multi41.RadioButton_A9_eins.Checked = True
                    Else
                        Multi41.RadioButton_A9_zwei.Checked = True
                        Multi41.RadioButton_A9_eins.Checked = False
                    End If

                Case 0
                    Aus2 = Scheinleistung
                    If (Ausgang8_11_Eins_Zwei_4 And 4) = 4 Then
                        Multi41.RadioButton_A9_zwei.Checked = False
                        Multi41.RadioButton_A9_eins.Checked = True
                    Else
                        Multi41.RadioButton_A9_zwei.Checked = True
                        Multi41.RadioButton_A9_eins.Checked = False
                    End If

                Case 6
                    Aus2 = Leistungsfaktor
                    If (Ausgang8_11_Eins_Zwei_4 And 8) = 8 Then
                        Multi41.RadioButton_A9_zwei.Checked = False
                        Multi41.RadioButton_A9_eins.Checked = True
                    Else
                        Multi41.RadioButton_A9_zwei.Checked = True
                        Multi41.RadioButton_A9_eins.Checked = False
                    End If

            End Select

            '--------------------------------
            ' Ausgang3 -----------------------
            Select Case Ausgang3_3
                ' Same code table. Power and power-factor choices set the A10 radio buttons.
                Case 10
                    Aus3 = StromL1
                Case 12
                    Aus3 = StromL2

                Case 8
                    Aus3 = StromL3
                Case 18
                    Aus3 = SpannungL1

                Case 20
                    Aus3 = SpannungL2

                Case 16
                    Aus3 = SpannungL3

                Case 14
                    Aus3 = Frequenz1

                Case 2
                    Aus3 = Wirkleistung1
                    If (Ausgang8_11_Eins_Zwei_4 And 1) = 1 Then
                        Multi41.RadioButton_A10_zwei.Checked = False
                        Multi41.RadioButton_A10_eins.Checked = True
                    Else
                        Multi41.RadioButton_A10_zwei.Checked = True
                        Multi41.RadioButton_A10_eins.Checked = False
                    End If

                Case 4
                    Aus3 = Blindleistung
                    If (Ausgang8_11_Eins_Zwei_4 And 2) = 2 Then
                        Multi41.RadioButton_A10_zwei.Checked = False
                        Multi41.RadioButton_A10_eins.Checked = True
                    Else
                        Multi41.RadioButton_A10_zwei.Checked = True
                        Multi41.RadioButton_A10_eins.Checked = False
                    End If

                Case 0
                    Aus3 = Scheinleistung
                    If (Ausgang8_11_Eins_Zwei_4 And 4) = 4 Then
                        Multi41.RadioButton_A10_zwei.Checked = False
                        Multi41.RadioButton_A10_eins.Checked = True
                    Else
                        Multi41.RadioButton_A10_zwei.Checked = True
                        Multi41.RadioButton_A10_eins.Checked = False
                    End If

                Case 6
                    Aus3 = Leistungsfaktor
                    If (Ausgang8_11_Eins_Zwei_4 And 8) = 8 Then
                        Multi41.RadioButton_A10_zwei.Checked = False
                        Multi41.RadioButton_A10_eins.Checked = True
                    Else
                        Multi41.RadioButton_A10_zwei.Checked = True
                        Multi41.RadioButton_A10_eins.Checked = False
                    End If

            End Select


            '--------------------------------
            ' Ausgang4 --------------------------
            Select Case Ausgang4_4
                ' Same code table. Power and power-factor choices set the A11 radio buttons.
                Case 10
                    Aus4 = StromL1

                Case 12
                    Aus4 = StromL2

                Case 8
                    Aus4 = StromL3
                Case 18
                    Aus4 = SpannungL1

                Case 20
                    Aus4 = SpannungL2

                Case 16
                    Aus4 = SpannungL3

                Case 14
                    Aus4 = Frequenz1

                Case 2
                    Aus4 = Wirkleistung1
                    If (Ausgang8_11_Eins_Zwei_4 And 1) = 1 Then
                        Multi41.RadioButton_A11_zwei.Checked = False
                        Multi41.RadioButton_A11_eins.Checked = True
                    Else
                        Multi41.RadioButton_A11_zwei.Checked = True
                        Multi41.RadioButton_A11_eins.Checked = False
                    End If

                Case 4
                    Aus4 = Blindleistung
                    If (Ausgang8_11_Eins_Zwei_4 And 2) = 2 Then
                        Multi41.RadioButton_A11_zwei.Checked = False
                        Multi41.RadioButton_A11_eins.Checked = True
                    Else
                        Multi41.RadioButton_A11_zwei.Checked = True
                        Multi41.RadioButton_A11_eins.Checked = False
                    End If

                Case 0
                    Aus4 = Scheinleistung
                    If (Ausgang8_11_Eins_Zwei_4 And 4) = 4 Then
                        Multi41.RadioButton_A11_zwei.Checked = False
                        Multi41.RadioButton_A11_eins.Checked = True
                    Else
                        Multi41.RadioButton_A11_zwei.Checked = True
                        Multi41.RadioButton_A11_eins.Checked = False
                    End If

                Case 6
                    Aus4 = Leistungsfaktor
                    If (Ausgang8_11_Eins_Zwei_4 And 8) = 8 Then
                        Multi41.RadioButton_A11_zwei.Checked = False
                        Multi41.RadioButton_A11_eins.Checked = True
                    Else
                        Multi41.RadioButton_A11_zwei.Checked = True
                        Multi41.RadioButton_A11_eins.Checked = False
                    End If

            End Select

            '_______________________________________________________________

            ' MAA Anfangswert und Endwert
            '--------------------------------------------------------------

            ' MAA 8 Anfang und Ende------------------------------------------------------
            If Multi41.RadioButton_A8_zwei.Checked Then
                ' This must run after the Select blocks, because the sign follows the zwei button
                ' set there. Example: a start of 4 with zwei checked shows -4.
                Multi41.NumericUpDown_AnMAA8.Value = Ausgang8_Anf_4 * -1
            Else
                Multi41.NumericUpDown_AnMAA8.Value = Ausgang8_Anf_4
            End If
            Multi41.NumericUpDown_EndMAA8.Value = Ausgang8_Ende_4

            ' MAA 9 Anfang und Ende------------------------------------------------------
            If Multi41.RadioButton_A9_zwei.Checked Then
                ' Same rule as output 8, using the A9 buttons.
                Multi41.NumericUpDown_AnMAA9.Value = Ausgang9_Anf_4 * -1
            Else
                Multi41.NumericUpDown_AnMAA9.Value = Ausgang9_Anf_4
            End If
            Multi41.NumericUpDown_EndMAA9.Value = Ausgang9_Ende_4

            ' MAA 10 Anfang und Ende------------------------------------------------------
            If Multi41.RadioButton_A10_zwei.Checked Then
                ' Same rule as output 8, using the A10 buttons.
                Multi41.NumericUpDown_AnMAA10.Value = Ausgang10_Anf_4 * -1
            Else
                Multi41.NumericUpDown_AnMAA10.Value = Ausgang10_Anf_4
            End If
            Multi41.NumericUpDown_EndMAA10.Value = Ausgang10_Ende_4

            ' MAA 11 Anfang und Ende------------------------------------------------------
            If Multi41.RadioButton_A11_zwei.Checked Then
                ' Same rule as output 8, using the A11 buttons.
                Multi41.NumericUpDown_AnMAA11.Value = Ausgang11_Anf_4 * -1
            Else
                Multi41.NumericUpDown_AnMAA11.Value = Ausgang11_Anf_4  ' nicht negativ
            End If
            Multi41.NumericUpDown_EndMAA11.Value = Ausgang11_Ende_4


            '____________________________________________________________________

        End If '                                    If Geratetyp = 2

        ' Ausgang1 durchsuchen

        Multi41.ComboBox_Aus1.BeginUpdate()

        ' Ausgang1 durchsuchen
        Multi41.ComboBox_Aus1.Items.Clear()
        ' All four lists are rebuilt from the same eleven entries, in the same order, before the
        ' choices of the other outputs are removed.
        Multi41.ComboBox_Aus1.Items.Add(StromL1)   ' Keine vorzeichenbehaftete Werte
        Multi41.ComboBox_Aus1.Items.Add(StromL2)
        Multi41.ComboBox_Aus1.Items.Add(StromL3)

        Multi41.ComboBox_Aus1.Items.Add(SpannungL1)
        Multi41.ComboBox_Aus1.Items.Add(SpannungL2)
        Multi41.ComboBox_Aus1.Items.Add(SpannungL3)
        Multi41.ComboBox_Aus1.Items.Add(Frequenz1)
        Multi41.ComboBox_Aus1.Items.Add(Wirkleistung1)
        Multi41.ComboBox_Aus1.Items.Add(Blindleistung)
        Multi41.ComboBox_Aus1.Items.Add(Scheinleistung)
        Multi41.ComboBox_Aus1.Items.Add(Leistungsfaktor)

        ' BeginUpdate holds repainting until the matching EndUpdate after the removals below. Each
        ' BeginUpdate must be paired with an EndUpdate.
        Multi41.ComboBox_Aus2.BeginUpdate()

        ' Ausgang2
        Multi41.ComboBox_Aus2.Items.Clear()
        Multi41.ComboBox_Aus2.Items.Add(StromL1)  ' Keine vorzeichenbehaftete Werte
        Multi41.ComboBox_Aus2.Items.Add(StromL2)
        Multi41.ComboBox_Aus2.Items.Add(StromL3)
        Multi41.ComboBox_Aus2.Items.Add(SpannungL1)
        Multi41.ComboBox_Aus2.Items.Add(SpannungL2)
        Multi41.ComboBox_Aus2.Items.Add(SpannungL3)
        Multi41.ComboBox_Aus2.Items.Add(Frequenz1)
        Multi41.ComboBox_Aus2.Items.Add(Wirkleistung1)
        Multi41.ComboBox_Aus2.Items.Add(Blindleistung)
        Multi41.ComboBox_Aus2.Items.Add(Scheinleistung)
        Multi41.ComboBox_Aus2.Items.Add(Leistungsfaktor)

        Multi41.ComboBox_Aus3.BeginUpdate()
        'Ausgang3
        Multi41.ComboBox_Aus3.Items.Clear()
        Multi41.ComboBox_Aus3.Items.Add(StromL1)  ' Keine vorzeichenbehaftete Werte
        Multi41.ComboBox_Aus3.Items.Add(StromL2)
        Multi41.ComboBox_Aus3.Items.Add(StromL3)
        Multi41.ComboBox_Aus3.Items.Add(SpannungL1)
        Multi41.ComboBox_Aus3.Items.Add(SpannungL2)
        Multi41.ComboBox_Aus3.Items.Add(SpannungL3)
        Multi41.ComboBox_Aus3.Items.Add(Frequenz1)
        Multi41.ComboBox_Aus3.Items.Add(Wirkleistung1)
        Multi41.ComboBox_Aus3.Items.Add(Blindleistung)
        Multi41.ComboBox_Aus3.Items.Add(Scheinleistung)
        Multi41.ComboBox_Aus3.Items.Add(Leistungsfaktor)

        Multi41.ComboBox_Aus4.BeginUpdate()
        ' Ausgang4
        Multi41.ComboBox_Aus4.Items.Clear()
        Multi41.ComboBox_Aus4.Items.Add(StromL1)   ' Keine vorzeichenbehaftete Werte
        Multi41.ComboBox_Aus4.Items.Add(StromL2)
        Multi41.ComboBox_Aus4.Items.Add(StromL3)

        Multi41.ComboBox_Aus4.Items.Add(SpannungL1)
        Multi41.ComboBox_Aus4.Items.Add(SpannungL2)
        Multi41.ComboBox_Aus4.Items.Add(SpannungL3)
        Multi41.ComboBox_Aus4.Items.Add(Frequenz1)
        Multi41.ComboBox_Aus4.Items.Add(Wirkleistung1)
        Multi41.ComboBox_Aus4.Items.Add(Blindleistung)
        Multi41.ComboBox_Aus4.Items.Add(Scheinleistung)
        Multi41.ComboBox_Aus4.Items.Add(Leistungsfaktor)


        ' Gewählten Wert in ComboBox_Aus1 eintragen und nach unten durchsuchen

        ' The other three outputs' choices are removed first, so each quantity appears under only
        ' one output, and the selection is set after: under Mono an editable list whose earlier
        ' entries are removed after the selection shows the text of another entry. Removing an
        ' entry that is not in the list changes nothing. If two outputs hold the same quantity,
        ' the entry is gone and nothing is selected.
        Multi41.ComboBox_Aus1.Items.Remove(Aus2)
        Multi41.ComboBox_Aus1.Items.Remove(Aus4)
        Multi41.ComboBox_Aus1.Items.Remove(Aus3)
        Multi41.ComboBox_Aus1.SelectedItem = Aus1

        ' Gewählten Wert in ComboBox_Aus2 eintragen und nach unten durchsuchen

        ' Removes the quantities chosen for outputs 1, 3 and 4 from output 2's list.
        Multi41.ComboBox_Aus2.Items.Remove(Aus4)
        Multi41.ComboBox_Aus2.Items.Remove(Aus1)
        Multi41.ComboBox_Aus2.Items.Remove(Aus3)
        Multi41.ComboBox_Aus2.SelectedItem = Aus2

        ' Gewählten Wert in ComboBox_Aus3 eintragen und nach unten durchsuchen

        ' Removes the quantities chosen for outputs 1, 2 and 4 from output 3's list.
        Multi41.ComboBox_Aus3.Items.Remove(Aus2)
        Multi41.ComboBox_Aus3.Items.Remove(Aus1)
        Multi41.ComboBox_Aus3.Items.Remove(Aus4)
        Multi41.ComboBox_Aus3.SelectedItem = Aus3

        ' Gewählten Wert in ComboBox_Aus4 eintragen und nach unten durchsuchen

        ' Removes the quantities chosen for outputs 1, 2 and 3 from output 4's list.
        Multi41.ComboBox_Aus4.Items.Remove(Aus2)
        Multi41.ComboBox_Aus4.Items.Remove(Aus1)
        Multi41.ComboBox_Aus4.Items.Remove(Aus3)
        Multi41.ComboBox_Aus4.SelectedItem = Aus4

        ' Ends the four BeginUpdate calls only after all removals, so each list repaints once.
        Multi41.ComboBox_Aus1.EndUpdate()
        Multi41.ComboBox_Aus2.EndUpdate()
        Multi41.ComboBox_Aus3.EndUpdate()
        Multi41.ComboBox_Aus4.EndUpdate()

        '_________________________________________________________________________________
    End Sub

    ''' <summary>
    ''' The inverse of Datei_Lesen_4: takes every value that Datei_Lesen_4 shows in the Multi41 window
    ''' and stores the settings in Konfig_Daten at the indices Datei_Lesen_4 reads them from, as
    ''' Datei_Schreiben does. Settings the window does not show keep what the last read gave them.
    ''' </summary>
    Public Sub Datei_Schreiben_4()

        '----- Netzart, Eingangsspannung und L-N / L-L -----

        Eing_Spg_Messung = Multi41.ComboBox_Netzart_Auswahl.SelectedIndex
        Eing_Spg_Messung = Eing_Spg_Messung + (Multi41.ComboBox_Eingangsspg.SelectedIndex * 4)
        If Multi41.RadioButton_L_N.Checked = True Then
            Eing_Spg_Messung = Eing_Spg_Messung + 16
        End If

        '----- G1 und G2 (wie Datei_Schreiben) -----

        G1_G2_Modus = Multi41.ComboBox_G1.SelectedIndex
        G1_G2_Modus = G1_G2_Modus + (Multi41.ComboBox_G2.SelectedIndex * 16)

        If Multi41.ComboBox_G1.SelectedIndex > 0 Then
            G1_Wert = Multi41.NumericUpDown_G1.Value
            G1_Wert = G1_Wert + (Multi41.ComboBox_G1Min.SelectedIndex * 128)
        Else
            Einzelbyte(Multi41.NumericUpDown_KWH.Value, G1_Wert, G1_Wert_4)
        End If
        If Multi41.ComboBox_G2.SelectedIndex > 0 Then
            G2_Wert = Multi41.NumericUpDown_G2.Value
            G2_Wert = G2_Wert + (Multi41.ComboBox_G2Min.SelectedIndex * 128)
        Else
            Einzelbyte(Multi41.NumericUpDown_KVARH.Value, G2_Wert, G2_Wert_4)
        End If

        '----- Strommessung -----

        Eing_Strom_Einheit_I = Multi41.ComboBox_Eingangsstrom.SelectedIndex
        Eing_Strom_Einheit_I = (Multi41.ComboBox_StromL1.SelectedIndex * 4) + Eing_Strom_Einheit_I
        Eing_Strom_Einheit_I = (Multi41.ComboBox_StromL2.SelectedIndex * 8) + Eing_Strom_Einheit_I
        Eing_Strom_Einheit_I = (Multi41.ComboBox_StromL3.SelectedIndex * 16) + Eing_Strom_Einheit_I

        Primärstrom = Multi41.NumericUpDown_Primärstrom.Value
        Einzelbyte(Primärstrom, Primärstrom_L, Primärstrom_H)
        Strom_L1 = Multi41.NumericUpDown_StromL1.Value
        Einzelbyte(Strom_L1, Strom_L1_L, Strom_L1_H)
        Strom_L2 = Multi41.NumericUpDown_StromL2.Value
        Einzelbyte(Strom_L2, Strom_L2_L, Strom_L2_H)
        Strom_L3 = Multi41.NumericUpDown_StromL3.Value
        Einzelbyte(Strom_L3, Strom_L3_L, Strom_L3_H)

        '----- Spannungsmessung -----

        Primärspg = Multi41.NumericUpDown_Primärspg.Value
        Einzelbyte(Primärspg, Primärspg_L, Primärspg_H)
        Spannung_L1 = Multi41.NumericUpDown_SpgL1.Value
        Einzelbyte(Spannung_L1, Spannung_L1_L, Spannung_L1_H)
        Spannung_L2 = Multi41.NumericUpDown_SpgL2.Value
        Einzelbyte(Spannung_L2, Spannung_L2_L, Spannung_L2_H)
        Spannung_L3 = Multi41.NumericUpDown_SpgL3.Value
        Einzelbyte(Spannung_L3, Spannung_L3_L, Spannung_L3_H)

        '----- Frequenz -----

        Frequenz_A = Multi41.NumericUpDown_AnFreq.Value
        Frequenz_E = Multi41.NumericUpDown_EndFreq.Value

        '----- PQS und cos phi, Anfang als Betrag -----

        Einheit_PQS = Multi41.ComboBox_EinhW.SelectedIndex
        Einheit_PQS = (Multi41.ComboBox_EinhVAR.SelectedIndex * 4) + Einheit_PQS
        Einheit_PQS = (Multi41.ComboBox_EinhVA.SelectedIndex * 16) + Einheit_PQS

        Anfang_P = Multi41.NumericUpDown_AnWatt.Value * -1
        Einzelbyte(Anfang_P, Beginn_P_L, Beginn_P_H)
        Ende_P = Multi41.NumericUpDown_EndWatt.Value
        Einzelbyte(Ende_P, Endwert_P_L, Endwert_P_H)
        Anfang_Q = Multi41.NumericUpDown_AnVAR.Value * -1
        Einzelbyte(Anfang_Q, Beginn_Q_L, Beginn_Q_H)
        Ende_Q = Multi41.NumericUpDown_EndVAR.Value
        Einzelbyte(Ende_Q, Endwert_Q_L, Endwert_Q_H)
        Anfang_S = Multi41.NumericUpDown_AnVA.Value * -1
        Einzelbyte(Anfang_S, Beginn_S_L, Beginn_S_H)
        Ende_S = Multi41.NumericUpDown_EndVA.Value
        Einzelbyte(Ende_S, Endwert_S_L, Endwert_S_H)

        Cos_Anf = Multi41.NumericUpDown_AnCos.Value * 100
        Cos_Ende = Multi41.NumericUpDown_EndCos.Value * 100

        ' As in Datei_Lesen_4, the outputs are taken only for Gerätetyp 2.
        If Gerätetyp = 2 Then

            '----- Ausgänge 1-4: Messgröße und unipolar (eins) / bipolar (zwei) -----

            Ausgang8_11_Eins_Zwei_4 = 0
            Aus1 = Multi41.ComboBox_Aus1.SelectedItem
            Ausgang_Zuweisen(Aus1, Multi41.RadioButton_A8_eins.Checked, Ausgang1_1)
            Aus2 = Multi41.ComboBox_Aus2.SelectedItem
            Ausgang_Zuweisen(Aus2, Multi41.RadioButton_A9_eins.Checked, Ausgang2_2)
            Aus3 = Multi41.ComboBox_Aus3.SelectedItem
            Ausgang_Zuweisen(Aus3, Multi41.RadioButton_A10_eins.Checked, Ausgang3_3)
            Aus4 = Multi41.ComboBox_Aus4.SelectedItem
            Ausgang_Zuweisen(Aus4, Multi41.RadioButton_A11_eins.Checked, Ausgang4_4)

            ' A bipolar start is shown negated and stored as its magnitude.
            If Multi41.RadioButton_A8_zwei.Checked Then
                Ausgang8_Anf_4 = Multi41.NumericUpDown_AnMAA8.Value * -1
            Else
                Ausgang8_Anf_4 = Multi41.NumericUpDown_AnMAA8.Value
            End If
            Ausgang8_Ende_4 = Multi41.NumericUpDown_EndMAA8.Value
            If Multi41.RadioButton_A9_zwei.Checked Then
                Ausgang9_Anf_4 = Multi41.NumericUpDown_AnMAA9.Value * -1
            Else
                Ausgang9_Anf_4 = Multi41.NumericUpDown_AnMAA9.Value
            End If
            Ausgang9_Ende_4 = Multi41.NumericUpDown_EndMAA9.Value
            If Multi41.RadioButton_A10_zwei.Checked Then
                Ausgang10_Anf_4 = Multi41.NumericUpDown_AnMAA10.Value * -1
            Else
                Ausgang10_Anf_4 = Multi41.NumericUpDown_AnMAA10.Value
            End If
            Ausgang10_Ende_4 = Multi41.NumericUpDown_EndMAA10.Value
            If Multi41.RadioButton_A11_zwei.Checked Then
                Ausgang11_Anf_4 = Multi41.NumericUpDown_AnMAA11.Value * -1
            Else
                Ausgang11_Anf_4 = Multi41.NumericUpDown_AnMAA11.Value
            End If
            Ausgang11_Ende_4 = Multi41.NumericUpDown_EndMAA11.Value

        End If

        '----- Konfiguriationsdaten transferieren -----

        Konfig_Daten_Übertragen()

    End Sub

    ''' <summary>
    ''' The code table of Datei_Lesen_4 backwards: the quantity Aus of one output gives its code in
    ''' Ausgang. A power or the power factor also sets the bit that Datei_Lesen_4 tests for it in
    ''' Ausgang8_11_Eins_Zwei_4 when the output is unipolar (Eins). A text not in the table leaves
    ''' the code as it was.
    ''' </summary>
    Sub Ausgang_Zuweisen(ByVal Aus As String, ByVal Eins As Boolean, ByRef Ausgang As Byte)
        Dim Bit As Byte = 0
        Select Case Aus
            Case StromL1
                Ausgang = 10
            Case StromL2
                Ausgang = 12
            Case StromL3
                Ausgang = 8
            Case SpannungL1
                Ausgang = 18
            Case SpannungL2
                Ausgang = 20
            Case SpannungL3
                Ausgang = 16
            Case Frequenz1
                Ausgang = 14
            Case Wirkleistung1
                Ausgang = 2
                Bit = 1
            Case Blindleistung
                Ausgang = 4
                Bit = 2
            Case Scheinleistung
                Ausgang = 0
                Bit = 4
            Case Leistungsfaktor
                Ausgang = 6
                Bit = 8
        End Select
        If Eins Then Ausgang8_11_Eins_Zwei_4 = Ausgang8_11_Eins_Zwei_4 Or Bit
    End Sub

#End Region
End Module
