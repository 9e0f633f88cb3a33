<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disposing an IContainer disposes every component that was added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NumericUpDown_EndMAA4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown23 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown24 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown25 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown26 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown27 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown28 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown29 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown30 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown31 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown32 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons that share a parent control form one exclusive group. Moving either of these
    ''' two to a different parent lets both be checked at once.
    ''' </summary>
    Friend WithEvents RadioButton_L_L As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_L_N As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_EndFreq As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnFreq As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndMAA7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_EndVoltA7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AnVoltA7 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_AnWatt As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndMAA11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndMAA10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndMAA9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndMAA8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnMAA8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndCos As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnCos As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndVA As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnVA As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndVAR As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_AnVAR As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_EndWatt As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox_EndVoltA11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AnVoltA11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EndVoltA10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AnVoltA10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EndVoltA9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AnVoltA9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AnVoltA8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EndVoltA8 As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each eins/zwei pair has to sit in a parent of its own, apart from the other pairs. Otherwise
    ''' checking a button in one pair unchecks the buttons of every other pair under the same
    ''' parent.
    ''' </summary>
    Friend WithEvents RadioButton_A8_zwei As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A8_eins As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_A11_zwei As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A11_eins As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A10_zwei As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A10_eins As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A9_zwei As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_A9_eins As System.Windows.Forms.RadioButton
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    ''' <summary>
    ''' ToolTip1 and HelpProvider1 are components, not controls. They add per-control extender
    ''' properties rather than appearing on the form.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label_Info As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_StromL3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_StromL2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_StromL1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_EinhVA As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_EinhVAR As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_EinhW As System.Windows.Forms.ComboBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ComboBox_G2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_G2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox_G2Min As System.Windows.Forms.ComboBox
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_G1Min As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown_G1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_G1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Hostname As System.Windows.Forms.TextBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖffnenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SpeichernToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernunterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DruckenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BeendenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MesswerteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KonfigSendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KonfigurationAuslesenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InhaltToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuchenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SpracheToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglischToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Value outside Minimum..Maximum throws ArgumentOutOfRangeException. Set Maximum to
    ''' the step count before stepping.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label170 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value is a Decimal. CInt rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4, and it
    ''' throws OverflowException above Int32.MaxValue.
    ''' </summary>
    Friend WithEvents NumericUpDown_KVARH As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_KWH As System.Windows.Forms.NumericUpDown

End Class
