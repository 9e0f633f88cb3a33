Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Leistung = New System.Windows.Forms.TabPage
        Me.ComboBox_EinhVA = New System.Windows.Forms.ComboBox
        Me.ComboBox_EinhVAR = New System.Windows.Forms.ComboBox
        Me.ComboBox_EinhW = New System.Windows.Forms.ComboBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.RadioButton_A11_zwei = New System.Windows.Forms.RadioButton
        Me.RadioButton_A11_eins = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.RadioButton_A10_zwei = New System.Windows.Forms.RadioButton
        Me.RadioButton_A10_eins = New System.Windows.Forms.RadioButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RadioButton_A9_zwei = New System.Windows.Forms.RadioButton
        Me.RadioButton_A9_eins = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RadioButton_A8_zwei = New System.Windows.Forms.RadioButton
        Me.RadioButton_A8_eins = New System.Windows.Forms.RadioButton
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.TextBox_EndVoltA11 = New System.Windows.Forms.TextBox
        Me.TextBox_AnVoltA11 = New System.Windows.Forms.TextBox
        Me.TextBox_EndVoltA10 = New System.Windows.Forms.TextBox
        Me.TextBox_AnVoltA10 = New System.Windows.Forms.TextBox
        Me.TextBox_EndVoltA9 = New System.Windows.Forms.TextBox
        Me.TextBox_AnVoltA9 = New System.Windows.Forms.TextBox
        Me.TextBox_AnVoltA8 = New System.Windows.Forms.TextBox
        Me.TextBox_EndVoltA8 = New System.Windows.Forms.TextBox
        Me.NumericUpDown_EndMAA11 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnMAA11 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndMAA10 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnMAA10 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndMAA9 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnMAA9 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndMAA8 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnMAA8 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndCos = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnCos = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndVA = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnVA = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndVAR = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnVAR = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndWatt = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnWatt = New System.Windows.Forms.NumericUpDown
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Frequenz = New System.Windows.Forms.TabPage
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.NumericUpDown_EndFreq = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnFreq = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndMAA7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnMAA7 = New System.Windows.Forms.NumericUpDown
        Me.TextBox_EndVoltA7 = New System.Windows.Forms.TextBox
        Me.TextBox_AnVoltA7 = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Spannung = New System.Windows.Forms.TabPage
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.RadioButton_L_L = New System.Windows.Forms.RadioButton
        Me.RadioButton_L_N = New System.Windows.Forms.RadioButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.NumericUpDown_EndMAA6 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnMAA6 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndMAA5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnMAA5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndMAA4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnMAA4 = New System.Windows.Forms.NumericUpDown
        Me.TextBox_EndVoltA6 = New System.Windows.Forms.TextBox
        Me.TextBox_AnVoltA6 = New System.Windows.Forms.TextBox
        Me.TextBox_EndVoltA5 = New System.Windows.Forms.TextBox
        Me.TextBox_AnVoltA5 = New System.Windows.Forms.TextBox
        Me.TextBox_EndVoltA4 = New System.Windows.Forms.TextBox
        Me.TextBox_AnVoltA4 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.NumericUpDown_SpgL3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SpgL2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SpgL1 = New System.Windows.Forms.NumericUpDown
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.NumericUpDown_Primärspg = New System.Windows.Forms.NumericUpDown
        Me.Label55 = New System.Windows.Forms.Label
        Me.ComboBox_Eingangsspg = New System.Windows.Forms.ComboBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Strom = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBox_StromL3 = New System.Windows.Forms.ComboBox
        Me.ComboBox_StromL2 = New System.Windows.Forms.ComboBox
        Me.ComboBox_StromL1 = New System.Windows.Forms.ComboBox
        Me.NumericUpDown_StromL3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_StromL2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_StromL1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndMAA3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnMAA3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndMAA2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnMAA2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_EndMAA1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_AnMAA1 = New System.Windows.Forms.NumericUpDown
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.NumericUpDown_Primärstrom = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox_EndVoltA3 = New System.Windows.Forms.TextBox
        Me.TextBox_AnVoltA3 = New System.Windows.Forms.TextBox
        Me.TextBox_EndVoltA2 = New System.Windows.Forms.TextBox
        Me.TextBox_AnVoltA2 = New System.Windows.Forms.TextBox
        Me.TextBox_EndVoltA1 = New System.Windows.Forms.TextBox
        Me.TextBox_AnVoltA1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox_Eingangsstrom = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Allgemein = New System.Windows.Forms.TabPage
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.TextBox_Hostname = New System.Windows.Forms.TextBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.ComboBox_G2Min = New System.Windows.Forms.ComboBox
        Me.ComboBox_G1Min = New System.Windows.Forms.ComboBox
        Me.NumericUpDown_G2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_G1 = New System.Windows.Forms.NumericUpDown
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.ComboBox_G2 = New System.Windows.Forms.ComboBox
        Me.ComboBox_G1 = New System.Windows.Forms.ComboBox
        Me.Label_Info = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox_Seriennr = New System.Windows.Forms.TextBox
        Me.TextBox_NächstKal = New System.Windows.Forms.TextBox
        Me.TextBox_LetzteKal = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox_Netzart_Auswahl = New System.Windows.Forms.ComboBox
        Me.ButtonKonfig_Senden = New System.Windows.Forms.Button
        Me.ButtonKonfig_Lesen = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.DomainUpDown7 = New System.Windows.Forms.DomainUpDown
        Me.DomainUpDown8 = New System.Windows.Forms.DomainUpDown
        Me.DomainUpDown9 = New System.Windows.Forms.DomainUpDown
        Me.DomainUpDown10 = New System.Windows.Forms.DomainUpDown
        Me.DomainUpDown11 = New System.Windows.Forms.DomainUpDown
        Me.DomainUpDown12 = New System.Windows.Forms.DomainUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown25 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown
        Me.Label84 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÖffnenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SpeichernToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeichernunterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.DruckenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BeendenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MesswerteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KonfigSendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KonfigurationAuslesenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InhaltToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SuchenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SpracheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnglischToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.NumericUpDown_KWH = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_KVARH = New System.Windows.Forms.NumericUpDown
        Me.Leistung.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown_EndMAA11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndCos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnCos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndVAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnVAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndWatt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnWatt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frequenz.SuspendLayout()
        CType(Me.NumericUpDown_EndFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Spannung.SuspendLayout()
        CType(Me.NumericUpDown_EndMAA6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SpgL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SpgL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SpgL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Primärspg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Strom.SuspendLayout()
        CType(Me.NumericUpDown_StromL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_StromL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_StromL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EndMAA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_AnMAA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Primärstrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Allgemein.SuspendLayout()
        CType(Me.NumericUpDown_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.NumericUpDown_KWH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_KVARH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Konfigurationsdateien (*.mcg)|*.mcg"
        '
        'Leistung
        '
        Me.Leistung.AutoScroll = True
        Me.Leistung.BackColor = System.Drawing.Color.LightGray
        Me.Leistung.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Leistung.Controls.Add(Me.ComboBox_EinhVA)
        Me.Leistung.Controls.Add(Me.ComboBox_EinhVAR)
        Me.Leistung.Controls.Add(Me.ComboBox_EinhW)
        Me.Leistung.Controls.Add(Me.Label152)
        Me.Leistung.Controls.Add(Me.Label151)
        Me.Leistung.Controls.Add(Me.Label150)
        Me.Leistung.Controls.Add(Me.Label149)
        Me.Leistung.Controls.Add(Me.Panel4)
        Me.Leistung.Controls.Add(Me.Panel3)
        Me.Leistung.Controls.Add(Me.Panel2)
        Me.Leistung.Controls.Add(Me.Panel1)
        Me.Leistung.Controls.Add(Me.Label148)
        Me.Leistung.Controls.Add(Me.Label147)
        Me.Leistung.Controls.Add(Me.Label146)
        Me.Leistung.Controls.Add(Me.Label145)
        Me.Leistung.Controls.Add(Me.Label144)
        Me.Leistung.Controls.Add(Me.Label143)
        Me.Leistung.Controls.Add(Me.Label142)
        Me.Leistung.Controls.Add(Me.Label141)
        Me.Leistung.Controls.Add(Me.Label140)
        Me.Leistung.Controls.Add(Me.Label139)
        Me.Leistung.Controls.Add(Me.Label138)
        Me.Leistung.Controls.Add(Me.Label137)
        Me.Leistung.Controls.Add(Me.Label136)
        Me.Leistung.Controls.Add(Me.Label135)
        Me.Leistung.Controls.Add(Me.Label134)
        Me.Leistung.Controls.Add(Me.Label133)
        Me.Leistung.Controls.Add(Me.Label132)
        Me.Leistung.Controls.Add(Me.Label131)
        Me.Leistung.Controls.Add(Me.TextBox_EndVoltA11)
        Me.Leistung.Controls.Add(Me.TextBox_AnVoltA11)
        Me.Leistung.Controls.Add(Me.TextBox_EndVoltA10)
        Me.Leistung.Controls.Add(Me.TextBox_AnVoltA10)
        Me.Leistung.Controls.Add(Me.TextBox_EndVoltA9)
        Me.Leistung.Controls.Add(Me.TextBox_AnVoltA9)
        Me.Leistung.Controls.Add(Me.TextBox_AnVoltA8)
        Me.Leistung.Controls.Add(Me.TextBox_EndVoltA8)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndMAA11)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnMAA11)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndMAA10)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnMAA10)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndMAA9)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnMAA9)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndMAA8)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnMAA8)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndCos)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnCos)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndVA)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnVA)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndVAR)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnVAR)
        Me.Leistung.Controls.Add(Me.NumericUpDown_EndWatt)
        Me.Leistung.Controls.Add(Me.NumericUpDown_AnWatt)
        Me.Leistung.Controls.Add(Me.Label130)
        Me.Leistung.Controls.Add(Me.Label129)
        Me.Leistung.Controls.Add(Me.Label128)
        Me.Leistung.Controls.Add(Me.Label127)
        Me.Leistung.Controls.Add(Me.Label126)
        Me.Leistung.Controls.Add(Me.Label125)
        Me.Leistung.Controls.Add(Me.Label124)
        Me.Leistung.Controls.Add(Me.Label123)
        Me.Leistung.Controls.Add(Me.Label122)
        Me.Leistung.Controls.Add(Me.Label121)
        Me.Leistung.Controls.Add(Me.Label120)
        Me.Leistung.Controls.Add(Me.Label119)
        Me.Leistung.Controls.Add(Me.Label118)
        Me.Leistung.Controls.Add(Me.Label117)
        Me.Leistung.Controls.Add(Me.Label116)
        Me.Leistung.Controls.Add(Me.Label115)
        Me.Leistung.Controls.Add(Me.Label114)
        Me.Leistung.Controls.Add(Me.Label113)
        Me.Leistung.Controls.Add(Me.Label112)
        Me.Leistung.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Leistung.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Leistung.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.Leistung.Location = New System.Drawing.Point(4, 27)
        Me.Leistung.Name = "Leistung"
        Me.Leistung.Padding = New System.Windows.Forms.Padding(3)
        Me.Leistung.Size = New System.Drawing.Size(928, 621)
        Me.Leistung.TabIndex = 5
        Me.Leistung.Text = "Leistung / cos phi"
        '
        'ComboBox_EinhVA
        '
        Me.ComboBox_EinhVA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_EinhVA.FormattingEnabled = True
        Me.ComboBox_EinhVA.Items.AddRange(New Object() {"VA", "kVA", "MVA"})
        Me.ComboBox_EinhVA.Location = New System.Drawing.Point(356, 359)
        Me.ComboBox_EinhVA.Name = "ComboBox_EinhVA"
        Me.ComboBox_EinhVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_EinhVA.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox_EinhVA.TabIndex = 75
        '
        'ComboBox_EinhVAR
        '
        Me.ComboBox_EinhVAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_EinhVAR.FormattingEnabled = True
        Me.ComboBox_EinhVAR.Items.AddRange(New Object() {"var", "kvar", "Mvar"})
        Me.ComboBox_EinhVAR.Location = New System.Drawing.Point(356, 238)
        Me.ComboBox_EinhVAR.Name = "ComboBox_EinhVAR"
        Me.ComboBox_EinhVAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_EinhVAR.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox_EinhVAR.TabIndex = 74
        '
        'ComboBox_EinhW
        '
        Me.ComboBox_EinhW.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_EinhW.FormattingEnabled = True
        Me.ComboBox_EinhW.Items.AddRange(New Object() {"W", "kW", "MW"})
        Me.ComboBox_EinhW.Location = New System.Drawing.Point(356, 121)
        Me.ComboBox_EinhW.Name = "ComboBox_EinhW"
        Me.ComboBox_EinhW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox_EinhW.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox_EinhW.TabIndex = 73
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(525, 521)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(72, 15)
        Me.Label152.TabIndex = 72
        Me.Label152.Text = "Ausgang 11"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(525, 401)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(73, 15)
        Me.Label151.TabIndex = 71
        Me.Label151.Text = "Ausgang 10"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(532, 281)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(66, 15)
        Me.Label150.TabIndex = 70
        Me.Label150.Text = "Ausgang 9"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(532, 161)
        Me.Label149.Name = "Label149"
        Me.Label149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label149.Size = New System.Drawing.Size(66, 15)
        Me.Label149.TabIndex = 69
        Me.Label149.Text = "Ausgang 8"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RadioButton_A11_zwei)
        Me.Panel4.Controls.Add(Me.RadioButton_A11_eins)
        Me.Panel4.Location = New System.Drawing.Point(661, 516)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(259, 57)
        Me.Panel4.TabIndex = 68
        '
        'RadioButton_A11_zwei
        '
        Me.RadioButton_A11_zwei.AutoSize = True
        Me.RadioButton_A11_zwei.Location = New System.Drawing.Point(138, 5)
        Me.RadioButton_A11_zwei.Name = "RadioButton_A11_zwei"
        Me.RadioButton_A11_zwei.Size = New System.Drawing.Size(63, 19)
        Me.RadioButton_A11_zwei.TabIndex = 1
        Me.RadioButton_A11_zwei.Text = "bipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A11_zwei, "z.B. -10-0-10V/-20-0-20mA")
        Me.RadioButton_A11_zwei.UseVisualStyleBackColor = True
        '
        'RadioButton_A11_eins
        '
        Me.RadioButton_A11_eins.AutoSize = True
        Me.RadioButton_A11_eins.Checked = True
        Me.RadioButton_A11_eins.Location = New System.Drawing.Point(12, 3)
        Me.RadioButton_A11_eins.Name = "RadioButton_A11_eins"
        Me.RadioButton_A11_eins.Size = New System.Drawing.Size(70, 19)
        Me.RadioButton_A11_eins.TabIndex = 0
        Me.RadioButton_A11_eins.TabStop = True
        Me.RadioButton_A11_eins.Text = "unipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A11_eins, "z.B. 0-10V/0-20mA")
        Me.RadioButton_A11_eins.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadioButton_A10_zwei)
        Me.Panel3.Controls.Add(Me.RadioButton_A10_eins)
        Me.Panel3.Location = New System.Drawing.Point(661, 389)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(259, 55)
        Me.Panel3.TabIndex = 67
        '
        'RadioButton_A10_zwei
        '
        Me.RadioButton_A10_zwei.AutoSize = True
        Me.RadioButton_A10_zwei.Location = New System.Drawing.Point(138, 12)
        Me.RadioButton_A10_zwei.Name = "RadioButton_A10_zwei"
        Me.RadioButton_A10_zwei.Size = New System.Drawing.Size(63, 19)
        Me.RadioButton_A10_zwei.TabIndex = 1
        Me.RadioButton_A10_zwei.Text = "bipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A10_zwei, "z.B. -10-0-10V/-20-0-20mA")
        Me.RadioButton_A10_zwei.UseVisualStyleBackColor = True
        '
        'RadioButton_A10_eins
        '
        Me.RadioButton_A10_eins.AutoSize = True
        Me.RadioButton_A10_eins.Checked = True
        Me.RadioButton_A10_eins.Location = New System.Drawing.Point(12, 12)
        Me.RadioButton_A10_eins.Name = "RadioButton_A10_eins"
        Me.RadioButton_A10_eins.Size = New System.Drawing.Size(70, 19)
        Me.RadioButton_A10_eins.TabIndex = 0
        Me.RadioButton_A10_eins.TabStop = True
        Me.RadioButton_A10_eins.Text = "unipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A10_eins, "z.B. 0-10V/0-20mA")
        Me.RadioButton_A10_eins.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RadioButton_A9_zwei)
        Me.Panel2.Controls.Add(Me.RadioButton_A9_eins)
        Me.Panel2.Location = New System.Drawing.Point(661, 276)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(260, 51)
        Me.Panel2.TabIndex = 66
        '
        'RadioButton_A9_zwei
        '
        Me.RadioButton_A9_zwei.AutoSize = True
        Me.RadioButton_A9_zwei.Location = New System.Drawing.Point(138, 3)
        Me.RadioButton_A9_zwei.Name = "RadioButton_A9_zwei"
        Me.RadioButton_A9_zwei.Size = New System.Drawing.Size(63, 19)
        Me.RadioButton_A9_zwei.TabIndex = 1
        Me.RadioButton_A9_zwei.Text = "bipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A9_zwei, "z.B. -10-0-10V/-20-0-20mA")
        Me.RadioButton_A9_zwei.UseVisualStyleBackColor = True
        '
        'RadioButton_A9_eins
        '
        Me.RadioButton_A9_eins.AutoSize = True
        Me.RadioButton_A9_eins.Checked = True
        Me.RadioButton_A9_eins.Location = New System.Drawing.Point(12, 3)
        Me.RadioButton_A9_eins.Name = "RadioButton_A9_eins"
        Me.RadioButton_A9_eins.Size = New System.Drawing.Size(70, 19)
        Me.RadioButton_A9_eins.TabIndex = 0
        Me.RadioButton_A9_eins.TabStop = True
        Me.RadioButton_A9_eins.Text = "unipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A9_eins, "z.B. 0-10V/0-20mA")
        Me.RadioButton_A9_eins.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton_A8_zwei)
        Me.Panel1.Controls.Add(Me.RadioButton_A8_eins)
        Me.Panel1.Location = New System.Drawing.Point(661, 158)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(260, 48)
        Me.Panel1.TabIndex = 65
        '
        'RadioButton_A8_zwei
        '
        Me.RadioButton_A8_zwei.AutoSize = True
        Me.RadioButton_A8_zwei.Location = New System.Drawing.Point(138, 3)
        Me.RadioButton_A8_zwei.Name = "RadioButton_A8_zwei"
        Me.RadioButton_A8_zwei.Size = New System.Drawing.Size(63, 19)
        Me.RadioButton_A8_zwei.TabIndex = 1
        Me.RadioButton_A8_zwei.Text = "bipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A8_zwei, "z.B. -10-0-10V/-20-0-20mA")
        Me.RadioButton_A8_zwei.UseVisualStyleBackColor = True
        '
        'RadioButton_A8_eins
        '
        Me.RadioButton_A8_eins.AutoSize = True
        Me.RadioButton_A8_eins.Checked = True
        Me.RadioButton_A8_eins.Location = New System.Drawing.Point(12, 3)
        Me.RadioButton_A8_eins.Name = "RadioButton_A8_eins"
        Me.RadioButton_A8_eins.Size = New System.Drawing.Size(70, 19)
        Me.RadioButton_A8_eins.TabIndex = 0
        Me.RadioButton_A8_eins.TabStop = True
        Me.RadioButton_A8_eins.Text = "unipolar"
        Me.ToolTip1.SetToolTip(Me.RadioButton_A8_eins, "z.B. 0-10V/0-20mA")
        Me.RadioButton_A8_eins.UseVisualStyleBackColor = True
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label148.Location = New System.Drawing.Point(279, 516)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(52, 13)
        Me.Label148.TabIndex = 64
        Me.Label148.Text = "induktiv"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label147.Location = New System.Drawing.Point(179, 516)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(58, 13)
        Me.Label147.TabIndex = 63
        Me.Label147.Text = "kapazitiv"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(848, 448)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(25, 15)
        Me.Label146.TabIndex = 62
        Me.Label146.Text = "mA"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(800, 448)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(26, 15)
        Me.Label145.TabIndex = 61
        Me.Label145.Text = "Volt"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(712, 448)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(25, 15)
        Me.Label144.TabIndex = 60
        Me.Label144.Text = "mA"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(664, 448)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(26, 15)
        Me.Label143.TabIndex = 59
        Me.Label143.Text = "Volt"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(853, 327)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(25, 15)
        Me.Label142.TabIndex = 58
        Me.Label142.Text = "mA"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(799, 327)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(26, 15)
        Me.Label141.TabIndex = 57
        Me.Label141.Text = "Volt"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(718, 327)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(25, 15)
        Me.Label140.TabIndex = 56
        Me.Label140.Text = "mA"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(667, 327)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(26, 15)
        Me.Label139.TabIndex = 55
        Me.Label139.Text = "Volt"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(853, 206)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(25, 15)
        Me.Label138.TabIndex = 54
        Me.Label138.Text = "mA"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(796, 206)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(26, 15)
        Me.Label137.TabIndex = 53
        Me.Label137.Text = "Volt"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(722, 206)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(25, 15)
        Me.Label136.TabIndex = 52
        Me.Label136.Text = "mA"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(667, 206)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(26, 15)
        Me.Label135.TabIndex = 51
        Me.Label135.Text = "Volt"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(484, 484)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(171, 15)
        Me.Label134.TabIndex = 50
        Me.Label134.Text = "Ausgang 11 / cos phi  Summe"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(441, 364)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(214, 15)
        Me.Label133.TabIndex = 49
        Me.Label133.Text = "Ausgang 10 / Scheinleistung  Summe"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(457, 246)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(197, 15)
        Me.Label132.TabIndex = 48
        Me.Label132.Text = "Ausgang 9 / Blindleistung  Summe"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(460, 129)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(193, 15)
        Me.Label131.TabIndex = 47
        Me.Label131.Text = "Ausgang 8 / Wirkleistung  Summe"
        '
        'TextBox_EndVoltA11
        '
        Me.TextBox_EndVoltA11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA11.Location = New System.Drawing.Point(796, 478)
        Me.TextBox_EndVoltA11.Name = "TextBox_EndVoltA11"
        Me.TextBox_EndVoltA11.ReadOnly = True
        Me.TextBox_EndVoltA11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_EndVoltA11.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_EndVoltA11.TabIndex = 46
        Me.TextBox_EndVoltA11.TabStop = False
        Me.TextBox_EndVoltA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_AnVoltA11
        '
        Me.TextBox_AnVoltA11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA11.Location = New System.Drawing.Point(661, 477)
        Me.TextBox_AnVoltA11.Name = "TextBox_AnVoltA11"
        Me.TextBox_AnVoltA11.ReadOnly = True
        Me.TextBox_AnVoltA11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_AnVoltA11.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_AnVoltA11.TabIndex = 45
        Me.TextBox_AnVoltA11.TabStop = False
        Me.TextBox_AnVoltA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_EndVoltA10
        '
        Me.TextBox_EndVoltA10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA10.Location = New System.Drawing.Point(796, 357)
        Me.TextBox_EndVoltA10.Name = "TextBox_EndVoltA10"
        Me.TextBox_EndVoltA10.ReadOnly = True
        Me.TextBox_EndVoltA10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_EndVoltA10.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_EndVoltA10.TabIndex = 44
        Me.TextBox_EndVoltA10.TabStop = False
        Me.TextBox_EndVoltA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_AnVoltA10
        '
        Me.TextBox_AnVoltA10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA10.Location = New System.Drawing.Point(661, 358)
        Me.TextBox_AnVoltA10.Name = "TextBox_AnVoltA10"
        Me.TextBox_AnVoltA10.ReadOnly = True
        Me.TextBox_AnVoltA10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_AnVoltA10.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_AnVoltA10.TabIndex = 43
        Me.TextBox_AnVoltA10.TabStop = False
        Me.TextBox_AnVoltA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_EndVoltA9
        '
        Me.TextBox_EndVoltA9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA9.Location = New System.Drawing.Point(796, 236)
        Me.TextBox_EndVoltA9.Name = "TextBox_EndVoltA9"
        Me.TextBox_EndVoltA9.ReadOnly = True
        Me.TextBox_EndVoltA9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_EndVoltA9.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_EndVoltA9.TabIndex = 42
        Me.TextBox_EndVoltA9.TabStop = False
        Me.TextBox_EndVoltA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_AnVoltA9
        '
        Me.TextBox_AnVoltA9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA9.Location = New System.Drawing.Point(661, 237)
        Me.TextBox_AnVoltA9.Name = "TextBox_AnVoltA9"
        Me.TextBox_AnVoltA9.ReadOnly = True
        Me.TextBox_AnVoltA9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_AnVoltA9.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_AnVoltA9.TabIndex = 41
        Me.TextBox_AnVoltA9.TabStop = False
        Me.TextBox_AnVoltA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_AnVoltA8
        '
        Me.TextBox_AnVoltA8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_AnVoltA8.Location = New System.Drawing.Point(661, 121)
        Me.TextBox_AnVoltA8.Name = "TextBox_AnVoltA8"
        Me.TextBox_AnVoltA8.ReadOnly = True
        Me.TextBox_AnVoltA8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_AnVoltA8.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_AnVoltA8.TabIndex = 40
        Me.TextBox_AnVoltA8.TabStop = False
        Me.TextBox_AnVoltA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_EndVoltA8
        '
        Me.TextBox_EndVoltA8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_EndVoltA8.Location = New System.Drawing.Point(796, 120)
        Me.TextBox_EndVoltA8.Name = "TextBox_EndVoltA8"
        Me.TextBox_EndVoltA8.ReadOnly = True
        Me.TextBox_EndVoltA8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_EndVoltA8.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_EndVoltA8.TabIndex = 39
        Me.TextBox_EndVoltA8.TabStop = False
        Me.TextBox_EndVoltA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_EndMAA11
        '
        Me.NumericUpDown_EndMAA11.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndMAA11.Location = New System.Drawing.Point(844, 478)
        Me.NumericUpDown_EndMAA11.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA11.Name = "NumericUpDown_EndMAA11"
        Me.NumericUpDown_EndMAA11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA11.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_EndMAA11.TabIndex = 34
        Me.NumericUpDown_EndMAA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA11.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown_AnMAA11
        '
        Me.NumericUpDown_AnMAA11.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnMAA11.Location = New System.Drawing.Point(709, 477)
        Me.NumericUpDown_AnMAA11.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA11.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown_AnMAA11.Name = "NumericUpDown_AnMAA11"
        Me.NumericUpDown_AnMAA11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA11.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_AnMAA11.TabIndex = 33
        Me.NumericUpDown_AnMAA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown_EndMAA10
        '
        Me.NumericUpDown_EndMAA10.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_EndMAA10.Location = New System.Drawing.Point(844, 357)
        Me.NumericUpDown_EndMAA10.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_EndMAA10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_EndMAA10.Name = "NumericUpDown_EndMAA10"
        Me.NumericUpDown_EndMAA10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_EndMAA10.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_EndMAA10.TabIndex = 32
        Me.NumericUpDown_EndMAA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_EndMAA10.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown_AnMAA10
        '
        Me.NumericUpDown_AnMAA10.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NumericUpDown_AnMAA10.Location = New System.Drawing.Point(709, 358)
        Me.NumericUpDown_AnMAA10.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_AnMAA10.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown_AnMAA10.Name = "NumericUpDown_AnMAA10"
        Me.NumericUpDown_AnMAA10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_AnMAA10.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown_AnMAA10.TabIndex = 31
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
