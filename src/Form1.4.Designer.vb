Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ComboBox_G1Min.FormattingEnabled = True
        Me.ComboBox_G1Min.Items.AddRange(New Object() {"Maximum", "Minimum"})
        Me.ComboBox_G1Min.Location = New System.Drawing.Point(809, 168)
        Me.ComboBox_G1Min.Name = "ComboBox_G1Min"
        Me.ComboBox_G1Min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_G1Min.Size = New System.Drawing.Size(85, 23)
        Me.ComboBox_G1Min.TabIndex = 29
        '
        'NumericUpDown_G2
        '
        Me.NumericUpDown_G2.Location = New System.Drawing.Point(691, 264)
        Me.NumericUpDown_G2.Name = "NumericUpDown_G2"
        Me.NumericUpDown_G2.Size = New System.Drawing.Size(57, 21)
        Me.NumericUpDown_G2.TabIndex = 28
        Me.NumericUpDown_G2.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'NumericUpDown_G1
        '
        Me.NumericUpDown_G1.Location = New System.Drawing.Point(691, 169)
        Me.NumericUpDown_G1.Name = "NumericUpDown_G1"
        Me.NumericUpDown_G1.Size = New System.Drawing.Size(57, 21)
        Me.NumericUpDown_G1.TabIndex = 27
        Me.NumericUpDown_G1.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(448, 222)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(202, 15)
        Me.Label166.TabIndex = 26
        Me.Label166.Text = "Grenzwert- und Impulsausgang G2"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(448, 123)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(202, 15)
        Me.Label165.TabIndex = 25
        Me.Label165.Text = "Grenzwert- und Impulsausgang G1"
        '
        'ComboBox_G2
        '
        Me.ComboBox_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_G2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_G2.FormattingEnabled = True
        Me.ComboBox_G2.Items.AddRange(New Object() {"Blindarbeit, induktiv ", "Strom L1", "Strom L2", "Strom L3", "Spannung L1-N/L1-L2", "Spannung L2-N/L2-L3", "Spannung L3-N/L3-L1", "Frequenz", "Wirkleistung Summe, Bezug", "Wirkleistung Summe, Abgabe", "Blindleistung Summe, induktiv", "Blindleistung Summe, kapazitiv", "Scheinleistung Summe, Bezug", "Scheinleistung Summe, Abgabe", "cos phi Summe, induktiv", "cos phi Summe, kapazitiv"})
        Me.ComboBox_G2.Location = New System.Drawing.Point(439, 263)
        Me.ComboBox_G2.MaxDropDownItems = 16
        Me.ComboBox_G2.Name = "ComboBox_G2"
        Me.ComboBox_G2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_G2.Size = New System.Drawing.Size(236, 23)
        Me.ComboBox_G2.TabIndex = 24
        '
        'ComboBox_G1
        '
        Me.ComboBox_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_G1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_G1.FormattingEnabled = True
        Me.ComboBox_G1.Items.AddRange(New Object() {"Wirkarbeit, Bezug ", "Strom L1", "Strom L2", "Strom L3", "Spannung L1-N/L1-L2", "Spannung L2-N/L2-L3", "Spannung L3-N/L3-L1", "Frequenz", "Wirkleistung Summe, Bezug", "Wirkleistung Summe, Abgabe", "Blindleistung Summe, induktiv", "Blindleistung Summe, kapazitiv", "Scheinleistung Summe, Bezug", "Scheinleistung Summe, Abgabe", "cos phi Summe, induktiv", "cos phi Summe, kapazitiv"})
        Me.ComboBox_G1.Location = New System.Drawing.Point(439, 168)
        Me.ComboBox_G1.MaxDropDownItems = 16
        Me.ComboBox_G1.Name = "ComboBox_G1"
        Me.ComboBox_G1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_G1.Size = New System.Drawing.Size(236, 23)
        Me.ComboBox_G1.TabIndex = 23
        '
        'Label_Info
        '
        Me.Label_Info.AutoSize = True
        Me.Label_Info.Location = New System.Drawing.Point(343, 354)
        Me.Label_Info.Name = "Label_Info"
        Me.Label_Info.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_Info.Size = New System.Drawing.Size(516, 75)
        Me.Label_Info.TabIndex = 20
        Me.Label_Info.Text = resources.GetString("Label_Info.Text")
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(754, 269)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(90, 15)
        Me.Label158.TabIndex = 19
        Me.Label158.Text = "Impulse / kvarh"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(754, 171)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(85, 15)
        Me.Label155.TabIndex = 16
        Me.Label155.Text = "Impulse / kWh"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(448, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Anschluss"
        '
        'TextBox_Seriennr
        '
        Me.TextBox_Seriennr.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Seriennr.Location = New System.Drawing.Point(178, 321)
        Me.TextBox_Seriennr.MaxLength = 4
        Me.TextBox_Seriennr.Name = "TextBox_Seriennr"
        Me.TextBox_Seriennr.Size = New System.Drawing.Size(84, 21)
        Me.TextBox_Seriennr.TabIndex = 10
        Me.TextBox_Seriennr.TabStop = False
        '
        'TextBox_NächstKal
        '
        Me.TextBox_NächstKal.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_NächstKal.Location = New System.Drawing.Point(178, 428)
        Me.TextBox_NächstKal.Name = "TextBox_NächstKal"
        Me.TextBox_NächstKal.ReadOnly = True
        Me.TextBox_NächstKal.Size = New System.Drawing.Size(84, 21)
        Me.TextBox_NächstKal.TabIndex = 9
        Me.TextBox_NächstKal.TabStop = False
        '
        'TextBox_LetzteKal
        '
        Me.TextBox_LetzteKal.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_LetzteKal.Location = New System.Drawing.Point(178, 374)
        Me.TextBox_LetzteKal.Name = "TextBox_LetzteKal"
        Me.TextBox_LetzteKal.ReadOnly = True
        Me.TextBox_LetzteKal.Size = New System.Drawing.Size(84, 21)
        Me.TextBox_LetzteKal.TabIndex = 8
        Me.TextBox_LetzteKal.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(54, 324)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Seriennummer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(54, 431)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "nächste Kalibrierung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(55, 377)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "letzte Kalibrierung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(54, 222)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Geräte - Fertigungsdaten"
        '
        'ComboBox_Netzart_Auswahl
        '
        Me.ComboBox_Netzart_Auswahl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Netzart_Auswahl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_Netzart_Auswahl.FormattingEnabled = True
        Me.ComboBox_Netzart_Auswahl.Items.AddRange(New Object() {"Wechselstrom", "3-/4 - Leiter Drehstrom, unsymmetrische Belastung ", "3- Leiter Drehstrom, unsymmetrische Belastung ", "3-/4 - Leiter Drehstrom, symmetrische Belastung "})
        Me.ComboBox_Netzart_Auswahl.Location = New System.Drawing.Point(439, 51)
        Me.ComboBox_Netzart_Auswahl.Name = "ComboBox_Netzart_Auswahl"
        Me.ComboBox_Netzart_Auswahl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_Netzart_Auswahl.Size = New System.Drawing.Size(339, 23)
        Me.ComboBox_Netzart_Auswahl.TabIndex = 2
        '
        'ButtonKonfig_Senden
        '
        Me.ButtonKonfig_Senden.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonKonfig_Senden.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ButtonKonfig_Senden.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.ButtonKonfig_Senden.FlatAppearance.BorderSize = 10
        Me.ButtonKonfig_Senden.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonKonfig_Senden.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonKonfig_Senden.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ButtonKonfig_Senden.Location = New System.Drawing.Point(205, 479)
        Me.ButtonKonfig_Senden.Name = "ButtonKonfig_Senden"
        Me.ButtonKonfig_Senden.Size = New System.Drawing.Size(112, 45)
        Me.ButtonKonfig_Senden.TabIndex = 1
        Me.ButtonKonfig_Senden.Text = "Konfiguration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   senden"
        Me.ButtonKonfig_Senden.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonKonfig_Senden.UseVisualStyleBackColor = False
        '
        'ButtonKonfig_Lesen
        '
        Me.ButtonKonfig_Lesen.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonKonfig_Lesen.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ButtonKonfig_Lesen.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.ButtonKonfig_Lesen.FlatAppearance.BorderSize = 10
        Me.ButtonKonfig_Lesen.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonKonfig_Lesen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonKonfig_Lesen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonKonfig_Lesen.Location = New System.Drawing.Point(535, 479)
        Me.ButtonKonfig_Lesen.Name = "ButtonKonfig_Lesen"
        Me.ButtonKonfig_Lesen.Size = New System.Drawing.Size(112, 45)
        Me.ButtonKonfig_Lesen.TabIndex = 0
        Me.ButtonKonfig_Lesen.Text = "Konfiguration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  auslesen"
        Me.ButtonKonfig_Lesen.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Allgemein)
        Me.TabControl1.Controls.Add(Me.Spannung)
        Me.TabControl1.Controls.Add(Me.Strom)
        Me.TabControl1.Controls.Add(Me.Frequenz)
        Me.TabControl1.Controls.Add(Me.Leistung)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ItemSize = New System.Drawing.Size(200, 23)
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(50)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(20, 3)
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(936, 652)
        Me.TabControl1.TabIndex = 4
        Me.TabControl1.TabStop = False
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Items.AddRange(New Object() {"mA", "A"})
        Me.ListBox4.Location = New System.Drawing.Point(294, 416)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox4.Size = New System.Drawing.Size(56, 17)
        Me.ListBox4.TabIndex = 46
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Items.AddRange(New Object() {"mA", "A"})
        Me.ListBox5.Location = New System.Drawing.Point(294, 323)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox5.Size = New System.Drawing.Size(54, 17)
        Me.ListBox5.TabIndex = 45
        '
        'ListBox6
        '
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Items.AddRange(New Object() {"mA", "A"})
        Me.ListBox6.Location = New System.Drawing.Point(294, 224)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox6.Size = New System.Drawing.Size(56, 17)
        Me.ListBox6.TabIndex = 44
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(743, 147)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(26, 17)
        Me.Label30.TabIndex = 43
        Me.Label30.Text = "bis"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(595, 147)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(31, 17)
        Me.Label31.TabIndex = 42
        Me.Label31.Text = "von"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(764, 186)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(28, 17)
        Me.Label32.TabIndex = 41
        Me.Label32.Text = "mA"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(711, 184)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 17)
        Me.Label33.TabIndex = 40
        Me.Label33.Text = "Volt"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(624, 184)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(28, 17)
        Me.Label34.TabIndex = 39
        Me.Label34.Text = "mA"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(562, 184)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(32, 17)
        Me.Label35.TabIndex = 38
        Me.Label35.Text = "Volt"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(764, 282)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 17)
        Me.Label36.TabIndex = 37
        Me.Label36.Text = "mA"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(711, 282)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(32, 17)
        Me.Label37.TabIndex = 36
        Me.Label37.Text = "Volt"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(624, 280)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(28, 17)
        Me.Label38.TabIndex = 35
        Me.Label38.Text = "mA"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(562, 280)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(32, 17)
        Me.Label39.TabIndex = 34
        Me.Label39.Text = "Volt"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(764, 374)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(28, 17)
        Me.Label40.TabIndex = 33
        Me.Label40.Text = "mA"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(711, 374)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(32, 17)
        Me.Label41.TabIndex = 32
        Me.Label41.Text = "Volt"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(624, 374)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(28, 17)
        Me.Label42.TabIndex = 31
        Me.Label42.Text = "mA"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(562, 374)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(32, 17)
        Me.Label43.TabIndex = 30
        Me.Label43.Text = "Volt"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(193, 412)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(95, 20)
        Me.TextBox10.TabIndex = 26
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(193, 319)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(95, 20)
        Me.TextBox11.TabIndex = 25
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(193, 221)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(95, 20)
        Me.TextBox12.TabIndex = 24
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(32, 420)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(133, 17)
        Me.Label44.TabIndex = 23
        Me.Label44.Text = "Eingang 3/Strom L3"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(32, 327)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(133, 17)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "Eingang 2/Strom L2"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(32, 229)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(133, 17)
        Me.Label46.TabIndex = 21
        Me.Label46.Text = "Eingang 1/Strom L1"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(54, 138)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(260, 34)
        Me.Label47.TabIndex = 20
        Me.Label47.Text = "bei der Verwendung von Stromwandlern" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "immer den Primärstrom eingeben!"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(225, 79)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(96, 20)
        Me.NumericUpDown2.TabIndex = 19
        Me.NumericUpDown2.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NumericUpDown2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(54, 87)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(152, 17)
        Me.Label48.TabIndex = 18
        Me.Label48.Text = "Primärstrom in Ampere"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(705, 411)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(43, 20)
        Me.TextBox13.TabIndex = 17
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(560, 412)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(41, 20)
        Me.TextBox14.TabIndex = 16
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(705, 313)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(43, 20)
        Me.TextBox15.TabIndex = 15
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(559, 314)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(43, 20)
        Me.TextBox16.TabIndex = 14
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(705, 215)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(43, 20)
        Me.TextBox17.TabIndex = 13
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(560, 216)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(42, 20)
        Me.TextBox18.TabIndex = 12
        '
        'DomainUpDown7
        '
        Me.DomainUpDown7.Location = New System.Drawing.Point(754, 411)
        Me.DomainUpDown7.Name = "DomainUpDown7"
        Me.DomainUpDown7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DomainUpDown7.Size = New System.Drawing.Size(63, 20)
        Me.DomainUpDown7.TabIndex = 11
        Me.DomainUpDown7.Text = "DomainUpDown6"
        '
        'DomainUpDown8
        '
        Me.DomainUpDown8.Location = New System.Drawing.Point(606, 412)
        Me.DomainUpDown8.Name = "DomainUpDown8"
        Me.DomainUpDown8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DomainUpDown8.Size = New System.Drawing.Size(67, 20)
        Me.DomainUpDown8.TabIndex = 10
        Me.DomainUpDown8.Text = "DomainUpDown5"
        '
        'DomainUpDown9
        '
        Me.DomainUpDown9.Location = New System.Drawing.Point(754, 313)
        Me.DomainUpDown9.Name = "DomainUpDown9"
        Me.DomainUpDown9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DomainUpDown9.Size = New System.Drawing.Size(63, 20)
        Me.DomainUpDown9.TabIndex = 9
        Me.DomainUpDown9.Text = "DomainUpDown4"
        '
        'DomainUpDown10
        '
        Me.DomainUpDown10.Location = New System.Drawing.Point(607, 314)
        Me.DomainUpDown10.Name = "DomainUpDown10"
        Me.DomainUpDown10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DomainUpDown10.Size = New System.Drawing.Size(66, 20)
        Me.DomainUpDown10.TabIndex = 8
        Me.DomainUpDown10.Text = "DomainUpDown3"
        '
        'DomainUpDown11
        '
        Me.DomainUpDown11.Items.Add("0")
        Me.DomainUpDown11.Items.Add("1")
        Me.DomainUpDown11.Items.Add("2")
        Me.DomainUpDown11.Items.Add("3")
        Me.DomainUpDown11.Items.Add("4")
        Me.DomainUpDown11.Location = New System.Drawing.Point(607, 216)
        Me.DomainUpDown11.Name = "DomainUpDown11"
        Me.DomainUpDown11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DomainUpDown11.Size = New System.Drawing.Size(66, 20)
        Me.DomainUpDown11.TabIndex = 7
        Me.DomainUpDown11.Text = "DomainUpDown2"
        '
        'DomainUpDown12
        '
        Me.DomainUpDown12.Location = New System.Drawing.Point(754, 215)
        Me.DomainUpDown12.Name = "DomainUpDown12"
        Me.DomainUpDown12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DomainUpDown12.Size = New System.Drawing.Size(63, 20)
        Me.DomainUpDown12.TabIndex = 6
        Me.DomainUpDown12.Text = "DomainUpDown1"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(412, 420)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(137, 17)
        Me.Label49.TabIndex = 5
        Me.Label49.Text = "Ausgang 3/Strom L3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(408, 322)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(141, 17)
        Me.Label50.TabIndex = 4
        Me.Label50.Text = "Ausgang 2/Strom L2 "
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(412, 224)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(137, 17)
        Me.Label51.TabIndex = 3
        Me.Label51.Text = "Ausgang 1/Strom L1"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(635, 104)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(97, 17)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "Ausgänge 1-3"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"direkt, max. 2A", "direkt, max. 6A", "über Stromwandler, Sekundärstrom 1A", "über Stromwandler, Sekundärstrom 5A"})
        Me.ComboBox2.Location = New System.Drawing.Point(54, 46)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox2.Size = New System.Drawing.Size(267, 21)
        Me.ComboBox2.TabIndex = 1
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(54, 21)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(102, 17)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Eingangsstrom"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(631, 237)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(32, 17)
        Me.Label73.TabIndex = 30
        Me.Label73.Text = "Volt"
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(809, 431)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown23.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown23.TabIndex = 29
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown23.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Location = New System.Drawing.Point(674, 431)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown24.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown24.TabIndex = 28
        Me.NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown24.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Location = New System.Drawing.Point(809, 350)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown25.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown25.TabIndex = 27
        Me.NumericUpDown25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown25.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Location = New System.Drawing.Point(674, 349)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown26.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown26.TabIndex = 26
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown26.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Location = New System.Drawing.Point(809, 266)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown27.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown27.TabIndex = 25
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown27.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Location = New System.Drawing.Point(674, 267)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown28.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown28.TabIndex = 24
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown28.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(761, 431)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(42, 20)
        Me.TextBox22.TabIndex = 23
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(626, 430)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(42, 20)
        Me.TextBox23.TabIndex = 22
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(761, 350)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(42, 20)
        Me.TextBox24.TabIndex = 21
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(626, 349)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(42, 20)
        Me.TextBox25.TabIndex = 20
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(761, 266)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(42, 20)
        Me.TextBox26.TabIndex = 19
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(626, 267)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(42, 20)
        Me.TextBox27.TabIndex = 18
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(382, 437)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(221, 17)
        Me.Label74.TabIndex = 17
        Me.Label74.Text = "Ausgang 6/Spannung L3-N/L3-L1"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(382, 358)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(221, 17)
        Me.Label75.TabIndex = 16
        Me.Label75.Text = "Ausgang 5/Spannung L2-N/L2-L3"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(382, 275)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(221, 17)
        Me.Label76.TabIndex = 15
        Me.Label76.Text = "Ausgang 4/Spannung L1-N/L1-L2"
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Location = New System.Drawing.Point(235, 430)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown29.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDown29.TabIndex = 14
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Location = New System.Drawing.Point(235, 350)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown30.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDown30.TabIndex = 13
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Location = New System.Drawing.Point(235, 267)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown31.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDown31.TabIndex = 12
        Me.NumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(42, 438)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(161, 17)
        Me.Label77.TabIndex = 11
        Me.Label77.Text = "Eingang 6/Spannung L3"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(42, 358)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(161, 17)
        Me.Label78.TabIndex = 10
        Me.Label78.Text = "Eingang 5/Spannung L2"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(42, 275)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(161, 17)
        Me.Label79.TabIndex = 9
        Me.Label79.Text = "Eingang 4/Spannung L1"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(790, 201)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(26, 17)
        Me.Label80.TabIndex = 7
        Me.Label80.Text = "bis"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(658, 201)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(31, 17)
        Me.Label81.TabIndex = 6
        Me.Label81.Text = "von"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(685, 141)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(97, 17)
        Me.Label82.TabIndex = 5
        Me.Label82.Text = "Ausgänge 4-6"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(52, 163)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(270, 34)
        Me.Label83.TabIndex = 4
        Me.Label83.Text = "bei Verwendung von Spannungswandlern" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "immer die Primärspannung eingeben!"
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(312, 89)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown32.Size = New System.Drawing.Size(93, 20)
        Me.NumericUpDown32.TabIndex = 3
        Me.NumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown32.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(51, 97)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(155, 17)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "Primärspannung in Volt"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"direkt", "über Spannungswandler, Sekundärspg. 100V", "über Spannungswandler, Sekundärspg. 110V"})
        Me.ComboBox4.Location = New System.Drawing.Point(51, 58)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox4.Size = New System.Drawing.Size(354, 21)
        Me.ComboBox4.TabIndex = 1
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(51, 27)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(130, 17)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "Eingangsspannung"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = IO.Path.Combine(Application.StartupPath, "Hilfe_Multi.htm")
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖffnenToolStripMenuItem1, Me.toolStripSeparator, Me.SpeichernToolStripMenuItem1, Me.SpeichernunterToolStripMenuItem1, Me.toolStripSeparator1, Me.DruckenToolStripMenuItem1, Me.toolStripSeparator2, Me.BeendenToolStripMenuItem1})
        Me.DateiToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'ÖffnenToolStripMenuItem1
        '
        Me.ÖffnenToolStripMenuItem1.Image = CType(resources.GetObject("ÖffnenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ÖffnenToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ÖffnenToolStripMenuItem1.Name = "ÖffnenToolStripMenuItem1"
        Me.ÖffnenToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ÖffnenToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.ÖffnenToolStripMenuItem1.Text = "Öffnen"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(171, 6)
        '
        'SpeichernToolStripMenuItem1
        '
        Me.SpeichernToolStripMenuItem1.Image = CType(resources.GetObject("SpeichernToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SpeichernToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SpeichernToolStripMenuItem1.Name = "SpeichernToolStripMenuItem1"
        Me.SpeichernToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.SpeichernToolStripMenuItem1.Text = "Speichern"
        '
        'SpeichernunterToolStripMenuItem1
        '
        Me.SpeichernunterToolStripMenuItem1.Name = "SpeichernunterToolStripMenuItem1"
        Me.SpeichernunterToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.SpeichernunterToolStripMenuItem1.Text = "Speichern unter"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(171, 6)
        '
        'DruckenToolStripMenuItem1
        '
        Me.DruckenToolStripMenuItem1.Image = CType(resources.GetObject("DruckenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DruckenToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DruckenToolStripMenuItem1.Name = "DruckenToolStripMenuItem1"
        Me.DruckenToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.DruckenToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.DruckenToolStripMenuItem1.Text = "Drucken"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(171, 6)
        '
        'BeendenToolStripMenuItem1
        '
        Me.BeendenToolStripMenuItem1.Name = "BeendenToolStripMenuItem1"
        Me.BeendenToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
    End Sub
End Class
