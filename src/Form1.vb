Partial Public Class Form1
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' The menu item hands ProgressBar1 to Konfig_Senden, the same progress bar that the read
   ''' handler below passes to Konfig_Lesen.
   ''' </summary>
   Private Sub KonfigSendenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KonfigSendenToolStripMenuItem.Click

      Konfig_Senden(ProgressBar1)

   End Sub
   Private Sub ComboBox_G1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_G1.SelectedIndexChanged
      ' Both this handler and the next one go through G_Auswahl. They differ only in their
      ' controls and in the unit text: "kWh" here and "kvarh" for the second list.
      G_Auswahl(ComboBox_G1, Label155, NumericUpDown_KWH, NumericUpDown_G1, Label167, ComboBox_G1Min, "kWh")
   End Sub
   Private Sub ComboBox_G2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_G2.SelectedIndexChanged
      G_Auswahl(ComboBox_G2, Label158, NumericUpDown_KVARH, NumericUpDown_G2, Label168, ComboBox_G2Min, "kvarh")
   End Sub
   Private Sub ComboBox_Netzart_Auswahl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Netzart_Auswahl.SelectedIndexChanged

      ' Label153 under the list shows the chosen network instead of its placeholder text.
      Label153.Text = ComboBox_Netzart_Auswahl.Text

   End Sub
   Private Sub ComboBox_Eingangsspg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Eingangsspg.SelectedIndexChanged

      ' Indices 1 to 3 measure through a voltage transformer.
      Wandler_Auswahl(ComboBox_Eingangsspg.SelectedIndex > 0, NumericUpDown_Primärspg, Label55)

   End Sub
   Private Sub ComboBox_Eingangsstrom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Eingangsstrom.SelectedIndexChanged

      ' Indices 2 and 3 measure through a current transformer.
      Wandler_Auswahl(ComboBox_Eingangsstrom.SelectedIndex > 1, NumericUpDown_Primärstrom, Label11)

   End Sub
   Private Sub NumericUpDown_Primärspg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Primärspg.ValueChanged
      ' The flag must match the one in ComboBox_Eingangsspg_SelectedIndexChanged. If one threshold
      ' changes, the other has to change with it.
      Primärwert_Übernehmen(ComboBox_Eingangsspg.SelectedIndex > 0, NumericUpDown_Primärspg, NumericUpDown_SpgL1, NumericUpDown_SpgL2, NumericUpDown_SpgL3)
   End Sub
   Private Sub NumericUpDown_Primärstrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Primärstrom.ValueChanged
      ' This is the same rule as for voltage: it shares the > 1 check with
      ' ComboBox_Eingangsstrom_SelectedIndexChanged.
      Primärwert_Übernehmen(ComboBox_Eingangsstrom.SelectedIndex > 1, NumericUpDown_Primärstrom, NumericUpDown_StromL1, NumericUpDown_StromL2, NumericUpDown_StromL3)
   End Sub
   ''' <summary>
   ''' A change in any one of the five listed controls recomputes all five text boxes, so sender is
   ''' never read. Division of a Decimal keeps fractions: 4 gives "2", 5 gives "2.5".
   ''' </summary>
   Private Sub NumericUpDown_AnMAA_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_AnMAA1.ValueChanged, NumericUpDown_AnMAA2.ValueChanged, NumericUpDown_AnMAA3.ValueChanged, NumericUpDown_AnMAA5.ValueChanged, NumericUpDown_AnMAA6.ValueChanged

      ' The output voltage beside each start value is half its mA value.
      TextBox_AnVoltA1.Text = NumericUpDown_AnMAA1.Value / 2
      TextBox_AnVoltA2.Text = NumericUpDown_AnMAA2.Value / 2
      TextBox_AnVoltA3.Text = NumericUpDown_AnMAA3.Value / 2
      TextBox_AnVoltA5.Text = NumericUpDown_AnMAA5.Value / 2
      TextBox_AnVoltA6.Text = NumericUpDown_AnMAA6.Value / 2

   End Sub
   Private Sub NumericUpDown_EndMAA_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_EndMAA1.ValueChanged, NumericUpDown_EndMAA2.ValueChanged, NumericUpDown_EndMAA3.ValueChanged, NumericUpDown_EndMAA5.ValueChanged, NumericUpDown_EndMAA6.ValueChanged

      ' The same for the end values.
      TextBox_EndVoltA1.Text = NumericUpDown_EndMAA1.Value / 2
      TextBox_EndVoltA2.Text = NumericUpDown_EndMAA2.Value / 2
      TextBox_EndVoltA3.Text = NumericUpDown_EndMAA3.Value / 2
      TextBox_EndVoltA5.Text = NumericUpDown_EndMAA5.Value / 2
      TextBox_EndVoltA6.Text = NumericUpDown_EndMAA6.Value / 2

   End Sub
   ''' <summary>
   ''' The menu item and ButtonKonfig_Lesen share this handler. Either way, Konfig_Lesen runs with
   ''' ProgressBar1 and the same three text boxes.
   ''' </summary>
   Private Sub KonfigurationAuslesenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KonfigurationAuslesenToolStripMenuItem.Click, ButtonKonfig_Lesen.Click

      Konfig_Lesen(ProgressBar1, TextBox_Seriennr, TextBox_LetzteKal, TextBox_NächstKal)

   End Sub
   Private Sub ButtonKonfig_Senden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKonfig_Senden.Click

      ' This button does not call Konfig_Senden, unlike the menu item above. It shows Form2
      ' through the form's default instance.
      Form2.Show()

   End Sub
End Class
