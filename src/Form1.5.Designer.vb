Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Forms-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Forms-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'BeendenToolStripMenuItem1
        '
        Me.BeendenToolStripMenuItem1.Text = "Beenden"
        '
        'MesswerteToolStripMenuItem
        '
        Me.MesswerteToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.MesswerteToolStripMenuItem.Name = "MesswerteToolStripMenuItem"
        Me.MesswerteToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.MesswerteToolStripMenuItem.Text = "Messwerte"
        '
        'KonfigSendenToolStripMenuItem
        '
        Me.KonfigSendenToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KonfigSendenToolStripMenuItem.Name = "KonfigSendenToolStripMenuItem"
        Me.KonfigSendenToolStripMenuItem.Size = New System.Drawing.Size(137, 20)
        Me.KonfigSendenToolStripMenuItem.Text = "Konfiguration senden"
        '
        'KonfigurationAuslesenToolStripMenuItem
        '
        Me.KonfigurationAuslesenToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KonfigurationAuslesenToolStripMenuItem.Name = "KonfigurationAuslesenToolStripMenuItem"
        Me.KonfigurationAuslesenToolStripMenuItem.Size = New System.Drawing.Size(147, 20)
        Me.KonfigurationAuslesenToolStripMenuItem.Text = "Konfiguration auslesen"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InhaltToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SuchenToolStripMenuItem, Me.toolStripSeparator5, Me.InfoToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.HilfeToolStripMenuItem.ShowShortcutKeys = False
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'InhaltToolStripMenuItem
        '
        Me.InhaltToolStripMenuItem.Name = "InhaltToolStripMenuItem"
        Me.InhaltToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.InhaltToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.InhaltToolStripMenuItem.Text = "Hilfe"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.IndexToolStripMenuItem.Text = "Anschlussbilder"
        '
        'SuchenToolStripMenuItem
        '
        Me.SuchenToolStripMenuItem.Name = "SuchenToolStripMenuItem"
        Me.SuchenToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SuchenToolStripMenuItem.Text = "Technische Daten"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(170, 6)
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.MesswerteToolStripMenuItem, Me.KonfigSendenToolStripMenuItem, Me.KonfigurationAuslesenToolStripMenuItem, Me.SpracheToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(936, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SpracheToolStripMenuItem
        '
        Me.SpracheToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglischToolStripMenuItem})
        Me.SpracheToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpracheToolStripMenuItem.Name = "SpracheToolStripMenuItem"
        Me.SpracheToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.SpracheToolStripMenuItem.Text = "Sprache"
        '
        'EnglischToolStripMenuItem
        '
        Me.EnglischToolStripMenuItem.Name = "EnglischToolStripMenuItem"
        Me.EnglischToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.EnglischToolStripMenuItem.Text = "englisch"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(774, 9)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(153, 16)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 40
        Me.ProgressBar1.Visible = False
        '
        'NumericUpDown_KWH
        '
        Me.NumericUpDown_KWH.Location = New System.Drawing.Point(691, 169)
        Me.NumericUpDown_KWH.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown_KWH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_KWH.Name = "NumericUpDown_KWH"
        Me.NumericUpDown_KWH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_KWH.Size = New System.Drawing.Size(57, 21)
        Me.NumericUpDown_KWH.TabIndex = 41
        Me.NumericUpDown_KWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_KWH.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'NumericUpDown_KVARH
        '
        Me.NumericUpDown_KVARH.Location = New System.Drawing.Point(691, 264)
        Me.NumericUpDown_KVARH.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown_KVARH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_KVARH.Name = "NumericUpDown_KVARH"
        Me.NumericUpDown_KVARH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_KVARH.Size = New System.Drawing.Size(57, 21)
        Me.NumericUpDown_KVARH.TabIndex = 42
        Me.NumericUpDown_KVARH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_KVARH.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ClientSize = New System.Drawing.Size(936, 676)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ForeColor = System.Drawing.SystemColors.Desktop
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Multi-E11-MU Tool "
        Me.Leistung.ResumeLayout(False)
        Me.Leistung.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown_EndMAA11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndCos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnCos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndVAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnVAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndWatt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnWatt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frequenz.ResumeLayout(False)
        Me.Frequenz.PerformLayout()
        CType(Me.NumericUpDown_EndFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Spannung.ResumeLayout(False)
        Me.Spannung.PerformLayout()
        CType(Me.NumericUpDown_EndMAA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SpgL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SpgL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SpgL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Primärspg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Strom.ResumeLayout(False)
        Me.Strom.PerformLayout()
        CType(Me.NumericUpDown_StromL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_StromL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_StromL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EndMAA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_AnMAA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Primärstrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Allgemein.ResumeLayout(False)
        Me.Allgemein.PerformLayout()
        CType(Me.NumericUpDown_G2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_G1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.NumericUpDown_KWH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_KVARH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
