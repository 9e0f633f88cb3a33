''' <summary>
''' Reading and sending through each window's own menu items and buttons, against the device
''' stand-in, and the messages for the error paths.
''' </summary>
Public Class GerätTests

    ''' <summary>
    ''' German texts, since Neues_Form1 and Neues_Multi41 set deu_eng True.
    ''' </summary>
    Private Const Transferfehler As String = "Fehler bei der Datenübertragung! Bitte versuchen Sie es noch einmal."
    Private Const Falscher_Typ As String = "Falschen Gerätetyp ausgewählt! Bitte Programm beenden."

    Private Function Gelesenes_Form1() As Form1
        Dim Fenster As Form1 = Neues_Form1()
        Fenster.TextBox_Hostname.Text = "127.0.0.1"
        ' The menu item is clicked without showing the window; any message box would fail the
        ' read.
        Assert.Empty(Meldungen_Von(AddressOf Fenster.KonfigurationAuslesenToolStripMenuItem.PerformClick))
        Return Fenster
    End Function

    Private Function Gelesenes_Multi41() As Multi41
        Dim Fenster As Multi41 = Neues_Multi41()
        Fenster.TextBox_Hostname.Text = "127.0.0.1"
        Assert.Empty(Meldungen_Von(AddressOf Fenster.KonfigurationAuslesenToolStripMenuItem.PerformClick))
        Return Fenster
    End Function

    <Fact>
    Public Sub Form1_liest_und_sendet_über_das_Menü()
        Using New Gerät()
            Dim Fenster As Form1 = Gelesenes_Form1()
            ' Serial 12340524 splits into "1234" and month 05, year 24; the next calibration lies
            ' two years on, 05.2026.
            Assert.Equal("1234", Fenster.TextBox_Seriennr.Text)
            Assert.Equal("05.2024", Fenster.TextBox_LetzteKal.Text)
            Assert.Equal("05.2026", Fenster.TextBox_NächstKal.Text)
            Assert.Equal(1, Fenster.ComboBox_Netzart_Auswahl.SelectedIndex)
            Assert.Equal(1000D, Fenster.NumericUpDown_EndWatt.Value)

            Fenster.NumericUpDown_EndWatt.Value = 2000
            Assert.Empty(Meldungen_Von(AddressOf Fenster.KonfigSendenToolStripMenuItem.PerformClick))

            Assert.Equal(2000D, Gelesenes_Form1().NumericUpDown_EndWatt.Value)
        End Using
    End Sub

    <Fact>
    Public Sub Multi41_liest_und_sendet_über_das_Menü_mit_den_Ausgängen()
        Using New Gerät()
            Dim Fenster As Multi41 = Gelesenes_Multi41()
            Assert.Equal("1234", Fenster.TextBox_Seriennr.Text)
            Assert.Equal("05.2026", Fenster.TextBox_NächstKal.Text)
            Assert.Equal(StromL1, Fenster.ComboBox_Aus1.Text)
            Assert.Equal(SpannungL1, Fenster.ComboBox_Aus2.Text)
            Assert.Equal(Wirkleistung1, Fenster.ComboBox_Aus3.Text)
            Assert.Equal(Leistungsfaktor, Fenster.ComboBox_Aus4.Text)
            ' Eight entries in each output list.
            Assert.Equal(8, Fenster.ComboBox_Aus1.Items.Count)

            Fenster.ComboBox_Aus1.SelectedItem = Scheinleistung
            Fenster.NumericUpDown_EndMAA10.Value = 18
            Assert.Empty(Meldungen_Von(AddressOf Fenster.KonfigSendenToolStripMenuItem.PerformClick))

            Fenster = Gelesenes_Multi41()
            Assert.Equal(Scheinleistung, Fenster.ComboBox_Aus1.Text)
            Assert.Equal(18D, Fenster.NumericUpDown_EndMAA10.Value)

            ' Its button asks first, as Form1's does.
            Fenster.Show()
            ' Form2 is a confirmation; the next test shows that Nein sends nothing.
            Fenster.ButtonKonfig_Senden.PerformClick()
            Assert.True(Multi_E_E4_E11_3_0.My.MyProject.Forms.Form2.Visible)
            Multi_E_E4_E11_3_0.My.MyProject.Forms.Form2.Button_Nein.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub Senden_über_Form2_erst_nach_Ja()
        Using New Gerät()
            ' A button clicks only in a window that is shown.
            Dim Fenster As Form1 = Gelesenes_Form1()
            Fenster.Show()
            Fenster.NumericUpDown_EndVA.Value = 1500

            Fenster.ButtonKonfig_Senden.PerformClick()
            Multi_E_E4_E11_3_0.My.MyProject.Forms.Form2.Button_Nein.PerformClick()
            ' Nein sent nothing, so the device still has 1000.
            Assert.Equal(1000D, Gelesenes_Form1().NumericUpDown_EndVA.Value)

            ' A fresh read and window, so the earlier Form2 answer cannot carry over.
            Fenster = Gelesenes_Form1()
            Fenster.Show()
            Fenster.NumericUpDown_EndVA.Value = 1500
            Fenster.ButtonKonfig_Senden.PerformClick()
            Assert.True(Multi_E_E4_E11_3_0.My.MyProject.Forms.Form2.Visible)
            ' The send runs inside the Ja click, so its message boxes are caught here.
            Assert.Empty(Meldungen_Von(AddressOf Multi_E_E4_E11_3_0.My.MyProject.Forms.Form2.Button_Ja.PerformClick))
            Assert.Equal(1500D, Gelesenes_Form1().NumericUpDown_EndVA.Value)
        End Using
    End Sub

    <Fact>
    Public Sub Seriennummern_0001_bis_0003_bekommen_die_Standard_Ausgangszuweisung()
        ' Serial 0003 and calibration month 01.2019, so the next calibration is 01.2021.
        Using New Gerät(Seriennr:="00030119")
            Gelesenes_Form1()
            ' A block with outputs 1 and 2 both 0.
            Ausgang1_1 = 0
            Ausgang2_2 = 0
            Assert.Empty(Meldungen_Von(AddressOf Multi_E_E4_E11_3_0.My.MyProject.Forms.Form1.KonfigSendenToolStripMenuItem.PerformClick))
            Dim Fenster As Form1 = Gelesenes_Form1()
            Assert.Equal("0003", Fenster.TextBox_Seriennr.Text)
            Assert.Equal("01.2021", Fenster.TextBox_NächstKal.Text)
            ' The read replaces the zeros: outputs 1 to 4 come back as 10, 18, 2 and 6, and the
            ' eight-to-eleven value as 9.
            Assert.Equal({10, 18, 2, 6, 9}, {Ausgang1_1, Ausgang2_2, Ausgang3_3, Ausgang4_4, Ausgang8_11_Eins_Zwei_4})
        End Using
    End Sub

    ' A device that answers the next request with the first Teil bytes of Antwort, then after
    ' 100 ms with the rest, and closes; an empty Antwort closes without an answer.
    Private Sub Gerät_antwortet_in_zwei_Teilen(ByVal Antwort() As Byte, ByVal Teil As Integer)
        Dim Listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 9760)
        Listener.Start()
        Threading.Tasks.Task.Run(
            Sub()
                Using Client As Net.Sockets.TcpClient = Listener.AcceptTcpClient()
                    ' Stopped after one accept, which frees the port for the next call.
                    Listener.Stop()
                    ' Takes the one-byte read request before answering.
                    Client.GetStream().Read(New Byte(0) {}, 0, 1)
                    Client.GetStream().Write(Antwort, 0, Teil)
                    ' The pause makes the reader see two separate pieces and wait for the rest.
                    Threading.Thread.Sleep(100)
                    Client.GetStream().Write(Antwort, Teil, Antwort.Length - Teil)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Antwort_in_Teilen_wird_ganz_gelesen_und_keine_Antwort_gemeldet()
        Using New Gerät()
            Gelesenes_Form1()
        End Using
        Dim Block() As Byte = CType(Konfig_Daten.Clone(), Byte())
        ' Cleared after the copy, so a correct serial below can only come from the answer itself.
        Array.Clear(Konfig_Daten, 0, Konfig_Daten.Length)

        ' 100 of the 216 bytes first, then the remaining 116.
        Gerät_antwortet_in_zwei_Teilen(Block, 100)
        Assert.Equal("1234", Gelesenes_Form1().TextBox_Seriennr.Text)

        ' A device that closes without answering leaves the block of the last read in place.
        Gerät_antwortet_in_zwei_Teilen({}, 0)
        Dim Fenster As Form1 = Neues_Form1()
        Fenster.TextBox_Hostname.Text = "127.0.0.1"
        Assert.Equal({Transferfehler}, Meldungen_Von(AddressOf Fenster.KonfigurationAuslesenToolStripMenuItem.PerformClick))
        Assert.Equal("", Fenster.TextBox_Seriennr.Text)
    End Sub

    <Fact>
    Public Sub Eingabefehler_wird_gemeldet_und_nicht_gesendet()
        ' Kept in a variable so its printed requests can be read after Dispose.
        Dim Gerät As New Gerät()
        Using Gerät
            Dim Fenster As Form1 = Gelesenes_Form1()
            Fenster.NumericUpDown_EndWatt.Value = 0
            Assert.Equal({"Wirkleistungsmessbereich zu klein. Bitte einen grösseren Messbereich eingeben!"},
                         Meldungen_Von(AddressOf Fenster.KonfigSendenToolStripMenuItem.PerformClick))
        End Using
        Assert.DoesNotContain("&H42", Gerät.Anfragen)
    End Sub

    <Fact>
    Public Sub Lesefehler_werden_gemeldet_und_ändern_das_Fenster_nicht()
        ' Offset 1 tells Form1 that the device is of the other type; nothing read is applied, so
        ' the list stays unselected.
        Using New Gerät(Offset:=1)
            Dim Fenster As Form1 = Neues_Form1()
            Fenster.TextBox_Hostname.Text = "127.0.0.1"
            Assert.Equal({Falscher_Typ}, Meldungen_Von(AddressOf Fenster.KonfigurationAuslesenToolStripMenuItem.PerformClick))
            Assert.Equal("", Fenster.TextBox_Seriennr.Text)
            Assert.Equal(-1, Fenster.ComboBox_Netzart_Auswahl.SelectedIndex)
        End Using
        ' Offset 7 fits no type, hence a transfer error; the button is used, so the window is
        ' shown.
        Using New Gerät(Offset:=7)
            Dim Fenster As Multi41 = Neues_Multi41()
            Fenster.Show()
            Fenster.TextBox_Hostname.Text = "127.0.0.1"
            Assert.Equal({Transferfehler}, Meldungen_Von(AddressOf Fenster.ButtonKonfig_Lesen.PerformClick))
            Assert.Equal("", Fenster.TextBox_Seriennr.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Sendefehler_werden_nach_drei_Versuchen_gemeldet()
        Using New Gerät()
            ' Gives the default Form1 a valid read before the failing sends.
            Gelesenes_Form1()
        End Using
        Dim Gerät As New Gerät(Offset:=2)
        Using Gerät
            Assert.Equal({Falscher_Typ}, Meldungen_Von(AddressOf Multi_E_E4_E11_3_0.My.MyProject.Forms.Form1.KonfigSendenToolStripMenuItem.PerformClick))
        End Using
        ' Splitting on "&H42" gives one more piece than there are occurrences, so 3 means three
        ' send attempts.
        Assert.Equal(3, Gerät.Anfragen.Split({"&H42"}, StringSplitOptions.None).Length - 1)

        Using New Gerät()
            Gelesenes_Multi41()
        End Using
        ' Device type 2 takes a sum that is 1 too high as a damaged transfer.
        Using New Gerät(Offset:=1)
            ' For type 2 the same offset 1 that made Form1's read report the wrong type gives the
            ' transfer message.
            Assert.Equal({Transferfehler}, Meldungen_Von(AddressOf Multi_E_E4_E11_3_0.My.MyProject.Forms.Multi41.KonfigSendenToolStripMenuItem.PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub Leerer_Hostname_und_kein_Gerät_werden_gemeldet()
        Dim Fenster As Form1 = Neues_Form1()
        Assert.Equal({"Bitte IP Adresse oder Hostname eingeben!"}, Meldungen_Von(AddressOf Fenster.KonfigurationAuslesenToolStripMenuItem.PerformClick))
        ' Switched after the window exists, so the second click answers in English.
        deu_eng = False
        Assert.Equal({"Please enter IP adress or host name!"}, Meldungen_Von(AddressOf Fenster.KonfigurationAuslesenToolStripMenuItem.PerformClick))

        Dim Multi As Multi41 = Neues_Multi41()
        Multi.TextBox_Hostname.Text = "127.0.0.1"
        Assert.Equal({"Keine Vebindung zu 127.0.0.1 !" & vbCr & "Bitte überprüfen Sie die Verbindung" & vbCr & "und das Network-Setup!"},
                     Meldungen_Von(AddressOf Multi.KonfigurationAuslesenToolStripMenuItem.PerformClick))
    End Sub

End Class
