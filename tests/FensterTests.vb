''' <summary>
''' The start and what the windows' handlers do when their controls change.
''' </summary>
Public Class FensterTests

    ' Runs Sub Main with the arguments and returns the window it opened, closed again at once.
    Private Function Gestartet(ByVal ParamArray Argumente() As String) As String
        Dim Geöffnet As String = ""
        ' Main blocks in Application.Run until its window closes, so this timer ticks inside that
        ' message loop on the test thread and closes whichever window it finds visible, letting
        ' Main return.
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick,
            Sub()
                ' Reading a default instance that is Nothing creates it, so the window Main did
                ' not choose is created here too but stays invisible and is skipped.
                For Each Fenster As Form In {Multi_E_E4_E11_3_0.My.MyProject.Forms.Form1, Multi_E_E4_E11_3_0.My.MyProject.Forms.Multi41}
                    If Fenster.Visible Then
                        ' Stopped before the close so later ticks cannot record a second window.
                        Uhr.Stop()
                        Geöffnet = Fenster.GetType().Name
                        Fenster.Close()
                    End If
                Next
            End Sub
        ' Cleared so Main runs new windows rather than ones an earlier test has already closed.
        Multi_E_E4_E11_3_0.My.MyProject.Forms.Form1 = Nothing
        Multi_E_E4_E11_3_0.My.MyProject.Forms.Multi41 = Nothing
        Uhr.Start()
        Start.Main(Argumente)
        Uhr.Dispose()
        Return Geöffnet
    End Function

    <Fact>
    Public Sub Start_öffnet_das_Fenster_des_Gerätetyps()
        ' The non-default start runs first, so the plain start below shows that absent arguments
        ' set Gerätetyp and deu_eng back rather than keeping the earlier values.
        Assert.Equal("Multi41", Gestartet("2", "en"))
        Assert.Equal(2, Gerätetyp)
        Assert.False(deu_eng)
        ' No arguments: Length is 0, so type 1, and IndexOf returns -1, which is below 0, so
        ' deu_eng is True.
        Assert.Equal("Form1", Gestartet())
        Assert.Equal(1, Gerätetyp)
        Assert.True(deu_eng)
    End Sub

    <Fact>
    Public Sub G1_G2_zeigen_Impulse_oder_Grenzwert()
        Dim Fenster As Form1 = Neues_Form1()
        ' The window is shown because a control's Visible reads False while its form is hidden.
        Fenster.Show()
        ' Index 4 switches G1 to the limit value: the unit becomes "%", and the limit fields
        ' replace the pulse count.
        Fenster.ComboBox_G1.SelectedIndex = 4
        Assert.Equal("%", Fenster.Label155.Text)
        Assert.True(Fenster.NumericUpDown_G1.Visible And Fenster.ComboBox_G1Min.Visible And Fenster.Label167.Visible)
        Assert.False(Fenster.NumericUpDown_KWH.Visible)

        ' Changed after the window exists, so the text set by the handler follows the flag at the
        ' moment of the change.
        deu_eng = False
        Fenster.ComboBox_G1.SelectedIndex = 0
        Assert.Equal("Impulses / kWh", Fenster.Label155.Text)
        Assert.True(Fenster.NumericUpDown_KWH.Visible)
        Assert.False(Fenster.NumericUpDown_G1.Visible Or Fenster.ComboBox_G1Min.Visible Or Fenster.Label167.Visible)

        ' Neues_Multi41 sets deu_eng back to True, hence the German label below.
        Dim Multi As Multi41 = Neues_Multi41()
        Multi.Show()
        ' Going through index 2 first makes the change to 0 raise SelectedIndexChanged even if the
        ' list already stood at 0.
        Multi.ComboBox_G2.SelectedIndex = 2
        Multi.ComboBox_G2.SelectedIndex = 0
        Assert.Equal("Impulse / kvarh", Multi.Label158.Text)
        Assert.True(Multi.NumericUpDown_KVARH.Visible)
        Assert.False(Multi.NumericUpDown_G2.Visible Or Multi.ComboBox_G2Min.Visible Or Multi.Label168.Visible)
    End Sub

    <Fact>
    Public Sub Form1_Handler()
        ' Not shown: the checks below read only Text, Value and Enabled.
        Dim Fenster As Form1 = Neues_Form1()

        Fenster.ComboBox_Netzart_Auswahl.SelectedIndex = 2
        Assert.Equal(Fenster.ComboBox_Netzart_Auswahl.Text, Fenster.Label153.Text)

        ' Output voltage: half the mA value, for the start and the end values.
        Fenster.NumericUpDown_AnMAA2.Value = 3
        Fenster.NumericUpDown_EndMAA6.Value = 10
        ' Compared with the decimal's own ToString because the separator of 1.5 follows the
        ' current culture.
        Assert.Equal((1.5D).ToString(), Fenster.TextBox_AnVoltA2.Text)
        Assert.Equal("5", Fenster.TextBox_EndVoltA6.Text)

        ' The primary value counts only with a transformer, and then becomes the L1..L3 range.
        Fenster.ComboBox_Eingangsspg.SelectedIndex = 0
        Assert.False(Fenster.NumericUpDown_Primärspg.Enabled Or Fenster.Label55.Enabled)
        ' Set while there is no transformer, so the L2 range keeps its 230.
        Fenster.NumericUpDown_Primärspg.Value = 1000
        Assert.Equal(230D, Fenster.NumericUpDown_SpgL2.Value)
        Fenster.ComboBox_Eingangsspg.SelectedIndex = 2
        Assert.True(Fenster.NumericUpDown_Primärspg.Enabled And Fenster.Label55.Enabled)
        Fenster.NumericUpDown_Primärspg.Value = 20000
        Assert.Equal({20000D, 20000D, 20000D}, {Fenster.NumericUpDown_SpgL1.Value, Fenster.NumericUpDown_SpgL2.Value, Fenster.NumericUpDown_SpgL3.Value})

        Fenster.ComboBox_Eingangsstrom.SelectedIndex = 1
        Assert.False(Fenster.NumericUpDown_Primärstrom.Enabled Or Fenster.Label11.Enabled)
        Fenster.NumericUpDown_Primärstrom.Value = 300
        ' With no transformer, 300 leaves L3 at 2.
        Assert.Equal(2D, Fenster.NumericUpDown_StromL3.Value)
        Fenster.ComboBox_Eingangsstrom.SelectedIndex = 3
        Assert.True(Fenster.NumericUpDown_Primärstrom.Enabled And Fenster.Label11.Enabled)
        Fenster.NumericUpDown_Primärstrom.Value = 400
        Assert.Equal({400D, 400D, 400D}, {Fenster.NumericUpDown_StromL1.Value, Fenster.NumericUpDown_StromL2.Value, Fenster.NumericUpDown_StromL3.Value})
    End Sub

    <Fact>
    Public Sub Multi41_Ausgänge_A9_bis_A11_und_L_N_L_L()
        Dim Fenster As Multi41 = Neues_Multi41()
        ' Module state that the handlers consult to find which outputs measure together; here no
        ' send is made, the test sets them directly.
        Aus1 = StromL1
        Aus2 = SpannungL1
        Aus3 = SpannungL2
        Aus4 = Leistungsfaktor

        ' Phase-to-phase: A9 (L1) and A10 (L2) measure together, so A10 takes A9's values.
        Fenster.RadioButton_L_L.Checked = True
        Assert.Equal("L1-L2", Fenster.Label159.Text)
        Fenster.NumericUpDown_AnMAA9.Value = 2
        Fenster.NumericUpDown_EndMAA9.Value = 16
        Assert.Equal("1", Fenster.TextBox_AnVoltA9.Text)
        Assert.Equal("8", Fenster.TextBox_EndVoltA9.Text)
        ' Unipolar, the end minimum lies one above the start: 2 + 1 = 3.
        Assert.Equal(3D, Fenster.NumericUpDown_EndMAA9.Minimum)
        Assert.Equal({2D, 16D}, {Fenster.NumericUpDown_AnMAA10.Value, Fenster.NumericUpDown_EndMAA10.Value})

        ' Phase-to-neutral: nothing is copied.
        Fenster.RadioButton_L_N.Checked = True
        Assert.Equal("L1-N", Fenster.Label159.Text)
        Fenster.NumericUpDown_AnMAA9.Value = 1
        Assert.Equal(2D, Fenster.NumericUpDown_AnMAA10.Value)

        ' Bipolar: the end need not stay above the start.
        Fenster.RadioButton_A11_zwei.Checked = True
        Fenster.NumericUpDown_AnMAA11.Value = -4
        ' Start -4 still gives end minimum 1, so in bipolar mode the end floor does not follow the
        ' start.
        Assert.Equal(1D, Fenster.NumericUpDown_EndMAA11.Minimum)

        ' Outputs that a send has just paired (Datei_Schreiben_4 takes Aus1..Aus4 from the lists)
        ' still differ: the partner takes the value just entered and keeps nothing of its own.
        Fenster.RadioButton_L_L.Checked = True
        ' While Aus2 holds another quantity, A9 and A10 are no pair, so A10 and A11 can be given
        ' values of their own first.
        Aus2 = Leistungsfaktor
        Fenster.NumericUpDown_EndMAA9.Value = 16
        Fenster.NumericUpDown_EndMAA10.Value = 12
        Fenster.RadioButton_A11_eins.Checked = True
        Fenster.NumericUpDown_AnMAA11.Value = 3
        Aus2 = SpannungL1
        ' With Aus2 and Aus3 back on L1 and L2 voltage, editing A9 copies both its values to A10,
        ' so A10's end of 12 gives way to 16.
        Fenster.NumericUpDown_AnMAA9.Value = 2
        Assert.Equal({2D, 16D, 2D, 16D}, {Fenster.NumericUpDown_AnMAA9.Value, Fenster.NumericUpDown_EndMAA9.Value, Fenster.NumericUpDown_AnMAA10.Value, Fenster.NumericUpDown_EndMAA10.Value})
        Aus2 = Leistungsfaktor
        Aus3 = SpannungL1
        Aus4 = SpannungL2
        ' Now Aus3 and Aus4 hold L1 and L2 voltage, so A10 and A11 are the pair, and A11's start
        ' of 3 becomes 2.
        Fenster.NumericUpDown_EndMAA10.Value = 14
        Assert.Equal({2D, 14D, 2D, 14D}, {Fenster.NumericUpDown_AnMAA10.Value, Fenster.NumericUpDown_EndMAA10.Value, Fenster.NumericUpDown_AnMAA11.Value, Fenster.NumericUpDown_EndMAA11.Value})
    End Sub

    <Fact>
    Public Sub Multi41_Handler()
        Dim Fenster As Multi41 = Neues_Multi41()

        Fenster.ComboBox_Eingangsspg.SelectedIndex = 0
        Assert.False(Fenster.NumericUpDown_Primärspg.Enabled Or Fenster.Label55.Enabled)
        ' Index 3 is a transformer input, so the primary voltage becomes editable and is copied to
        ' all three ranges.
        Fenster.ComboBox_Eingangsspg.SelectedIndex = 3
        Assert.True(Fenster.NumericUpDown_Primärspg.Enabled)
        Fenster.NumericUpDown_Primärspg.Value = 10000
        Assert.Equal({10000D, 10000D, 10000D}, {Fenster.NumericUpDown_SpgL1.Value, Fenster.NumericUpDown_SpgL2.Value, Fenster.NumericUpDown_SpgL3.Value})

        ' The frequency span is at least 10 Hz.
        Fenster.NumericUpDown_AnFreq.Value = 50
        ' Start 50 puts the end minimum at 50 + 10 = 60, and the end value reads 60 as well.
        Assert.Equal(60D, Fenster.NumericUpDown_EndFreq.Minimum)
        Assert.Equal(60D, Fenster.NumericUpDown_EndFreq.Value)

        ' Bipolar starts -20..0 mA, unipolar 0..4 mA; a start outside moves to the nearest limit.
        Fenster.NumericUpDown_AnMAA9.Value = 3
        ' Switching to bipolar makes the start range -20..0, so the start of 3 drops to the upper
        ' limit 0.
        Fenster.RadioButton_A9_zwei.Checked = True
        Assert.Equal({-20D, 0D, 0D}, {Fenster.NumericUpDown_AnMAA9.Minimum, Fenster.NumericUpDown_AnMAA9.Maximum, Fenster.NumericUpDown_AnMAA9.Value})
        Assert.Equal(1D, Fenster.NumericUpDown_EndMAA9.Minimum)
        Fenster.RadioButton_A10_zwei.Checked = True
        Fenster.NumericUpDown_AnMAA10.Value = -8
        ' Back to unipolar, the range is 0..4, and the start of -8 rises to 0.
        Fenster.RadioButton_A10_eins.Checked = True
        Assert.Equal({0D, 4D, 0D}, {Fenster.NumericUpDown_AnMAA10.Minimum, Fenster.NumericUpDown_AnMAA10.Maximum, Fenster.NumericUpDown_AnMAA10.Value})
        Fenster.RadioButton_A11_zwei.Checked = True
        Assert.Equal(0D, Fenster.NumericUpDown_AnMAA11.Maximum)

        ' The unit of the L1 / L2 range keeps the current: 5 A is 5000 mA.
        Fenster.NumericUpDown_StromL1.Value = 5
        ' Index 1 is mA: 5 A becomes 5000, and switching back divides by 1000.
        Fenster.ComboBox_StromL1.SelectedIndex = 1
        Assert.Equal(5000D, Fenster.NumericUpDown_StromL1.Value)
        Fenster.ComboBox_StromL1.SelectedIndex = 0
        Assert.Equal(5D, Fenster.NumericUpDown_StromL1.Value)
        Fenster.NumericUpDown_StromL2.Value = 80
        Fenster.ComboBox_StromL2.SelectedIndex = 1
        ' 80 A would be 80000 mA, which lies above the field's Maximum, so the value stops at the
        ' Maximum.
        Assert.Equal(Fenster.NumericUpDown_StromL2.Maximum, Fenster.NumericUpDown_StromL2.Value)
    End Sub

End Class
