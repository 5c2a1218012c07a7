Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor. 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox
        Me.btnIndietro = New System.Windows.Forms.Button
        Me.btnAvanti = New System.Windows.Forms.Button
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinguaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.InformazioniToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ControllaAggiornamentoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinguaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ControllaAggiornamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.btnHelp = New System.Windows.Forms.Button
        Me.txtStato = New System.Windows.Forms.TextBox
        Me.ButtonHome = New System.Windows.Forms.Button
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown
        Me.Label50 = New System.Windows.Forms.Label
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown
        Me.Label51 = New System.Windows.Forms.Label
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown
        Me.Label52 = New System.Windows.Forms.Label
        Me.TabControl1 = New EasyZ8TC.DratefenTabControl
        Me.TabPage35 = New EasyZ8TC.DratefenTabPage
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label_versione = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.TabPage30 = New EasyZ8TC.DratefenTabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.btnRicercaMan = New System.Windows.Forms.Button
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnOffline = New System.Windows.Forms.Button
        Me.btnRicercaAut = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.TabPage31 = New EasyZ8TC.DratefenTabPage
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.btnStopRicAut = New System.Windows.Forms.Button
        Me.pBarRicercaAut = New System.Windows.Forms.ProgressBar
        Me.TabPage2 = New EasyZ8TC.DratefenTabPage
        Me.DratefenGroupBox24 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBoxTipo2_mV = New System.Windows.Forms.ComboBox
        Me.LabelValoreRestituito2 = New System.Windows.Forms.Label
        Me.NumericUpDownForzaturaVal2 = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxComportamentoGuasto2 = New System.Windows.Forms.ComboBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.ComboBoxTipo2 = New System.Windows.Forms.ComboBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.DratefenGroupBox11 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBoxTipo1_mV = New System.Windows.Forms.ComboBox
        Me.LabelValoreRestituito1 = New System.Windows.Forms.Label
        Me.NumericUpDownForzaturaVal1 = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxComportamentoGuasto1 = New System.Windows.Forms.ComboBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.ComboBoxTipo1 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBoxFiltraggio1_2 = New System.Windows.Forms.ComboBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.ComboBoxUnitaMisura1_2 = New System.Windows.Forms.ComboBox
        Me.ComboBoxCompensazioneGiuntoFreddo1_2 = New System.Windows.Forms.ComboBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.TabPage3 = New EasyZ8TC.DratefenTabPage
        Me.DratefenGroupBox5 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBoxTipo4_mV = New System.Windows.Forms.ComboBox
        Me.LabelValoreRestituito4 = New System.Windows.Forms.Label
        Me.NumericUpDownForzaturaVal4 = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxComportamentoGuasto4 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.ComboBoxTipo4 = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.DratefenGroupBox25 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBoxTipo3_mV = New System.Windows.Forms.ComboBox
        Me.LabelValoreRestituito3 = New System.Windows.Forms.Label
        Me.NumericUpDownForzaturaVal3 = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxComportamentoGuasto3 = New System.Windows.Forms.ComboBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.ComboBoxTipo3 = New System.Windows.Forms.ComboBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.ComboBoxFiltraggio3_4 = New System.Windows.Forms.ComboBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.ComboBoxUnitaMisura3_4 = New System.Windows.Forms.ComboBox
        Me.ComboBoxCompensazioneGiuntoFreddo3_4 = New System.Windows.Forms.ComboBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.TabPage4 = New EasyZ8TC.DratefenTabPage
        Me.DratefenGroupBox2 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBoxTipo6_mV = New System.Windows.Forms.ComboBox
        Me.LabelValoreRestituito6 = New System.Windows.Forms.Label
        Me.NumericUpDownForzaturaVal6 = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxComportamentoGuasto6 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBoxTipo6 = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.DratefenGroupBox3 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBoxTipo5_mV = New System.Windows.Forms.ComboBox
        Me.LabelValoreRestituito5 = New System.Windows.Forms.Label
        Me.NumericUpDownForzaturaVal5 = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxComportamentoGuasto5 = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.ComboBoxTipo5 = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.ComboBoxFiltraggio5_6 = New System.Windows.Forms.ComboBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.ComboBoxUnitaMisura5_6 = New System.Windows.Forms.ComboBox
        Me.ComboBoxCompensazioneGiuntoFreddo5_6 = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TabPage26 = New EasyZ8TC.DratefenTabPage
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.pBar1 = New System.Windows.Forms.ProgressBar
        Me.DratefenGroupBox1 = New EasyZ8TC.DratefenGroupBox
        Me.LabelBaud = New System.Windows.Forms.Label
        Me.LabelAddr = New System.Windows.Forms.Label
        Me.picSwitchAddr3 = New System.Windows.Forms.PictureBox
        Me.labelSwitchAddr8 = New System.Windows.Forms.Label
        Me.picSwitchAddr2 = New System.Windows.Forms.PictureBox
        Me.picSwitchAddr9 = New System.Windows.Forms.PictureBox
        Me.picSwitchAddr1 = New System.Windows.Forms.PictureBox
        Me.labelSwitchAddr7 = New System.Windows.Forms.Label
        Me.picSwitchAddr10 = New System.Windows.Forms.PictureBox
        Me.picSwitchAddr4 = New System.Windows.Forms.PictureBox
        Me.labelSwitchAddr6 = New System.Windows.Forms.Label
        Me.picSwitchAddr5 = New System.Windows.Forms.PictureBox
        Me.labelSwitchAddr9 = New System.Windows.Forms.Label
        Me.picSwitchAddr6 = New System.Windows.Forms.PictureBox
        Me.labelSwitchAddr5 = New System.Windows.Forms.Label
        Me.picSwitchAddr7 = New System.Windows.Forms.PictureBox
        Me.labelSwitchAddr10 = New System.Windows.Forms.Label
        Me.picSwitchAddr8 = New System.Windows.Forms.PictureBox
        Me.labelSwitchAddr4 = New System.Windows.Forms.Label
        Me.labelSwitchAddr1 = New System.Windows.Forms.Label
        Me.labelSwitchAddr3 = New System.Windows.Forms.Label
        Me.labelSwitchAddr2 = New System.Windows.Forms.Label
        Me.Btn_InviaCfg = New System.Windows.Forms.Button
        Me.ButtonTornaMenuCfg = New System.Windows.Forms.Button
        Me.btnSaveCfgFile = New System.Windows.Forms.Button
        Me.TabPage27 = New EasyZ8TC.DratefenTabPage
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnTestCfg = New System.Windows.Forms.Button
        Me.btnModCfg = New System.Windows.Forms.Button
        Me.btnNuovaCfg = New System.Windows.Forms.Button
        Me.TabPage28 = New EasyZ8TC.DratefenTabPage
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.pBar2 = New System.Windows.Forms.ProgressBar
        Me.btnLoadStrum = New System.Windows.Forms.Button
        Me.btnLoadFile = New System.Windows.Forms.Button
        Me.TabPage29 = New EasyZ8TC.DratefenTabPage
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnSendMultipleStrum = New System.Windows.Forms.Button
        Me.pBar3 = New System.Windows.Forms.ProgressBar
        Me.btnSendStrum = New System.Windows.Forms.Button
        Me.btnChangeCfg = New System.Windows.Forms.Button
        Me.TabPage33 = New EasyZ8TC.DratefenTabPage
        Me.gboxTestConf8 = New EasyZ8TC.DratefenGroupBox
        Me.PictureBoxGuastoCanale8 = New System.Windows.Forms.PictureBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.TextBoxGiuntofreddo8 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBoxMisuraFloat8 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.PictureBoxGuastoSensore8 = New System.Windows.Forms.PictureBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.gboxTestConf7 = New EasyZ8TC.DratefenGroupBox
        Me.PictureBoxGuastoCanale7 = New System.Windows.Forms.PictureBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.TextBoxGiuntofreddo7 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.TextBoxMisuraFloat7 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.PictureBoxGuastoSensore7 = New System.Windows.Forms.PictureBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.gboxTestConf6 = New EasyZ8TC.DratefenGroupBox
        Me.PictureBoxGuastoCanale6 = New System.Windows.Forms.PictureBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.TextBoxGiuntofreddo6 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.TextBoxMisuraFloat6 = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.PictureBoxGuastoSensore6 = New System.Windows.Forms.PictureBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.gboxTestConf5 = New EasyZ8TC.DratefenGroupBox
        Me.PictureBoxGuastoCanale5 = New System.Windows.Forms.PictureBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.TextBoxGiuntofreddo5 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.TextBoxMisuraFloat5 = New System.Windows.Forms.TextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.PictureBoxGuastoSensore5 = New System.Windows.Forms.PictureBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.gboxTestConf4 = New EasyZ8TC.DratefenGroupBox
        Me.PictureBoxGuastoCanale4 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBoxGiuntofreddo4 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBoxMisuraFloat4 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.PictureBoxGuastoSensore4 = New System.Windows.Forms.PictureBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.gboxTestConf3 = New EasyZ8TC.DratefenGroupBox
        Me.PictureBoxGuastoCanale3 = New System.Windows.Forms.PictureBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBoxGiuntofreddo3 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBoxMisuraFloat3 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.PictureBoxGuastoSensore3 = New System.Windows.Forms.PictureBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.gboxTestConf2 = New EasyZ8TC.DratefenGroupBox
        Me.PictureBoxGuastoCanale2 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxGiuntofreddo2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxMisuraFloat2 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.PictureBoxGuastoSensore2 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.pBarReading = New System.Windows.Forms.ProgressBar
        Me.gboxTestConf1 = New EasyZ8TC.DratefenGroupBox
        Me.PictureBoxGuastoCanale1 = New System.Windows.Forms.PictureBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.TextBoxGiuntofreddo1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxMisuraFloat1 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.PictureBoxGuastoSensore1 = New System.Windows.Forms.PictureBox
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.TabPage1 = New EasyZ8TC.DratefenTabPage
        Me.Label116 = New System.Windows.Forms.Label
        Me.DratefenGroupBox18 = New EasyZ8TC.DratefenGroupBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.cmbModbusParity = New System.Windows.Forms.ComboBox
        Me.cmbModbusBaud = New System.Windows.Forms.ComboBox
        Me.numModbusAddr = New System.Windows.Forms.NumericUpDown
        Me.cmbModbusCom = New System.Windows.Forms.ComboBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.TabPage7 = New EasyZ8TC.DratefenTabPage
        Me.GroupBox43 = New EasyZ8TC.DratefenGroupBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.cmbMBon = New System.Windows.Forms.ComboBox
        Me.DratefenGroupBoxProtocol = New EasyZ8TC.DratefenGroupBox
        Me.NumericUpDownModbusDelayResponse = New System.Windows.Forms.NumericUpDown
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.ComboBoxNewParity = New System.Windows.Forms.ComboBox
        Me.NumericUpDownModbusNewAddr = New System.Windows.Forms.NumericUpDown
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.ComboBoxNewBaud = New System.Windows.Forms.ComboBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.TabPage5 = New EasyZ8TC.DratefenTabPage
        Me.DratefenGroupBox6 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBoxTipo8_mV = New System.Windows.Forms.ComboBox
        Me.LabelValoreRestituito8 = New System.Windows.Forms.Label
        Me.NumericUpDownForzaturaVal8 = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxComportamentoGuasto8 = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.ComboBoxTipo8 = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.DratefenGroupBox7 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBoxTipo7_mV = New System.Windows.Forms.ComboBox
        Me.LabelValoreRestituito7 = New System.Windows.Forms.Label
        Me.NumericUpDownForzaturaVal7 = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxComportamentoGuasto7 = New System.Windows.Forms.ComboBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.ComboBoxTipo7 = New System.Windows.Forms.ComboBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.ComboBoxFiltraggio7_8 = New System.Windows.Forms.ComboBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.ComboBoxUnitaMisura7_8 = New System.Windows.Forms.ComboBox
        Me.ComboBoxCompensazioneGiuntoFreddo7_8 = New System.Windows.Forms.ComboBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.TabPage6 = New EasyZ8TC.DratefenTabPage
        Me.Label73 = New System.Windows.Forms.Label
        Me.DratefenGroupBox8 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBoxReiezioneFreqRete = New System.Windows.Forms.ComboBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.ComboBoxTipoFloatingPoint = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TabPage8 = New EasyZ8TC.DratefenTabPage
        Me.TabPage9 = New EasyZ8TC.DratefenTabPage
        Me.TabPage10 = New EasyZ8TC.DratefenTabPage
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.DratefenGroupBox4 = New EasyZ8TC.DratefenGroupBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.btn_sendClone = New System.Windows.Forms.Button
        Me.Label169 = New System.Windows.Forms.Label
        Me.pBarMult = New System.Windows.Forms.ProgressBar
        Me.numAddrSendMult = New System.Windows.Forms.NumericUpDown
        Me.TabPage11 = New EasyZ8TC.DratefenTabPage
        Me.TabPage12 = New EasyZ8TC.DratefenTabPage
        Me.TabPage24 = New EasyZ8TC.DratefenTabPage
        Me.TabPage25 = New EasyZ8TC.DratefenTabPage
        Me.TabPage32 = New EasyZ8TC.DratefenTabPage
        Me.TabPage34 = New EasyZ8TC.DratefenTabPage
        Me.TabPage36 = New EasyZ8TC.DratefenTabPage
        Me.TabPage37 = New EasyZ8TC.DratefenTabPage
        Me.TabPage13 = New EasyZ8TC.DratefenTabPage
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TabPage14 = New EasyZ8TC.DratefenTabPage
        Me.Label24 = New System.Windows.Forms.Label
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TabPage15 = New EasyZ8TC.DratefenTabPage
        Me.GroupBox17 = New EasyZ8TC.DratefenGroupBox
        Me.RichTextBox38 = New System.Windows.Forms.RichTextBox
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.GroupBox18 = New EasyZ8TC.DratefenGroupBox
        Me.RichTextBox39 = New System.Windows.Forms.RichTextBox
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.Label27 = New System.Windows.Forms.Label
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TabPage16 = New EasyZ8TC.DratefenTabPage
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox19 = New EasyZ8TC.DratefenGroupBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.RichTextBox40 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox41 = New System.Windows.Forms.RichTextBox
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.TabPage17 = New EasyZ8TC.DratefenTabPage
        Me.RichTextBox42 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox43 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox44 = New System.Windows.Forms.RichTextBox
        Me.TrackBar1 = New EasyZ8TC.DratefenTrackBar
        Me.RichTextBox45 = New System.Windows.Forms.RichTextBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TabPage18 = New EasyZ8TC.DratefenTabPage
        Me.GroupBox20 = New EasyZ8TC.DratefenGroupBox
        Me.RichTextBox46 = New System.Windows.Forms.RichTextBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.GroupBox21 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.RichTextBox47 = New System.Windows.Forms.RichTextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.RichTextBox48 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox49 = New System.Windows.Forms.RichTextBox
        Me.TabPage19 = New EasyZ8TC.DratefenTabPage
        Me.GroupBox22 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.RichTextBox50 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox51 = New System.Windows.Forms.RichTextBox
        Me.TabPage20 = New EasyZ8TC.DratefenTabPage
        Me.GroupBox23 = New EasyZ8TC.DratefenGroupBox
        Me.RichTextBox52 = New System.Windows.Forms.RichTextBox
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.RichTextBox53 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox54 = New System.Windows.Forms.RichTextBox
        Me.GroupBox24 = New EasyZ8TC.DratefenGroupBox
        Me.RichTextBox55 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox56 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox57 = New System.Windows.Forms.RichTextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TrackBar2 = New EasyZ8TC.DratefenTrackBar
        Me.TabPage21 = New EasyZ8TC.DratefenTabPage
        Me.GroupBox25 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.RichTextBox58 = New System.Windows.Forms.RichTextBox
        Me.GroupBox26 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.RichTextBox59 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox60 = New System.Windows.Forms.RichTextBox
        Me.TabPage22 = New EasyZ8TC.DratefenTabPage
        Me.RichTextBox61 = New System.Windows.Forms.RichTextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.GroupBox27 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.RichTextBox62 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox63 = New System.Windows.Forms.RichTextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.RichTextBox64 = New System.Windows.Forms.RichTextBox
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox28 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.RichTextBox65 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox66 = New System.Windows.Forms.RichTextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.RichTextBox67 = New System.Windows.Forms.RichTextBox
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.RichTextBox68 = New System.Windows.Forms.RichTextBox
        Me.TabPage23 = New EasyZ8TC.DratefenTabPage
        Me.GroupBox29 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBox26 = New System.Windows.Forms.ComboBox
        Me.RichTextBox69 = New System.Windows.Forms.RichTextBox
        Me.GroupBox30 = New EasyZ8TC.DratefenGroupBox
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.RichTextBox70 = New System.Windows.Forms.RichTextBox
        Me.GroupBox31 = New EasyZ8TC.DratefenGroupBox
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.RichTextBox71 = New System.Windows.Forms.RichTextBox
        Me.GroupBox32 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBox27 = New System.Windows.Forms.ComboBox
        Me.RichTextBox72 = New System.Windows.Forms.RichTextBox
        Me.GroupBox33 = New EasyZ8TC.DratefenGroupBox
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.RichTextBox73 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox74 = New System.Windows.Forms.RichTextBox
        Me.MenuStrip1.SuspendLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage35.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage30.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage31.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.DratefenGroupBox24.SuspendLayout()
        CType(Me.NumericUpDownForzaturaVal2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBox11.SuspendLayout()
        CType(Me.NumericUpDownForzaturaVal1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.DratefenGroupBox5.SuspendLayout()
        CType(Me.NumericUpDownForzaturaVal4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBox25.SuspendLayout()
        CType(Me.NumericUpDownForzaturaVal3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.DratefenGroupBox2.SuspendLayout()
        CType(Me.NumericUpDownForzaturaVal6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBox3.SuspendLayout()
        CType(Me.NumericUpDownForzaturaVal5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        Me.DratefenGroupBox1.SuspendLayout()
        CType(Me.picSwitchAddr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSwitchAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSwitchAddr9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSwitchAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSwitchAddr10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSwitchAddr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSwitchAddr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSwitchAddr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSwitchAddr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSwitchAddr8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.gboxTestConf8.SuspendLayout()
        CType(Me.PictureBoxGuastoCanale8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGuastoSensore8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxTestConf7.SuspendLayout()
        CType(Me.PictureBoxGuastoCanale7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGuastoSensore7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxTestConf6.SuspendLayout()
        CType(Me.PictureBoxGuastoCanale6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGuastoSensore6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxTestConf5.SuspendLayout()
        CType(Me.PictureBoxGuastoCanale5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGuastoSensore5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxTestConf4.SuspendLayout()
        CType(Me.PictureBoxGuastoCanale4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGuastoSensore4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxTestConf3.SuspendLayout()
        CType(Me.PictureBoxGuastoCanale3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGuastoSensore3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxTestConf2.SuspendLayout()
        CType(Me.PictureBoxGuastoCanale2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGuastoSensore2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxTestConf1.SuspendLayout()
        CType(Me.PictureBoxGuastoCanale1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGuastoSensore1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.DratefenGroupBox18.SuspendLayout()
        CType(Me.numModbusAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.DratefenGroupBoxProtocol.SuspendLayout()
        CType(Me.NumericUpDownModbusDelayResponse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownModbusNewAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.DratefenGroupBox6.SuspendLayout()
        CType(Me.NumericUpDownForzaturaVal8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBox7.SuspendLayout()
        CType(Me.NumericUpDownForzaturaVal7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.DratefenGroupBox8.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.DratefenGroupBox4.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAddrSendMult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.SuspendLayout()
        'RichTextBox25
        Me.RichTextBox25.AccessibleDescription = Nothing
        Me.RichTextBox25.AccessibleName = Nothing
        resources.ApplyResources(Me.RichTextBox25, "RichTextBox25")
        Me.RichTextBox25.BackgroundImage = Nothing
        Me.RichTextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox25.Name = "RichTextBox25"
        'btnIndietro
        Me.btnIndietro.AccessibleDescription = Nothing
        Me.btnIndietro.AccessibleName = Nothing
        resources.ApplyResources(Me.btnIndietro, "btnIndietro")
        Me.btnIndietro.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnIndietro.BackgroundImage = Nothing
        Me.btnIndietro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnIndietro.Image = My.Resources.Resources.indietro3_trasp_ok
        Me.btnIndietro.Name = "btnIndietro"
        Me.btnIndietro.UseVisualStyleBackColor = False
        'btnAvanti
        Me.btnAvanti.AccessibleDescription = Nothing
        Me.btnAvanti.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAvanti, "btnAvanti")
        Me.btnAvanti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnAvanti.BackgroundImage = Nothing
        Me.btnAvanti.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAvanti.Image = My.Resources.Resources.avanti3_trasp_ok
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.UseVisualStyleBackColor = False
        'Timer3
        Me.Timer3.Interval = 50
        'Timer4
        Me.Timer4.Interval = 1000
        'MenuStrip1
        Me.MenuStrip1.AccessibleDescription = Nothing
        Me.MenuStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.BackColor = System.Drawing.Color.SkyBlue
        Me.MenuStrip1.BackgroundImage = Nothing
        Me.MenuStrip1.Font = Nothing
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.LinguaToolStripMenuItem1, Me.InformazioniToolStripMenuItem1})
        Me.MenuStrip1.Name = "MenuStrip1"
        'FileToolStripMenuItem1
        Me.FileToolStripMenuItem1.AccessibleDescription = Nothing
        Me.FileToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.FileToolStripMenuItem1, "FileToolStripMenuItem1")
        Me.FileToolStripMenuItem1.BackgroundImage = Nothing
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        'ExitToolStripMenuItem
        Me.ExitToolStripMenuItem.AccessibleDescription = Nothing
        Me.ExitToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        Me.ExitToolStripMenuItem.BackgroundImage = Nothing
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        'LinguaToolStripMenuItem1
        Me.LinguaToolStripMenuItem1.AccessibleDescription = Nothing
        Me.LinguaToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.LinguaToolStripMenuItem1, "LinguaToolStripMenuItem1")
        Me.LinguaToolStripMenuItem1.BackgroundImage = Nothing
        Me.LinguaToolStripMenuItem1.Name = "LinguaToolStripMenuItem1"
        Me.LinguaToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        'InformazioniToolStripMenuItem1
        Me.InformazioniToolStripMenuItem1.AccessibleDescription = Nothing
        Me.InformazioniToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.InformazioniToolStripMenuItem1, "InformazioniToolStripMenuItem1")
        Me.InformazioniToolStripMenuItem1.BackgroundImage = Nothing
        Me.InformazioniToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.ControllaAggiornamentoToolStripMenuItem1})
        Me.InformazioniToolStripMenuItem1.Name = "InformazioniToolStripMenuItem1"
        Me.InformazioniToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        'HelpToolStripMenuItem1
        Me.HelpToolStripMenuItem1.AccessibleDescription = Nothing
        Me.HelpToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.HelpToolStripMenuItem1, "HelpToolStripMenuItem1")
        Me.HelpToolStripMenuItem1.BackgroundImage = Nothing
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        'ControllaAggiornamentoToolStripMenuItem1
        Me.ControllaAggiornamentoToolStripMenuItem1.AccessibleDescription = Nothing
        Me.ControllaAggiornamentoToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.ControllaAggiornamentoToolStripMenuItem1, "ControllaAggiornamentoToolStripMenuItem1")
        Me.ControllaAggiornamentoToolStripMenuItem1.BackgroundImage = Nothing
        Me.ControllaAggiornamentoToolStripMenuItem1.Name = "ControllaAggiornamentoToolStripMenuItem1"
        Me.ControllaAggiornamentoToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.AccessibleDescription = Nothing
        Me.FileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        Me.FileToolStripMenuItem.BackgroundImage = Nothing
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsciToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        'EsciToolStripMenuItem
        Me.EsciToolStripMenuItem.AccessibleDescription = Nothing
        Me.EsciToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.EsciToolStripMenuItem, "EsciToolStripMenuItem")
        Me.EsciToolStripMenuItem.BackgroundImage = Nothing
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        'LinguaToolStripMenuItem
        Me.LinguaToolStripMenuItem.AccessibleDescription = Nothing
        Me.LinguaToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.LinguaToolStripMenuItem, "LinguaToolStripMenuItem")
        Me.LinguaToolStripMenuItem.BackgroundImage = Nothing
        Me.LinguaToolStripMenuItem.Name = "LinguaToolStripMenuItem"
        Me.LinguaToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        'InformazioniToolStripMenuItem
        Me.InformazioniToolStripMenuItem.AccessibleDescription = Nothing
        Me.InformazioniToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.InformazioniToolStripMenuItem, "InformazioniToolStripMenuItem")
        Me.InformazioniToolStripMenuItem.BackgroundImage = Nothing
        Me.InformazioniToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.ControllaAggiornamentoToolStripMenuItem})
        Me.InformazioniToolStripMenuItem.Name = "InformazioniToolStripMenuItem"
        Me.InformazioniToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        'HelpToolStripMenuItem
        Me.HelpToolStripMenuItem.AccessibleDescription = Nothing
        Me.HelpToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        Me.HelpToolStripMenuItem.BackgroundImage = Nothing
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        'ControllaAggiornamentoToolStripMenuItem
        Me.ControllaAggiornamentoToolStripMenuItem.AccessibleDescription = Nothing
        Me.ControllaAggiornamentoToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ControllaAggiornamentoToolStripMenuItem, "ControllaAggiornamentoToolStripMenuItem")
        Me.ControllaAggiornamentoToolStripMenuItem.BackgroundImage = Nothing
        Me.ControllaAggiornamentoToolStripMenuItem.Name = "ControllaAggiornamentoToolStripMenuItem"
        Me.ControllaAggiornamentoToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        'Label38
        Me.Label38.AccessibleDescription = Nothing
        Me.Label38.AccessibleName = Nothing
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Name = "Label38"
        'Label39
        Me.Label39.AccessibleDescription = Nothing
        Me.Label39.AccessibleName = Nothing
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Name = "Label39"
        'btnHelp
        Me.btnHelp.AccessibleDescription = Nothing
        Me.btnHelp.AccessibleName = Nothing
        resources.ApplyResources(Me.btnHelp, "btnHelp")
        Me.btnHelp.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnHelp.BackgroundImage = Nothing
        Me.btnHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHelp.Image = My.Resources.Resources.help_trasp
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.UseVisualStyleBackColor = False
        'txtStato
        Me.txtStato.AccessibleDescription = Nothing
        Me.txtStato.AccessibleName = Nothing
        resources.ApplyResources(Me.txtStato, "txtStato")
        Me.txtStato.BackColor = System.Drawing.Color.LightSkyBlue
        Me.txtStato.BackgroundImage = Nothing
        Me.txtStato.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStato.Name = "txtStato"
        Me.txtStato.ReadOnly = True
        'ButtonHome
        Me.ButtonHome.AccessibleDescription = Nothing
        Me.ButtonHome.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonHome, "ButtonHome")
        Me.ButtonHome.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonHome.BackgroundImage = Nothing
        Me.ButtonHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonHome.Image = My.Resources.Resources.home
        Me.ButtonHome.Name = "ButtonHome"
        Me.ButtonHome.UseVisualStyleBackColor = False
        'Timer2
        Me.Timer2.Interval = 3000
        'NumericUpDown16
        Me.NumericUpDown16.AccessibleDescription = Nothing
        Me.NumericUpDown16.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown16, "NumericUpDown16")
        Me.NumericUpDown16.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown16.DecimalPlaces = 5
        Me.NumericUpDown16.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label49
        Me.Label49.AccessibleDescription = Nothing
        Me.Label49.AccessibleName = Nothing
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Name = "Label49"
        'NumericUpDown17
        Me.NumericUpDown17.AccessibleDescription = Nothing
        Me.NumericUpDown17.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown17, "NumericUpDown17")
        Me.NumericUpDown17.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown17.DecimalPlaces = 5
        Me.NumericUpDown17.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label50
        Me.Label50.AccessibleDescription = Nothing
        Me.Label50.AccessibleName = Nothing
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Name = "Label50"
        'NumericUpDown18
        Me.NumericUpDown18.AccessibleDescription = Nothing
        Me.NumericUpDown18.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown18, "NumericUpDown18")
        Me.NumericUpDown18.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown18.DecimalPlaces = 5
        Me.NumericUpDown18.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label51
        Me.Label51.AccessibleDescription = Nothing
        Me.Label51.AccessibleName = Nothing
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Name = "Label51"
        'NumericUpDown19
        Me.NumericUpDown19.AccessibleDescription = Nothing
        Me.NumericUpDown19.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown19, "NumericUpDown19")
        Me.NumericUpDown19.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown19.DecimalPlaces = 5
        Me.NumericUpDown19.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label52
        Me.Label52.AccessibleDescription = Nothing
        Me.Label52.AccessibleName = Nothing
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Name = "Label52"
        'TabControl1
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.TabPage35)
        Me.TabControl1.Controls.Add(Me.TabPage30)
        Me.TabControl1.Controls.Add(Me.TabPage31)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage26)
        Me.TabControl1.Controls.Add(Me.TabPage27)
        Me.TabControl1.Controls.Add(Me.TabPage28)
        Me.TabControl1.Controls.Add(Me.TabPage29)
        Me.TabControl1.Controls.Add(Me.TabPage33)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage24)
        Me.TabControl1.Controls.Add(Me.TabPage25)
        Me.TabControl1.Controls.Add(Me.TabPage32)
        Me.TabControl1.Controls.Add(Me.TabPage34)
        Me.TabControl1.Controls.Add(Me.TabPage36)
        Me.TabControl1.Controls.Add(Me.TabPage37)
        Me.TabControl1.Font = Nothing
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        'TabPage35
        Me.TabPage35.AccessibleDescription = Nothing
        Me.TabPage35.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage35, "TabPage35")
        Me.TabPage35.BackColor = System.Drawing.Color.Blue
        Me.TabPage35.BackgroundImage = Nothing
        Me.TabPage35.Controls.Add(Me.Label45)
        Me.TabPage35.Controls.Add(Me.Label_versione)
        Me.TabPage35.Controls.Add(Me.Label40)
        Me.TabPage35.Controls.Add(Me.PictureBox9)
        Me.TabPage35.Controls.Add(Me.Label152)
        Me.TabPage35.Controls.Add(Me.Label124)
        Me.TabPage35.Controls.Add(Me.Label123)
        Me.TabPage35.Font = Nothing
        Me.TabPage35.Name = "TabPage35"
        'Label45
        Me.Label45.AccessibleDescription = Nothing
        Me.Label45.AccessibleName = Nothing
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Name = "Label45"
        'Label_versione
        Me.Label_versione.AccessibleDescription = Nothing
        Me.Label_versione.AccessibleName = Nothing
        resources.ApplyResources(Me.Label_versione, "Label_versione")
        Me.Label_versione.ForeColor = System.Drawing.Color.Red
        Me.Label_versione.Name = "Label_versione"
        'Label40
        Me.Label40.AccessibleDescription = Nothing
        Me.Label40.AccessibleName = Nothing
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Name = "Label40"
        'PictureBox9
        Me.PictureBox9.AccessibleDescription = Nothing
        Me.PictureBox9.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Font = Nothing
        Me.PictureBox9.ImageLocation = Nothing
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        'Label152
        Me.Label152.AccessibleDescription = Nothing
        Me.Label152.AccessibleName = Nothing
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.ForeColor = System.Drawing.Color.White
        Me.Label152.Name = "Label152"
        'Label124
        Me.Label124.AccessibleDescription = Nothing
        Me.Label124.AccessibleName = Nothing
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Name = "Label124"
        'Label123
        Me.Label123.AccessibleDescription = Nothing
        Me.Label123.AccessibleName = Nothing
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Name = "Label123"
        'TabPage30
        Me.TabPage30.AccessibleDescription = Nothing
        Me.TabPage30.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage30, "TabPage30")
        Me.TabPage30.BackColor = System.Drawing.Color.Blue
        Me.TabPage30.BackgroundImage = Nothing
        Me.TabPage30.Controls.Add(Me.Label1)
        Me.TabPage30.Controls.Add(Me.Label103)
        Me.TabPage30.Controls.Add(Me.Label115)
        Me.TabPage30.Controls.Add(Me.btnRicercaMan)
        Me.TabPage30.Controls.Add(Me.Label99)
        Me.TabPage30.Controls.Add(Me.Label137)
        Me.TabPage30.Controls.Add(Me.Label104)
        Me.TabPage30.Controls.Add(Me.Label102)
        Me.TabPage30.Controls.Add(Me.Label33)
        Me.TabPage30.Controls.Add(Me.Label13)
        Me.TabPage30.Controls.Add(Me.btnOffline)
        Me.TabPage30.Controls.Add(Me.btnRicercaAut)
        Me.TabPage30.Controls.Add(Me.PictureBox3)
        Me.TabPage30.Font = Nothing
        Me.TabPage30.ForeColor = System.Drawing.Color.Black
        Me.TabPage30.Name = "TabPage30"
        'Label1
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        'Label103
        Me.Label103.AccessibleDescription = Nothing
        Me.Label103.AccessibleName = Nothing
        resources.ApplyResources(Me.Label103, "Label103")
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
    End Sub
End Class
