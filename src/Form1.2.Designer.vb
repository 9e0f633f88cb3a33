Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Verwenden Sie nicht den Code-Editor zum Bearbeiten.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        Me.NumericUpDown_AnMAA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_EndMAA9
        '
        Me.NumericUpDown_EndMAA9.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndMAA9.Location = New System.Drawing.Point(844, 236)
        Me.NumericUpDown_EndMAA9.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA9.Name = "NumericUpDown_EndMAA9"
        Me.NumericUpDown_EndMAA9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA9.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_EndMAA9.TabIndex = 30
        Me.NumericUpDown_EndMAA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA9.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown_AnMAA9
        '
        Me.NumericUpDown_AnMAA9.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnMAA9.Location = New System.Drawing.Point(709, 237)
        Me.NumericUpDown_AnMAA9.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA9.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown_AnMAA9.Name = "NumericUpDown_AnMAA9"
        Me.NumericUpDown_AnMAA9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA9.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_AnMAA9.TabIndex = 29
        Me.NumericUpDown_AnMAA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_EndMAA8
        '
        Me.NumericUpDown_EndMAA8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndMAA8.Location = New System.Drawing.Point(844, 120)
        Me.NumericUpDown_EndMAA8.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA8.Name = "NumericUpDown_EndMAA8"
        Me.NumericUpDown_EndMAA8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA8.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_EndMAA8.TabIndex = 28
        Me.NumericUpDown_EndMAA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA8.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown_AnMAA8
        '
        Me.NumericUpDown_AnMAA8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnMAA8.Location = New System.Drawing.Point(709, 121)
        Me.NumericUpDown_AnMAA8.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA8.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown_AnMAA8.Name = "NumericUpDown_AnMAA8"
        Me.NumericUpDown_AnMAA8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA8.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_AnMAA8.TabIndex = 27
        Me.NumericUpDown_AnMAA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_EndCos
        '
        Me.NumericUpDown_EndCos.DecimalPlaces = 2
        Me.NumericUpDown_EndCos.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndCos.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_EndCos.Location = New System.Drawing.Point(269, 477)
        Me.NumericUpDown_EndCos.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndCos.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_EndCos.Name = "NumericUpDown_EndCos"
        Me.NumericUpDown_EndCos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndCos.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown_EndCos.TabIndex = 26
        Me.NumericUpDown_EndCos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_EndCos, "0,1 - 1,0")
        Me.NumericUpDown_EndCos.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'NumericUpDown_AnCos
        '
        Me.NumericUpDown_AnCos.DecimalPlaces = 2
        Me.NumericUpDown_AnCos.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnCos.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_AnCos.Location = New System.Drawing.Point(170, 477)
        Me.NumericUpDown_AnCos.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_AnCos.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_AnCos.Name = "NumericUpDown_AnCos"
        Me.NumericUpDown_AnCos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnCos.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown_AnCos.TabIndex = 25
        Me.NumericUpDown_AnCos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_AnCos, "0,1 - 1,0")
        Me.NumericUpDown_AnCos.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'NumericUpDown_EndVA
        '
        Me.NumericUpDown_EndVA.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndVA.Location = New System.Drawing.Point(269, 359)
        Me.NumericUpDown_EndVA.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_EndVA.Name = "NumericUpDown_EndVA"
        Me.NumericUpDown_EndVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndVA.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown_EndVA.TabIndex = 24
        Me.NumericUpDown_EndVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_EndVA, "0-50000 VA/kVA/MVA")
        '
        'NumericUpDown_AnVA
        '
        Me.NumericUpDown_AnVA.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnVA.Location = New System.Drawing.Point(170, 359)
        Me.NumericUpDown_AnVA.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown_AnVA.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.NumericUpDown_AnVA.Name = "NumericUpDown_AnVA"
        Me.NumericUpDown_AnVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnVA.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown_AnVA.TabIndex = 23
        Me.NumericUpDown_AnVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_AnVA, "-50000-0 VA/kVA/MVA")
        '
        'NumericUpDown_EndVAR
        '
        Me.NumericUpDown_EndVAR.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndVAR.Location = New System.Drawing.Point(269, 238)
        Me.NumericUpDown_EndVAR.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_EndVAR.Name = "NumericUpDown_EndVAR"
        Me.NumericUpDown_EndVAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndVAR.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown_EndVAR.TabIndex = 22
        Me.NumericUpDown_EndVAR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_EndVAR, "0-50000 var/kvar/Mvar")
        '
        'NumericUpDown_AnVAR
        '
        Me.NumericUpDown_AnVAR.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnVAR.Location = New System.Drawing.Point(170, 238)
        Me.NumericUpDown_AnVAR.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown_AnVAR.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.NumericUpDown_AnVAR.Name = "NumericUpDown_AnVAR"
        Me.NumericUpDown_AnVAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnVAR.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown_AnVAR.TabIndex = 21
        Me.NumericUpDown_AnVAR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_AnVAR, "-50000-0 var/kvar/Mvar")
        '
        'NumericUpDown_EndWatt
        '
        Me.NumericUpDown_EndWatt.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndWatt.Location = New System.Drawing.Point(269, 121)
        Me.NumericUpDown_EndWatt.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDown_EndWatt.Name = "NumericUpDown_EndWatt"
        Me.NumericUpDown_EndWatt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndWatt.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown_EndWatt.TabIndex = 20
        Me.NumericUpDown_EndWatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_EndWatt, "0-50000 W/kW/MW")
        '
        'NumericUpDown_AnWatt
        '
        Me.NumericUpDown_AnWatt.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnWatt.Location = New System.Drawing.Point(170, 121)
        Me.NumericUpDown_AnWatt.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown_AnWatt.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.NumericUpDown_AnWatt.Name = "NumericUpDown_AnWatt"
        Me.NumericUpDown_AnWatt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnWatt.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown_AnWatt.TabIndex = 19
        Me.NumericUpDown_AnWatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_AnWatt, "-50000-0 W/kW/MW")
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Location = New System.Drawing.Point(848, 88)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(25, 15)
        Me.Label130.TabIndex = 18
        Me.Label130.Text = "mA"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(800, 88)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(26, 15)
        Me.Label129.TabIndex = 17
        Me.Label129.Text = "Volt"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(720, 88)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(25, 15)
        Me.Label128.TabIndex = 16
        Me.Label128.Text = "mA"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Location = New System.Drawing.Point(664, 88)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(26, 15)
        Me.Label127.TabIndex = 15
        Me.Label127.Text = "Volt"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(827, 59)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(24, 15)
        Me.Label126.TabIndex = 14
        Me.Label126.Text = "bis"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Location = New System.Drawing.Point(695, 59)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(27, 15)
        Me.Label125.TabIndex = 13
        Me.Label125.Text = "von"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(722, 24)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(91, 15)
        Me.Label124.TabIndex = 12
        Me.Label124.Text = "Ausgänge 8-11"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(290, 444)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(23, 13)
        Me.Label123.TabIndex = 11
        Me.Label123.Text = "bis"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Location = New System.Drawing.Point(188, 444)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(28, 13)
        Me.Label122.TabIndex = 10
        Me.Label122.Text = "von"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Location = New System.Drawing.Point(290, 327)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(23, 13)
        Me.Label121.TabIndex = 9
        Me.Label121.Text = "bis"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(188, 327)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(28, 13)
        Me.Label120.TabIndex = 8
        Me.Label120.Text = "von"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(290, 206)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(23, 13)
        Me.Label119.TabIndex = 7
        Me.Label119.Text = "bis"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(188, 206)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(28, 13)
        Me.Label118.TabIndex = 6
        Me.Label118.Text = "von"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(288, 88)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(23, 13)
        Me.Label117.TabIndex = 5
        Me.Label117.Text = "bis"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(192, 88)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(27, 15)
        Me.Label116.TabIndex = 4
        Me.Label116.Text = "von"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(6, 477)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(95, 15)
        Me.Label115.TabIndex = 3
        Me.Label115.Text = "cos phi Summe"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(6, 367)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(138, 15)
        Me.Label114.TabIndex = 2
        Me.Label114.Text = "Scheinleistung Summe"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(6, 246)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(127, 15)
        Me.Label113.TabIndex = 1
        Me.Label113.Text = "Blindleistung Summe"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(6, 129)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(126, 15)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "Wirkleistung Summe"
        '
        'Frequenz
        '
        Me.Frequenz.AutoScroll = True
        Me.Frequenz.BackColor = System.Drawing.Color.LightGray
        Me.Frequenz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Frequenz.Controls.Add(Me.Label111)
        Me.Frequenz.Controls.Add(Me.Label110)
        Me.Frequenz.Controls.Add(Me.Label109)
        Me.Frequenz.Controls.Add(Me.NumericUpDown_EndFreq)
        Me.Frequenz.Controls.Add(Me.NumericUpDown_AnFreq)
        Me.Frequenz.Controls.Add(Me.NumericUpDown_EndMAA7)
        Me.Frequenz.Controls.Add(Me.NumericUpDown_AnMAA7)
        Me.Frequenz.Controls.Add(Me.TextBox_EndVoltA7)
        Me.Frequenz.Controls.Add(Me.TextBox_AnVoltA7)
        Me.Frequenz.Controls.Add(Me.Label108)
        Me.Frequenz.Controls.Add(Me.Label104)
        Me.Frequenz.Controls.Add(Me.Label103)
        Me.Frequenz.Controls.Add(Me.Label102)
        Me.Frequenz.Controls.Add(Me.Label101)
        Me.Frequenz.Controls.Add(Me.Label100)
        Me.Frequenz.Controls.Add(Me.Label99)
        Me.Frequenz.Controls.Add(Me.Label98)
        Me.Frequenz.Controls.Add(Me.Label97)
        Me.Frequenz.Controls.Add(Me.Label61)
        Me.Frequenz.Controls.Add(Me.Label25)
        Me.Frequenz.Location = New System.Drawing.Point(4, 27)
        Me.Frequenz.Name = "Frequenz"
        Me.Frequenz.Padding = New System.Windows.Forms.Padding(3)
        Me.Frequenz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frequenz.Size = New System.Drawing.Size(928, 621)
        Me.Frequenz.TabIndex = 4
        Me.Frequenz.Text = "Frequenz"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(169, 74)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(59, 15)
        Me.Label111.TabIndex = 19
        Me.Label111.Text = "Frequenz"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Location = New System.Drawing.Point(295, 187)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(21, 15)
        Me.Label110.TabIndex = 18
        Me.Label110.Text = "Hz"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label109.Location = New System.Drawing.Point(169, 187)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(21, 15)
        Me.Label109.TabIndex = 17
        Me.Label109.Text = "Hz"
        '
        'NumericUpDown_EndFreq
        '
        Me.NumericUpDown_EndFreq.Location = New System.Drawing.Point(243, 178)
        Me.NumericUpDown_EndFreq.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_EndFreq.Name = "NumericUpDown_EndFreq"
        Me.NumericUpDown_EndFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndFreq.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_EndFreq.TabIndex = 16
        Me.NumericUpDown_EndFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_EndFreq, "max. 100 Hz")
        Me.NumericUpDown_EndFreq.Value = New Decimal(New Integer() {55, 0, 0, 0})
        '
        'NumericUpDown_AnFreq
        '
        Me.NumericUpDown_AnFreq.Location = New System.Drawing.Point(117, 178)
        Me.NumericUpDown_AnFreq.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown_AnFreq.Name = "NumericUpDown_AnFreq"
        Me.NumericUpDown_AnFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnFreq.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_AnFreq.TabIndex = 15
        Me.NumericUpDown_AnFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_AnFreq, "min. 0 Hz")
        Me.NumericUpDown_AnFreq.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'NumericUpDown_EndMAA7
        '
        Me.NumericUpDown_EndMAA7.Location = New System.Drawing.Point(750, 178)
        Me.NumericUpDown_EndMAA7.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA7.Name = "NumericUpDown_EndMAA7"
        Me.NumericUpDown_EndMAA7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA7.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_EndMAA7.TabIndex = 14
        Me.NumericUpDown_EndMAA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA7.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown_AnMAA7
        '
        Me.NumericUpDown_AnMAA7.Location = New System.Drawing.Point(596, 179)
        Me.NumericUpDown_AnMAA7.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA7.Name = "NumericUpDown_AnMAA7"
        Me.NumericUpDown_AnMAA7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA7.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_AnMAA7.TabIndex = 13
        Me.NumericUpDown_AnMAA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_EndVoltA7
        '
        Me.TextBox_EndVoltA7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA7.Location = New System.Drawing.Point(702, 178)
        Me.TextBox_EndVoltA7.Name = "TextBox_EndVoltA7"
        Me.TextBox_EndVoltA7.ReadOnly = True
        Me.TextBox_EndVoltA7.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_EndVoltA7.TabIndex = 12
        Me.TextBox_EndVoltA7.TabStop = False
        '
        'TextBox_AnVoltA7
        '
        Me.TextBox_AnVoltA7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA7.Location = New System.Drawing.Point(548, 179)
        Me.TextBox_AnVoltA7.Name = "TextBox_AnVoltA7"
        Me.TextBox_AnVoltA7.ReadOnly = True
        Me.TextBox_AnVoltA7.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_AnVoltA7.TabIndex = 11
        Me.TextBox_AnVoltA7.TabStop = False
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(379, 187)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(126, 15)
        Me.Label108.TabIndex = 10
        Me.Label108.Text = "Ausgang 7 / Frequenz"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(74, 248)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(293, 45)
        Me.Label104.TabIndex = 9
        Me.Label104.Text = "Für eine höhere Auflösung der Frequenzmessung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "können Te" & _
    "ilbereiche (z.B. 45-55 Hz) gewählt werden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Di" & _
    "e kleinste Messspanne beträgt 10 Hz."
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label103.Location = New System.Drawing.Point(249, 145)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(24, 15)
        Me.Label103.TabIndex = 8
        Me.Label103.Text = "bis"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(123, 145)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(27, 15)
        Me.Label102.TabIndex = 7
        Me.Label102.Text = "von"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(755, 145)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(25, 15)
        Me.Label101.TabIndex = 6
        Me.Label101.Text = "mA"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(701, 145)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(26, 15)
        Me.Label100.TabIndex = 5
        Me.Label100.Text = "Volt"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(603, 145)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(25, 15)
        Me.Label99.TabIndex = 4
        Me.Label99.Text = "mA"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(549, 145)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(26, 15)
        Me.Label98.TabIndex = 3
        Me.Label98.Text = "Volt"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(733, 107)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(24, 15)
        Me.Label97.TabIndex = 2
        Me.Label97.Text = "bis"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(577, 107)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(27, 15)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "von"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(628, 74)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 15)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Ausgang 7"
        '
        'Spannung
        '
        Me.Spannung.AutoScroll = True
        Me.Spannung.BackColor = System.Drawing.Color.LightGray
        Me.Spannung.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Spannung.Controls.Add(Me.Label169)
        Me.Spannung.Controls.Add(Me.Label164)
        Me.Spannung.Controls.Add(Me.Label163)
        Me.Spannung.Controls.Add(Me.Label162)
        Me.Spannung.Controls.Add(Me.Label161)
        Me.Spannung.Controls.Add(Me.Label160)
        Me.Spannung.Controls.Add(Me.Label159)
        Me.Spannung.Controls.Add(Me.Label107)
        Me.Spannung.Controls.Add(Me.Label106)
        Me.Spannung.Controls.Add(Me.Label105)
        Me.Spannung.Controls.Add(Me.RadioButton_L_L)
        Me.Spannung.Controls.Add(Me.RadioButton_L_N)
        Me.Spannung.Controls.Add(Me.Label21)
        Me.Spannung.Controls.Add(Me.Label96)
        Me.Spannung.Controls.Add(Me.Label95)
        Me.Spannung.Controls.Add(Me.Label94)
        Me.Spannung.Controls.Add(Me.Label93)
        Me.Spannung.Controls.Add(Me.Label92)
        Me.Spannung.Controls.Add(Me.Label91)
        Me.Spannung.Controls.Add(Me.Label90)
        Me.Spannung.Controls.Add(Me.Label89)
        Me.Spannung.Controls.Add(Me.Label88)
        Me.Spannung.Controls.Add(Me.Label87)
        Me.Spannung.Controls.Add(Me.Label86)
        Me.Spannung.Controls.Add(Me.Label17)
        Me.Spannung.Controls.Add(Me.NumericUpDown_EndMAA6)
        Me.Spannung.Controls.Add(Me.NumericUpDown_AnMAA6)
        Me.Spannung.Controls.Add(Me.NumericUpDown_EndMAA5)
        Me.Spannung.Controls.Add(Me.NumericUpDown_AnMAA5)
        Me.Spannung.Controls.Add(Me.NumericUpDown_EndMAA4)
        Me.Spannung.Controls.Add(Me.NumericUpDown_AnMAA4)
        Me.Spannung.Controls.Add(Me.TextBox_EndVoltA6)
        Me.Spannung.Controls.Add(Me.TextBox_AnVoltA6)
        Me.Spannung.Controls.Add(Me.TextBox_EndVoltA5)
        Me.Spannung.Controls.Add(Me.TextBox_AnVoltA5)
        Me.Spannung.Controls.Add(Me.TextBox_EndVoltA4)
        Me.Spannung.Controls.Add(Me.TextBox_AnVoltA4)
        Me.Spannung.Controls.Add(Me.Label72)
        Me.Spannung.Controls.Add(Me.Label66)
        Me.Spannung.Controls.Add(Me.Label65)
        Me.Spannung.Controls.Add(Me.NumericUpDown_SpgL3)
        Me.Spannung.Controls.Add(Me.NumericUpDown_SpgL2)
        Me.Spannung.Controls.Add(Me.NumericUpDown_SpgL1)
        Me.Spannung.Controls.Add(Me.Label64)
        Me.Spannung.Controls.Add(Me.Label63)
        Me.Spannung.Controls.Add(Me.Label19)
        Me.Spannung.Controls.Add(Me.Label59)
        Me.Spannung.Controls.Add(Me.Label58)
        Me.Spannung.Controls.Add(Me.Label57)
        Me.Spannung.Controls.Add(Me.Label56)
        Me.Spannung.Controls.Add(Me.NumericUpDown_Primärspg)
        Me.Spannung.Controls.Add(Me.Label55)
        Me.Spannung.Controls.Add(Me.ComboBox_Eingangsspg)
        Me.Spannung.Controls.Add(Me.Label54)
        Me.Spannung.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Spannung.Location = New System.Drawing.Point(4, 27)
        Me.Spannung.Name = "Spannung"
        Me.Spannung.Padding = New System.Windows.Forms.Padding(3)
        Me.Spannung.Size = New System.Drawing.Size(928, 621)
        Me.Spannung.TabIndex = 3
        Me.Spannung.Text = "Spannung L1, L2, L3"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label169.Location = New System.Drawing.Point(102, 506)
        Me.Label169.Name = "Label169"
        Me.Label169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label169.Size = New System.Drawing.Size(663, 15)
        Me.Label169.TabIndex = 54
        Me.Label169.Text = "Achtung! Bei Spannungsmessung zwischen den Phasen müssen die zugehörigen Ausgänge " & _
    "gleich konfiguriert sein!"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(558, 437)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(34, 15)
        Me.Label164.TabIndex = 53
        Me.Label164.Text = "L3-N"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(558, 359)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(34, 15)
        Me.Label163.TabIndex = 52
        Me.Label163.Text = "L2-N"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(558, 275)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(34, 15)
        Me.Label162.TabIndex = 51
        Me.Label162.Text = "L1-N"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(121, 437)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(34, 15)
        Me.Label161.TabIndex = 50
        Me.Label161.Text = "L3-N"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(121, 358)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(34, 15)
        Me.Label160.TabIndex = 49
        Me.Label160.Text = "L2-N"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(121, 273)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(34, 15)
        Me.Label159.TabIndex = 48
        Me.Label159.Text = "L1-N"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(265, 437)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(14, 15)
        Me.Label107.TabIndex = 47
        Me.Label107.Text = "V"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(265, 358)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(14, 15)
        Me.Label106.TabIndex = 46
        Me.Label106.Text = "V"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(265, 274)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(14, 15)
        Me.Label105.TabIndex = 45
        Me.Label105.Text = "V"
        '
        'RadioButton_L_L
        '
        Me.RadioButton_L_L.AutoSize = True
        Me.RadioButton_L_L.Location = New System.Drawing.Point(214, 201)
        Me.RadioButton_L_L.Name = "RadioButton_L_L"
        Me.RadioButton_L_L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton_L_L.Size = New System.Drawing.Size(139, 19)
        Me.RadioButton_L_L.TabIndex = 44
        Me.RadioButton_L_L.Text = "L1-L2 / L2-L3 / L3-L1"
        Me.RadioButton_L_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton_L_L.UseVisualStyleBackColor = True
        '
        'RadioButton_L_N
        '
        Me.RadioButton_L_N.AutoSize = True
        Me.RadioButton_L_N.Checked = True
        Me.RadioButton_L_N.Location = New System.Drawing.Point(52, 201)
        Me.RadioButton_L_N.Name = "RadioButton_L_N"
        Me.RadioButton_L_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton_L_N.Size = New System.Drawing.Size(124, 19)
        Me.RadioButton_L_N.TabIndex = 43
        Me.RadioButton_L_N.TabStop = True
        Me.RadioButton_L_N.Text = "L1-N / L2-N / L3-N"
        Me.RadioButton_L_N.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(51, 163)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(181, 15)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "Spannungsmessung zwischen"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(818, 399)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(25, 15)
        Me.Label96.TabIndex = 41
        Me.Label96.Text = "mA"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(765, 399)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(26, 15)
        Me.Label95.TabIndex = 40
        Me.Label95.Text = "Volt"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(685, 399)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(25, 15)
        Me.Label94.TabIndex = 39
        Me.Label94.Text = "mA"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(631, 399)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(26, 15)
        Me.Label93.TabIndex = 38
        Me.Label93.Text = "Volt"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(818, 318)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(25, 15)
        Me.Label92.TabIndex = 37
        Me.Label92.Text = "mA"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(765, 318)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(26, 15)
        Me.Label91.TabIndex = 36
        Me.Label91.Text = "Volt"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(685, 318)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(25, 15)
        Me.Label90.TabIndex = 35
        Me.Label90.Text = "mA"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(631, 318)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(26, 15)
        Me.Label89.TabIndex = 34
        Me.Label89.Text = "Volt"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(818, 237)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(25, 15)
        Me.Label88.TabIndex = 33
        Me.Label88.Text = "mA"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(765, 237)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(26, 15)
        Me.Label87.TabIndex = 32
        Me.Label87.Text = "Volt"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(685, 237)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(25, 15)
        Me.Label86.TabIndex = 31
        Me.Label86.Text = "mA"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(631, 237)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(26, 15)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Volt"
        '
        'NumericUpDown_EndMAA6
        '
        Me.NumericUpDown_EndMAA6.Location = New System.Drawing.Point(809, 431)
        Me.NumericUpDown_EndMAA6.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA6.Name = "NumericUpDown_EndMAA6"
        Me.NumericUpDown_EndMAA6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA6.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_EndMAA6.TabIndex = 29
        Me.NumericUpDown_EndMAA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA6.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown_AnMAA6
        '
        Me.NumericUpDown_AnMAA6.Location = New System.Drawing.Point(674, 431)
        Me.NumericUpDown_AnMAA6.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA6.Name = "NumericUpDown_AnMAA6"
        Me.NumericUpDown_AnMAA6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA6.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_AnMAA6.TabIndex = 28
        Me.NumericUpDown_AnMAA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_EndMAA5
        '
        Me.NumericUpDown_EndMAA5.Location = New System.Drawing.Point(809, 350)
        Me.NumericUpDown_EndMAA5.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA5.Name = "NumericUpDown_EndMAA5"
        Me.NumericUpDown_EndMAA5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA5.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_EndMAA5.TabIndex = 27
        Me.NumericUpDown_EndMAA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA5.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown_AnMAA5
        '
        Me.NumericUpDown_AnMAA5.Location = New System.Drawing.Point(674, 349)
        Me.NumericUpDown_AnMAA5.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA5.Name = "NumericUpDown_AnMAA5"
        Me.NumericUpDown_AnMAA5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA5.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_AnMAA5.TabIndex = 26
        Me.NumericUpDown_AnMAA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_EndMAA4
        '
        Me.NumericUpDown_EndMAA4.Location = New System.Drawing.Point(809, 266)
        Me.NumericUpDown_EndMAA4.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA4.Name = "NumericUpDown_EndMAA4"
        Me.NumericUpDown_EndMAA4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA4.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_EndMAA4.TabIndex = 25
        Me.NumericUpDown_EndMAA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

End Class
