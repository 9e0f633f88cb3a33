Partial Public Module D2XX_Unit_NET

    '**************************************************************************************************************************
    '*** Kompletten Konfigurationsmodus in den sRAM schreiben                                                               ***
    '**************************************************************************************************************************

    Public Sub Datei_Schreiben()

        '**************************************************************************************************************************
        '*** Übernahme der Werte vom FORM1                                                                                     ***
        '**************************************************************************************************************************

        '----- Auslesen der Eingangsspannungsmessung -----

        Eing_Spg_Messung = Form1.ComboBox_Netzart_Auswahl.SelectedIndex

        '----- Auslesen der Art der Impulsgeber -----

        G1_G2_Modus = Form1.ComboBox_G1.SelectedIndex
        ' G1 takes the low nibble and G2 times 16 the high nibble, so both indices must stay below
        ' 16. Example: G1 = 3 and G2 = 8 give 3 + 128 = 131.
        G1_G2_Modus = G1_G2_Modus + (Form1.ComboBox_G2.SelectedIndex * 16)

        '----- Auslesen der Impulsgeber G1 bis G4 -----

        If Form1.ComboBox_G1.SelectedIndex > 0 Then

            ' NumericUpDown.Value is a Decimal, so this assignment converts it. The percentage
            ' then shares one byte with the G1Min flag, and Datei_Lesen separates them again with
            ' And &H7F and bit 7.
            G1_Wert = Form1.NumericUpDown_G1.Value
            ' Bit 7 carries G1Min index 1, so the percentage must stay below 128. Example: 60 with
            ' G1Min index 1 gives 188.
            G1_Wert = G1_Wert + (Form1.ComboBox_G1Min.SelectedIndex * 128)
        Else

            ' With G1 index 0, the KWH value is split into G1_Wert (index 202) and G1_Wert_4
            ' (index 139). With G1 above 0, G1_Wert_4 is not assigned, and index 139 receives
            ' whatever it held before.
            Einzelbyte(Form1.NumericUpDown_KWH.Value, G1_Wert, G1_Wert_4)
        End If
        ' With G2 above 0, the byte at index 203 holds the percentage and the G2Min flag, in the
        ' same layout as G1_Wert at index 202.
        If Form1.ComboBox_G2.SelectedIndex > 0 Then

            G2_Wert = Form1.NumericUpDown_G2.Value
            ' Example: 40 with G2Min index 1 gives 40 + 128 = 168, and Datei_Lesen recovers 40 and
            ' index 1 from it.
            G2_Wert = G2_Wert + (Form1.ComboBox_G2Min.SelectedIndex * 128)
        Else

            ' This is the same for G2, with indices 203 and 140.
            Einzelbyte(Form1.NumericUpDown_KVARH.Value, G2_Wert, G2_Wert_4)
        End If

        '----- Auslesen der Eingangsstrommessung -----

        Eing_Strom_Einheit_I = Form1.ComboBox_Eingangsstrom.SelectedIndex
        ' Eingangsstrom goes in bits 0 to 1, and the L1, L2 and L3 unit indices in bits 2, 3 and
        ' 4. Each unit index must be 0 or 1, or it carries into the next field. Example: 2, 1, 0,
        ' 1 gives 22.
        Eing_Strom_Einheit_I = (Form1.ComboBox_StromL1.SelectedIndex * 4) + Eing_Strom_Einheit_I
        ' StromL2 takes bit 3, so its index 1 adds 8. Datei_Lesen reads it back with (value And
        ' &H8) >> 3.
        Eing_Strom_Einheit_I = (Form1.ComboBox_StromL2.SelectedIndex * 8) + Eing_Strom_Einheit_I
        ' StromL3 takes bit 4. The byte goes to index 151, where Datei_Lesen unpacks it with the
        ' masks &H3, &H4, &H8 and &H10. A change to any weight here needs the matching mask there.
        Eing_Strom_Einheit_I = (Form1.ComboBox_StromL3.SelectedIndex * 16) + Eing_Strom_Einheit_I

        '----- Auslesen der Eingangsstrommessung -----

        Primärstrom = Form1.NumericUpDown_Primärstrom.Value

        ' The primary current is split into low and high byte for indices 152 and 153. Primärstrom
        ' is a UInt16, so a control value above 65535 already raises OverflowException on the
        ' assignment before this call. Primärstrom is read again by the current end counts for
        ' Eingangsstrom 2 and 3, so it must be set before those sections run.
        Einzelbyte(Primärstrom, Primärstrom_L, Primärstrom_H)

        ' The L1 end count further down reads Strom_L1 rather than the control, so this assignment
        ' must stay ahead of that section.
        Strom_L1 = Form1.NumericUpDown_StromL1.Value

        ' The low and high bytes go to indices 154 and 155, and Datei_Lesen joins them with
        ' Doppelbyte. Example: 400 gives low 144 and high 1.
        Einzelbyte(Strom_L1, Strom_L1_L, Strom_L1_H)

        ' Strom_L2 likewise feeds the L2 end count below.
        Strom_L2 = Form1.NumericUpDown_StromL2.Value

        ' Indices 156 and 157.
        Einzelbyte(Strom_L2, Strom_L2_L, Strom_L2_H)

        ' Strom_L3 feeds the L3 end count below.
        Strom_L3 = Form1.NumericUpDown_StromL3.Value

        ' Indices 158 and 159.
        Einzelbyte(Strom_L3, Strom_L3_L, Strom_L3_H)

        ' Ausgang1 also goes to Anfangswerte later, which keeps only bits 0 to 2, the start value
        ' entered here.
        Ausgang1 = Form1.NumericUpDown_AnMAA1.Value
        ' The start goes in bits 0 to 2 and the end from bit 3, so the start must stay below 8.
        ' Example: 4 to 20 gives 4 + 160 = 164. Outputs 2 to 7 use the same packing.
        Ausgang1 = (Form1.NumericUpDown_EndMAA1.Value * 8) + Ausgang1

        ' Output 2 is packed like output 1 and stored at index 161.
        Ausgang2 = Form1.NumericUpDown_AnMAA2.Value
        ' Example: 0 to 20 gives 0 + 160 = 160, and Datei_Lesen splits it back with And &H7 and >>
        ' 3.
        Ausgang2 = (Form1.NumericUpDown_EndMAA2.Value * 8) + Ausgang2

        ' Output 3 uses the same packing and goes to index 162.
        Ausgang3 = Form1.NumericUpDown_AnMAA3.Value
        Ausgang3 = (Form1.NumericUpDown_EndMAA3.Value * 8) + Ausgang3

        '----- Auslesen der Eingangsspannungsmessung -----

        Eing_Spg_Messung = Eing_Spg_Messung + (Form1.ComboBox_Eingangsspg.SelectedIndex * 4)

        '----- Auslesen der Eingangsstrommessung -----

        If Form1.RadioButton_L_N.Checked = True Then

            ' Netzart goes in bits 0 to 1, Eingangsspg in bits 2 to 3, and bit 4 marks
            ' line-to-neutral. Example: Netzart 1, Eingangsspg 2 and L_N give 25.
            Eing_Spg_Messung = Eing_Spg_Messung + 16
        End If

        ' Primärspg goes to indices 164 and 165 as low and high byte. The voltage sections below
        ' read the control again, not this variable.
        Primärspg = Form1.NumericUpDown_Primärspg.Value

        ' Example: 20000 gives high 78 and low 32, since 78 * 256 + 32 = 20000.
        Einzelbyte(Primärspg, Primärspg_L, Primärspg_H)

        ' Spannung_L1 is only stored. The U1 end count below reads NumericUpDown_SpgL1 directly.
        Spannung_L1 = Form1.NumericUpDown_SpgL1.Value

        ' Indices 166 and 167.
        Einzelbyte(Spannung_L1, Spannung_L1_L, Spannung_L1_H)

        Spannung_L2 = Form1.NumericUpDown_SpgL2.Value

        ' Indices 168 and 169.
        Einzelbyte(Spannung_L2, Spannung_L2_L, Spannung_L2_H)

        Spannung_L3 = Form1.NumericUpDown_SpgL3.Value

        ' Indices 170 and 171.
        Einzelbyte(Spannung_L3, Spannung_L3_L, Spannung_L3_H)

        ' Output 4 is packed at index 172 like outputs 1 to 3. Its span later scales the U1
        ' multiplier and end count.
        Ausgang4 = Form1.NumericUpDown_AnMAA4.Value
        ' Example: 4 to 20 gives 164, as for output 1.
        Ausgang4 = (Form1.NumericUpDown_EndMAA4.Value * 8) + Ausgang4

        ' Output 5 goes to index 173, and its span scales U2.
        Ausgang5 = Form1.NumericUpDown_AnMAA5.Value
        Ausgang5 = (Form1.NumericUpDown_EndMAA5.Value * 8) + Ausgang5

        ' Output 6 goes to index 174, and its span scales U3.
        Ausgang6 = Form1.NumericUpDown_AnMAA6.Value
        Ausgang6 = (Form1.NumericUpDown_EndMAA6.Value * 8) + Ausgang6

        ' The frequency limits are stored unpacked at indices 175 and 176. The frequency section
        ' below reads the controls again rather than these fields.
        Frequenz_A = Form1.NumericUpDown_AnFreq.Value
        Frequenz_E = Form1.NumericUpDown_EndFreq.Value

        ' Output 7 goes to index 177, and its span scales the frequency multiplier.
        Ausgang7 = Form1.NumericUpDown_AnMAA7.Value
        Ausgang7 = (Form1.NumericUpDown_EndMAA7.Value * 8) + Ausgang7

        '----- Auslesen der Art der Einheit für PQS -----

        Einheit_PQS = Form1.ComboBox_EinhW.SelectedIndex
        ' EinhVAR takes bits 2 and 3, so index 2 adds 8.
        Einheit_PQS = (Form1.ComboBox_EinhVAR.SelectedIndex * 4) + Einheit_PQS
        ' EinhVA starts at bit 4. EinhW 1, EinhVAR 2 and EinhVA 1 give 1 + 8 + 16 = 25, stored at
        ' index 178.
        Einheit_PQS = (Form1.ComboBox_EinhVA.SelectedIndex * 16) + Einheit_PQS

        ' Start values are stored negated, so a start below zero becomes positive. AnWatt * (-1) +
        ' EndWatt is the span in the sections below.
        Anfang_P = Form1.NumericUpDown_AnWatt.Value * -1

        ' The magnitude goes to indices 179 and 180. A positive AnWatt negates below zero, which
        ' cannot become the UInt16 that Einzelbyte takes, and raises OverflowException by this
        ' point.
        Einzelbyte(Anfang_P, Beginn_P_L, Beginn_P_H)

        ' The end is stored as entered, not negated, and Datei_Lesen shows it unchanged.
        Ende_P = Form1.NumericUpDown_EndWatt.Value

        ' Indices 181 and 182.
        Einzelbyte(Ende_P, Endwert_P_L, Endwert_P_H)

        ' As for P, a positive AnVAR negates below zero and raises OverflowException.
        Anfang_Q = Form1.NumericUpDown_AnVAR.Value * -1

        ' Indices 183 and 184.
        Einzelbyte(Anfang_Q, Beginn_Q_L, Beginn_Q_H)

        Ende_Q = Form1.NumericUpDown_EndVAR.Value

        ' Indices 185 and 186.
        Einzelbyte(Ende_Q, Endwert_Q_L, Endwert_Q_H)

        ' The same sign rule holds for AnVA.
        Anfang_S = Form1.NumericUpDown_AnVA.Value * -1

        ' Indices 187 and 188.
        Einzelbyte(Anfang_S, Beginn_S_L, Beginn_S_H)

        Ende_S = Form1.NumericUpDown_EndVA.Value

        ' Indices 189 and 190.
        Einzelbyte(Ende_S, Endwert_S_L, Endwert_S_H)

        '----- Auslesen der Zahlenwerte -----

        Cos_Anf = Form1.NumericUpDown_AnCos.Value * 100
        ' The cos limits are in hundredths, as for Cos_Anf, so 0.85 becomes 85.
        Cos_Ende = Form1.NumericUpDown_EndCos.Value * 100

        ' Two-sided outputs store the start negated, and one-sided ones store it as entered.
        If Form1.RadioButton_A8_zwei.Checked = True Then

            ' A two-sided start of -20 is stored as 20, and Datei_Lesen negates it again when
            ' A8_zwei is checked.
            Ausgang8_Anf = Form1.NumericUpDown_AnMAA8.Value * -1
        Else

            ' One-sided, the start is stored as entered. Later, Anfangswerte uses its low 3 bits
            ' as the start index for the one-sided start count.
            Ausgang8_Anf = Form1.NumericUpDown_AnMAA8.Value
        End If

        ' The end goes to index 194, unnegated in both branches.
        Ausgang8_Ende = Form1.NumericUpDown_EndMAA8.Value

        If Form1.RadioButton_A9_zwei.Checked = True Then

            ' Output 9 uses the same sign rule, keyed on A9_zwei. The stored value goes to index
            ' 195.
            Ausgang9_Anf = Form1.NumericUpDown_AnMAA9.Value * -1
        Else

            Ausgang9_Anf = Form1.NumericUpDown_AnMAA9.Value
        End If

        ' Index 196.
        Ausgang9_Ende = Form1.NumericUpDown_EndMAA9.Value

        If Form1.RadioButton_A10_zwei.Checked = True Then

            ' Output 10 follows the same rule, with the start at index 197.
            Ausgang10_Anf = Form1.NumericUpDown_AnMAA10.Value * -1
        Else

            Ausgang10_Anf = Form1.NumericUpDown_AnMAA10.Value
        End If

        ' Index 198.
        Ausgang10_Ende = Form1.NumericUpDown_EndMAA10.Value

        If Form1.RadioButton_A11_zwei.Checked = True Then

            ' Output 11 follows the same rule, with the start at index 199.
            Ausgang11_Anf = Form1.NumericUpDown_AnMAA11.Value * -1
        Else

            Ausgang11_Anf = Form1.NumericUpDown_AnMAA11.Value
        End If

        ' Index 200.
        Ausgang11_Ende = Form1.NumericUpDown_EndMAA11.Value

        ' The flags below are added, not ORed, and this module field still holds whatever
        ' Datei_Lesen or an earlier call left in it, so it is cleared first.
        Ausgang8_11_Eins_Zwei = 0
        If Form1.RadioButton_A8_eins.Checked = True Then
            ' Output 8 is bit 0, 9 bit 1, 10 bit 2 and 11 bit 3. Example: 8 and 11 one-sided give
            ' 9. This also forms the low nibble of Ein_Zweiseitig.
            Ausgang8_11_Eins_Zwei = 1
        End If

        ' Bit 1 is for output 9. The result goes to index 201 and also into Ein_Zweiseitig below.
        If Form1.RadioButton_A9_eins.Checked = True Then
            Ausgang8_11_Eins_Zwei = Ausgang8_11_Eins_Zwei + 2
        End If

        ' Bit 2 is for output 10.
        If Form1.RadioButton_A10_eins.Checked = True Then
            Ausgang8_11_Eins_Zwei = Ausgang8_11_Eins_Zwei + 4
        End If

        ' Bit 3 is for output 11. With all four one-sided the value is 15, the same default that
        ' Datei_Lesen gives Ausgang8_11_Eins_Zwei_4.
        If Form1.RadioButton_A11_eins.Checked = True Then
            Ausgang8_11_Eins_Zwei = Ausgang8_11_Eins_Zwei + 8
        End If

        '----- Konfiguriationsdaten transferieren -----

        Konfig_Daten_Übertragen()


        '**************************************************************************************************************************
        '*** Berechnung der Zielbytes                                                                                          ***
        '**************************************************************************************************************************

        '------------------------------------------------------------------------------------------------------------------------------
        '--- Einseitig/ Zweiseitig (Adr. 45 in der Zieldatei)                                            ---
        '------------------------------------------------------------------------------------------------------------------------------

        If Datei_Kennung = 0 Then Exit Sub
        ' The raw settings above are stored on every call. With Datei_Kennung = 0 nothing below
        ' runs, and indices 0 to 129 of Konfig_Daten keep their contents. Ein_Zweiseitig bits: 0
        ' to 3 are the one-sided flags of outputs 8 to 11, bit 4 is line-to-line, bit 5 is Netzart
        ' index 0 or 3, and bit 7 is Eingangsstrom index 0 or 2. Bit 6 is never set here. Example:
        ' output 8 one-sided, L_L, Netzart 0 and Eingangsstrom 2 give 1 + 16 + 32 + 128 = 177.
        Ein_Zweiseitig = Ausgang8_11_Eins_Zwei

        ' This bit follows L_L, while Eing_Spg_Messung at index 163 adds its own 16 for L_N. The
        ' two bytes keep opposite senses of the same choice.
        If Form1.RadioButton_L_L.Checked = True Then

            Ein_Zweiseitig = Ein_Zweiseitig + 16
        End If

        ' Netzart indices 0 and 3 set the same bit, and indices 1 and 2 leave it clear.
        Select Case Form1.ComboBox_Netzart_Auswahl.SelectedIndex
            Case 0, 3
                Ein_Zweiseitig = Ein_Zweiseitig + 32
        End Select

        ' Eingangsstrom indices 0 and 2 set bit 7. The same pair picks the larger base values for
        ' KW_Count and for the case 0 pulse values below.
        Select Case Form1.ComboBox_Eingangsstrom.SelectedIndex
            Case 0, 2
                Ein_Zweiseitig = Ein_Zweiseitig + 128
        End Select


        '------------------------------------------------------------------------------------------------------------------------------
        '--- Modus für G1 und G2 (Adr. 66 u. 67 in der Zieldatei)                                             ---
        '------------------------------------------------------------------------------------------------------------------------------

        G1_Mod = Form1.ComboBox_G1.SelectedIndex
        ' Bit 7 marks G1Min index 1, but only for indices above 0. With index 0, G1_Mod is 0
        ' whatever G1Min shows.
        If Form1.ComboBox_G1.SelectedIndex > 0 Then G1_Mod = G1_Mod + (128 * Form1.ComboBox_G1Min.SelectedIndex)


        '------------------------------------------------------------------------------------------------------------------------------
        '--- Multiplikatorenberechnung                                                                        ---
        '------------------------------------------------------------------------------------------------------------------------------

        '------------------------------------------------------------------------------------------------------------------------------
        '• KW_Count (Adr. 126 bis 129 in der Zieldatei) --- 4Byte unsigned               •
        '------------------------------------------------------------------------------------------------------------------------------

        Dim W5 As UInt16
        ' Locals start at 0 on every call. W1 and W3 are reloaded in each section: W3 holds the
        ' one-sided start counts of that section's output (8 to 11), or 0 when two-sided.
        Dim Anf_Phi As UInt32
        ' W8 is the Single scratch value for end counts, offsets and range checks. Each section
        ' sets it in its own Select or If. When no branch matches, the previous section's value is
        ' left in it.
        Dim W8 As Single
        ' W9 is used only by the frequency section, for the end frequency in counts.
        Dim W9 As Single
        ' W6 holds the frequency start value before it is rounded into W4.
        Dim W6 As Single
        ' Every 16-bit result passes through W2 before Einzelbyte. Assigning a Single to it rounds
        ' to the nearest integer and raises OverflowException outside 0 to 65535.
        Dim W2 As UInt16
        ' Hilf2 is scratch for the 32-bit values: KW_Count first, then the case 0 pulse values of
        ' G1 and G2, then the frequency start when AnFreq is 0. Each use assigns it before its
        ' Dbl_Word call.
        Dim Hilf2 As UInt32

        ' The base value depends on Eingangsstrom 0 and 2 against 1 and 3, and on Netzart 0
        ' against the rest.
        If (Form1.ComboBox_Eingangsstrom.SelectedIndex = 0) Or (Form1.ComboBox_Eingangsstrom.SelectedIndex = 2) Then
            ' Four fixed base values, chosen by the Eingangsstrom and Netzart tests, are the
            ' dividends for the divisions that follow.
            If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                Hilf2 = 65844025
            Else
                Hilf2 = 21941951
            End If
        Else
            If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                Hilf2 = 25117074
            Else
                Hilf2 = 8353985
            End If
        End If

        If Form1.ComboBox_Eingangsstrom.SelectedIndex = 2 Then
            ' Index 2 divides by the primary current and index 3 by primary / 5, so 100 at index 3
            ' divides by 20. A value of 0 raises DivideByZeroException. Each assignment rounds to
            ' the UInt32.
            Hilf2 = Hilf2 / Form1.NumericUpDown_Primärstrom.Value
        ElseIf Form1.ComboBox_Eingangsstrom.SelectedIndex = 3 Then
            ' NumericUpDown values are Decimal, so Primärstrom / 5 and the quotient stay in
            ' Decimal until the result is rounded into Hilf2.
            Hilf2 = Hilf2 / (Form1.NumericUpDown_Primärstrom.Value / 5)
        End If

        If Form1.ComboBox_Eingangsspg.SelectedIndex = 1 Then
            ' This is the voltage ratio against 100, 110 or 120, so 20000 at index 1 divides by
            ' 200.
            Hilf2 = Hilf2 / (Form1.NumericUpDown_Primärspg.Value / 100)
        ElseIf Form1.ComboBox_Eingangsspg.SelectedIndex = 2 Then
            ' Index 2 compares against 110, so 11000 divides by 100.
            Hilf2 = Hilf2 / (Form1.NumericUpDown_Primärspg.Value / 110)
        ElseIf Form1.ComboBox_Eingangsspg.SelectedIndex = 3 Then
            ' Index 3 compares against 120. Index 0 leaves Hilf2 unchanged.
            Hilf2 = Hilf2 / (Form1.NumericUpDown_Primärspg.Value / 120)
        End If

        ' The four parts go to indices 126 to 129.
        Dbl_Word(Hilf2, KW_Count_B0, KW_Count_B1, KW_Count_B2, KW_Count_B3)

        '------------------------------------------------------------------------------------------------------------------------------
        '• Impuls_P_B1 und Impuls_P_B2 (Adr. 46 und 47 in der Zieldatei) --- 4Byte unsigned             •
        '------------------------------------------------------------------------------------------------------------------------------

        Dim W4 As UInt32
        ' Hilf1 holds the frequency multiplier. Only two bytes of it are written, so the value
        ' must fit 16 bits.
        Dim Hilf1 As UInt16
        ' The multipliers are UInt32. A Decimal assigned to them is rounded, and Dbl_Word then
        ' writes all four bytes.
        Dim Mult_I1 As UInt32
        Dim Mult_I2 As UInt32
        Dim Mult_I3 As UInt32
        ' Mult_Q and Mult_S each start as the span and end as the multiplier, written to indices
        ' 107 to 110 and 112 to 115.
        Dim Mult_Q As UInt32
        Dim Mult_S As UInt32
        ' Mult_Phi holds the cos multiplier for indices 117 to 120.
        Dim Mult_Phi As UInt32
        ' The voltage multipliers go to indices 83 to 86, 88 to 91 and 93 to 96.
        Dim Mult_U1 As UInt32
        Dim Mult_U2 As UInt32
        Dim Mult_U3 As UInt32
        ' W3 holds a start in counts: 164 per unit in the G cases 1 to 7, and 82 per unit (or 0
        ' when two-sided) in the P, Q, S and Phi sections.
        Dim W3 As UInt16
        ' W7 is scratch for the G thresholds of indices 8 to 15, and each of them overwrites it.
        Dim W7 As UInt16
        ' Faktor_U is the voltage ratio used in the P, Q and S end counts, and it is 1 when
        ' Eingangsspg is 0.
        Dim Faktor_U As Single
        ' W1 holds the output span of whichever section ran last, so each section reloads it
        ' before use.
        Dim W1 As UInt16
        ' A span multiplied by 1000000 can pass 32 bits, for example 10000 * 1000000, which still
        ' fits in this UInt64.
        Dim Bereich As UInt64

        ' G1 index 0 derives the pulse value from NumericUpDown_KWH, and 1 to 7 set a threshold on
        ' analog output 1 to 7. Indices 8 to 15 have no case here. Their thresholds are written
        ' after the P, Q, S and Phi sections because they need the W1, W2 and W3 computed there,
        ' so those sections must stay ahead of them.
        Select Case Form1.ComboBox_G1.SelectedIndex

            ' Case 0 produces one 32-bit value in Impuls_P_B1 to B4, instead of two 16-bit
            ' thresholds.
            Case 0
                If (Form1.ComboBox_Eingangsstrom.SelectedIndex = 0) Or (Form1.ComboBox_Eingangsstrom.SelectedIndex = 2) Then
                    If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                        ' A KWH of 0 raises DivideByZeroException. The quotient is rounded to the
                        ' UInt32, so KWH = 1000 gives 665025 here.
                        Hilf2 = 665024657 / Form1.NumericUpDown_KWH.Value
                        ' Dbl_Word puts the least significant byte into its first output, so index
                        ' 46 receives the lowest byte.
                        Dbl_Word(Hilf2, Impuls_P_B1, Impuls_P_B2, Impuls_P_B3, Impuls_P_B4)
                    Else
                        ' Example: KWH 1000 gives 221613.714, rounded to 221614.
                        Hilf2 = 221613714 / Form1.NumericUpDown_KWH.Value
                        Dbl_Word(Hilf2, Impuls_P_B1, Impuls_P_B2, Impuls_P_B3, Impuls_P_B4)
                    End If
                Else
                    If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                        ' Eingangsstrom 1 and 3 use this smaller pair of dividends.
                        Hilf2 = 253682464 / Form1.NumericUpDown_KWH.Value
                        Dbl_Word(Hilf2, Impuls_P_B1, Impuls_P_B2, Impuls_P_B3, Impuls_P_B4)
                    Else
                        Hilf2 = 84375263 / Form1.NumericUpDown_KWH.Value
                        Dbl_Word(Hilf2, Impuls_P_B1, Impuls_P_B2, Impuls_P_B3, Impuls_P_B4)
                    End If
                End If

            Case 1
                ' This sets a threshold on output 1 in steps of 164 per unit. Example: output 4 to
                ' 20 with G1 = 50 gives W1 = 2624, W3 = 656 and W2 = 1312 + 656 = 1968. End - An
                ' above 399 overflows W1, and End below An raises OverflowException.
                W1 = (Form1.NumericUpDown_EndMAA1.Value - Form1.NumericUpDown_AnMAA1.Value) * 164
                ' W3 is the start of output 1 in counts, so 4 gives 656, and the threshold is
                ' built on top of it.
                W3 = Form1.NumericUpDown_AnMAA1.Value * 164
                ' The product and quotient stay Decimal and are rounded once, when the sum is
                ' assigned to W2.
                W2 = Form1.NumericUpDown_G1.Value * W1 / 100 + W3

                ' The first threshold goes to Impuls_P_B1 and B2, and the 96 or 104 % point to B3
                ' and B4, which are indices 46 to 49 at the end.
                Einzelbyte(W2, Impuls_P_B1, Impuls_P_B2)

                ' W2 - W3 stays non-negative as long as the G1 percentage is not negative, so the
                ' UInt16 subtraction below cannot underflow.
                If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                    ' The second point lies at 96 % (G1Min index 0) or 104 % of the distance from
                    ' the start. In the example 1968 becomes 1916 or 2020.
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                ' The second point goes to indices 48 and 49.
                Einzelbyte(W2, Impuls_P_B3, Impuls_P_B4)

            Case 2
                ' Cases 2 to 7 repeat case 1 with the span of analog output 2 to 7.
                W1 = (Form1.NumericUpDown_EndMAA2.Value - Form1.NumericUpDown_AnMAA2.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA2.Value * 164
                W2 = Form1.NumericUpDown_G1.Value * W1 / 100 + W3

                Einzelbyte(W2, Impuls_P_B1, Impuls_P_B2)

                If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                Einzelbyte(W2, Impuls_P_B3, Impuls_P_B4)

            ' Case 3 takes the span and start of output 3, and the 96 or 104 % step reuses this
            ' case's W3.
            Case 3
                W1 = (Form1.NumericUpDown_EndMAA3.Value - Form1.NumericUpDown_AnMAA3.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA3.Value * 164
                W2 = Form1.NumericUpDown_G1.Value * W1 / 100 + W3

                Einzelbyte(W2, Impuls_P_B1, Impuls_P_B2)

                If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                Einzelbyte(W2, Impuls_P_B3, Impuls_P_B4)

            Case 4
                W1 = (Form1.NumericUpDown_EndMAA4.Value - Form1.NumericUpDown_AnMAA4.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA4.Value * 164
                W2 = Form1.NumericUpDown_G1.Value * W1 / 100 + W3

                Einzelbyte(W2, Impuls_P_B1, Impuls_P_B2)

                If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                Einzelbyte(W2, Impuls_P_B3, Impuls_P_B4)

            ' Case 5 takes output 5, whose span also scales U2 further down.
            Case 5
                W1 = (Form1.NumericUpDown_EndMAA5.Value - Form1.NumericUpDown_AnMAA5.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA5.Value * 164
                W2 = Form1.NumericUpDown_G1.Value * W1 / 100 + W3

                Einzelbyte(W2, Impuls_P_B1, Impuls_P_B2)

                If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                Einzelbyte(W2, Impuls_P_B3, Impuls_P_B4)

            Case 6
                W1 = (Form1.NumericUpDown_EndMAA6.Value - Form1.NumericUpDown_AnMAA6.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA6.Value * 164
                W2 = Form1.NumericUpDown_G1.Value * W1 / 100 + W3

                Einzelbyte(W2, Impuls_P_B1, Impuls_P_B2)

                If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                Einzelbyte(W2, Impuls_P_B3, Impuls_P_B4)

            ' Case 7 takes output 7, whose span also scales the frequency multiplier.
            Case 7
                W1 = (Form1.NumericUpDown_EndMAA7.Value - Form1.NumericUpDown_AnMAA7.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA7.Value * 164
                W2 = Form1.NumericUpDown_G1.Value * W1 / 100 + W3

                Einzelbyte(W2, Impuls_P_B1, Impuls_P_B2)

                If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                Einzelbyte(W2, Impuls_P_B3, Impuls_P_B4)

        End Select

        '------------------------------------------------------------------------------------------------------------------------------
        '• Impuls_Q_B1 und Impuls_Q_B2 (Adr. 50 und 51 in der Zieldatei) --- 4Byte unsigned             •
        '------------------------------------------------------------------------------------------------------------------------------

        G2_Mod = Form1.ComboBox_G2.SelectedIndex
        ' This uses the same packing as G1_Mod, going to index 67.
        If Form1.ComboBox_G2.SelectedIndex > 0 Then G2_Mod = G2_Mod + (128 * Form1.ComboBox_G2Min.SelectedIndex)

        Select Case Form1.ComboBox_G2.SelectedIndex

            ' G2 case 0 fills Impuls_Q_B1 to B4, indices 50 to 53, as one 32-bit value with the
            ' lowest byte first.
            Case 0
                If (Form1.ComboBox_Eingangsstrom.SelectedIndex = 0) Or (Form1.ComboBox_Eingangsstrom.SelectedIndex = 2) Then
                    If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                        ' This is the reactive counterpart of G1 case 0, divided by
                        ' NumericUpDown_KVARH. A value of 0 raises DivideByZeroException.
                        Hilf2 = 651921045 / Form1.NumericUpDown_KVARH.Value
                        Dbl_Word(Hilf2, Impuls_Q_B1, Impuls_Q_B2, Impuls_Q_B3, Impuls_Q_B4)
                    Else
                        ' Example: KVARH 1000 gives 217247.049, rounded to 217247.
                        Hilf2 = 217247049 / Form1.NumericUpDown_KVARH.Value
                        Dbl_Word(Hilf2, Impuls_Q_B1, Impuls_Q_B2, Impuls_Q_B3, Impuls_Q_B4)
                    End If
                Else
                    If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                        ' Eingangsstrom 1 and 3 use this smaller pair, as for G1.
                        Hilf2 = 248683918 / Form1.NumericUpDown_KVARH.Value
                        Dbl_Word(Hilf2, Impuls_Q_B1, Impuls_Q_B2, Impuls_Q_B3, Impuls_Q_B4)
                    Else
                        Hilf2 = 82712738 / Form1.NumericUpDown_KVARH.Value
                        Dbl_Word(Hilf2, Impuls_Q_B1, Impuls_Q_B2, Impuls_Q_B3, Impuls_Q_B4)
                    End If
                End If

            ' Cases 1 to 7 mirror the G1 cases, using the G2 percentage and G2Min.
            Case 1
                ' With G2 index 1 the thresholds on output 1 go to Impuls_Q. G1 and G2 may pick
                ' the same output; they then compute the same W1 and W3 but write different bytes.
                W1 = (Form1.NumericUpDown_EndMAA1.Value - Form1.NumericUpDown_AnMAA1.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA1.Value * 164
                ' Example: 4 to 20 with G2 = 25 gives 2624 * 25 / 100 + 656 = 1312.
                W2 = Form1.NumericUpDown_G2.Value * W1 / 100 + W3

                ' Indices 50 and 51.
                Einzelbyte(W2, Impuls_Q_B1, Impuls_Q_B2)

                If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                ' Indices 52 and 53.
                Einzelbyte(W2, Impuls_Q_B3, Impuls_Q_B4)

            Case 2
                W1 = (Form1.NumericUpDown_EndMAA2.Value - Form1.NumericUpDown_AnMAA2.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA2.Value * 164
                W2 = Form1.NumericUpDown_G2.Value * W1 / 100 + W3

                Einzelbyte(W2, Impuls_Q_B1, Impuls_Q_B2)

                If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                Einzelbyte(W2, Impuls_Q_B3, Impuls_Q_B4)

            Case 3
                W1 = (Form1.NumericUpDown_EndMAA3.Value - Form1.NumericUpDown_AnMAA3.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA3.Value * 164
                W2 = Form1.NumericUpDown_G2.Value * W1 / 100 + W3

                Einzelbyte(W2, Impuls_Q_B1, Impuls_Q_B2)

                If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                Einzelbyte(W2, Impuls_Q_B3, Impuls_Q_B4)

            Case 4
                W1 = (Form1.NumericUpDown_EndMAA4.Value - Form1.NumericUpDown_AnMAA4.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA4.Value * 164
                W2 = Form1.NumericUpDown_G2.Value * W1 / 100 + W3

                Einzelbyte(W2, Impuls_Q_B1, Impuls_Q_B2)

                If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                Einzelbyte(W2, Impuls_Q_B3, Impuls_Q_B4)

            Case 5
                W1 = (Form1.NumericUpDown_EndMAA5.Value - Form1.NumericUpDown_AnMAA5.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA5.Value * 164
                W2 = Form1.NumericUpDown_G2.Value * W1 / 100 + W3

                Einzelbyte(W2, Impuls_Q_B1, Impuls_Q_B2)

                If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                Einzelbyte(W2, Impuls_Q_B3, Impuls_Q_B4)

            Case 6
                W1 = (Form1.NumericUpDown_EndMAA6.Value - Form1.NumericUpDown_AnMAA6.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA6.Value * 164
                W2 = Form1.NumericUpDown_G2.Value * W1 / 100 + W3

                Einzelbyte(W2, Impuls_Q_B1, Impuls_Q_B2)

                If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                Einzelbyte(W2, Impuls_Q_B3, Impuls_Q_B4)

            Case 7
                W1 = (Form1.NumericUpDown_EndMAA7.Value - Form1.NumericUpDown_AnMAA7.Value) * 164
                W3 = Form1.NumericUpDown_AnMAA7.Value * 164
                W2 = Form1.NumericUpDown_G2.Value * W1 / 100 + W3

                Einzelbyte(W2, Impuls_Q_B1, Impuls_Q_B2)

                If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                    W2 = ((W2 - W3) / 100) * 96 + W3
                Else
                    W2 = ((W2 - W3) / 100) * 104 + W3
                End If

                Einzelbyte(W2, Impuls_Q_B3, Impuls_Q_B4)

        End Select


        '------------------------------------------------------------------------------------------------------------------------------
        '• Anfangswerte I1, I2, I3, U1, U2, U3, F, P, Q, S, Phi einseitig                       •
        '------------------------------------------------------------------------------------------------------------------------------

        Anfangswerte(Ausgang1, Anfang_I1_L, Anfang_I1_H)
        ' The packed byte is passed, but Anfangswerte keeps only bits 0 to 2, so the end value in
        ' bits 3 to 7 has no effect on Anfang_I2.
        Anfangswerte(Ausgang2, Anfang_I2_L, Anfang_I2_H)
        Anfangswerte(Ausgang3, Anfang_I3_L, Anfang_I3_H)
        ' Output 4 gives the U1 start, and the mask drops its packed end bits.
        Anfangswerte(Ausgang4, Anfang_U1_L, Anfang_U1_H)
        Anfangswerte(Ausgang5, Anfang_U2_L, Anfang_U2_H)
        Anfangswerte(Ausgang6, Anfang_U3_L, Anfang_U3_H)
        ' The start of output 7 goes to Anfang_F at indices 25 and 26. This is separate from
        ' Anf_F, the start frequency at indices 100 and 101.
        Anfangswerte(Ausgang7, Anfang_F_L, Anfang_F_H)

        ' Anfangswerte turns the one-sided start index of output 8 into a count. Starts of 5 to 7
        ' match no case there and leave Einseitig_Anfang_P_L and _H with their earlier values.
        If Form1.RadioButton_A8_eins.Checked = True Then
            Anfangswerte(Ausgang8_Anf, Einseitig_Anfang_P_L, Einseitig_Anfang_P_H)
        Else
            ' Two-sided outputs write 0, so indices 54 and 55 carry no start.
            Einseitig_Anfang_P_L = 0
            Einseitig_Anfang_P_H = 0
        End If
        ' Output 9 fills Einseitig_Anfang_Q, indices 56 and 57.
        If Form1.RadioButton_A9_eins.Checked = True Then
            Anfangswerte(Ausgang9_Anf, Einseitig_Anfang_Q_L, Einseitig_Anfang_Q_H)
        Else
            Einseitig_Anfang_Q_L = 0
            Einseitig_Anfang_Q_H = 0
        End If
        ' Output 10 fills indices 58 and 59.
        If Form1.RadioButton_A10_eins.Checked = True Then
            Anfangswerte(Ausgang10_Anf, Einseitig_Anfang_S_L, Einseitig_Anfang_S_H)
        Else
            Einseitig_Anfang_S_L = 0
            Einseitig_Anfang_S_H = 0
        End If
        ' Output 11 fills indices 60 and 61.
        If Form1.RadioButton_A11_eins.Checked = True Then
            Anfangswerte(Ausgang11_Anf, Einseitig_Anfang_PH_L, Einseitig_Anfang_PH_H)
        Else
            Einseitig_Anfang_PH_L = 0
            Einseitig_Anfang_PH_H = 0
        End If


        '------------------------------------------------------------------------------------------------------------------------------
        '• Multiplikatoren und Kommata für I1, I2, I3                         •
        '------------------------------------------------------------------------------------------------------------------------------

        W1 = Form1.NumericUpDown_EndMAA1.Value - Form1.NumericUpDown_AnMAA1.Value

        ' StromL1 unit index 1 uses a fixed scale of 100000 with Komma 0. Otherwise bit 7 is set,
        ' and 3 to 0 decimals are chosen by size. Example: 5 over span 16 gives 500000000 / 2624,
        ' about 190548.8, stored as 190549 with Komma 131. A value of 10000 or more matches no
        ' branch, which leaves Mult_I1 at 0 and Komma at 128. A span of 0 raises
        ' DivideByZeroException, and an End below An overflows W1.
        If Form1.ComboBox_StromL1.SelectedIndex = 1 Then
            ' Komma_IL1 goes to index 72. The value 0 leaves bit 7 clear and means no decimals.
            Komma_IL1 = 0.0#
            ' Example: 5 over span 16 gives 500000 / 2624, about 190.5, stored as 191.
            Mult_I1 = Form1.NumericUpDown_StromL1.Value * 100000 / W1 / 164
        Else
            Komma_IL1 = 128.0#
            ' Each lower value range gains one decade of scale and one decimal. So 5, 50 and 500
            ' over span 16 all give about 190549, with Komma 131, 130 and 129.
            If Form1.NumericUpDown_StromL1.Value < 10 Then
                Mult_I1 = Form1.NumericUpDown_StromL1.Value * 100000000 / W1 / 164
                Komma_IL1 = Komma_IL1 + 3
            ElseIf Form1.NumericUpDown_StromL1.Value < 100 Then
                Mult_I1 = Form1.NumericUpDown_StromL1.Value * 10000000 / W1 / 164
                Komma_IL1 = Komma_IL1 + 2
            ElseIf Form1.NumericUpDown_StromL1.Value < 1000 Then
                Mult_I1 = Form1.NumericUpDown_StromL1.Value * 1000000 / W1 / 164
                Komma_IL1 = Komma_IL1 + 1
            ElseIf Form1.NumericUpDown_StromL1.Value < 10000 Then
                ' Values from 1000 to 9999 use a scale of 100000 and no decimal, as for unit index
                ' 1, but keep bit 7 set.
                Mult_I1 = Form1.NumericUpDown_StromL1.Value * 100000 / W1 / 164
                Komma_IL1 = Komma_IL1 + 0
            End If
        End If

        ' Indices 68 to 71, lowest byte first.
        Dbl_Word(Mult_I1, Multip_IL1_B0, Multip_IL1_B1, Multip_IL1_B2, Multip_IL1_B3)

        ' The end count scales by 2600000 for Eingangsstrom 0 and 2 and by 1000000 for 1 and 3.
        ' Unit index 1 divides the value by 1000 first, and indices 2 and 3 divide by the current
        ' ratio as for Hilf2. Example: index 1, unit 0, 5 over span 16 gives 5000000 / 1312, about
        ' 3811, inside 400 to 65530.
        Select Case Form1.ComboBox_Eingangsstrom.SelectedIndex
            ' Cases 0 and 2 scale by 2600000, and cases 1 and 3 by 1000000. Cases 2 and 3 divide
            ' by the stored Primärstrom.
            Case 0
                ' Unit index 0 uses the value as entered. Example: 5 over span 16 gives 13000000 /
                ' 1312, about 9909.
                If Form1.ComboBox_StromL1.SelectedIndex = 0 Then
                    W8 = Strom_L1 * 2600000 / W1 / 82
                Else
                    ' Unit index 1 divides by 1000 first, so 5000 here gives the same count as 5
                    ' at unit index 0.
                    W8 = Strom_L1 / 1000 * 2600000 / W1 / 82
                End If

            Case 1
                If Form1.ComboBox_StromL1.SelectedIndex = 0 Then
                    W8 = Strom_L1 * 1000000 / W1 / 82
                Else
                    W8 = Strom_L1 / 1000 * 1000000 / W1 / 82
                End If

            Case 2
                If Form1.ComboBox_StromL1.SelectedIndex = 0 Then
                    ' Example: 5 with Primärstrom 100 over span 16 gives 0.05 * 2600000 / 1312,
                    ' about 99, which fails the 400 limit when the checks are on.
                    W8 = Strom_L1 / Primärstrom * 2600000 / W1 / 82
                Else
                    W8 = Strom_L1 / 1000 / Primärstrom * 2600000 / W1 / 82
                End If

            Case 3
                If Form1.ComboBox_StromL1.SelectedIndex = 0 Then
                    ' Primärstrom / 5 forms the ratio, so 100 turns a value of 5 into 0.25 before
                    ' scaling.
                    W8 = Strom_L1 / (Primärstrom / 5) * 1000000 / W1 / 82
                Else
                    W8 = Strom_L1 / 1000 / (Primärstrom / 5) * 1000000 / W1 / 82
                End If
        End Select

        ' Range checks run only while Datei_Kennung is 12. A failure shows the message, sets
        ' Datei_Kennung to 10 and leaves before indices 0 to 129 are written, so the device part
        ' of the block keeps its previous contents. With any other nonzero Datei_Kennung the value
        ' flows on unchecked; above 65535 the UInt16 assignment below raises OverflowException.
        If W8 < 400 AndAlso Datei_Kennung = 12 Then

            ' deu_eng True selects the German message and False the English one.
            If deu_eng Then
                MsgBox("Strom L1 zu klein. Bitte einen grösseren Wert eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Current L1 is too small. Please enter a larger value!", MsgBoxStyle.Information)
            End If

            ' While the flag stays 10, a later call of this Sub passes the 0 test but skips every
            ' range check, since each check compares with 12.
            Datei_Kennung = 10
            ' Indices from 130 on already hold this call's form values, because
            ' Konfig_Daten_Übertragen ran before any check.
            Exit Sub
        End If

        ' The upper limit is 65530, just under the UInt16 maximum of 65535.
        If W8 > 65530 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Strom L1 zu groß. Bitte einen kleineren Wert eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Current L1 is too large. Please enter a smaller value!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        ' The Single is rounded to the nearest integer by the UInt16 conversion.
        W2 = W8

        ' The L1 end count goes to indices 1 and 2, right after the flag at index 0.
        Einzelbyte(W2, Ende_I1_L, Ende_I1_H)

        ' L2 and L3 below repeat the L1 steps with their own span, unit and value.
        W1 = Form1.NumericUpDown_EndMAA2.Value - Form1.NumericUpDown_AnMAA2.Value

        ' L2 follows the L1 steps with the span of output 2. Komma_IL2 goes to index 77.
        If Form1.ComboBox_StromL2.SelectedIndex = 1 Then
            Komma_IL2 = 0.0#
            Mult_I2 = Form1.NumericUpDown_StromL2.Value * 100000 / W1 / 164
        Else
            Komma_IL2 = 128.0#
            If Form1.NumericUpDown_StromL2.Value < 10 Then
                Mult_I2 = Form1.NumericUpDown_StromL2.Value * 100000000 / W1 / 164
                Komma_IL2 = Komma_IL2 + 3
            ElseIf Form1.NumericUpDown_StromL2.Value < 100 Then
                Mult_I2 = Form1.NumericUpDown_StromL2.Value * 10000000 / W1 / 164
                Komma_IL2 = Komma_IL2 + 2
            ElseIf Form1.NumericUpDown_StromL2.Value < 1000 Then
                Mult_I2 = Form1.NumericUpDown_StromL2.Value * 1000000 / W1 / 164
                Komma_IL2 = Komma_IL2 + 1
            ElseIf Form1.NumericUpDown_StromL2.Value < 10000 Then
                Mult_I2 = Form1.NumericUpDown_StromL2.Value * 100000 / W1 / 164
                Komma_IL2 = Komma_IL2 + 0
            End If
        End If

        ' Indices 73 to 76.
        Dbl_Word(Mult_I2, Multip_IL2_B0, Multip_IL2_B1, Multip_IL2_B2, Multip_IL2_B3)

        Select Case Form1.ComboBox_Eingangsstrom.SelectedIndex
            Case 0
                If Form1.ComboBox_StromL2.SelectedIndex = 0 Then
                    W8 = Strom_L2 * 2600000 / W1 / 82
                Else
                    W8 = Strom_L2 / 1000 * 2600000 / W1 / 82
                End If

            Case 1
                If Form1.ComboBox_StromL2.SelectedIndex = 0 Then
                    W8 = Strom_L2 * 1000000 / W1 / 82
                Else
                    W8 = Strom_L2 / 1000 * 1000000 / W1 / 82
                End If

            Case 2
                If Form1.ComboBox_StromL2.SelectedIndex = 0 Then
                    W8 = Strom_L2 / Primärstrom * 2600000 / W1 / 82
                Else
                    W8 = Strom_L2 / 1000 / Primärstrom * 2600000 / W1 / 82
                End If

            Case 3
                If Form1.ComboBox_StromL2.SelectedIndex = 0 Then
                    W8 = Strom_L2 / (Primärstrom / 5) * 1000000 / W1 / 82
                Else
                    W8 = Strom_L2 / 1000 / (Primärstrom / 5) * 1000000 / W1 / 82
                End If
        End Select

        ' L2 uses the same 400 to 65530 window as L1.
        If W8 < 400 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Strom L2 zu klein. Bitte einen grösseren Wert eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Current L2 is too small. Please enter a larger value!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        If W8 > 65530 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Strom L2 zu groß. Bitte einen kleineren Wert eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Current L2 is too large. Please enter a smaller value!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        W2 = W8

        ' Indices 5 and 6.
        Einzelbyte(W2, Ende_I2_L, Ende_I2_H)

        W1 = Form1.NumericUpDown_EndMAA3.Value - Form1.NumericUpDown_AnMAA3.Value

        ' L3 uses the span of output 3. Komma_IL3 goes to index 82.
        If Form1.ComboBox_StromL3.SelectedIndex = 1 Then
            Komma_IL3 = 0.0#
            Mult_I3 = Form1.NumericUpDown_StromL3.Value * 100000 / W1 / 164
        Else
            Komma_IL3 = 128.0#
            If Form1.NumericUpDown_StromL3.Value < 10 Then
                Mult_I3 = Form1.NumericUpDown_StromL3.Value * 100000000 / W1 / 164
                Komma_IL3 = Komma_IL3 + 3
            ElseIf Form1.NumericUpDown_StromL3.Value < 100 Then
                Mult_I3 = Form1.NumericUpDown_StromL3.Value * 10000000 / W1 / 164
                Komma_IL3 = Komma_IL3 + 2
            ElseIf Form1.NumericUpDown_StromL3.Value < 1000 Then
                Mult_I3 = Form1.NumericUpDown_StromL3.Value * 1000000 / W1 / 164
                Komma_IL3 = Komma_IL3 + 1
            ElseIf Form1.NumericUpDown_StromL3.Value < 10000 Then
                Mult_I3 = Form1.NumericUpDown_StromL3.Value * 100000 / W1 / 164
                Komma_IL3 = Komma_IL3 + 0
            End If
        End If

        ' Indices 78 to 81.
        Dbl_Word(Mult_I3, Multip_IL3_B0, Multip_IL3_B1, Multip_IL3_B2, Multip_IL3_B3)

        Select Case Form1.ComboBox_Eingangsstrom.SelectedIndex
            Case 0
                If Form1.ComboBox_StromL3.SelectedIndex = 0 Then
                    W8 = Strom_L3 * 2600000 / W1 / 82
                Else
                    W8 = Strom_L3 / 1000 * 2600000 / W1 / 82
                End If

            Case 1
                If Form1.ComboBox_StromL3.SelectedIndex = 0 Then
                    W8 = Strom_L3 * 1000000 / W1 / 82
                Else
                    W8 = Strom_L3 / 1000 * 1000000 / W1 / 82
                End If

            Case 2
                If Form1.ComboBox_StromL3.SelectedIndex = 0 Then
                    W8 = Strom_L3 / Primärstrom * 2600000 / W1 / 82
                Else
                    W8 = Strom_L3 / 1000 / Primärstrom * 2600000 / W1 / 82
                End If

            Case 3
                If Form1.ComboBox_StromL3.SelectedIndex = 0 Then
                    W8 = Strom_L3 / (Primärstrom / 5) * 1000000 / W1 / 82
                Else
                    W8 = Strom_L3 / 1000 / (Primärstrom / 5) * 1000000 / W1 / 82
                End If
        End Select

        If W8 < 400 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Strom L3 zu klein. Bitte einen grösseren Wert eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Current L3 is too small. Please enter a larger value!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        If W8 > 65530 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Strom L3 zu groß. Bitte einen kleineren Wert eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Current L3 is too large. Please enter a smaller value!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        W2 = W8

        ' Indices 9 and 10.
        Einzelbyte(W2, Ende_I3_L, Ende_I3_H)

        '------------------------------------------------------------------------------------------------------------------------------
        '• Multiplikatoren und Kommata für U1, U2, U3                         •
        '------------------------------------------------------------------------------------------------------------------------------

        W1 = Form1.NumericUpDown_EndMAA4.Value - Form1.NumericUpDown_AnMAA4.Value

        ' Values below 1000 get one decimal (Komma 1) and a scale of 1000000; larger values use
        ' 100000. Example: 400 over span 16 gives 400000000 / 2624, about 152439.
        If Form1.NumericUpDown_SpgL1.Value < 1000 Then
            Mult_U1 = Form1.NumericUpDown_SpgL1.Value * 1000000 / W1 / 164
            Komma_UL1 = 1
        Else
            ' From 1000 on, the scale drops to 100000, so 1000 over span 16 gives 100000000 /
            ' 2624, about 38110.
            Mult_U1 = Form1.NumericUpDown_SpgL1.Value * 100000 / W1 / 164
            Komma_UL1 = 0
        End If

        ' Indices 83 to 86, with Komma_UL1 at 87.
        Dbl_Word(Mult_U1, Multip_UL1_B0, Multip_UL1_B1, Multip_UL1_B2, Multip_UL1_B3)

        ' Line-to-line input divides by the square root of 3 (1.73205), and Eingangsspg 1 to 3
        ' divide by the voltage ratio. Example: index 0, L_N, 230 over span 16 gives 2070000 /
        ' 1312, about 1578, inside 220 to 65530.
        Select Case Form1.ComboBox_Eingangsspg.SelectedIndex
            Case 0
                If Form1.RadioButton_L_N.Checked = True Then
                    ' Line-to-neutral uses the value directly, scaled by 9000 against 82 counts
                    ' per unit of output span.
                    W8 = Form1.NumericUpDown_SpgL1.Value * 9000 / W1 / 82
                Else
                    ' Example: 400 L-L over span 16 gives 400 / 1.73205 * 9000 / 1312, about 1584.
                    W8 = Form1.NumericUpDown_SpgL1.Value / 1.73205 * 9000 / W1 / 82
                End If

            Case 1
                If Form1.RadioButton_L_N.Checked = True Then
                    ' Example: 20000 with Primärspg 20000 at index 1, L-N, span 16, gives 100 *
                    ' 9000 / 1312, about 686.
                    W8 = Form1.NumericUpDown_SpgL1.Value / (Form1.NumericUpDown_Primärspg.Value / 100) * 9000 / W1 / 82
                Else
                    W8 = Form1.NumericUpDown_SpgL1.Value / 1.73205 / (Form1.NumericUpDown_Primärspg.Value / 100) * 9000 / W1 / 82
                End If

            Case 2
                If Form1.RadioButton_L_N.Checked = True Then
                    W8 = Form1.NumericUpDown_SpgL1.Value / (Form1.NumericUpDown_Primärspg.Value / 110) * 9000 / W1 / 82
                Else
                    W8 = Form1.NumericUpDown_SpgL1.Value / 1.73205 / (Form1.NumericUpDown_Primärspg.Value / 110) * 9000 / W1 / 82
                End If

            Case 3
                If Form1.RadioButton_L_N.Checked = True Then
                    W8 = Form1.NumericUpDown_SpgL1.Value / (Form1.NumericUpDown_Primärspg.Value / 120) * 9000 / W1 / 82
                Else
                    W8 = Form1.NumericUpDown_SpgL1.Value / 1.73205 / (Form1.NumericUpDown_Primärspg.Value / 120) * 9000 / W1 / 82
                End If
        End Select

        ' Voltages accept 220 as the lowest count, below the 400 used for currents.
        If W8 < 220 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Spannung L1/L1-L2 zu klein. Bitte einen grösseren Wert eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Voltage L1/L1-L2 is too small. Please enter a larger value!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        If W8 > 65530 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Spannung L1-N/L1-L2 zu groß. Bitte einen kleineren Wert eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Voltage L1-N/L1-L2 is too large. Please enter a smaller value!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        W2 = W8

        ' Indices 13 and 14.
        Einzelbyte(W2, Ende_U1_L, Ende_U1_H)

        ' U2 and U3 repeat the U1 steps with their own span and value.
        W1 = Form1.NumericUpDown_EndMAA5.Value - Form1.NumericUpDown_AnMAA5.Value

        ' U2 uses the span of output 5. Komma_UL2 goes to index 92.
        If Form1.NumericUpDown_SpgL2.Value < 1000 Then
            Mult_U2 = Form1.NumericUpDown_SpgL2.Value * 1000000 / W1 / 164
            Komma_UL2 = 1
        Else
            Mult_U2 = Form1.NumericUpDown_SpgL2.Value * 100000 / W1 / 164
            Komma_UL2 = 0
        End If

        ' Indices 88 to 91.
        Dbl_Word(Mult_U2, Multip_UL2_B0, Multip_UL2_B1, Multip_UL2_B2, Multip_UL2_B3)

        Select Case Form1.ComboBox_Eingangsspg.SelectedIndex
            Case 0
                If Form1.RadioButton_L_N.Checked = True Then
                    W8 = Form1.NumericUpDown_SpgL2.Value * 9000 / W1 / 82
                Else
                    W8 = Form1.NumericUpDown_SpgL2.Value / 1.73205 * 9000 / W1 / 82
                End If

            Case 1
                If Form1.RadioButton_L_N.Checked = True Then
                    W8 = Form1.NumericUpDown_SpgL2.Value / (Form1.NumericUpDown_Primärspg.Value / 100) * 9000 / W1 / 82
                Else
                    W8 = Form1.NumericUpDown_SpgL2.Value / 1.73205 / (Form1.NumericUpDown_Primärspg.Value / 100) * 9000 / W1 / 82
                End If

            Case 2
                If Form1.RadioButton_L_N.Checked = True Then
                    W8 = Form1.NumericUpDown_SpgL2.Value / (Form1.NumericUpDown_Primärspg.Value / 110) * 9000 / W1 / 82
                Else
                    W8 = Form1.NumericUpDown_SpgL2.Value / 1.73205 / (Form1.NumericUpDown_Primärspg.Value / 110) * 9000 / W1 / 82
                End If

            Case 3
                If Form1.RadioButton_L_N.Checked = True Then
                    W8 = Form1.NumericUpDown_SpgL2.Value / (Form1.NumericUpDown_Primärspg.Value / 120) * 9000 / W1 / 82
                Else
                    W8 = Form1.NumericUpDown_SpgL2.Value / 1.73205 / (Form1.NumericUpDown_Primärspg.Value / 120) * 9000 / W1 / 82
                End If
        End Select

        If W8 < 220 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Spannung L2-N/L2-L3 zu klein. Bitte einen grösseren Wert eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Voltage L2-N/L2-L3 is too small. Please enter a larger value!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        If W8 > 65530 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Spannung L2-N/L2-L3 zu groß. Bitte einen kleineren Wert eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Voltage L2-N/L2-L3 is too large! Please enter a smaller value!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        W2 = W8

        ' Indices 17 and 18.
        Einzelbyte(W2, Ende_U2_L, Ende_U2_H)

        W1 = Form1.NumericUpDown_EndMAA6.Value - Form1.NumericUpDown_AnMAA6.Value

        ' U3 uses the span of output 6. Komma_UL3 goes to index 97.
        If Form1.NumericUpDown_SpgL3.Value < 1000 Then
            Mult_U3 = Form1.NumericUpDown_SpgL3.Value * 1000000 / W1 / 164
            Komma_UL3 = 1
        Else
            Mult_U3 = Form1.NumericUpDown_SpgL3.Value * 100000 / W1 / 164
            Komma_UL3 = 0
        End If

        ' Indices 93 to 96.
        Dbl_Word(Mult_U3, Multip_UL3_B0, Multip_UL3_B1, Multip_UL3_B2, Multip_UL3_B3)

        Select Case Form1.ComboBox_Eingangsspg.SelectedIndex
            Case 0
                If Form1.RadioButton_L_N.Checked = True Then
                    W8 = Form1.NumericUpDown_SpgL3.Value * 9000 / W1 / 82
                Else
                    W8 = Form1.NumericUpDown_SpgL3.Value / 1.73205 * 9000 / W1 / 82
                End If

            Case 1
                If Form1.RadioButton_L_N.Checked = True Then
                    W8 = Form1.NumericUpDown_SpgL3.Value / (Form1.NumericUpDown_Primärspg.Value / 100) * 9000 / W1 / 82
                Else
                    W8 = Form1.NumericUpDown_SpgL3.Value / 1.73205 / (Form1.NumericUpDown_Primärspg.Value / 100) * 9000 / W1 / 82
                End If

            Case 2
                If Form1.RadioButton_L_N.Checked = True Then
                    W8 = Form1.NumericUpDown_SpgL3.Value / (Form1.NumericUpDown_Primärspg.Value / 110) * 9000 / W1 / 82
                Else
                    W8 = Form1.NumericUpDown_SpgL3.Value / 1.73205 / (Form1.NumericUpDown_Primärspg.Value / 110) * 9000 / W1 / 82
                End If

            Case 3
                If Form1.RadioButton_L_N.Checked = True Then
                    W8 = Form1.NumericUpDown_SpgL3.Value / (Form1.NumericUpDown_Primärspg.Value / 120) * 9000 / W1 / 82
                Else
                    W8 = Form1.NumericUpDown_SpgL3.Value / 1.73205 / (Form1.NumericUpDown_Primärspg.Value / 120) * 9000 / W1 / 82
                End If
        End Select

        If W8 < 220 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Spannung L3-N/L3-L1 zu klein. Bitte einen grösseren Wert eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Voltage L3-N/L3-L1 is too small. Please enter a larger value!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        If W8 > 65530 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Spannung L3-N/L3-L1 zu groß. Bitte einen kleineren Wert eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Voltage L3-N/L3-L1 is too large! Please enter a smaller value!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        W2 = W8

        ' Indices 21 and 22.
        Einzelbyte(W2, Ende_U3_L, Ende_U3_H)

        '------------------------------------------------------------------------------------------------------------------------------
        '• Multiplikatoren und Kommata für F                          •
        '------------------------------------------------------------------------------------------------------------------------------

        W1 = Form1.NumericUpDown_EndMAA7.Value - Form1.NumericUpDown_AnMAA7.Value

        ' This is the frequency multiplier over the span of output 7. Example: 45 to 65 Hz over
        ' span 16 gives 20000000 / 2624, about 7621.95, stored as 7622. The result must fit the
        ' UInt16 Hilf1, so a narrow output span with a wide frequency range overflows.
        Hilf1 = (Form1.NumericUpDown_EndFreq.Value - Form1.NumericUpDown_AnFreq.Value) * 1000000 / W1 / 164
        ' The start frequency is kept in tenths, so 45 becomes 450 and 49.5 becomes 495.
        W5 = Form1.NumericUpDown_AnFreq.Value * 10

        ' Only two bytes of the frequency multiplier are stored, at indices 98 and 99.
        Einzelbyte(Hilf1, Multip_F_B0, Multip_F_B1)

        ' The start frequency in tenths goes to indices 100 and 101.
        Einzelbyte(W5, Anf_F_L, Anf_F_H)

        ' A start frequency of 0 gets its own branch because the other branch divides 1 by AnFreq.
        ' Ende_F stays 0, and Beginn_F is the rounded EndFreq count times W1 * 82. For 65 Hz over
        ' a span of 16 that is 1603 * 1312 = 2103136. An EndFreq of 0 raises
        ' DivideByZeroException.
        If Form1.NumericUpDown_AnFreq.Value = 0 Then

            ' Ende_F, at indices 35 and 36, is 0 for a start of 0 Hz.
            Ende_F_L = 0
            Ende_F_H = 0
            Hilf2 = CUInt((1 / Form1.NumericUpDown_EndFreq.Value) / 0.0000096)
            ' The products are evaluated in at least 32 bits, so W1 * 82 is not limited to 16 bits
            ' here, unlike in the other branch.
            Hilf2 = Hilf2 * W1 * 82
            ' The four bytes go to indices 62 to 65, lowest first.
            Dbl_Word(Hilf2, Beginn_F_L, Beginn_F_H, Beginn_F1_L, Beginn_F1_H)
        Else

            ' From here W1 holds span * 82 counts, so the span of output 7 must not exceed 799 for
            ' the UInt16. The P section below reloads W1.
            W1 = W1 * 82

            W8 = (1 / Form1.NumericUpDown_AnFreq.Value) / 0.0000096
            ' The extra 1.5 is added only to the end value, never to W8.
            W9 = ((1 / Form1.NumericUpDown_EndFreq.Value) / 0.0000096) + 1.5

            ' Algebraically W6 = W1 * W8 * W9 / (W8 - W9), with W1 already multiplied by 82. The
            ' denominator stays positive only while W9 is below W8, so EndFreq must lie above
            ' AnFreq. Example: 45 to 65 Hz over an output span of 16 gives W1 = 1312, W8 about
            ' 2314.8, W9 about 1604.1 and W6 about 6.85 million.
            W6 = W9 * W1 / 100 * W1 / (W1 * 10 - (W9 * W1 / 100 / W8 * 1000)) * 1000

            ' The Single is rounded into the UInt32 W4, and a negative W6 raises OverflowException
            ' here.
            W4 = W6

            Dbl_Word(W4, Beginn_F_L, Beginn_F_H, Beginn_F1_L, Beginn_F1_H)

            ' This equals W1 * W9 / (W8 - W9), about 2961 in the 45 to 65 Hz example. It must stay
            ' within 0 to 65535, or the UInt16 assignment raises OverflowException.
            W2 = W4 / W8

            ' Indices 35 and 36.
            Einzelbyte(W2, Ende_F_L, Ende_F_H)
        End If

        '------------------------------------------------------------------------------------------------------------------------------
        '• Multiplikatoren und Kommata für P (unsigned Word mit Offsett #2048)                    •
        '------------------------------------------------------------------------------------------------------------------------------

        Komma_P = Form1.ComboBox_EinhW.SelectedIndex

        ' Komma_P holds the unit index in bits 0 to 1, adds 4 when the span is scaled by 100000
        ' instead of 10000, and adds 8 for two-sided. Example: one-sided 0 to 5000 W, unit index
        ' 0, span 16 gives 5000 * 100000 / 16 / 82, about 381097.6, stored as 381098 with Komma_P
        ' = 4.
        If Form1.RadioButton_A8_eins.Checked = True Then
            ' One-sided, W1 is End minus An of output 8, in units before any scaling by 82.
            W1 = Form1.NumericUpDown_EndMAA8.Value - Form1.NumericUpDown_AnMAA8.Value

            ' W4 first holds the watt span. AnWatt is negated, so a start of -1000 with an end of
            ' 4000 gives 5000.
            W4 = (Form1.NumericUpDown_AnWatt.Value * (-1)) + Form1.NumericUpDown_EndWatt.Value

            ' Below 10000 the scale is ten times larger, and Komma_P gains bit 2.
            If W4 < 10000 Then
                W4 = W4 * 100000 / W1 / 82
                Komma_P = Komma_P + 4
            Else
                ' Example: 20000 W over span 16 gives 200000000 / 1312, about 152439, and Komma_P
                ' keeps only the unit index.
                W4 = W4 * 10000 / W1 / 82
            End If

            ' This is the start of output 8 in counts for the P pulse thresholds. AnMAA8 must not
            ' be negative here, or CUShort raises OverflowException.
            W3 = CUShort(Form1.NumericUpDown_AnMAA8.Value * 82)

            ' W8 is the offset of zero power within the output span, to which 2048 is added below.
            ' Example: -1000 to 4000 W over span 16 gives 1000 * 16 / 5000 * 82 = 262.4, so W2 =
            ' 262 + 2048 = 2310.
            If Form1.NumericUpDown_AnWatt.Value = 0 Then

                W8 = 0.0#
            Else

                W8 = Form1.NumericUpDown_AnWatt.Value * (-1) * W1 / ((Form1.NumericUpDown_AnWatt.Value * (-1)) + Form1.NumericUpDown_EndWatt.Value) * 82
            End If

            ' A start of 0 W gives a start word of exactly 2048.
            W2 = CUShort(W8) + 2048

            ' Indices 27 and 28.
            Einzelbyte(W2, Anfang_P_L, Anfang_P_H)
        Else

            ' For two-sided, W3 is 0 and the start word is 2048 + AnMAA8 * 82 + the zero-power
            ' offset. Example: -20 to 20 with -5000 to 5000 W gives W1 = 40 and an offset of 1640,
            ' so the start word is 2048 - 1640 + 1640 = 2048.
            W3 = 0

            ' Two-sided, W1 covers the whole output, so -20 to 20 gives 40.
            W1 = Form1.NumericUpDown_AnMAA8.Value * (-1) + Form1.NumericUpDown_EndMAA8.Value
            ' Bit 3 of Komma_P marks two-sided.
            Komma_P = Komma_P + 8

            W4 = Form1.NumericUpDown_AnWatt.Value * (-1) + Form1.NumericUpDown_EndWatt.Value

            If W4 < 10000 Then
                W4 = W4 * 100000 / W1 / 82
                Komma_P = Komma_P + 4
            Else
                W4 = W4 * 10000 / W1 / 82
            End If

            If Form1.NumericUpDown_AnWatt.Value = 0 Then

                ' With AnWatt 0 the word is 2048 plus the output start in counts, so a start of
                ' -20 gives 2048 - 1640 = 408.
                W8 = CSng((2048 + Form1.NumericUpDown_AnMAA8.Value * 82))
            Else

                ' This is the same offset formula as one-sided, applied over the full two-sided
                ' span.
                W8 = Form1.NumericUpDown_AnWatt.Value * (-1) * W1 / ((Form1.NumericUpDown_AnWatt.Value * (-1)) + Form1.NumericUpDown_EndWatt.Value) * 82

                W8 = CSng((2048 + Form1.NumericUpDown_AnMAA8.Value * 82)) + W8

            End If

            ' No 2048 is added here, because W8 already includes it.
            W2 = CUShort(W8)

            Einzelbyte(W2, Anfang_P_L, Anfang_P_H)
        End If


        ' W4 now holds the P multiplier for indices 102 to 105.
        Dbl_Word(W4, Multip_P_B0, Multip_P_B1, Multip_P_B2, Multip_P_B3)

        ' Thresholds 8 and 9 refer to the P start word. W2 holds 2048 plus the zero-power offset,
        ' and W3 holds the one-sided start counts, or 0 when two-sided. W7 first holds the count
        ' distance from zero power to EndWatt. Example, one-sided 0 to 5000 W on 4 to 20: W2 =
        ' 2048, W3 = 328 and W7 = 1312. G1 = 50 then gives 656 + 328 + 2048 = 3032, with a 96 %
        ' point of 3006.
        If Form1.ComboBox_G1.SelectedIndex = 8 Then

            ' Example: -1000 to 4000 W on span 16 gives 4000 * 16 / 5000 * 82, about 1049.6,
            ' stored as 1050.
            W7 = Form1.NumericUpDown_EndWatt.Value * W1 / ((Form1.NumericUpDown_AnWatt.Value * (-1)) + Form1.NumericUpDown_EndWatt.Value) * 82
            W7 = CUShort((Form1.NumericUpDown_G1.Value * W7) / 100 + W3 + W2)
            Einzelbyte(W7, Impuls_P_B1, Impuls_P_B2)
            ' The second point takes 96 or 104 % of the distance above W2 + W3.
            If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                W7 = CUShort((((W7 - W3) - W2) / 100) * 96 + W3 + W2)
            Else
                W7 = CUShort((((W7 - W3) - W2) / 100) * 104 + W3 + W2)
            End If
            Einzelbyte(W7, Impuls_P_B3, Impuls_P_B4)
        End If

        ' The G2 Select above has no case 8, so for that choice these are the only writes to
        ' Impuls_Q_B1 to B4.
        If Form1.ComboBox_G2.SelectedIndex = 8 Then

            W7 = Form1.NumericUpDown_EndWatt.Value * W1 / ((Form1.NumericUpDown_AnWatt.Value * (-1)) + Form1.NumericUpDown_EndWatt.Value) * 82
            W7 = CUShort((Form1.NumericUpDown_G2.Value * W7) / 100 + W3 + W2)
            Einzelbyte(W7, Impuls_Q_B1, Impuls_Q_B2)
            If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                W7 = CUShort((((W7 - W3) - W2) / 100) * 96 + W3 + W2)
            Else
                W7 = CUShort((((W7 - W3) - W2) / 100) * 104 + W3 + W2)
            End If
            Einzelbyte(W7, Impuls_Q_B3, Impuls_Q_B4)
        End If

        ' Index 9 counts down from W2 + W3 by G1 percent of the distance from AnWatt to zero, and
        ' its 96 or 104 % point also lies below W2 + W3. A result below 0 raises OverflowException
        ' in CUShort.
        If Form1.ComboBox_G1.SelectedIndex = 9 Then

            ' Example: -1000 to 4000 W, one-sided on 4 to 20, gives W7 = 262. G1 = 50 then gives
            ' 2638 - 131 = 2507, with a 96 % point of 2512.
            W7 = Form1.NumericUpDown_AnWatt.Value * (-1) * W1 / ((Form1.NumericUpDown_AnWatt.Value * (-1)) + Form1.NumericUpDown_EndWatt.Value) * 82
            W7 = CUShort((W2 + W3) - ((Form1.NumericUpDown_G1.Value * W7) / 100))
            Einzelbyte(W7, Impuls_P_B1, Impuls_P_B2)
            If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                ' The 96 % point lies closer to W2 + W3 than the first point, and the 104 % point
                ' lies farther from it.
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 96)
            Else
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 104)
            End If
            Einzelbyte(W7, Impuls_P_B3, Impuls_P_B4)
        End If

        If Form1.ComboBox_G2.SelectedIndex = 9 Then

            W7 = Form1.NumericUpDown_AnWatt.Value * (-1) * W1 / ((Form1.NumericUpDown_AnWatt.Value * (-1)) + Form1.NumericUpDown_EndWatt.Value) * 82
            W7 = CUShort((W2 + W3) - ((Form1.NumericUpDown_G2.Value * W7) / 100))
            Einzelbyte(W7, Impuls_Q_B1, Impuls_Q_B2)
            If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 96)
            Else
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 104)
            End If
            Einzelbyte(W7, Impuls_Q_B3, Impuls_Q_B4)
        End If

        ' This is the span in the entered unit, times 1000 or 1000000 for unit index 1 or 2. A
        ' negative span raises OverflowException in the UInt64.
        Bereich = (Form1.NumericUpDown_AnWatt.Value * (-1)) + Form1.NumericUpDown_EndWatt.Value

        ' Unit index 0 leaves Bereich as entered.
        Select Case Form1.ComboBox_EinhW.SelectedIndex
            Case 1
                Bereich = Bereich * 1000
            Case 2
                Bereich = Bereich * 1000000
        End Select

        ' Faktor_U is recomputed here and again in the Q and S sections, each time from the same
        ' controls.
        Select Case Form1.ComboBox_Eingangsspg.SelectedIndex
            Case 0
                Faktor_U = 1
            Case 1
                ' Example: 20000 gives 200.
                Faktor_U = Form1.NumericUpDown_Primärspg.Value / 100
            Case 2
                Faktor_U = Form1.NumericUpDown_Primärspg.Value / 110
            Case 3
                Faktor_U = Form1.NumericUpDown_Primärspg.Value / 120
        End Select

        ' Netzart 0 multiplies by 3 and uses 2110 or 811, index 3 uses the same constants without
        ' the 3, and the other indices use 2108 or 810. Eingangsstrom 2 and 3 divide by the
        ' primary current, and 3 also multiplies by 5.
        Select Case Form1.ComboBox_Eingangsstrom.SelectedIndex
            Case 0
                If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                    ' W1 is still the output 8 span from the P branch above, the full width when
                    ' two-sided.
                    W8 = Bereich * 3 / Faktor_U * 2110 / 1.73205 / (W1 * 82)
                ElseIf Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
                    ' Netzart 3 uses the same 2110 without the factor 3.
                    W8 = Bereich / Faktor_U * 2110 / 1.73205 / (W1 * 82)
                Else
                    W8 = Bereich / Faktor_U * 2108 / 1.73205 / (W1 * 82)
                End If

            ' Eingangsstrom 1 uses 811 and 810 where index 0 uses 2110 and 2108.
            Case 1
                If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                    W8 = Bereich * 3 / Faktor_U * 811 / 1.73205 / (W1 * 82)
                ElseIf Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
                    W8 = Bereich / Faktor_U * 811 / 1.73205 / (W1 * 82)
                Else
                    ' Example: 5000 W at unit 0, Faktor_U 1, span 16 and Netzart 1 give 5000 * 810
                    ' / 1.73205 / 1312, about 1782, tripled below to about 5347.
                    W8 = Bereich / Faktor_U * 810 / 1.73205 / (W1 * 82)
                End If

            Case 2
                If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                    ' Index 2 also divides by the primary current from the control, so 100 reduces
                    ' the count to a hundredth.
                    W8 = Bereich * 3 / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 2110 / 1.73205 / (W1 * 82)
                ElseIf Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
                    W8 = Bereich / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 2110 / 1.73205 / (W1 * 82)
                Else
                    W8 = Bereich / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 2108 / 1.73205 / (W1 * 82)
                End If

            Case 3
                If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                    ' Index 3 multiplies by 5 after dividing by the primary current. This is the
                    ' same ratio as Primärstrom / 5 in the current sections.
                    W8 = Bereich * 3 / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 5 * 811 / 1.73205 / (W1 * 82)
                ElseIf Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
                    W8 = Bereich / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 5 * 811 / 1.73205 / (W1 * 82)
                Else
                    W8 = Bereich / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 5 * 810 / 1.73205 / (W1 * 82)
                End If
        End Select

        ' The result is tripled for every Netzart, and the accepted range is 160 to 65530.
        W8 = W8 * 3

        ' Power ranges accept 160 as the lowest count.
        If W8 < 160 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Wirkleistungsmessbereich zu klein. Bitte einen grösseren Messbereich eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Active power measurement range is too small. Please enter a larger measurement range!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        If W8 > 65530 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Wirkleistungsmessbereich zu groß. Bitte einen kleineren Messbereich eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Active power measurement range is too large. Please enter a smaller measurement range!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        W2 = W8

        ' Indices 37 and 38.
        Einzelbyte(W2, Ende_P_L, Ende_P_H)

        '------------------------------------------------------------------------------------------------------------------------------
        '• Multiplikatoren und Kommata für Q (unsigned Word mit Offsett #2048)                    •
        '------------------------------------------------------------------------------------------------------------------------------

        Komma_Q = Form1.ComboBox_EinhVAR.SelectedIndex

        ' The Q section repeats the P steps with VAR values and output 9.
        If Form1.RadioButton_A9_eins.Checked = True Then
            ' The span of output 9 serves as W1 for every Q step, including the Q thresholds and
            ' the end count.
            W1 = Form1.NumericUpDown_EndMAA9.Value - Form1.NumericUpDown_AnMAA9.Value
            ' Example: a start of 4 gives 328 counts.
            W3 = CUShort(Form1.NumericUpDown_AnMAA9.Value * 82)

            ' Mult_Q first holds the span, rounded by the UInt32 assignment, then the multiplier.
            Mult_Q = (Form1.NumericUpDown_AnVAR.Value * (-1)) + Form1.NumericUpDown_EndVAR.Value

            ' Example: 0 to 3000 VAR over span 16 gives 300000000 / 1312, about 228659, and
            ' Komma_Q gains bit 2.
            If Mult_Q < 10000 Then
                Mult_Q = Mult_Q * 100000 / W1 / 82
                Komma_Q = Komma_Q + 4
            Else
                Mult_Q = Mult_Q * 10000 / W1 / 82
            End If

            If Form1.NumericUpDown_AnVAR.Value = 0 Then

                W8 = 0.0#
            Else

                W8 = Form1.NumericUpDown_AnVAR.Value * (-1) * W1 / ((Form1.NumericUpDown_AnVAR.Value * (-1)) + Form1.NumericUpDown_EndVAR.Value) * 82
            End If

            ' A start of 0 VAR gives 2048.
            W2 = CUShort(W8) + 2048

            ' Indices 29 and 30.
            Einzelbyte(W2, Anfang_Q_L, Anfang_Q_H)
        Else

            W3 = 0
            W1 = Form1.NumericUpDown_AnMAA9.Value * (-1) + Form1.NumericUpDown_EndMAA9.Value
            ' Bit 3 of Komma_Q marks two-sided.
            Komma_Q = Komma_Q + 8

            Mult_Q = Form1.NumericUpDown_AnVAR.Value * (-1) + Form1.NumericUpDown_EndVAR.Value

            If Mult_Q < 10000 Then
                Mult_Q = Mult_Q * 100000 / W1 / 82
                Komma_Q = Komma_Q + 4
            Else
                Mult_Q = Mult_Q * 10000 / W1 / 82
            End If


            If Form1.NumericUpDown_AnVAR.Value = 0 Then

                ' Two-sided with AnVAR 0, the word is 2048 plus the negative start count of output
                ' 9.
                W8 = CSng(2048 + Form1.NumericUpDown_AnMAA9.Value * 82)
            Else

                W8 = Form1.NumericUpDown_AnVAR.Value * (-1) * W1 / ((Form1.NumericUpDown_AnVAR.Value * (-1)) + Form1.NumericUpDown_EndVAR.Value) * 82

                W8 = CSng(2048 + Form1.NumericUpDown_AnMAA9.Value * 82) + W8

            End If

            W2 = CUShort(W8)

            ' Indices 29 and 30, as one-sided.
            Einzelbyte(W2, Anfang_Q_L, Anfang_Q_H)

        End If

        ' Indices 107 to 110, with Komma_Q at 111.
        Dbl_Word(Mult_Q, Multip_Q_B0, Multip_Q_B1, Multip_Q_B2, Multip_Q_B3)

        ' The Q thresholds reuse the P logic with the Q values of W1, W2 and W3.
        If Form1.ComboBox_G1.SelectedIndex = 10 Then

            ' The index 10 threshold of G1 writes Impuls_P and that of G2 writes Impuls_Q, as for
            ' P.
            W7 = Form1.NumericUpDown_EndVAR.Value * W1 / ((Form1.NumericUpDown_AnVAR.Value * (-1)) + Form1.NumericUpDown_EndVAR.Value) * 82
            W7 = CUShort((Form1.NumericUpDown_G1.Value * W7) / 100 + W3 + W2)
            Einzelbyte(W7, Impuls_P_B1, Impuls_P_B2)
            If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                W7 = CUShort((((W7 - W3) - W2) / 100) * 96 + W3 + W2)
            Else
                W7 = CUShort((((W7 - W3) - W2) / 100) * 104 + W3 + W2)
            End If
            Einzelbyte(W7, Impuls_P_B3, Impuls_P_B4)
        End If

        If Form1.ComboBox_G2.SelectedIndex = 10 Then

            W7 = Form1.NumericUpDown_EndVAR.Value * W1 / ((Form1.NumericUpDown_AnVAR.Value * (-1)) + Form1.NumericUpDown_EndVAR.Value) * 82
            W7 = CUShort((Form1.NumericUpDown_G2.Value * W7) / 100 + W3 + W2)
            Einzelbyte(W7, Impuls_Q_B1, Impuls_Q_B2)
            If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                W7 = CUShort((((W7 - W3) - W2) / 100) * 96 + W3 + W2)
            Else
                W7 = CUShort((((W7 - W3) - W2) / 100) * 104 + W3 + W2)
            End If
            Einzelbyte(W7, Impuls_Q_B3, Impuls_Q_B4)
        End If

        ' Index 11 counts down from W2 + W3 like index 9, using AnVAR.
        If Form1.ComboBox_G1.SelectedIndex = 11 Then
            W7 = Form1.NumericUpDown_AnVAR.Value * (-1) * W1 / ((Form1.NumericUpDown_AnVAR.Value * (-1)) + Form1.NumericUpDown_EndVAR.Value) * 82
            W7 = CUShort((W2 + W3) - ((Form1.NumericUpDown_G1.Value * W7) / 100))
            Einzelbyte(W7, Impuls_P_B1, Impuls_P_B2)
            If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 96)
            Else
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 104)
            End If
            Einzelbyte(W7, Impuls_P_B3, Impuls_P_B4)
        End If

        If Form1.ComboBox_G2.SelectedIndex = 11 Then
            W7 = Form1.NumericUpDown_AnVAR.Value * (-1) * W1 / ((Form1.NumericUpDown_AnVAR.Value * (-1)) + Form1.NumericUpDown_EndVAR.Value) * 82
            W7 = CUShort((W2 + W3) - ((Form1.NumericUpDown_G2.Value * W7) / 100))
            Einzelbyte(W7, Impuls_Q_B1, Impuls_Q_B2)
            If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 96)
            Else
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 104)
            End If
            Einzelbyte(W7, Impuls_Q_B3, Impuls_Q_B4)
        End If

        ' Bereich is reloaded from the VAR controls, so the P value is not reused.
        Bereich = (Form1.NumericUpDown_AnVAR.Value * (-1)) + Form1.NumericUpDown_EndVAR.Value

        Select Case Form1.ComboBox_EinhVAR.SelectedIndex
            Case 1
                Bereich = Bereich * 1000
            Case 2
                Bereich = Bereich * 1000000
        End Select

        Select Case Form1.ComboBox_Eingangsspg.SelectedIndex
            Case 0
                Faktor_U = 1
            Case 1
                Faktor_U = Form1.NumericUpDown_Primärspg.Value / 100
            Case 2
                Faktor_U = Form1.NumericUpDown_Primärspg.Value / 110
            Case 3
                Faktor_U = Form1.NumericUpDown_Primärspg.Value / 120
        End Select

        Select Case Form1.ComboBox_Eingangsstrom.SelectedIndex
            Case 0
                If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                    ' W1 here is the output 9 span.
                    W8 = Bereich * 3 / Faktor_U * 2110 / 1.73205 / (W1 * 82)
                ElseIf Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
                    W8 = Bereich / Faktor_U * 2110 / 1.73205 / (W1 * 82)
                Else
                    W8 = Bereich / Faktor_U * 2108 / 1.73205 / (W1 * 82)
                End If

            Case 1
                If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                    W8 = Bereich * 3 / Faktor_U * 811 / 1.73205 / (W1 * 82)
                ElseIf Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
                    W8 = Bereich / Faktor_U * 811 / 1.73205 / (W1 * 82)
                Else
                    W8 = Bereich / Faktor_U * 810 / 1.73205 / (W1 * 82)
                End If

            Case 2
                If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                    W8 = Bereich * 3 / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 2110 / 1.73205 / (W1 * 82)
                ElseIf Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
                    W8 = Bereich / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 2110 / 1.73205 / (W1 * 82)
                Else
                    W8 = Bereich / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 2108 / 1.73205 / (W1 * 82)
                End If

            Case 3
                If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                    W8 = Bereich * 3 / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 5 * 811 / 1.73205 / (W1 * 82)
                ElseIf Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
                    W8 = Bereich / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 5 * 811 / 1.73205 / (W1 * 82)
                Else
                    W8 = Bereich / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 5 * 810 / 1.73205 / (W1 * 82)
                End If
        End Select

        W8 = W8 * 3

        If W8 < 160 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Blindleistungsmessbereich zu klein. Bitte einen grösseren Messbereich eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Reactive power measurement range is too small. Please enter a larger measurement range!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        If W8 > 65530 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Blindleistungsmessbereich zu groß. Bitte einen kleineren Messbereich eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Reactive power measurement range is too large. Please enter a smaller measurement range!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        W2 = W8

        ' Indices 39 and 40.
        Einzelbyte(W2, Ende_Q_L, Ende_Q_H)


        '------------------------------------------------------------------------------------------------------------------------------
        '• Multiplikatoren und Kommata für S (unsigned Word mit Offsett #2048)                    •
        '------------------------------------------------------------------------------------------------------------------------------

        Komma_S = Form1.ComboBox_EinhVA.SelectedIndex

        ' The S section repeats the P steps with VA values and output 10.
        If Form1.RadioButton_A10_eins.Checked = True Then
            ' The span of output 10 serves as W1 for every S step.
            W1 = Form1.NumericUpDown_EndMAA10.Value - Form1.NumericUpDown_AnMAA10.Value
            W3 = CUShort(Form1.NumericUpDown_AnMAA10.Value * 82)

            Mult_S = (Form1.NumericUpDown_AnVA.Value * (-1)) + Form1.NumericUpDown_EndVA.Value

            If Mult_S < 10000 Then
                Mult_S = Mult_S * 100000 / W1 / 82
                Komma_S = Komma_S + 4
            Else
                Mult_S = Mult_S * 10000 / W1 / 82
            End If

            If Form1.NumericUpDown_AnVA.Value = 0 Then

                W8 = 0.0#
            Else

                W8 = Form1.NumericUpDown_AnVA.Value * (-1) * W1 / ((Form1.NumericUpDown_AnVA.Value * (-1)) + Form1.NumericUpDown_EndVA.Value) * 82
            End If

            W2 = CUShort(W8) + 2048

            ' Indices 31 and 32.
            Einzelbyte(W2, Anfang_S_L, Anfang_S_H)
        Else

            W3 = 0
            W1 = Form1.NumericUpDown_AnMAA10.Value * (-1) + Form1.NumericUpDown_EndMAA10.Value
            ' Bit 3 of Komma_S marks two-sided.
            Komma_S = Komma_S + 8

            Mult_S = Form1.NumericUpDown_AnVA.Value * (-1) + Form1.NumericUpDown_EndVA.Value

            If Mult_S < 10000 Then
                Mult_S = Mult_S * 100000 / W1 / 82
                Komma_S = Komma_S + 4
            Else
                Mult_S = Mult_S * 10000 / W1 / 82
            End If


            If Form1.NumericUpDown_AnVA.Value = 0 Then

                W8 = CSng(2048 + Form1.NumericUpDown_AnMAA10.Value * 82)
            Else

                W8 = Form1.NumericUpDown_AnVA.Value * (-1) * W1 / ((Form1.NumericUpDown_AnVA.Value * (-1)) + Form1.NumericUpDown_EndVA.Value) * 82

                W8 = CSng(2048 + Form1.NumericUpDown_AnMAA10.Value * 82) + W8
            End If

            W2 = CUShort(W8)

            Einzelbyte(W2, Anfang_S_L, Anfang_S_H)
        End If

        ' Indices 112 to 115, with Komma_S at 116.
        Dbl_Word(Mult_S, Multip_S_B0, Multip_S_B1, Multip_S_B2, Multip_S_B3)

        ' Index 12 counts up from W2 + W3 like index 8, using EndVA.
        If Form1.ComboBox_G1.SelectedIndex = 12 Then
            W7 = Form1.NumericUpDown_EndVA.Value * W1 / ((Form1.NumericUpDown_AnVA.Value * (-1)) + Form1.NumericUpDown_EndVA.Value) * 82
            W7 = CUShort((Form1.NumericUpDown_G1.Value * W7) / 100 + W3 + W2)
            Einzelbyte(W7, Impuls_P_B1, Impuls_P_B2)
            If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                W7 = CUShort((((W7 - W3) - W2) / 100) * 96 + W3 + W2)
            Else
                W7 = CUShort((((W7 - W3) - W2) / 100) * 104 + W3 + W2)
            End If
            Einzelbyte(W7, Impuls_P_B3, Impuls_P_B4)
        End If

        If Form1.ComboBox_G2.SelectedIndex = 12 Then
            W7 = Form1.NumericUpDown_EndVA.Value * W1 / ((Form1.NumericUpDown_AnVA.Value * (-1)) + Form1.NumericUpDown_EndVA.Value) * 82
            W7 = CUShort((Form1.NumericUpDown_G2.Value * W7) / 100 + W3 + W2)
            Einzelbyte(W7, Impuls_Q_B1, Impuls_Q_B2)
            If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                W7 = CUShort((((W7 - W3) - W2) / 100) * 96 + W3 + W2)
            Else
                W7 = CUShort((((W7 - W3) - W2) / 100) * 104 + W3 + W2)
            End If
            Einzelbyte(W7, Impuls_Q_B3, Impuls_Q_B4)
        End If

        ' Index 13 counts down like index 9, using AnVA.
        If Form1.ComboBox_G1.SelectedIndex = 13 Then
            W7 = Form1.NumericUpDown_AnVA.Value * (-1) * W1 / ((Form1.NumericUpDown_AnVA.Value * (-1)) + Form1.NumericUpDown_EndVA.Value) * 82
            W7 = CUShort((W2 + W3) - ((Form1.NumericUpDown_G1.Value * W7) / 100))
            Einzelbyte(W7, Impuls_P_B1, Impuls_P_B2)
            If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 96)
            Else
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 104)
            End If
            Einzelbyte(W7, Impuls_P_B3, Impuls_P_B4)
        End If

        If Form1.ComboBox_G2.SelectedIndex = 13 Then
            W7 = Form1.NumericUpDown_AnVA.Value * (-1) * W1 / ((Form1.NumericUpDown_AnVA.Value * (-1)) + Form1.NumericUpDown_EndVA.Value) * 82
            W7 = CUShort((W2 + W3) - ((Form1.NumericUpDown_G2.Value * W7) / 100))
            Einzelbyte(W7, Impuls_Q_B1, Impuls_Q_B2)
            If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 96)
            Else
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 104)
            End If
            Einzelbyte(W7, Impuls_Q_B3, Impuls_Q_B4)
        End If

        Bereich = (Form1.NumericUpDown_AnVA.Value * (-1)) + Form1.NumericUpDown_EndVA.Value

        Select Case Form1.ComboBox_EinhVA.SelectedIndex
            Case 1
                Bereich = Bereich * 1000
            Case 2
                Bereich = Bereich * 1000000
        End Select

        Select Case Form1.ComboBox_Eingangsspg.SelectedIndex
            Case 0
                Faktor_U = 1
            Case 1
                Faktor_U = Form1.NumericUpDown_Primärspg.Value / 100
            Case 2
                Faktor_U = Form1.NumericUpDown_Primärspg.Value / 110
            Case 3
                Faktor_U = Form1.NumericUpDown_Primärspg.Value / 120
        End Select

        Select Case Form1.ComboBox_Eingangsstrom.SelectedIndex
            Case 0
                If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                    ' W1 here is the output 10 span.
                    W8 = Bereich * 3 / Faktor_U * 2110 / 1.73205 / (W1 * 82)
                ElseIf Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
                    W8 = Bereich / Faktor_U * 2110 / 1.73205 / (W1 * 82)
                Else
                    W8 = Bereich / Faktor_U * 2108 / 1.73205 / (W1 * 82)
                End If

            Case 1
                If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                    W8 = Bereich * 3 / Faktor_U * 811 / 1.73205 / (W1 * 82)
                ElseIf Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
                    W8 = Bereich / Faktor_U * 811 / 1.73205 / (W1 * 82)
                Else
                    W8 = Bereich / Faktor_U * 810 / 1.73205 / (W1 * 82)
                End If

            Case 2
                If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                    W8 = Bereich * 3 / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 2110 / 1.73205 / (W1 * 82)
                ElseIf Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
                    W8 = Bereich / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 2110 / 1.73205 / (W1 * 82)
                Else
                    W8 = Bereich / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 2108 / 1.73205 / (W1 * 82)
                End If

            Case 3
                If Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 0 Then
                    W8 = Bereich * 3 / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 5 * 811 / 1.73205 / (W1 * 82)
                ElseIf Form1.ComboBox_Netzart_Auswahl.SelectedIndex = 3 Then
                    W8 = Bereich / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 5 * 811 / 1.73205 / (W1 * 82)
                Else
                    W8 = Bereich / Faktor_U / Form1.NumericUpDown_Primärstrom.Value * 5 * 810 / 1.73205 / (W1 * 82)
                End If
        End Select

        W8 = W8 * 3

        If W8 < 160 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Scheinleistungsmessbereich zu klein. Bitte einen grösseren Messbereich eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Apparent power measurement range is too small. Please enter a larger measurement range!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        If W8 > 65530 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Scheinleistungsmessbereich zu groß. Bitte einen kleineren Messbereich eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Apparent power measurement range is too large. Please enter a smaller measurement range!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        W2 = W8

        ' Indices 41 and 42.
        Einzelbyte(W2, Ende_S_L, Ende_S_H)

        '------------------------------------------------------------------------------------------------------------------------------
        '• Multiplikatoren und Kommata für Phi (unsigned Word mit Offsett #2048)                    •
        '------------------------------------------------------------------------------------------------------------------------------

        If Form1.RadioButton_A11_eins.Checked = True Then
            ' The Phi section uses output 11 and the cos limits on both sides of 1.
            W1 = Form1.NumericUpDown_EndMAA11.Value - Form1.NumericUpDown_AnMAA11.Value
            ' W3 is the one-sided start of output 11 in counts.
            W3 = CUShort(Form1.NumericUpDown_AnMAA11.Value * 82)

            ' The multiplier covers the cos range on both sides of 1, (1 - AnCos) + (1 - EndCos).
            ' Example: 0.5 to 0.5 over span 16 gives 10000000 / 1312, about 7621.95, stored as
            ' 7622.
            Mult_Phi = (1 - Form1.NumericUpDown_AnCos.Value + 1 - Form1.NumericUpDown_EndCos.Value) * 10000000 / W1 / 82

            ' Anf_Phi holds the cos start in units of 1/10000000, so 0.5 becomes 5000000.
            ' Two-sided stores 0 instead and sets Komma_Phi to 1.
            Anf_Phi = Form1.NumericUpDown_AnCos.Value * 10000000

            ' Komma_Phi, at index 125, is 0 one-sided and 1 two-sided.
            Komma_Phi = 0

            ' With AnCos at 1.0 the offset is 0. If EndCos were also 1.0, the formula below would
            ' divide by zero, so this branch sets the offset directly.
            If Form1.NumericUpDown_AnCos.Value = 1.0 Then

                W8 = 0.0#
            Else

                ' Example: 0.5 to 0.5 over span 16 gives 0.5 * 16 / 1.0 * 82 = 656, so W2 = 2704.
                W8 = (1 - Form1.NumericUpDown_AnCos.Value) * W1 / (1 - Form1.NumericUpDown_AnCos.Value + 1 - Form1.NumericUpDown_EndCos.Value) * 82
            End If

            ' With AnCos 1.0 the start word is exactly 2048.
            W2 = CUShort(W8) + 2048

            ' Indices 33 and 34.
            Einzelbyte(W2, Anfang_PH_L, Anfang_PH_H)
        Else

            W3 = 0
            W1 = Form1.NumericUpDown_AnMAA11.Value * (-1) + Form1.NumericUpDown_EndMAA11.Value

            ' Two-sided, W1 covers the full output, so -20 to 20 with 0.5 and 0.5 gives 10000000 /
            ' 3280, about 3049.
            Mult_Phi = (1 - Form1.NumericUpDown_AnCos.Value + 1 - Form1.NumericUpDown_EndCos.Value) * 10000000 / W1 / 82

            Anf_Phi = 0

            Komma_Phi = 1

            If Form1.NumericUpDown_AnCos.Value = 1.0 Then

                W8 = CSng(2048 + Form1.NumericUpDown_AnMAA11.Value * 82)
            Else

                ' As one-sided, the denominator is 2 - AnCos - EndCos in Decimal. A pair other
                ' than 1.0 and 1.0 that sums to 2, such as 0.9 and 1.1, raises
                ' DivideByZeroException.
                W8 = (1 - Form1.NumericUpDown_AnCos.Value) * W1 / (1 - Form1.NumericUpDown_AnCos.Value + 1 - Form1.NumericUpDown_EndCos.Value) * 82

                ' Example: -20 to 20 with 0.5 and 0.5 gives 408 + 1640 = 2048.
                W8 = CSng(2048 + Form1.NumericUpDown_AnMAA11.Value * 82) + W8
            End If

            W2 = CUShort(W8)

            Einzelbyte(W2, Anfang_PH_L, Anfang_PH_H)
        End If

        ' Indices 117 to 120.
        Dbl_Word(Mult_Phi, Multip_Phi_B0, Multip_Phi_B1, Multip_Phi_B2, Multip_Phi_B3)
        ' Two-sided, Anf_Phi is 0 at indices 121 to 124.
        Dbl_Word(Anf_Phi, Anfang_Phi_B0, Anfang_Phi_B1, Anfang_Phi_B2, Anfang_Phi_B3)

        ' Index 14 uses the distance from 1 to EndCos, and index 15 counts down by the distance
        ' from 1 to AnCos.
        If Form1.ComboBox_G1.SelectedIndex = 14 Then
            ' Example: 0.5 to 0.5 over span 16 gives a distance of 656.
            W7 = (1 - Form1.NumericUpDown_EndCos.Value) * W1 / (1 - Form1.NumericUpDown_AnCos.Value + 1 - Form1.NumericUpDown_EndCos.Value) * 82
            W7 = CUShort((Form1.NumericUpDown_G1.Value * W7) / 100 + W3 + W2)
            Einzelbyte(W7, Impuls_P_B1, Impuls_P_B2)
            If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                W7 = CUShort((((W7 - W3) - W2) / 100) * 96 + W3 + W2)
            Else
                W7 = CUShort((((W7 - W3) - W2) / 100) * 104 + W3 + W2)
            End If
            Einzelbyte(W7, Impuls_P_B3, Impuls_P_B4)
        End If

        If Form1.ComboBox_G2.SelectedIndex = 14 Then
            W7 = (1 - Form1.NumericUpDown_EndCos.Value) * W1 / (1 - Form1.NumericUpDown_AnCos.Value + 1 - Form1.NumericUpDown_EndCos.Value) * 82
            W7 = CUShort((Form1.NumericUpDown_G2.Value * W7) / 100 + W3 + W2)
            Einzelbyte(W7, Impuls_Q_B1, Impuls_Q_B2)
            If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                W7 = CUShort((((W7 - W3) - W2) / 100) * 96 + W3 + W2)
            Else
                W7 = CUShort((((W7 - W3) - W2) / 100) * 104 + W3 + W2)
            End If
            Einzelbyte(W7, Impuls_Q_B3, Impuls_Q_B4)
        End If

        If Form1.ComboBox_G1.SelectedIndex = 15 Then
            ' Index 15 uses the distance from AnCos to 1, the same term as the start offset W8.
            W7 = (1 - Form1.NumericUpDown_AnCos.Value) * W1 / (1 - Form1.NumericUpDown_AnCos.Value + 1 - Form1.NumericUpDown_EndCos.Value) * 82
            W7 = CUShort((W2 + W3) - ((Form1.NumericUpDown_G1.Value * W7) / 100))
            Einzelbyte(W7, Impuls_P_B1, Impuls_P_B2)
            If Form1.ComboBox_G1Min.SelectedIndex = 0 Then
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 96)
            Else
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 104)
            End If
            Einzelbyte(W7, Impuls_P_B3, Impuls_P_B4)
        End If

        If Form1.ComboBox_G2.SelectedIndex = 15 Then
            W7 = (1 - Form1.NumericUpDown_AnCos.Value) * W1 / (1 - Form1.NumericUpDown_AnCos.Value + 1 - Form1.NumericUpDown_EndCos.Value) * 82
            W7 = CUShort((W2 + W3) - ((Form1.NumericUpDown_G2.Value * W7) / 100))
            Einzelbyte(W7, Impuls_Q_B1, Impuls_Q_B2)
            If Form1.ComboBox_G2Min.SelectedIndex = 0 Then
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 96)
            Else
                W7 = CUShort((W2 + W3) - (((W2 + W3) - W7) / 100) * 104)
            End If
            Einzelbyte(W7, Impuls_Q_B3, Impuls_Q_B4)
        End If

        '------------------------------------------------------------------------------------------------------------------------------
        '• Multiplikatoren und Kommata für PH                         •
        '------------------------------------------------------------------------------------------------------------------------------

        Bereich = 20001 - ((Form1.NumericUpDown_AnCos.Value * 10000) + (Form1.NumericUpDown_EndCos.Value * 10000))
        ' Bereich is 20001 - 10000 * (AnCos + EndCos). The extra 1 keeps it at least 1 when both
        ' limits are 1.0, so for limits up to 1.0 this division is never by zero. A small W8 comes
        ' from a wide cos range, hence the "too large" message below 4. Example: 0.5 to 0.5 over
        ' span 16 gives 16 * 82000 / 10001, about 131, inside 4 to 1650.
        W8 = W1 * 82000 / Bereich

        ' A cos sum above 2.0001 makes Bereich negative, and its UInt64 assignment raises
        ' OverflowException before this test.
        If W8 < 4 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Leistungsfaktormessbereich zu groß. Bitte einen kleineren Messbereich eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Power factor measurement range is too large. Please enter a smaller measurement range!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        ' Example: 0.99 to 0.99 over span 16 gives 1312000 / 201, about 6527, which is rejected.
        If W8 > 1650 AndAlso Datei_Kennung = 12 Then

            If deu_eng Then
                MsgBox("Leistungsfaktormessbereich zu klein. Bitte einen grösseren Messbereich eingeben!", MsgBoxStyle.Information)
            Else
                MsgBox("Power factor measurement range is too small. Please enter a larger measurement range!", MsgBoxStyle.Information)
            End If

            Datei_Kennung = 10
            Exit Sub
        End If

        W2 = W8

        ' Indices 43 and 44.
        Einzelbyte(W2, Ende_PH_L, Ende_PH_H)

        '------------------------------------------------------------------------------------------------------------------------------
        '• Konfiguriationsdaten sind komplett                         •
        '------------------------------------------------------------------------------------------------------------------------------

        Datei_Kennung = 0

        ' Datei_Kennung was just set to 0, so index 0 of a complete block is always 0. A later
        ' call with the flag still 0 stops right after the raw copy.
        Konfig_Daten(0) = Datei_Kennung
        ' Indices 1 to 129 are written only here, after every range check has passed.
        Konfig_Daten(1) = Ende_I1_L
        ' Each current takes four bytes, in this order: end low, end high, start low and start
        ' high.
        Konfig_Daten(2) = Ende_I1_H
        Konfig_Daten(3) = Anfang_I1_L
        Konfig_Daten(4) = Anfang_I1_H
        Konfig_Daten(5) = Ende_I2_L
        Konfig_Daten(6) = Ende_I2_H
        Konfig_Daten(7) = Anfang_I2_L
        Konfig_Daten(8) = Anfang_I2_H
        Konfig_Daten(9) = Ende_I3_L
        Konfig_Daten(10) = Ende_I3_H
        Konfig_Daten(11) = Anfang_I3_L
        Konfig_Daten(12) = Anfang_I3_H
        ' Indices 13 to 24 repeat that layout for U1, U2 and U3.
        Konfig_Daten(13) = Ende_U1_L
        Konfig_Daten(14) = Ende_U1_H
        Konfig_Daten(15) = Anfang_U1_L
        Konfig_Daten(16) = Anfang_U1_H
        Konfig_Daten(17) = Ende_U2_L
        Konfig_Daten(18) = Ende_U2_H
        Konfig_Daten(19) = Anfang_U2_L
        Konfig_Daten(20) = Anfang_U2_H
        Konfig_Daten(21) = Ende_U3_L
        Konfig_Daten(22) = Ende_U3_H
        Konfig_Daten(23) = Anfang_U3_L
        Konfig_Daten(24) = Anfang_U3_H
        ' Indices 25 and 26 hold the output 7 start from Anfangswerte, not the start frequency.
        Konfig_Daten(25) = Anfang_F_L
        Konfig_Daten(26) = Anfang_F_H
        ' Indices 27 to 34 hold the 2048-based start words of P, Q, S and Phi.
        Konfig_Daten(27) = Anfang_P_L
        Konfig_Daten(28) = Anfang_P_H
        Konfig_Daten(29) = Anfang_Q_L
        Konfig_Daten(30) = Anfang_Q_H
        Konfig_Daten(31) = Anfang_S_L
        Konfig_Daten(32) = Anfang_S_H
        Konfig_Daten(33) = Anfang_PH_L
        Konfig_Daten(34) = Anfang_PH_H
        ' Indices 35 to 44 hold the end values of F, P, Q, S and Phi.
        Konfig_Daten(35) = Ende_F_L
        Konfig_Daten(36) = Ende_F_H
        Konfig_Daten(37) = Ende_P_L
        Konfig_Daten(38) = Ende_P_H
        Konfig_Daten(39) = Ende_Q_L
        Konfig_Daten(40) = Ende_Q_H
        Konfig_Daten(41) = Ende_S_L
        Konfig_Daten(42) = Ende_S_H
        Konfig_Daten(43) = Ende_PH_L
        Konfig_Daten(44) = Ende_PH_H
        Konfig_Daten(45) = Ein_Zweiseitig
        ' Indices 46 to 53 hold either one 32-bit pulse value per G input or two 16-bit
        ' thresholds, depending on the G mode.
        Konfig_Daten(46) = Impuls_P_B1
        Konfig_Daten(47) = Impuls_P_B2
        Konfig_Daten(48) = Impuls_P_B3
        Konfig_Daten(49) = Impuls_P_B4
        Konfig_Daten(50) = Impuls_Q_B1
        Konfig_Daten(51) = Impuls_Q_B2
        Konfig_Daten(52) = Impuls_Q_B3
        Konfig_Daten(53) = Impuls_Q_B4
        ' Indices 54 to 61 hold the one-sided start counts of outputs 8 to 11, or 0 for two-sided.
        Konfig_Daten(54) = Einseitig_Anfang_P_L
        Konfig_Daten(55) = Einseitig_Anfang_P_H
        Konfig_Daten(56) = Einseitig_Anfang_Q_L
        Konfig_Daten(57) = Einseitig_Anfang_Q_H
        Konfig_Daten(58) = Einseitig_Anfang_S_L
        Konfig_Daten(59) = Einseitig_Anfang_S_H
        Konfig_Daten(60) = Einseitig_Anfang_PH_L
        Konfig_Daten(61) = Einseitig_Anfang_PH_H
        ' Indices 62 to 65 are the four bytes of the frequency start value.
        Konfig_Daten(62) = Beginn_F_L
        Konfig_Daten(63) = Beginn_F_H
        Konfig_Daten(64) = Beginn_F1_L
        Konfig_Daten(65) = Beginn_F1_H
        ' The modes carry the G1Min or G2Min flag in bit 7 when the index is above 0.
        Konfig_Daten(66) = G1_Mod
        Konfig_Daten(67) = G2_Mod
        ' From index 68, each current and voltage takes a four-byte multiplier followed by its
        ' Komma byte.
        Konfig_Daten(68) = Multip_IL1_B0
        Konfig_Daten(69) = Multip_IL1_B1
        Konfig_Daten(70) = Multip_IL1_B2
        Konfig_Daten(71) = Multip_IL1_B3
        Konfig_Daten(72) = Komma_IL1
        Konfig_Daten(73) = Multip_IL2_B0
        Konfig_Daten(74) = Multip_IL2_B1
        Konfig_Daten(75) = Multip_IL2_B2
        Konfig_Daten(76) = Multip_IL2_B3
        Konfig_Daten(77) = Komma_IL2
        Konfig_Daten(78) = Multip_IL3_B0
        Konfig_Daten(79) = Multip_IL3_B1
        Konfig_Daten(80) = Multip_IL3_B2
        Konfig_Daten(81) = Multip_IL3_B3
        Konfig_Daten(82) = Komma_IL3
        Konfig_Daten(83) = Multip_UL1_B0
        Konfig_Daten(84) = Multip_UL1_B1
        Konfig_Daten(85) = Multip_UL1_B2
        Konfig_Daten(86) = Multip_UL1_B3
        Konfig_Daten(87) = Komma_UL1
        Konfig_Daten(88) = Multip_UL2_B0
        Konfig_Daten(89) = Multip_UL2_B1
        Konfig_Daten(90) = Multip_UL2_B2
        Konfig_Daten(91) = Multip_UL2_B3
        Konfig_Daten(92) = Komma_UL2
        Konfig_Daten(93) = Multip_UL3_B0
        Konfig_Daten(94) = Multip_UL3_B1
        Konfig_Daten(95) = Multip_UL3_B2
        Konfig_Daten(96) = Multip_UL3_B3
        Konfig_Daten(97) = Komma_UL3
        ' The frequency multiplier has two bytes and no Komma byte.
        Konfig_Daten(98) = Multip_F_B0
        Konfig_Daten(99) = Multip_F_B1
        Konfig_Daten(100) = Anf_F_L
        Konfig_Daten(101) = Anf_F_H
        ' P, Q and S follow, each with four multiplier bytes and a Komma byte.
        Konfig_Daten(102) = Multip_P_B0
        Konfig_Daten(103) = Multip_P_B1
        Konfig_Daten(104) = Multip_P_B2
        Konfig_Daten(105) = Multip_P_B3
        Konfig_Daten(106) = Komma_P
        Konfig_Daten(107) = Multip_Q_B0
        Konfig_Daten(108) = Multip_Q_B1
        Konfig_Daten(109) = Multip_Q_B2
        Konfig_Daten(110) = Multip_Q_B3
        Konfig_Daten(111) = Komma_Q
        Konfig_Daten(112) = Multip_S_B0
        Konfig_Daten(113) = Multip_S_B1
        Konfig_Daten(114) = Multip_S_B2
        Konfig_Daten(115) = Multip_S_B3
        Konfig_Daten(116) = Komma_S
        ' Phi has four multiplier bytes, four start bytes and a Komma byte.
        Konfig_Daten(117) = Multip_Phi_B0
        Konfig_Daten(118) = Multip_Phi_B1
        Konfig_Daten(119) = Multip_Phi_B2
        Konfig_Daten(120) = Multip_Phi_B3
        Konfig_Daten(121) = Anfang_Phi_B0
        Konfig_Daten(122) = Anfang_Phi_B1
        Konfig_Daten(123) = Anfang_Phi_B2
        Konfig_Daten(124) = Anfang_Phi_B3
        Konfig_Daten(125) = Komma_Phi
        ' The block ends at index 129 with KW_Count, and index 130 on belongs to
        ' Konfig_Daten_Übertragen.
        Konfig_Daten(126) = KW_Count_B0
        Konfig_Daten(127) = KW_Count_B1
        Konfig_Daten(128) = KW_Count_B2
        Konfig_Daten(129) = KW_Count_B3

    End Sub

    '**************************************************************************************************************************
    '*** Die Einstellungen (ab Index 130) in Konfig_Daten übertragen; auch von Datei_Schreiben_4 gebraucht                  ***
    '**************************************************************************************************************************

    Sub Konfig_Daten_Übertragen()

        ' Datei_Schreiben does not assign Ausgang1_1 to Ausgang4_4 or the output copies ending in
        ' _4. These indices therefore write back what Datei_Lesen read, or the defaults it set.
        Konfig_Daten(130) = Ausgang1_1
        ' The raw settings from index 130 on are written before the Datei_Kennung test below, so
        ' they are refreshed on every call.
        Konfig_Daten(131) = Ausgang2_2
        Konfig_Daten(132) = Ausgang3_3
        Konfig_Daten(133) = Ausgang4_4
        ' Indices 134 to 138 are not written by this Sub and keep their earlier contents.
        Konfig_Daten(141) = Ausgang8_Anf_4
        Konfig_Daten(142) = Ausgang8_Ende_4
        Konfig_Daten(143) = Ausgang9_Anf_4
        Konfig_Daten(144) = Ausgang9_Ende_4
        Konfig_Daten(145) = Ausgang10_Anf_4
        Konfig_Daten(146) = Ausgang10_Ende_4
        Konfig_Daten(147) = Ausgang11_Anf_4
        Konfig_Daten(148) = Ausgang11_Ende_4
        Konfig_Daten(149) = Ausgang8_11_Eins_Zwei_4
        ' G1 sits in the low nibble and G2 in the high nibble, as Datei_Schreiben packs them.
        Konfig_Daten(150) = G1_G2_Modus
        ' This byte holds the Eingangsstrom range in bits 0 and 1 and the L1 to L3 unit flags in
        ' bits 2 to 4.
        Konfig_Daten(151) = Eing_Strom_Einheit_I
        Konfig_Daten(152) = Primärstrom_L
        Konfig_Daten(153) = Primärstrom_H
        Konfig_Daten(154) = Strom_L1_L
        Konfig_Daten(155) = Strom_L1_H
        Konfig_Daten(156) = Strom_L2_L
        Konfig_Daten(157) = Strom_L2_H
        Konfig_Daten(158) = Strom_L3_L
        Konfig_Daten(159) = Strom_L3_H
        ' Indices 160 to 162, 172 to 174 and 177 hold the packed start and end values of outputs 1
        ' to 7.
        Konfig_Daten(160) = Ausgang1
        Konfig_Daten(161) = Ausgang2
        Konfig_Daten(162) = Ausgang3
        ' One byte holds Netzart, Eingangsspg and the L-N flag.
        Konfig_Daten(163) = Eing_Spg_Messung
        Konfig_Daten(164) = Primärspg_L
        Konfig_Daten(165) = Primärspg_H
        Konfig_Daten(166) = Spannung_L1_L
        Konfig_Daten(167) = Spannung_L1_H
        Konfig_Daten(168) = Spannung_L2_L
        Konfig_Daten(169) = Spannung_L2_H
        Konfig_Daten(170) = Spannung_L3_L
        Konfig_Daten(171) = Spannung_L3_H
        Konfig_Daten(172) = Ausgang4
        Konfig_Daten(173) = Ausgang5
        Konfig_Daten(174) = Ausgang6
        Konfig_Daten(175) = Frequenz_A
        Konfig_Daten(176) = Frequenz_E
        Konfig_Daten(177) = Ausgang7
        ' The W, VAR and VA unit indices are packed in one byte.
        Konfig_Daten(178) = Einheit_PQS
        ' Indices 179 to 190 hold the P, Q and S starts as magnitudes and their ends, low byte
        ' first.
        Konfig_Daten(179) = Beginn_P_L
        Konfig_Daten(180) = Beginn_P_H
        Konfig_Daten(181) = Endwert_P_L
        Konfig_Daten(182) = Endwert_P_H
        Konfig_Daten(183) = Beginn_Q_L
        Konfig_Daten(184) = Beginn_Q_H
        Konfig_Daten(185) = Endwert_Q_L
        Konfig_Daten(186) = Endwert_Q_H
        Konfig_Daten(187) = Beginn_S_L
        Konfig_Daten(188) = Beginn_S_H
        Konfig_Daten(189) = Endwert_S_L
        Konfig_Daten(190) = Endwert_S_H
        ' The cos limits are stored in hundredths.
        Konfig_Daten(191) = Cos_Anf
        Konfig_Daten(192) = Cos_Ende
        ' The starts of outputs 8 to 11 are magnitudes when two-sided.
        Konfig_Daten(193) = Ausgang8_Anf
        Konfig_Daten(194) = Ausgang8_Ende
        Konfig_Daten(195) = Ausgang9_Anf
        Konfig_Daten(196) = Ausgang9_Ende
        Konfig_Daten(197) = Ausgang10_Anf
        Konfig_Daten(198) = Ausgang10_Ende
        Konfig_Daten(199) = Ausgang11_Anf
        Konfig_Daten(200) = Ausgang11_Ende
        ' The one-sided flags for outputs 8 to 11 are in bits 0 to 3.
        Konfig_Daten(201) = Ausgang8_11_Eins_Zwei
        ' G1_Wert is either the G1 percentage with G1Min in bit 7 or the low byte of the KWH
        ' value, depending on the G1 mode.
        Konfig_Daten(202) = G1_Wert
        Konfig_Daten(203) = G2_Wert
        ' Indices 139 and 140 are written last and hold the second parts of the KWH and KVARH
        ' splits.
        Konfig_Daten(139) = G1_Wert_4
        Konfig_Daten(140) = G2_Wert_4

    End Sub

End Module
