Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'NumericUpDown_EndMAA4
        '
        Me.NumericUpDown_EndMAA4.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown_AnMAA4
        '
        Me.NumericUpDown_AnMAA4.Location = New System.Drawing.Point(674, 267)
        Me.NumericUpDown_AnMAA4.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA4.Name = "NumericUpDown_AnMAA4"
        Me.NumericUpDown_AnMAA4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA4.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_AnMAA4.TabIndex = 24
        Me.NumericUpDown_AnMAA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_EndVoltA6
        '
        Me.TextBox_EndVoltA6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA6.Location = New System.Drawing.Point(761, 431)
        Me.TextBox_EndVoltA6.Name = "TextBox_EndVoltA6"
        Me.TextBox_EndVoltA6.ReadOnly = True
        Me.TextBox_EndVoltA6.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_EndVoltA6.TabIndex = 23
        Me.TextBox_EndVoltA6.TabStop = False
        '
        'TextBox_AnVoltA6
        '
        Me.TextBox_AnVoltA6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA6.Location = New System.Drawing.Point(626, 431)
        Me.TextBox_AnVoltA6.Name = "TextBox_AnVoltA6"
        Me.TextBox_AnVoltA6.ReadOnly = True
        Me.TextBox_AnVoltA6.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_AnVoltA6.TabIndex = 22
        Me.TextBox_AnVoltA6.TabStop = False
        '
        'TextBox_EndVoltA5
        '
        Me.TextBox_EndVoltA5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA5.Location = New System.Drawing.Point(761, 350)
        Me.TextBox_EndVoltA5.Name = "TextBox_EndVoltA5"
        Me.TextBox_EndVoltA5.ReadOnly = True
        Me.TextBox_EndVoltA5.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_EndVoltA5.TabIndex = 21
        Me.TextBox_EndVoltA5.TabStop = False
        '
        'TextBox_AnVoltA5
        '
        Me.TextBox_AnVoltA5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA5.Location = New System.Drawing.Point(626, 349)
        Me.TextBox_AnVoltA5.Name = "TextBox_AnVoltA5"
        Me.TextBox_AnVoltA5.ReadOnly = True
        Me.TextBox_AnVoltA5.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_AnVoltA5.TabIndex = 20
        Me.TextBox_AnVoltA5.TabStop = False
        '
        'TextBox_EndVoltA4
        '
        Me.TextBox_EndVoltA4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA4.Location = New System.Drawing.Point(761, 266)
        Me.TextBox_EndVoltA4.Name = "TextBox_EndVoltA4"
        Me.TextBox_EndVoltA4.ReadOnly = True
        Me.TextBox_EndVoltA4.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_EndVoltA4.TabIndex = 19
        Me.TextBox_EndVoltA4.TabStop = False
        '
        'TextBox_AnVoltA4
        '
        Me.TextBox_AnVoltA4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA4.Location = New System.Drawing.Point(626, 267)
        Me.TextBox_AnVoltA4.Name = "TextBox_AnVoltA4"
        Me.TextBox_AnVoltA4.ReadOnly = True
        Me.TextBox_AnVoltA4.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_AnVoltA4.TabIndex = 18
        Me.TextBox_AnVoltA4.TabStop = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(420, 437)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(132, 15)
        Me.Label72.TabIndex = 17
        Me.Label72.Text = "Ausgang 3 / Spannung"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(420, 358)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(132, 15)
        Me.Label66.TabIndex = 16
        Me.Label66.Text = "Ausgang 2 / Spannung"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(420, 275)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(132, 15)
        Me.Label65.TabIndex = 15
        Me.Label65.Text = "Ausgang 1 / Spannung"
        '
        'NumericUpDown_SpgL3
        '
        Me.NumericUpDown_SpgL3.Location = New System.Drawing.Point(183, 432)
        Me.NumericUpDown_SpgL3.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_SpgL3.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown_SpgL3.Name = "NumericUpDown_SpgL3"
        Me.NumericUpDown_SpgL3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_SpgL3.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown_SpgL3.TabIndex = 14
        Me.NumericUpDown_SpgL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_SpgL3, "max. 60000 V")
        Me.NumericUpDown_SpgL3.Value = New Decimal(New Integer() {230, 0, 0, 0})
        '
        'NumericUpDown_SpgL2
        '
        Me.NumericUpDown_SpgL2.Location = New System.Drawing.Point(183, 351)
        Me.NumericUpDown_SpgL2.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_SpgL2.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown_SpgL2.Name = "NumericUpDown_SpgL2"
        Me.NumericUpDown_SpgL2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_SpgL2.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown_SpgL2.TabIndex = 13
        Me.NumericUpDown_SpgL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_SpgL2, "max. 60000 V")
        Me.NumericUpDown_SpgL2.Value = New Decimal(New Integer() {230, 0, 0, 0})
        '
        'NumericUpDown_SpgL1
        '
        Me.NumericUpDown_SpgL1.Location = New System.Drawing.Point(183, 269)
        Me.NumericUpDown_SpgL1.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_SpgL1.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown_SpgL1.Name = "NumericUpDown_SpgL1"
        Me.NumericUpDown_SpgL1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_SpgL1.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown_SpgL1.TabIndex = 12
        Me.NumericUpDown_SpgL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_SpgL1, "max. 60000 V")
        Me.NumericUpDown_SpgL1.Value = New Decimal(New Integer() {230, 0, 0, 0})
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(51, 437)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(64, 15)
        Me.Label64.TabIndex = 11
        Me.Label64.Text = "Spannung"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(51, 358)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(64, 15)
        Me.Label63.TabIndex = 10
        Me.Label63.Text = "Spannung"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(52, 273)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 15)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Spannung"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(790, 201)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 15)
        Me.Label59.TabIndex = 7
        Me.Label59.Text = "bis"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(658, 201)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(27, 15)
        Me.Label58.TabIndex = 6
        Me.Label58.Text = "von"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(696, 163)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(85, 15)
        Me.Label57.TabIndex = 5
        Me.Label57.Text = "Ausgänge 1-3"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(420, 89)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(286, 30)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "Achtung! Bei Verwendung von Spannungswandlern" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bitte immer d" & _
            "ie Primärspannung eingeben!"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown_Primärspg
        '
        Me.NumericUpDown_Primärspg.Location = New System.Drawing.Point(304, 89)
        Me.NumericUpDown_Primärspg.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.NumericUpDown_Primärspg.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_Primärspg.Name = "NumericUpDown_Primärspg"
        Me.NumericUpDown_Primärspg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_Primärspg.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown_Primärspg.TabIndex = 3
        Me.NumericUpDown_Primärspg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_Primärspg, "max. 60000 V")
        Me.NumericUpDown_Primärspg.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(51, 97)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(191, 15)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "Wandler-Primärspannung in Volt"
        '
        'ComboBox_Eingangsspg
        '
        Me.ComboBox_Eingangsspg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Eingangsspg.FormattingEnabled = True
        Me.ComboBox_Eingangsspg.Items.AddRange(New Object() {"direkt", "über Spannungswandler, Sekundärspg. 100V", "über Spannungswandler, Sekundärspg. 110V", "über Spannungswandler, Sekundärspg. 120V"})
        Me.ComboBox_Eingangsspg.Location = New System.Drawing.Point(51, 58)
        Me.ComboBox_Eingangsspg.Name = "ComboBox_Eingangsspg"
        Me.ComboBox_Eingangsspg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_Eingangsspg.Size = New System.Drawing.Size(333, 23)
        Me.ComboBox_Eingangsspg.TabIndex = 1
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(51, 24)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(115, 15)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Eingangsspannung"
        '
        'Strom
        '
        Me.Strom.AutoScroll = True
        Me.Strom.BackColor = System.Drawing.Color.LightGray
        Me.Strom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Strom.Controls.Add(Me.Label12)
        Me.Strom.Controls.Add(Me.ComboBox_StromL3)
        Me.Strom.Controls.Add(Me.ComboBox_StromL2)
        Me.Strom.Controls.Add(Me.ComboBox_StromL1)
        Me.Strom.Controls.Add(Me.NumericUpDown_StromL3)
        Me.Strom.Controls.Add(Me.NumericUpDown_StromL2)
        Me.Strom.Controls.Add(Me.NumericUpDown_StromL1)
        Me.Strom.Controls.Add(Me.NumericUpDown_EndMAA3)
        Me.Strom.Controls.Add(Me.NumericUpDown9)
        Me.Strom.Controls.Add(Me.NumericUpDown_AnMAA3)
        Me.Strom.Controls.Add(Me.NumericUpDown_EndMAA2)
        Me.Strom.Controls.Add(Me.NumericUpDown_AnMAA2)
        Me.Strom.Controls.Add(Me.NumericUpDown_EndMAA1)
        Me.Strom.Controls.Add(Me.NumericUpDown_AnMAA1)
        Me.Strom.Controls.Add(Me.Label29)
        Me.Strom.Controls.Add(Me.Label28)
        Me.Strom.Controls.Add(Me.Label27)
        Me.Strom.Controls.Add(Me.Label26)
        Me.Strom.Controls.Add(Me.Label62)
        Me.Strom.Controls.Add(Me.Label24)
        Me.Strom.Controls.Add(Me.Label71)
        Me.Strom.Controls.Add(Me.Label70)
        Me.Strom.Controls.Add(Me.Label23)
        Me.Strom.Controls.Add(Me.Label69)
        Me.Strom.Controls.Add(Me.Label22)
        Me.Strom.Controls.Add(Me.Label68)
        Me.Strom.Controls.Add(Me.Label20)
        Me.Strom.Controls.Add(Me.Label67)
        Me.Strom.Controls.Add(Me.Label18)
        Me.Strom.Controls.Add(Me.Label60)
        Me.Strom.Controls.Add(Me.Label16)
        Me.Strom.Controls.Add(Me.Label15)
        Me.Strom.Controls.Add(Me.Label14)
        Me.Strom.Controls.Add(Me.Label13)
        Me.Strom.Controls.Add(Me.NumericUpDown_Primärstrom)
        Me.Strom.Controls.Add(Me.Label11)
        Me.Strom.Controls.Add(Me.TextBox_EndVoltA3)
        Me.Strom.Controls.Add(Me.TextBox_AnVoltA3)
        Me.Strom.Controls.Add(Me.TextBox_EndVoltA2)
        Me.Strom.Controls.Add(Me.TextBox_AnVoltA2)
        Me.Strom.Controls.Add(Me.TextBox_EndVoltA1)
        Me.Strom.Controls.Add(Me.TextBox_AnVoltA1)
        Me.Strom.Controls.Add(Me.Label10)
        Me.Strom.Controls.Add(Me.Label9)
        Me.Strom.Controls.Add(Me.Label8)
        Me.Strom.Controls.Add(Me.Label7)
        Me.Strom.Controls.Add(Me.ComboBox_Eingangsstrom)
        Me.Strom.Controls.Add(Me.Label6)
        Me.Strom.Location = New System.Drawing.Point(4, 27)
        Me.Strom.Name = "Strom"
        Me.Strom.Padding = New System.Windows.Forms.Padding(3)
        Me.Strom.Size = New System.Drawing.Size(928, 621)
        Me.Strom.TabIndex = 2
        Me.Strom.Text = "Strom L1, L2, L3"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(394, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(255, 30)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = "Achtung! Bei Verwendung von Stromwandlern" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bitte immer den " & _
            "Primärstrom eingeben!"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_StromL3
        '
        Me.ComboBox_StromL3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_StromL3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_StromL3.FormattingEnabled = True
        Me.ComboBox_StromL3.Items.AddRange(New Object() {"A", "mA"})
        Me.ComboBox_StromL3.Location = New System.Drawing.Point(218, 413)
        Me.ComboBox_StromL3.Name = "ComboBox_StromL3"
        Me.ComboBox_StromL3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_StromL3.Size = New System.Drawing.Size(59, 23)
        Me.ComboBox_StromL3.TabIndex = 58
        '
        'ComboBox_StromL2
        '
        Me.ComboBox_StromL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_StromL2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_StromL2.FormattingEnabled = True
        Me.ComboBox_StromL2.Items.AddRange(New Object() {"A", "mA"})
        Me.ComboBox_StromL2.Location = New System.Drawing.Point(217, 313)
        Me.ComboBox_StromL2.Name = "ComboBox_StromL2"
        Me.ComboBox_StromL2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_StromL2.Size = New System.Drawing.Size(59, 23)
        Me.ComboBox_StromL2.TabIndex = 57
        '
        'ComboBox_StromL1
        '
        Me.ComboBox_StromL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_StromL1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_StromL1.FormattingEnabled = True
        Me.ComboBox_StromL1.Items.AddRange(New Object() {"A", "mA"})
        Me.ComboBox_StromL1.Location = New System.Drawing.Point(218, 216)
        Me.ComboBox_StromL1.Name = "ComboBox_StromL1"
        Me.ComboBox_StromL1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_StromL1.Size = New System.Drawing.Size(59, 23)
        Me.ComboBox_StromL1.TabIndex = 56
        '
        'NumericUpDown_StromL3
        '
        Me.NumericUpDown_StromL3.Location = New System.Drawing.Point(133, 413)
        Me.NumericUpDown_StromL3.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_StromL3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_StromL3.Name = "NumericUpDown_StromL3"
        Me.NumericUpDown_StromL3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_StromL3.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown_StromL3.TabIndex = 55
        Me.NumericUpDown_StromL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_StromL3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown_StromL2
        '
        Me.NumericUpDown_StromL2.Location = New System.Drawing.Point(133, 313)
        Me.NumericUpDown_StromL2.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_StromL2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_StromL2.Name = "NumericUpDown_StromL2"
        Me.NumericUpDown_StromL2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_StromL2.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown_StromL2.TabIndex = 54
        Me.NumericUpDown_StromL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_StromL2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown_StromL1
        '
        Me.NumericUpDown_StromL1.Location = New System.Drawing.Point(133, 216)
        Me.NumericUpDown_StromL1.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_StromL1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_StromL1.Name = "NumericUpDown_StromL1"
        Me.NumericUpDown_StromL1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_StromL1.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown_StromL1.TabIndex = 53
        Me.NumericUpDown_StromL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_StromL1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown_EndMAA3
        '
        Me.NumericUpDown_EndMAA3.Location = New System.Drawing.Point(754, 411)
        Me.NumericUpDown_EndMAA3.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA3.Name = "NumericUpDown_EndMAA3"
        Me.NumericUpDown_EndMAA3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA3.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_EndMAA3.TabIndex = 52
        Me.NumericUpDown_EndMAA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA3.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(754, 411)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown9.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown9.TabIndex = 52
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_AnMAA3
        '
        Me.NumericUpDown_AnMAA3.Location = New System.Drawing.Point(607, 413)
        Me.NumericUpDown_AnMAA3.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA3.Name = "NumericUpDown_AnMAA3"
        Me.NumericUpDown_AnMAA3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA3.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_AnMAA3.TabIndex = 51
        Me.NumericUpDown_AnMAA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_EndMAA2
        '
        Me.NumericUpDown_EndMAA2.Location = New System.Drawing.Point(754, 313)
        Me.NumericUpDown_EndMAA2.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA2.Name = "NumericUpDown_EndMAA2"
        Me.NumericUpDown_EndMAA2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA2.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_EndMAA2.TabIndex = 50
        Me.NumericUpDown_EndMAA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA2.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown_AnMAA2
        '
        Me.NumericUpDown_AnMAA2.Location = New System.Drawing.Point(608, 313)
        Me.NumericUpDown_AnMAA2.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA2.Name = "NumericUpDown_AnMAA2"
        Me.NumericUpDown_AnMAA2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA2.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_AnMAA2.TabIndex = 49
        Me.NumericUpDown_AnMAA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_EndMAA1
        '
        Me.NumericUpDown_EndMAA1.Location = New System.Drawing.Point(754, 215)
        Me.NumericUpDown_EndMAA1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA1.Name = "NumericUpDown_EndMAA1"
        Me.NumericUpDown_EndMAA1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA1.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_EndMAA1.TabIndex = 48
        Me.NumericUpDown_EndMAA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown_AnMAA1
        '
        Me.NumericUpDown_AnMAA1.Location = New System.Drawing.Point(608, 215)
        Me.NumericUpDown_AnMAA1.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA1.Name = "NumericUpDown_AnMAA1"
        Me.NumericUpDown_AnMAA1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA1.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_AnMAA1.TabIndex = 47
        Me.NumericUpDown_AnMAA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(743, 147)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 15)
        Me.Label29.TabIndex = 43
        Me.Label29.Text = "bis"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(595, 147)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(27, 15)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "von"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(764, 186)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 15)
        Me.Label27.TabIndex = 41
        Me.Label27.Text = "mA"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(711, 184)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 15)
        Me.Label26.TabIndex = 40
        Me.Label26.Text = "Volt"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(618, 184)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(25, 15)
        Me.Label62.TabIndex = 39
        Me.Label62.Text = "mA"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(562, 184)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(26, 15)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "Volt"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(764, 282)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(25, 15)
        Me.Label71.TabIndex = 37
        Me.Label71.Text = "mA"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(711, 282)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(26, 15)
        Me.Label70.TabIndex = 36
        Me.Label70.Text = "Volt"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(764, 282)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(25, 15)
        Me.Label23.TabIndex = 37
        Me.Label23.Text = "mA"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(618, 280)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(25, 15)
        Me.Label69.TabIndex = 35
        Me.Label69.Text = "mA"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(711, 282)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(26, 15)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "Volt"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(562, 280)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(26, 15)
        Me.Label68.TabIndex = 34
        Me.Label68.Text = "Volt"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(562, 280)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 15)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "Volt"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(764, 383)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(25, 15)
        Me.Label67.TabIndex = 33
        Me.Label67.Text = "mA"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(711, 383)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 15)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "Volt"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(618, 383)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(25, 15)
        Me.Label60.TabIndex = 31
        Me.Label60.Text = "mA"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(562, 383)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(26, 15)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Volt"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(54, 419)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 15)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Strom L3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(54, 321)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 15)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "Strom L2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(54, 223)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 15)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "Strom L1"
        '
        'NumericUpDown_Primärstrom
        '
        Me.NumericUpDown_Primärstrom.BackColor = System.Drawing.SystemColors.Window
        Me.NumericUpDown_Primärstrom.Location = New System.Drawing.Point(290, 80)
        Me.NumericUpDown_Primärstrom.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown_Primärstrom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Primärstrom.Name = "NumericUpDown_Primärstrom"
        Me.NumericUpDown_Primärstrom.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown_Primärstrom.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_Primärstrom, "max. 5000 A")
        Me.NumericUpDown_Primärstrom.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NumericUpDown_Primärstrom.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(54, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(193, 15)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Wandler-Primärstrom in Ampere"
        '
        'TextBox_EndVoltA3
        '
        Me.TextBox_EndVoltA3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA3.Location = New System.Drawing.Point(705, 411)
        Me.TextBox_EndVoltA3.Name = "TextBox_EndVoltA3"
        Me.TextBox_EndVoltA3.ReadOnly = True
        Me.TextBox_EndVoltA3.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_EndVoltA3.TabIndex = 17
        Me.TextBox_EndVoltA3.TabStop = False
        '
        'TextBox_AnVoltA3
        '
        Me.TextBox_AnVoltA3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA3.Location = New System.Drawing.Point(559, 413)
        Me.TextBox_AnVoltA3.Name = "TextBox_AnVoltA3"
        Me.TextBox_AnVoltA3.ReadOnly = True
        Me.TextBox_AnVoltA3.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_AnVoltA3.TabIndex = 16
        Me.TextBox_AnVoltA3.TabStop = False
        '
        'TextBox_EndVoltA2
        '
        Me.TextBox_EndVoltA2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA2.Location = New System.Drawing.Point(705, 313)
        Me.TextBox_EndVoltA2.Name = "TextBox_EndVoltA2"
        Me.TextBox_EndVoltA2.ReadOnly = True
        Me.TextBox_EndVoltA2.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_EndVoltA2.TabIndex = 15
        Me.TextBox_EndVoltA2.TabStop = False
        '
        'TextBox_AnVoltA2
        '
        Me.TextBox_AnVoltA2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA2.Location = New System.Drawing.Point(559, 313)
        Me.TextBox_AnVoltA2.Name = "TextBox_AnVoltA2"
        Me.TextBox_AnVoltA2.ReadOnly = True
        Me.TextBox_AnVoltA2.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_AnVoltA2.TabIndex = 14
        Me.TextBox_AnVoltA2.TabStop = False
        '
        'TextBox_EndVoltA1
        '
        Me.TextBox_EndVoltA1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA1.Location = New System.Drawing.Point(705, 215)
        Me.TextBox_EndVoltA1.Name = "TextBox_EndVoltA1"
        Me.TextBox_EndVoltA1.ReadOnly = True
        Me.TextBox_EndVoltA1.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_EndVoltA1.TabIndex = 13
        Me.TextBox_EndVoltA1.TabStop = False
        '
        'TextBox_AnVoltA1
        '
        Me.TextBox_AnVoltA1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA1.Location = New System.Drawing.Point(560, 215)
        Me.TextBox_AnVoltA1.Name = "TextBox_AnVoltA1"
        Me.TextBox_AnVoltA1.ReadOnly = True
        Me.TextBox_AnVoltA1.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_AnVoltA1.TabIndex = 12
        Me.TextBox_AnVoltA1.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(412, 420)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 15)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Ausgang 6 / Strom L3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(408, 322)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 15)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Ausgang 5 / Strom L2" & Global.Microsoft.VisualBasic.ChrW(32)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(412, 224)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 15)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Ausgang 4 / Strom L1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(638, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 15)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Ausgänge 4-6"
        '
        'ComboBox_Eingangsstrom
        '
        Me.ComboBox_Eingangsstrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Eingangsstrom.FormattingEnabled = True
        Me.ComboBox_Eingangsstrom.Items.AddRange(New Object() {"direkt, max. 2A", "direkt, max. 6A", "über Stromwandler, Sekundärstrom 1A", "über Stromwandler, Sekundärstrom 5A"})
        Me.ComboBox_Eingangsstrom.Location = New System.Drawing.Point(56, 48)
        Me.ComboBox_Eingangsstrom.Name = "ComboBox_Eingangsstrom"
        Me.ComboBox_Eingangsstrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_Eingangsstrom.Size = New System.Drawing.Size(312, 23)
        Me.ComboBox_Eingangsstrom.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(54, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Eingangsstrom"
        '
        'Allgemein
        '
        Me.Allgemein.AutoScroll = True
        Me.Allgemein.BackColor = System.Drawing.Color.LightGray
        Me.Allgemein.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Allgemein.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Allgemein.Controls.Add(Me.NumericUpDown_KVARH)
        Me.Allgemein.Controls.Add(Me.NumericUpDown_KWH)
        Me.Allgemein.Controls.Add(Me.Label170)
        Me.Allgemein.Controls.Add(Me.Label153)
        Me.Allgemein.Controls.Add(Me.Label157)
        Me.Allgemein.Controls.Add(Me.TextBox_Hostname)
        Me.Allgemein.Controls.Add(Me.Label156)
        Me.Allgemein.Controls.Add(Me.Label154)
        Me.Allgemein.Controls.Add(Me.TextBox1)
        Me.Allgemein.Controls.Add(Me.Label168)
        Me.Allgemein.Controls.Add(Me.Label167)
        Me.Allgemein.Controls.Add(Me.ComboBox_G2Min)
        Me.Allgemein.Controls.Add(Me.ComboBox_G1Min)
        Me.Allgemein.Controls.Add(Me.NumericUpDown_G2)
        Me.Allgemein.Controls.Add(Me.NumericUpDown_G1)
        Me.Allgemein.Controls.Add(Me.Label166)
        Me.Allgemein.Controls.Add(Me.Label165)
        Me.Allgemein.Controls.Add(Me.ComboBox_G2)
        Me.Allgemein.Controls.Add(Me.ComboBox_G1)
        Me.Allgemein.Controls.Add(Me.Label_Info)
        Me.Allgemein.Controls.Add(Me.Label158)
        Me.Allgemein.Controls.Add(Me.Label155)
        Me.Allgemein.Controls.Add(Me.Label5)
        Me.Allgemein.Controls.Add(Me.TextBox_Seriennr)
        Me.Allgemein.Controls.Add(Me.TextBox_NächstKal)
        Me.Allgemein.Controls.Add(Me.TextBox_LetzteKal)
        Me.Allgemein.Controls.Add(Me.Label4)
        Me.Allgemein.Controls.Add(Me.Label3)
        Me.Allgemein.Controls.Add(Me.Label2)
        Me.Allgemein.Controls.Add(Me.Label1)
        Me.Allgemein.Controls.Add(Me.ComboBox_Netzart_Auswahl)
        Me.Allgemein.Controls.Add(Me.ButtonKonfig_Senden)
        Me.Allgemein.Controls.Add(Me.ButtonKonfig_Lesen)
        Me.Allgemein.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Allgemein.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Allgemein.Location = New System.Drawing.Point(4, 27)
        Me.Allgemein.Name = "Allgemein"
        Me.Allgemein.Padding = New System.Windows.Forms.Padding(3)
        Me.Allgemein.Size = New System.Drawing.Size(928, 621)
        Me.Allgemein.TabIndex = 0
        Me.Allgemein.Text = "Optionen"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(192, 291)
        Me.Label170.Name = "Label170"
        Me.Label170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label170.Size = New System.Drawing.Size(205, 14)
        Me.Label170.TabIndex = 40
        Me.Label170.Text = "Wird nicht im Messumformer gespeichert!"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label153.Location = New System.Drawing.Point(445, 87)
        Me.Label153.Name = "Label153"
        Me.Label153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label153.Size = New System.Drawing.Size(59, 15)
        Me.Label153.TabIndex = 39
        Me.Label153.Text = "Label153"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Me.Label157.AutoEllipsis = True
        Me.Label157.AutoSize = True
        Me.Label157.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label157.Location = New System.Drawing.Point(55, 87)
        Me.Label157.Name = "Label157"
        Me.Label157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label157.Size = New System.Drawing.Size(222, 30)
        Me.Label157.TabIndex = 38
        Me.Label157.Text = "IP-Adresse (z.B. 192.168.2.2) oder " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hostname" & _
            " des Multi-E11-MU eingeben!"
        '
        'TextBox_Hostname
        '
        Me.TextBox_Hostname.Location = New System.Drawing.Point(54, 53)
        Me.TextBox_Hostname.MaxLength = 20
        Me.TextBox_Hostname.Name = "TextBox_Hostname"
        Me.TextBox_Hostname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_Hostname.Size = New System.Drawing.Size(200, 21)
        Me.TextBox_Hostname.TabIndex = 1
        Me.TextBox_Hostname.WordWrap = False
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(55, 13)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(98, 15)
        Me.Label156.TabIndex = 36
        Me.Label156.Text = "Netzwerk-Setup"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(55, 264)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(92, 15)
        Me.Label154.TabIndex = 35
        Me.Label154.Text = "Anlage / Projekt"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(178, 244)
        Me.TextBox1.MaxLength = 500
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(237, 42)
        Me.TextBox1.TabIndex = 34
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(679, 222)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(91, 15)
        Me.Label168.TabIndex = 32
        Me.Label168.Text = "Schaltpunkt bei"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(679, 123)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(91, 15)
        Me.Label167.TabIndex = 31
        Me.Label167.Text = "Schaltpunkt bei"
        '
        'ComboBox_G2Min
        '
        Me.ComboBox_G2Min.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_G2Min.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_G2Min.FormattingEnabled = True
        Me.ComboBox_G2Min.Items.AddRange(New Object() {"Maximum", "Minimum"})
        Me.ComboBox_G2Min.Location = New System.Drawing.Point(809, 263)
        Me.ComboBox_G2Min.Name = "ComboBox_G2Min"
        Me.ComboBox_G2Min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_G2Min.Size = New System.Drawing.Size(85, 23)
        Me.ComboBox_G2Min.TabIndex = 30
        '
        'ComboBox_G1Min
        '
        Me.ComboBox_G1Min.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_G1Min.FlatStyle = System.Windows.Forms.FlatStyle.System

    End Sub

End Class
