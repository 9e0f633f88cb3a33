''' <summary>
''' Writing a window into the configuration block and reading the block back gives the window's
''' settings again (Datei_Schreiben / Datei_Lesen on Form1, Datei_Schreiben_4 / Datei_Lesen_4 on
''' Multi41).
''' </summary>
Public Class KodierungTests

    ''' <summary>
    ''' Round trip for Multi41: the block is filled from konfig.bin and read into the window,
    ''' settings are changed and captured, the window is written back into Konfig_Daten, and a fresh
    ''' window is read from that block; both captures must match.
    ''' </summary>
    <Fact>
    Public Sub Multi41_Schreiben_dann_Lesen_gibt_das_Fenster_wieder()
        ' As after a read: the window shows the stand-in's block (outputs on current L1, voltage L1,
        ' active power, power factor), then the settings change.
        Dim Fenster As Multi41 = Neues_Multi41()
        ' CopyTo places the file's bytes at the start of Konfig_Daten and throws if the array is
        ' shorter than the file; any bytes past the file's length keep their previous contents.
        IO.File.ReadAllBytes(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "konfig.bin")).CopyTo(Konfig_Daten, 0)
        ' Reading first means every control this test does not set still holds a value from the
        ' file, so the capture covers a full block rather than the window's starting values.
        Datei_Lesen_4()
        Fenster.ComboBox_Netzart_Auswahl.SelectedIndex = 2
        Fenster.ComboBox_Eingangsspg.SelectedIndex = 1
        Fenster.RadioButton_L_L.Checked = True
        Fenster.NumericUpDown_Primärspg.Value = 20000
        Fenster.NumericUpDown_SpgL1.Value = 20000
        Fenster.NumericUpDown_SpgL2.Value = 21000
        Fenster.NumericUpDown_SpgL3.Value = 22000
        Fenster.ComboBox_Eingangsstrom.SelectedIndex = 3
        Fenster.NumericUpDown_Primärstrom.Value = 400
        Fenster.ComboBox_StromL1.SelectedIndex = 0
        Fenster.ComboBox_StromL2.SelectedIndex = 1
        Fenster.ComboBox_StromL3.SelectedIndex = 0
        Fenster.NumericUpDown_StromL1.Value = 400
        Fenster.NumericUpDown_StromL2.Value = 1500
        Fenster.NumericUpDown_StromL3.Value = 450
        Fenster.ComboBox_G1.SelectedIndex = 3
        Fenster.NumericUpDown_G1.Value = 60
        Fenster.ComboBox_G1Min.SelectedIndex = 1
        Fenster.ComboBox_G2.SelectedIndex = 0
        Fenster.NumericUpDown_KVARH.Value = 1500
        Fenster.NumericUpDown_AnFreq.Value = 45
        Fenster.NumericUpDown_EndFreq.Value = 65
        Fenster.ComboBox_EinhW.SelectedIndex = 1
        Fenster.ComboBox_EinhVAR.SelectedIndex = 2
        Fenster.ComboBox_EinhVA.SelectedIndex = 1
        ' NumericUpDown throws ArgumentOutOfRangeException for a value outside Minimum to Maximum,
        ' so these negative starts need controls whose Minimum is below zero.
        Fenster.NumericUpDown_AnWatt.Value = -100
        Fenster.NumericUpDown_EndWatt.Value = 900
        Fenster.NumericUpDown_AnVAR.Value = -50
        Fenster.NumericUpDown_EndVAR.Value = 500
        Fenster.NumericUpDown_EndVA.Value = 700
        Fenster.NumericUpDown_AnCos.Value = 0.8D
        Fenster.NumericUpDown_EndCos.Value = 0.9D
        ' Output 1 on a power, bipolar; 2 stays on a voltage; 3 on a power, unipolar; 4 on the power
        ' factor, bipolar.
        Fenster.ComboBox_Aus1.SelectedItem = Blindleistung
        Fenster.RadioButton_A8_zwei.Checked = True
        Fenster.NumericUpDown_AnMAA8.Value = -10
        Fenster.NumericUpDown_AnMAA9.Value = 4
        Fenster.NumericUpDown_AnMAA10.Value = 2
        Fenster.NumericUpDown_EndMAA10.Value = 18
        Fenster.RadioButton_A11_zwei.Checked = True
        Fenster.NumericUpDown_AnMAA11.Value = -20
        ' The capture is taken after the last change and before the write, so it is the reference
        ' the read-back window is measured against.
        Dim Vorher = Einstellungen(Fenster)

        Datei_Schreiben_4()
        ' A fresh window is created before the read, so any value that matches afterwards must
        ' have come through Konfig_Daten and not from the controls of Fenster.
        Dim Gelesen As Multi41 = Neues_Multi41()
        Datei_Lesen_4()

        Assert.Equal(Vorher, Einstellungen(Gelesen))
    End Sub

    <Fact>
    Public Sub Form1_Schreiben_dann_Lesen_gibt_das_Fenster_wieder()
        ' No file is loaded here, so controls not set below keep the values a new Form1 starts
        ' with, and the write and read must carry those as well.
        Dim Fenster As Form1 = Neues_Form1()
        Fenster.ComboBox_Netzart_Auswahl.SelectedIndex = 3
        Fenster.ComboBox_G1.SelectedIndex = 2
        Fenster.NumericUpDown_G1.Value = 50
        Fenster.ComboBox_G1Min.SelectedIndex = 1
        Fenster.ComboBox_G2.SelectedIndex = 0
        Fenster.NumericUpDown_KVARH.Value = 800
        Fenster.ComboBox_Eingangsstrom.SelectedIndex = 1
        Fenster.ComboBox_StromL1.SelectedIndex = 0
        Fenster.ComboBox_StromL2.SelectedIndex = 0
        Fenster.ComboBox_StromL3.SelectedIndex = 0
        Fenster.NumericUpDown_StromL1.Value = 5
        Fenster.NumericUpDown_StromL2.Value = 4
        Fenster.NumericUpDown_StromL3.Value = 3
        Fenster.NumericUpDown_AnMAA1.Value = 4
        Fenster.NumericUpDown_EndMAA3.Value = 10
        Fenster.ComboBox_Eingangsspg.SelectedIndex = 0
        Fenster.RadioButton_L_L.Checked = True
        Fenster.NumericUpDown_SpgL1.Value = 400
        Fenster.NumericUpDown_SpgL2.Value = 400
        Fenster.NumericUpDown_SpgL3.Value = 400
        Fenster.NumericUpDown_AnFreq.Value = 40
        Fenster.NumericUpDown_EndFreq.Value = 60
        Fenster.ComboBox_EinhW.SelectedIndex = 1
        Fenster.ComboBox_EinhVAR.SelectedIndex = 1
        Fenster.ComboBox_EinhVA.SelectedIndex = 1
        Fenster.NumericUpDown_AnWatt.Value = -2
        Fenster.NumericUpDown_EndWatt.Value = 3
        Fenster.NumericUpDown_EndVAR.Value = 3
        Fenster.NumericUpDown_EndVA.Value = 3
        Fenster.NumericUpDown_AnCos.Value = 0.5D
        Fenster.NumericUpDown_EndCos.Value = 0.6D
        Fenster.RadioButton_A8_zwei.Checked = True
        Fenster.NumericUpDown_AnMAA8.Value = -20
        Fenster.RadioButton_A10_zwei.Checked = True
        Fenster.NumericUpDown_AnMAA10.Value = -4
        Fenster.NumericUpDown_AnMAA11.Value = 3
        Dim Vorher = Einstellungen(Fenster)

        ' As the send does: 12 runs the input checks, which show nothing for these settings.
        Datei_Kennung = 12
        ' Meldungen_Von runs Datei_Schreiben, and the empty result confirms the checks let the
        ' block be written without a message before the read-back.
        Assert.Empty(Meldungen_Von(AddressOf Datei_Schreiben))
        Dim Gelesen As Form1 = Neues_Form1()
        Datei_Lesen()

        Assert.Equal(Vorher, Einstellungen(Gelesen))
    End Sub

    <Fact>
    Public Sub Form1_Impulsschwelle_der_Blindleistung_beginnt_am_Anfang_von_Ausgang_9()
        Dim Fenster As Form1 = Neues_Form1()
        IO.File.ReadAllBytes(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "konfig.bin")).CopyTo(Konfig_Daten, 0)
        ' Starting from the file's block fills all other settings, so only the outputs and
        ' threshold set below decide the stored value.
        Datei_Lesen()
        ' Output 8 one-sided from 0, output 9 one-sided 4 to 20 over 0 var to the end: G1 = 50 % lies
        ' at 2048 + 4 * 82 + 50 % of 16 * 82 = 3032.
        Fenster.RadioButton_A8_eins.Checked = True
        Fenster.NumericUpDown_AnMAA8.Value = 0
        Fenster.RadioButton_A9_eins.Checked = True
        Fenster.NumericUpDown_AnMAA9.Value = 4
        Fenster.NumericUpDown_EndMAA9.Value = 20
        Fenster.NumericUpDown_AnVAR.Value = 0
        Fenster.ComboBox_G1.SelectedIndex = 10
        Fenster.NumericUpDown_G1.Value = 50
        Fenster.ComboBox_G1Min.SelectedIndex = 0

        Datei_Kennung = 12
        Assert.Empty(Meldungen_Von(AddressOf Datei_Schreiben))

        ' The threshold is stored low byte first in bytes 46 and 47: 3032 = 11 * 256 + 216, so
        ' byte 46 must hold 216 and byte 47 must hold 11.
        Assert.Equal(3032, Konfig_Daten(46) + 256 * Konfig_Daten(47))
    End Sub

End Class
