Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

#Region "Codice generato da COMPONENTI"
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr7)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr10)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr4)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr6)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr5)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr9)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr6)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr5)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr7)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr10)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr8)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr4)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr1)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr3)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr2)
        Me.DratefenGroupBox1.Font = Nothing
        Me.DratefenGroupBox1.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox1.Name = "DratefenGroupBox1"
        Me.DratefenGroupBox1.TabStop = False
        '
        'LabelBaud
        '
        Me.LabelBaud.AccessibleDescription = Nothing
        Me.LabelBaud.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelBaud, "LabelBaud")
        Me.LabelBaud.BackColor = System.Drawing.Color.Transparent
        Me.LabelBaud.ForeColor = System.Drawing.Color.White
        Me.LabelBaud.Name = "LabelBaud"
        '
        'LabelAddr
        '
        Me.LabelAddr.AccessibleDescription = Nothing
        Me.LabelAddr.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelAddr, "LabelAddr")
        Me.LabelAddr.BackColor = System.Drawing.Color.Transparent
        Me.LabelAddr.ForeColor = System.Drawing.Color.White
        Me.LabelAddr.Name = "LabelAddr"
        '
        'picSwitchAddr3
        '
        Me.picSwitchAddr3.AccessibleDescription = Nothing
        Me.picSwitchAddr3.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr3, "picSwitchAddr3")
        Me.picSwitchAddr3.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr3.Font = Nothing
        Me.picSwitchAddr3.ImageLocation = Nothing
        Me.picSwitchAddr3.Name = "picSwitchAddr3"
        Me.picSwitchAddr3.TabStop = False
        '
        'labelSwitchAddr8
        '
        Me.labelSwitchAddr8.AccessibleDescription = Nothing
        Me.labelSwitchAddr8.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr8, "labelSwitchAddr8")
        Me.labelSwitchAddr8.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr8.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr8.Name = "labelSwitchAddr8"
        '
        'picSwitchAddr2
        '
        Me.picSwitchAddr2.AccessibleDescription = Nothing
        Me.picSwitchAddr2.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr2, "picSwitchAddr2")
        Me.picSwitchAddr2.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr2.Font = Nothing
        Me.picSwitchAddr2.ImageLocation = Nothing
        Me.picSwitchAddr2.Name = "picSwitchAddr2"
        Me.picSwitchAddr2.TabStop = False
        '
        'picSwitchAddr9
        '
        Me.picSwitchAddr9.AccessibleDescription = Nothing
        Me.picSwitchAddr9.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr9, "picSwitchAddr9")
        Me.picSwitchAddr9.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr9.Font = Nothing
        Me.picSwitchAddr9.ImageLocation = Nothing
        Me.picSwitchAddr9.Name = "picSwitchAddr9"
        Me.picSwitchAddr9.TabStop = False
        '
        'picSwitchAddr1
        '
        Me.picSwitchAddr1.AccessibleDescription = Nothing
        Me.picSwitchAddr1.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr1, "picSwitchAddr1")
        Me.picSwitchAddr1.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr1.Font = Nothing
        Me.picSwitchAddr1.ImageLocation = Nothing
        Me.picSwitchAddr1.Name = "picSwitchAddr1"
        Me.picSwitchAddr1.TabStop = False
        '
        'labelSwitchAddr7
        '
        Me.labelSwitchAddr7.AccessibleDescription = Nothing
        Me.labelSwitchAddr7.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr7, "labelSwitchAddr7")
        Me.labelSwitchAddr7.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr7.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr7.Name = "labelSwitchAddr7"
        '
        'picSwitchAddr10
        '
        Me.picSwitchAddr10.AccessibleDescription = Nothing
        Me.picSwitchAddr10.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr10, "picSwitchAddr10")
        Me.picSwitchAddr10.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr10.Font = Nothing
        Me.picSwitchAddr10.ImageLocation = Nothing
        Me.picSwitchAddr10.Name = "picSwitchAddr10"
        Me.picSwitchAddr10.TabStop = False
        '
        'picSwitchAddr4
        '
        Me.picSwitchAddr4.AccessibleDescription = Nothing
        Me.picSwitchAddr4.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr4, "picSwitchAddr4")
        Me.picSwitchAddr4.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr4.Font = Nothing
        Me.picSwitchAddr4.ImageLocation = Nothing
        Me.picSwitchAddr4.Name = "picSwitchAddr4"
        Me.picSwitchAddr4.TabStop = False
        '
        'labelSwitchAddr6
        '
        Me.labelSwitchAddr6.AccessibleDescription = Nothing
        Me.labelSwitchAddr6.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr6, "labelSwitchAddr6")
        Me.labelSwitchAddr6.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr6.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr6.Name = "labelSwitchAddr6"
        '
        'picSwitchAddr5
        '
        Me.picSwitchAddr5.AccessibleDescription = Nothing
        Me.picSwitchAddr5.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr5, "picSwitchAddr5")
        Me.picSwitchAddr5.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr5.Font = Nothing
        Me.picSwitchAddr5.ImageLocation = Nothing
        Me.picSwitchAddr5.Name = "picSwitchAddr5"
        Me.picSwitchAddr5.TabStop = False
        '
        'labelSwitchAddr9
        '
        Me.labelSwitchAddr9.AccessibleDescription = Nothing
        Me.labelSwitchAddr9.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr9, "labelSwitchAddr9")
        Me.labelSwitchAddr9.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr9.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr9.Name = "labelSwitchAddr9"
        '
        'picSwitchAddr6
        '
        Me.picSwitchAddr6.AccessibleDescription = Nothing
        Me.picSwitchAddr6.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr6, "picSwitchAddr6")
        Me.picSwitchAddr6.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr6.Font = Nothing
        Me.picSwitchAddr6.ImageLocation = Nothing
        Me.picSwitchAddr6.Name = "picSwitchAddr6"
        Me.picSwitchAddr6.TabStop = False
        '
        'labelSwitchAddr5
        '
        Me.labelSwitchAddr5.AccessibleDescription = Nothing
        Me.labelSwitchAddr5.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr5, "labelSwitchAddr5")
        Me.labelSwitchAddr5.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr5.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr5.Name = "labelSwitchAddr5"
        '
        'picSwitchAddr7
        '
        Me.picSwitchAddr7.AccessibleDescription = Nothing
        Me.picSwitchAddr7.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr7, "picSwitchAddr7")
        Me.picSwitchAddr7.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr7.Font = Nothing
        Me.picSwitchAddr7.ImageLocation = Nothing
        Me.picSwitchAddr7.Name = "picSwitchAddr7"
        Me.picSwitchAddr7.TabStop = False
        '
        'labelSwitchAddr10
        '
        Me.labelSwitchAddr10.AccessibleDescription = Nothing
        Me.labelSwitchAddr10.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr10, "labelSwitchAddr10")
        Me.labelSwitchAddr10.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr10.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr10.Name = "labelSwitchAddr10"
        '
        'picSwitchAddr8
        '
        Me.picSwitchAddr8.AccessibleDescription = Nothing
        Me.picSwitchAddr8.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr8, "picSwitchAddr8")
        Me.picSwitchAddr8.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr8.Font = Nothing
        Me.picSwitchAddr8.ImageLocation = Nothing
        Me.picSwitchAddr8.Name = "picSwitchAddr8"
        Me.picSwitchAddr8.TabStop = False
        '
        'labelSwitchAddr4
        '
        Me.labelSwitchAddr4.AccessibleDescription = Nothing
        Me.labelSwitchAddr4.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr4, "labelSwitchAddr4")
        Me.labelSwitchAddr4.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr4.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr4.Name = "labelSwitchAddr4"
        '
        'labelSwitchAddr1
        '
        Me.labelSwitchAddr1.AccessibleDescription = Nothing
        Me.labelSwitchAddr1.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr1, "labelSwitchAddr1")
        Me.labelSwitchAddr1.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr1.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr1.Name = "labelSwitchAddr1"
        '
        'labelSwitchAddr3
        '
        Me.labelSwitchAddr3.AccessibleDescription = Nothing
        Me.labelSwitchAddr3.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr3, "labelSwitchAddr3")
        Me.labelSwitchAddr3.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr3.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr3.Name = "labelSwitchAddr3"
        '
        'labelSwitchAddr2
        '
        Me.labelSwitchAddr2.AccessibleDescription = Nothing
        Me.labelSwitchAddr2.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr2, "labelSwitchAddr2")
        Me.labelSwitchAddr2.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr2.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr2.Name = "labelSwitchAddr2"
        '
        'Btn_InviaCfg
        '
        Me.Btn_InviaCfg.AccessibleDescription = Nothing
        Me.Btn_InviaCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.Btn_InviaCfg, "Btn_InviaCfg")
        Me.Btn_InviaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Btn_InviaCfg.BackgroundImage = Nothing
        Me.Btn_InviaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_InviaCfg.Font = Nothing
        Me.Btn_InviaCfg.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.Btn_InviaCfg.Name = "Btn_InviaCfg"
        Me.Btn_InviaCfg.UseVisualStyleBackColor = False
        '
        'ButtonTornaMenuCfg
        '
        Me.ButtonTornaMenuCfg.AccessibleDescription = Nothing
        Me.ButtonTornaMenuCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonTornaMenuCfg, "ButtonTornaMenuCfg")
        Me.ButtonTornaMenuCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonTornaMenuCfg.BackgroundImage = My.Resources.Resources.torna_menu
        Me.ButtonTornaMenuCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTornaMenuCfg.Font = Nothing
        Me.ButtonTornaMenuCfg.Name = "ButtonTornaMenuCfg"
        Me.ButtonTornaMenuCfg.UseVisualStyleBackColor = False
        '
        'btnSaveCfgFile
        '
        Me.btnSaveCfgFile.AccessibleDescription = Nothing
        Me.btnSaveCfgFile.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSaveCfgFile, "btnSaveCfgFile")
        Me.btnSaveCfgFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSaveCfgFile.BackgroundImage = Nothing
        Me.btnSaveCfgFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveCfgFile.Font = Nothing
        Me.btnSaveCfgFile.Image = My.Resources.Resources.salva_su_file_trasp
        Me.btnSaveCfgFile.Name = "btnSaveCfgFile"
        Me.btnSaveCfgFile.UseVisualStyleBackColor = False
        '
        'TabPage27
        '
        Me.TabPage27.AccessibleDescription = Nothing
        Me.TabPage27.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage27, "TabPage27")
        Me.TabPage27.BackColor = System.Drawing.Color.Blue
        Me.TabPage27.BackgroundImage = Nothing
        Me.TabPage27.Controls.Add(Me.Label125)
        Me.TabPage27.Controls.Add(Me.Label36)
        Me.TabPage27.Controls.Add(Me.Label10)
        Me.TabPage27.Controls.Add(Me.Label6)
        Me.TabPage27.Controls.Add(Me.btnTestCfg)
        Me.TabPage27.Controls.Add(Me.btnModCfg)
        Me.TabPage27.Controls.Add(Me.btnNuovaCfg)
        Me.TabPage27.Font = Nothing
        Me.TabPage27.ForeColor = System.Drawing.Color.Black
        Me.TabPage27.Name = "TabPage27"
        '
        'Label125
        '
        Me.Label125.AccessibleDescription = Nothing
        Me.Label125.AccessibleName = Nothing
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Name = "Label125"
        '
        'Label36
        '
        Me.Label36.AccessibleDescription = Nothing
        Me.Label36.AccessibleName = Nothing
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Name = "Label36"
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Name = "Label10"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Name = "Label6"
        '
        'btnTestCfg
        '
        Me.btnTestCfg.AccessibleDescription = Nothing
        Me.btnTestCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.btnTestCfg, "btnTestCfg")
        Me.btnTestCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnTestCfg.BackgroundImage = Nothing
        Me.btnTestCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestCfg.Font = Nothing
        Me.btnTestCfg.Image = My.Resources.Resources.prova_conf_trasp
        Me.btnTestCfg.Name = "btnTestCfg"
        Me.btnTestCfg.UseVisualStyleBackColor = False
        '
        'btnModCfg
        '
        Me.btnModCfg.AccessibleDescription = Nothing
        Me.btnModCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.btnModCfg, "btnModCfg")
        Me.btnModCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnModCfg.BackgroundImage = Nothing
        Me.btnModCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModCfg.Font = Nothing
        Me.btnModCfg.Image = My.Resources.Resources.apri_conf_trasp_z
        Me.btnModCfg.Name = "btnModCfg"
        Me.btnModCfg.UseVisualStyleBackColor = False
        '
        'btnNuovaCfg
        '
        Me.btnNuovaCfg.AccessibleDescription = Nothing
        Me.btnNuovaCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNuovaCfg, "btnNuovaCfg")
        Me.btnNuovaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnNuovaCfg.BackgroundImage = Nothing
        Me.btnNuovaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNuovaCfg.Font = Nothing
        Me.btnNuovaCfg.Image = My.Resources.Resources.new_conf_trasp
        Me.btnNuovaCfg.Name = "btnNuovaCfg"
        Me.btnNuovaCfg.UseVisualStyleBackColor = False
        '
        'TabPage28
        '
        Me.TabPage28.AccessibleDescription = Nothing
        Me.TabPage28.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage28, "TabPage28")
        Me.TabPage28.BackColor = System.Drawing.Color.Blue
        Me.TabPage28.BackgroundImage = Nothing
        Me.TabPage28.Controls.Add(Me.Label100)
        Me.TabPage28.Controls.Add(Me.Label35)
        Me.TabPage28.Controls.Add(Me.Label34)
        Me.TabPage28.Controls.Add(Me.pBar2)
        Me.TabPage28.Controls.Add(Me.btnLoadStrum)
        Me.TabPage28.Controls.Add(Me.btnLoadFile)
        Me.TabPage28.Font = Nothing
        Me.TabPage28.ForeColor = System.Drawing.Color.Black
        Me.TabPage28.Name = "TabPage28"
        '
        'Label100
        '
        Me.Label100.AccessibleDescription = Nothing
        Me.Label100.AccessibleName = Nothing
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Name = "Label100"
        '
        'Label35
        '
        Me.Label35.AccessibleDescription = Nothing
        Me.Label35.AccessibleName = Nothing
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        Me.Label34.AccessibleDescription = Nothing
        Me.Label34.AccessibleName = Nothing
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Name = "Label34"
        '
        'pBar2
        '
        Me.pBar2.AccessibleDescription = Nothing
        Me.pBar2.AccessibleName = Nothing
        resources.ApplyResources(Me.pBar2, "pBar2")
        Me.pBar2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBar2.BackgroundImage = Nothing
        Me.pBar2.Font = Nothing
        Me.pBar2.Name = "pBar2"
        Me.pBar2.Value = 35
        '
        'btnLoadStrum
        '
        Me.btnLoadStrum.AccessibleDescription = Nothing
        Me.btnLoadStrum.AccessibleName = Nothing
        resources.ApplyResources(Me.btnLoadStrum, "btnLoadStrum")
        Me.btnLoadStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadStrum.BackgroundImage = Nothing
        Me.btnLoadStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadStrum.Font = Nothing
        Me.btnLoadStrum.Image = My.Resources.Resources.apri_da_z_trasp
        Me.btnLoadStrum.Name = "btnLoadStrum"
        Me.btnLoadStrum.UseVisualStyleBackColor = False
        '
        'btnLoadFile
        '
        Me.btnLoadFile.AccessibleDescription = Nothing
        Me.btnLoadFile.AccessibleName = Nothing
        resources.ApplyResources(Me.btnLoadFile, "btnLoadFile")
        Me.btnLoadFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadFile.BackgroundImage = Nothing
        Me.btnLoadFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadFile.Font = Nothing
        Me.btnLoadFile.Image = My.Resources.Resources.apri_da_file_trasp
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.UseVisualStyleBackColor = False
        '
        'TabPage29
        '
        Me.TabPage29.AccessibleDescription = Nothing
        Me.TabPage29.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.BackColor = System.Drawing.Color.Blue
        Me.TabPage29.BackgroundImage = Nothing
        Me.TabPage29.Controls.Add(Me.Label168)
        Me.TabPage29.Controls.Add(Me.Label101)
        Me.TabPage29.Controls.Add(Me.Label37)
        Me.TabPage29.Controls.Add(Me.Label5)
        Me.TabPage29.Controls.Add(Me.btnSendMultipleStrum)
        Me.TabPage29.Controls.Add(Me.pBar3)
        Me.TabPage29.Controls.Add(Me.btnSendStrum)
        Me.TabPage29.Controls.Add(Me.btnChangeCfg)
        Me.TabPage29.Font = Nothing
        Me.TabPage29.ForeColor = System.Drawing.Color.Black
        Me.TabPage29.Name = "TabPage29"
        '
        'Label168
        '
        Me.Label168.AccessibleDescription = Nothing
        Me.Label168.AccessibleName = Nothing
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Name = "Label168"
        '
        'Label101
        '
        Me.Label101.AccessibleDescription = Nothing
        Me.Label101.AccessibleName = Nothing
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Name = "Label101"
        '
        'Label37
        '
        Me.Label37.AccessibleDescription = Nothing
        Me.Label37.AccessibleName = Nothing
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Name = "Label37"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        '
        'btnSendMultipleStrum
        '
        Me.btnSendMultipleStrum.AccessibleDescription = Nothing
        Me.btnSendMultipleStrum.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSendMultipleStrum, "btnSendMultipleStrum")
        Me.btnSendMultipleStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSendMultipleStrum.BackgroundImage = Nothing
        Me.btnSendMultipleStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendMultipleStrum.Font = Nothing
        Me.btnSendMultipleStrum.Image = My.Resources.Resources.invia_a_z_multipli_trasp
        Me.btnSendMultipleStrum.Name = "btnSendMultipleStrum"
        Me.btnSendMultipleStrum.UseVisualStyleBackColor = False
        '
        'pBar3
        '
        Me.pBar3.AccessibleDescription = Nothing
        Me.pBar3.AccessibleName = Nothing
        resources.ApplyResources(Me.pBar3, "pBar3")
        Me.pBar3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBar3.BackgroundImage = Nothing
        Me.pBar3.Font = Nothing
        Me.pBar3.Name = "pBar3"
        Me.pBar3.Value = 35
        '
        'btnSendStrum
        '
        Me.btnSendStrum.AccessibleDescription = Nothing
        Me.btnSendStrum.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSendStrum, "btnSendStrum")
        Me.btnSendStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSendStrum.BackgroundImage = Nothing
        Me.btnSendStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendStrum.Font = Nothing
        Me.btnSendStrum.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.btnSendStrum.Name = "btnSendStrum"
        Me.btnSendStrum.UseVisualStyleBackColor = False
        '
        'btnChangeCfg
        '
        Me.btnChangeCfg.AccessibleDescription = Nothing
        Me.btnChangeCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.btnChangeCfg, "btnChangeCfg")
        Me.btnChangeCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnChangeCfg.BackgroundImage = Nothing
        Me.btnChangeCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeCfg.Font = Nothing
        Me.btnChangeCfg.Image = My.Resources.Resources.modifica_trasp
        Me.btnChangeCfg.Name = "btnChangeCfg"
        Me.btnChangeCfg.UseVisualStyleBackColor = False
        '
        'TabPage33
        '
        Me.TabPage33.AccessibleDescription = Nothing
        Me.TabPage33.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.BackColor = System.Drawing.Color.Blue
        Me.TabPage33.BackgroundImage = Nothing
        Me.TabPage33.Controls.Add(Me.gboxTestConf8)
        Me.TabPage33.Controls.Add(Me.gboxTestConf7)
        Me.TabPage33.Controls.Add(Me.gboxTestConf6)
        Me.TabPage33.Controls.Add(Me.gboxTestConf5)
        Me.TabPage33.Controls.Add(Me.gboxTestConf4)
        Me.TabPage33.Controls.Add(Me.gboxTestConf3)
        Me.TabPage33.Controls.Add(Me.gboxTestConf2)
        Me.TabPage33.Controls.Add(Me.pBarReading)
        Me.TabPage33.Controls.Add(Me.gboxTestConf1)
        Me.TabPage33.Controls.Add(Me.Label113)
        Me.TabPage33.Font = Nothing
        Me.TabPage33.ForeColor = System.Drawing.Color.Black
        Me.TabPage33.Name = "TabPage33"
        '
        'gboxTestConf8
        '
        Me.gboxTestConf8.AccessibleDescription = Nothing
        Me.gboxTestConf8.AccessibleName = Nothing
        resources.ApplyResources(Me.gboxTestConf8, "gboxTestConf8")
        Me.gboxTestConf8.BackgroundImage = Nothing
        Me.gboxTestConf8.Controls.Add(Me.PictureBoxGuastoCanale8)
        Me.gboxTestConf8.Controls.Add(Me.Label74)
        Me.gboxTestConf8.Controls.Add(Me.TextBoxGiuntofreddo8)
        Me.gboxTestConf8.Controls.Add(Me.Label75)
        Me.gboxTestConf8.Controls.Add(Me.TextBoxMisuraFloat8)
        Me.gboxTestConf8.Controls.Add(Me.Label77)
        Me.gboxTestConf8.Controls.Add(Me.PictureBoxGuastoSensore8)
        Me.gboxTestConf8.Controls.Add(Me.Label78)
        Me.gboxTestConf8.Font = Nothing
        Me.gboxTestConf8.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf8.Name = "gboxTestConf8"
        Me.gboxTestConf8.TabStop = False
        '
        'PictureBoxGuastoCanale8
        '
        Me.PictureBoxGuastoCanale8.AccessibleDescription = Nothing
        Me.PictureBoxGuastoCanale8.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoCanale8, "PictureBoxGuastoCanale8")
        Me.PictureBoxGuastoCanale8.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoCanale8.Font = Nothing
        Me.PictureBoxGuastoCanale8.ImageLocation = Nothing
        Me.PictureBoxGuastoCanale8.Name = "PictureBoxGuastoCanale8"
        Me.PictureBoxGuastoCanale8.TabStop = False
        '
        'Label74
        '
        Me.Label74.AccessibleDescription = Nothing
        Me.Label74.AccessibleName = Nothing
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Name = "Label74"
        '
        'TextBoxGiuntofreddo8
        '
        Me.TextBoxGiuntofreddo8.AccessibleDescription = Nothing
        Me.TextBoxGiuntofreddo8.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxGiuntofreddo8, "TextBoxGiuntofreddo8")
        Me.TextBoxGiuntofreddo8.BackgroundImage = Nothing
        Me.TextBoxGiuntofreddo8.Name = "TextBoxGiuntofreddo8"
        '
        'Label75
        '
        Me.Label75.AccessibleDescription = Nothing
        Me.Label75.AccessibleName = Nothing
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Name = "Label75"
        '
        'TextBoxMisuraFloat8
        '
        Me.TextBoxMisuraFloat8.AccessibleDescription = Nothing
        Me.TextBoxMisuraFloat8.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraFloat8, "TextBoxMisuraFloat8")
        Me.TextBoxMisuraFloat8.BackgroundImage = Nothing
        Me.TextBoxMisuraFloat8.Name = "TextBoxMisuraFloat8"
        '
        'Label77
        '
        Me.Label77.AccessibleDescription = Nothing
        Me.Label77.AccessibleName = Nothing
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Name = "Label77"
        '
        'PictureBoxGuastoSensore8
        '
        Me.PictureBoxGuastoSensore8.AccessibleDescription = Nothing
        Me.PictureBoxGuastoSensore8.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoSensore8, "PictureBoxGuastoSensore8")
        Me.PictureBoxGuastoSensore8.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoSensore8.Font = Nothing
        Me.PictureBoxGuastoSensore8.ImageLocation = Nothing
        Me.PictureBoxGuastoSensore8.Name = "PictureBoxGuastoSensore8"
        Me.PictureBoxGuastoSensore8.TabStop = False
        '
        'Label78
        '
        Me.Label78.AccessibleDescription = Nothing
        Me.Label78.AccessibleName = Nothing
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Name = "Label78"
        '
        'gboxTestConf7
        '
        Me.gboxTestConf7.AccessibleDescription = Nothing
        Me.gboxTestConf7.AccessibleName = Nothing
        resources.ApplyResources(Me.gboxTestConf7, "gboxTestConf7")
        Me.gboxTestConf7.BackgroundImage = Nothing
        Me.gboxTestConf7.Controls.Add(Me.PictureBoxGuastoCanale7)
        Me.gboxTestConf7.Controls.Add(Me.Label80)
        Me.gboxTestConf7.Controls.Add(Me.TextBoxGiuntofreddo7)
        Me.gboxTestConf7.Controls.Add(Me.Label82)
        Me.gboxTestConf7.Controls.Add(Me.TextBoxMisuraFloat7)
        Me.gboxTestConf7.Controls.Add(Me.Label83)
        Me.gboxTestConf7.Controls.Add(Me.PictureBoxGuastoSensore7)
        Me.gboxTestConf7.Controls.Add(Me.Label90)
        Me.gboxTestConf7.Font = Nothing
        Me.gboxTestConf7.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf7.Name = "gboxTestConf7"
        Me.gboxTestConf7.TabStop = False
        '
        'PictureBoxGuastoCanale7
        '
        Me.PictureBoxGuastoCanale7.AccessibleDescription = Nothing
        Me.PictureBoxGuastoCanale7.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoCanale7, "PictureBoxGuastoCanale7")
        Me.PictureBoxGuastoCanale7.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoCanale7.Font = Nothing
        Me.PictureBoxGuastoCanale7.ImageLocation = Nothing
        Me.PictureBoxGuastoCanale7.Name = "PictureBoxGuastoCanale7"
        Me.PictureBoxGuastoCanale7.TabStop = False
        '
        'Label80
        '
        Me.Label80.AccessibleDescription = Nothing
        Me.Label80.AccessibleName = Nothing
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Name = "Label80"
        '
        'TextBoxGiuntofreddo7
        '
        Me.TextBoxGiuntofreddo7.AccessibleDescription = Nothing
        Me.TextBoxGiuntofreddo7.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxGiuntofreddo7, "TextBoxGiuntofreddo7")
        Me.TextBoxGiuntofreddo7.BackgroundImage = Nothing
        Me.TextBoxGiuntofreddo7.Name = "TextBoxGiuntofreddo7"
        '
        'Label82
        '
        Me.Label82.AccessibleDescription = Nothing
        Me.Label82.AccessibleName = Nothing
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Name = "Label82"
        '
        'TextBoxMisuraFloat7
        '
        Me.TextBoxMisuraFloat7.AccessibleDescription = Nothing
        Me.TextBoxMisuraFloat7.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraFloat7, "TextBoxMisuraFloat7")
        Me.TextBoxMisuraFloat7.BackgroundImage = Nothing
        Me.TextBoxMisuraFloat7.Name = "TextBoxMisuraFloat7"
        '
        'Label83
        '
        Me.Label83.AccessibleDescription = Nothing
        Me.Label83.AccessibleName = Nothing
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Name = "Label83"
        '
        'PictureBoxGuastoSensore7
        '
        Me.PictureBoxGuastoSensore7.AccessibleDescription = Nothing
        Me.PictureBoxGuastoSensore7.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoSensore7, "PictureBoxGuastoSensore7")
        Me.PictureBoxGuastoSensore7.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoSensore7.Font = Nothing
        Me.PictureBoxGuastoSensore7.ImageLocation = Nothing
        Me.PictureBoxGuastoSensore7.Name = "PictureBoxGuastoSensore7"
        Me.PictureBoxGuastoSensore7.TabStop = False
        '
        'Label90
        '
        Me.Label90.AccessibleDescription = Nothing
        Me.Label90.AccessibleName = Nothing
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Name = "Label90"
        '
        'gboxTestConf6
        '
        Me.gboxTestConf6.AccessibleDescription = Nothing
        Me.gboxTestConf6.AccessibleName = Nothing
        resources.ApplyResources(Me.gboxTestConf6, "gboxTestConf6")
        Me.gboxTestConf6.BackgroundImage = Nothing
        Me.gboxTestConf6.Controls.Add(Me.PictureBoxGuastoCanale6)
        Me.gboxTestConf6.Controls.Add(Me.Label91)
        Me.gboxTestConf6.Controls.Add(Me.TextBoxGiuntofreddo6)
        Me.gboxTestConf6.Controls.Add(Me.Label93)
        Me.gboxTestConf6.Controls.Add(Me.TextBoxMisuraFloat6)
        Me.gboxTestConf6.Controls.Add(Me.Label97)
        Me.gboxTestConf6.Controls.Add(Me.PictureBoxGuastoSensore6)
        Me.gboxTestConf6.Controls.Add(Me.Label98)
        Me.gboxTestConf6.Font = Nothing
        Me.gboxTestConf6.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf6.Name = "gboxTestConf6"
        Me.gboxTestConf6.TabStop = False
        '
        'PictureBoxGuastoCanale6
        '
        Me.PictureBoxGuastoCanale6.AccessibleDescription = Nothing
        Me.PictureBoxGuastoCanale6.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoCanale6, "PictureBoxGuastoCanale6")
        Me.PictureBoxGuastoCanale6.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoCanale6.Font = Nothing
        Me.PictureBoxGuastoCanale6.ImageLocation = Nothing
        Me.PictureBoxGuastoCanale6.Name = "PictureBoxGuastoCanale6"
        Me.PictureBoxGuastoCanale6.TabStop = False
        '
        'Label91
        '
        Me.Label91.AccessibleDescription = Nothing
        Me.Label91.AccessibleName = Nothing
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Name = "Label91"
        '
        'TextBoxGiuntofreddo6
        '
        Me.TextBoxGiuntofreddo6.AccessibleDescription = Nothing
        Me.TextBoxGiuntofreddo6.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxGiuntofreddo6, "TextBoxGiuntofreddo6")
        Me.TextBoxGiuntofreddo6.BackgroundImage = Nothing
        Me.TextBoxGiuntofreddo6.Name = "TextBoxGiuntofreddo6"
        '
        'Label93
        '
        Me.Label93.AccessibleDescription = Nothing
        Me.Label93.AccessibleName = Nothing
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Name = "Label93"
        '
        'TextBoxMisuraFloat6
        '
        Me.TextBoxMisuraFloat6.AccessibleDescription = Nothing
        Me.TextBoxMisuraFloat6.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraFloat6, "TextBoxMisuraFloat6")
        Me.TextBoxMisuraFloat6.BackgroundImage = Nothing
        Me.TextBoxMisuraFloat6.Name = "TextBoxMisuraFloat6"
        '
        'Label97
        '
        Me.Label97.AccessibleDescription = Nothing
        Me.Label97.AccessibleName = Nothing
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Name = "Label97"
        '
        'PictureBoxGuastoSensore6
        '
        Me.PictureBoxGuastoSensore6.AccessibleDescription = Nothing
        Me.PictureBoxGuastoSensore6.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoSensore6, "PictureBoxGuastoSensore6")
        Me.PictureBoxGuastoSensore6.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoSensore6.Font = Nothing
        Me.PictureBoxGuastoSensore6.ImageLocation = Nothing
        Me.PictureBoxGuastoSensore6.Name = "PictureBoxGuastoSensore6"
        Me.PictureBoxGuastoSensore6.TabStop = False
        '
        'Label98
        '
        Me.Label98.AccessibleDescription = Nothing
        Me.Label98.AccessibleName = Nothing
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Name = "Label98"
        '
        'gboxTestConf5
        '
        Me.gboxTestConf5.AccessibleDescription = Nothing
        Me.gboxTestConf5.AccessibleName = Nothing
        resources.ApplyResources(Me.gboxTestConf5, "gboxTestConf5")
        Me.gboxTestConf5.BackgroundImage = Nothing
        Me.gboxTestConf5.Controls.Add(Me.PictureBoxGuastoCanale5)
        Me.gboxTestConf5.Controls.Add(Me.Label108)
        Me.gboxTestConf5.Controls.Add(Me.TextBoxGiuntofreddo5)
        Me.gboxTestConf5.Controls.Add(Me.Label117)
        Me.gboxTestConf5.Controls.Add(Me.TextBoxMisuraFloat5)
        Me.gboxTestConf5.Controls.Add(Me.Label118)
        Me.gboxTestConf5.Controls.Add(Me.PictureBoxGuastoSensore5)
        Me.gboxTestConf5.Controls.Add(Me.Label120)
        Me.gboxTestConf5.Font = Nothing
        Me.gboxTestConf5.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf5.Name = "gboxTestConf5"
        Me.gboxTestConf5.TabStop = False
        '
        'PictureBoxGuastoCanale5
        '
        Me.PictureBoxGuastoCanale5.AccessibleDescription = Nothing
        Me.PictureBoxGuastoCanale5.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoCanale5, "PictureBoxGuastoCanale5")
        Me.PictureBoxGuastoCanale5.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoCanale5.Font = Nothing
        Me.PictureBoxGuastoCanale5.ImageLocation = Nothing
        Me.PictureBoxGuastoCanale5.Name = "PictureBoxGuastoCanale5"
        Me.PictureBoxGuastoCanale5.TabStop = False
        '
        'Label108
        '
        Me.Label108.AccessibleDescription = Nothing
        Me.Label108.AccessibleName = Nothing
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Name = "Label108"
        '
        'TextBoxGiuntofreddo5
        '
        Me.TextBoxGiuntofreddo5.AccessibleDescription = Nothing
        Me.TextBoxGiuntofreddo5.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxGiuntofreddo5, "TextBoxGiuntofreddo5")
        Me.TextBoxGiuntofreddo5.BackgroundImage = Nothing
        Me.TextBoxGiuntofreddo5.Name = "TextBoxGiuntofreddo5"
        '
        'Label117
        '
        Me.Label117.AccessibleDescription = Nothing
        Me.Label117.AccessibleName = Nothing
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Name = "Label117"
        '
        'TextBoxMisuraFloat5
        '
        Me.TextBoxMisuraFloat5.AccessibleDescription = Nothing
        Me.TextBoxMisuraFloat5.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraFloat5, "TextBoxMisuraFloat5")
        Me.TextBoxMisuraFloat5.BackgroundImage = Nothing
        Me.TextBoxMisuraFloat5.Name = "TextBoxMisuraFloat5"
        '
        'Label118
        '
        Me.Label118.AccessibleDescription = Nothing
        Me.Label118.AccessibleName = Nothing
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Name = "Label118"
        '
        'PictureBoxGuastoSensore5
        '
        Me.PictureBoxGuastoSensore5.AccessibleDescription = Nothing
        Me.PictureBoxGuastoSensore5.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoSensore5, "PictureBoxGuastoSensore5")
        Me.PictureBoxGuastoSensore5.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoSensore5.Font = Nothing
        Me.PictureBoxGuastoSensore5.ImageLocation = Nothing
        Me.PictureBoxGuastoSensore5.Name = "PictureBoxGuastoSensore5"
        Me.PictureBoxGuastoSensore5.TabStop = False
        '
        'Label120
        '
        Me.Label120.AccessibleDescription = Nothing
        Me.Label120.AccessibleName = Nothing
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Name = "Label120"
        '
        'gboxTestConf4
        '
        Me.gboxTestConf4.AccessibleDescription = Nothing
        Me.gboxTestConf4.AccessibleName = Nothing
        resources.ApplyResources(Me.gboxTestConf4, "gboxTestConf4")
        Me.gboxTestConf4.BackgroundImage = Nothing
        Me.gboxTestConf4.Controls.Add(Me.PictureBoxGuastoCanale4)
        Me.gboxTestConf4.Controls.Add(Me.Label47)
        Me.gboxTestConf4.Controls.Add(Me.TextBoxGiuntofreddo4)
        Me.gboxTestConf4.Controls.Add(Me.Label61)
        Me.gboxTestConf4.Controls.Add(Me.TextBoxMisuraFloat4)
        Me.gboxTestConf4.Controls.Add(Me.Label62)
        Me.gboxTestConf4.Controls.Add(Me.PictureBoxGuastoSensore4)
        Me.gboxTestConf4.Controls.Add(Me.Label63)
        Me.gboxTestConf4.Font = Nothing
        Me.gboxTestConf4.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf4.Name = "gboxTestConf4"
        Me.gboxTestConf4.TabStop = False
        '
        'PictureBoxGuastoCanale4
        '
        Me.PictureBoxGuastoCanale4.AccessibleDescription = Nothing
        Me.PictureBoxGuastoCanale4.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoCanale4, "PictureBoxGuastoCanale4")
        Me.PictureBoxGuastoCanale4.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoCanale4.Font = Nothing
        Me.PictureBoxGuastoCanale4.ImageLocation = Nothing
        Me.PictureBoxGuastoCanale4.Name = "PictureBoxGuastoCanale4"
        Me.PictureBoxGuastoCanale4.TabStop = False
        '
        'Label47
        '
        Me.Label47.AccessibleDescription = Nothing
        Me.Label47.AccessibleName = Nothing
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Name = "Label47"
        '
        'TextBoxGiuntofreddo4
        '
        Me.TextBoxGiuntofreddo4.AccessibleDescription = Nothing
        Me.TextBoxGiuntofreddo4.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxGiuntofreddo4, "TextBoxGiuntofreddo4")
        Me.TextBoxGiuntofreddo4.BackgroundImage = Nothing
        Me.TextBoxGiuntofreddo4.Name = "TextBoxGiuntofreddo4"
        '
        'Label61
        '
        Me.Label61.AccessibleDescription = Nothing
        Me.Label61.AccessibleName = Nothing
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Name = "Label61"
        '
        'TextBoxMisuraFloat4
        '
        Me.TextBoxMisuraFloat4.AccessibleDescription = Nothing
        Me.TextBoxMisuraFloat4.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraFloat4, "TextBoxMisuraFloat4")
        Me.TextBoxMisuraFloat4.BackgroundImage = Nothing
        Me.TextBoxMisuraFloat4.Name = "TextBoxMisuraFloat4"
        '
        'Label62
        '
        Me.Label62.AccessibleDescription = Nothing
        Me.Label62.AccessibleName = Nothing
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Name = "Label62"
        '
        'PictureBoxGuastoSensore4
        '
        Me.PictureBoxGuastoSensore4.AccessibleDescription = Nothing
        Me.PictureBoxGuastoSensore4.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoSensore4, "PictureBoxGuastoSensore4")
        Me.PictureBoxGuastoSensore4.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoSensore4.Font = Nothing
        Me.PictureBoxGuastoSensore4.ImageLocation = Nothing
        Me.PictureBoxGuastoSensore4.Name = "PictureBoxGuastoSensore4"
        Me.PictureBoxGuastoSensore4.TabStop = False
        '
        'Label63
        '
        Me.Label63.AccessibleDescription = Nothing
        Me.Label63.AccessibleName = Nothing
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Name = "Label63"
        '
        'gboxTestConf3
        '
        Me.gboxTestConf3.AccessibleDescription = Nothing
        Me.gboxTestConf3.AccessibleName = Nothing
        resources.ApplyResources(Me.gboxTestConf3, "gboxTestConf3")
        Me.gboxTestConf3.BackgroundImage = Nothing
        Me.gboxTestConf3.Controls.Add(Me.PictureBoxGuastoCanale3)
        Me.gboxTestConf3.Controls.Add(Me.Label68)
        Me.gboxTestConf3.Controls.Add(Me.TextBoxGiuntofreddo3)
        Me.gboxTestConf3.Controls.Add(Me.Label69)
        Me.gboxTestConf3.Controls.Add(Me.TextBoxMisuraFloat3)
        Me.gboxTestConf3.Controls.Add(Me.Label70)
        Me.gboxTestConf3.Controls.Add(Me.PictureBoxGuastoSensore3)
        Me.gboxTestConf3.Controls.Add(Me.Label72)
        Me.gboxTestConf3.Font = Nothing
        Me.gboxTestConf3.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf3.Name = "gboxTestConf3"
        Me.gboxTestConf3.TabStop = False
        '
        'PictureBoxGuastoCanale3
        '
        Me.PictureBoxGuastoCanale3.AccessibleDescription = Nothing
        Me.PictureBoxGuastoCanale3.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoCanale3, "PictureBoxGuastoCanale3")
        Me.PictureBoxGuastoCanale3.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoCanale3.Font = Nothing
        Me.PictureBoxGuastoCanale3.ImageLocation = Nothing
        Me.PictureBoxGuastoCanale3.Name = "PictureBoxGuastoCanale3"
        Me.PictureBoxGuastoCanale3.TabStop = False
        '
        'Label68
        '
        Me.Label68.AccessibleDescription = Nothing
        Me.Label68.AccessibleName = Nothing
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Name = "Label68"
        '
        'TextBoxGiuntofreddo3
        '
        Me.TextBoxGiuntofreddo3.AccessibleDescription = Nothing
        Me.TextBoxGiuntofreddo3.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxGiuntofreddo3, "TextBoxGiuntofreddo3")
        Me.TextBoxGiuntofreddo3.BackgroundImage = Nothing
        Me.TextBoxGiuntofreddo3.Name = "TextBoxGiuntofreddo3"
        '
        'Label69
        '
        Me.Label69.AccessibleDescription = Nothing
        Me.Label69.AccessibleName = Nothing
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Name = "Label69"
        '
        'TextBoxMisuraFloat3
        '
        Me.TextBoxMisuraFloat3.AccessibleDescription = Nothing
        Me.TextBoxMisuraFloat3.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraFloat3, "TextBoxMisuraFloat3")
        Me.TextBoxMisuraFloat3.BackgroundImage = Nothing
        Me.TextBoxMisuraFloat3.Name = "TextBoxMisuraFloat3"
        '
        'Label70
        '
        Me.Label70.AccessibleDescription = Nothing
        Me.Label70.AccessibleName = Nothing
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Name = "Label70"
        '
        'PictureBoxGuastoSensore3
        '
        Me.PictureBoxGuastoSensore3.AccessibleDescription = Nothing
        Me.PictureBoxGuastoSensore3.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoSensore3, "PictureBoxGuastoSensore3")
        Me.PictureBoxGuastoSensore3.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoSensore3.Font = Nothing
        Me.PictureBoxGuastoSensore3.ImageLocation = Nothing
        Me.PictureBoxGuastoSensore3.Name = "PictureBoxGuastoSensore3"
        Me.PictureBoxGuastoSensore3.TabStop = False
        '
        'Label72
        '
        Me.Label72.AccessibleDescription = Nothing
        Me.Label72.AccessibleName = Nothing
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Name = "Label72"
        '
        'gboxTestConf2
        '
        Me.gboxTestConf2.AccessibleDescription = Nothing
        Me.gboxTestConf2.AccessibleName = Nothing
        resources.ApplyResources(Me.gboxTestConf2, "gboxTestConf2")
        Me.gboxTestConf2.BackgroundImage = Nothing
        Me.gboxTestConf2.Controls.Add(Me.PictureBoxGuastoCanale2)
        Me.gboxTestConf2.Controls.Add(Me.Label3)
        Me.gboxTestConf2.Controls.Add(Me.TextBoxGiuntofreddo2)
        Me.gboxTestConf2.Controls.Add(Me.Label4)
        Me.gboxTestConf2.Controls.Add(Me.TextBoxMisuraFloat2)
        Me.gboxTestConf2.Controls.Add(Me.Label11)
        Me.gboxTestConf2.Controls.Add(Me.PictureBoxGuastoSensore2)
        Me.gboxTestConf2.Controls.Add(Me.Label16)
        Me.gboxTestConf2.Font = Nothing
        Me.gboxTestConf2.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf2.Name = "gboxTestConf2"
        Me.gboxTestConf2.TabStop = False
        '
        'PictureBoxGuastoCanale2
        '
        Me.PictureBoxGuastoCanale2.AccessibleDescription = Nothing
        Me.PictureBoxGuastoCanale2.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoCanale2, "PictureBoxGuastoCanale2")
        Me.PictureBoxGuastoCanale2.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoCanale2.Font = Nothing
        Me.PictureBoxGuastoCanale2.ImageLocation = Nothing
        Me.PictureBoxGuastoCanale2.Name = "PictureBoxGuastoCanale2"
        Me.PictureBoxGuastoCanale2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'TextBoxGiuntofreddo2
        '
        Me.TextBoxGiuntofreddo2.AccessibleDescription = Nothing
        Me.TextBoxGiuntofreddo2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxGiuntofreddo2, "TextBoxGiuntofreddo2")
        Me.TextBoxGiuntofreddo2.BackgroundImage = Nothing
        Me.TextBoxGiuntofreddo2.Name = "TextBoxGiuntofreddo2"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Name = "Label4"
        '
        'TextBoxMisuraFloat2
        '
        Me.TextBoxMisuraFloat2.AccessibleDescription = Nothing
        Me.TextBoxMisuraFloat2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraFloat2, "TextBoxMisuraFloat2")
        Me.TextBoxMisuraFloat2.BackgroundImage = Nothing
        Me.TextBoxMisuraFloat2.Name = "TextBoxMisuraFloat2"
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Name = "Label11"
        '
        'PictureBoxGuastoSensore2
        '
        Me.PictureBoxGuastoSensore2.AccessibleDescription = Nothing
        Me.PictureBoxGuastoSensore2.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoSensore2, "PictureBoxGuastoSensore2")
        Me.PictureBoxGuastoSensore2.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoSensore2.Font = Nothing
        Me.PictureBoxGuastoSensore2.ImageLocation = Nothing
        Me.PictureBoxGuastoSensore2.Name = "PictureBoxGuastoSensore2"
        Me.PictureBoxGuastoSensore2.TabStop = False
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = Nothing
        Me.Label16.AccessibleName = Nothing
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Name = "Label16"
        '
        'pBarReading
        '
        Me.pBarReading.AccessibleDescription = Nothing
        Me.pBarReading.AccessibleName = Nothing
        resources.ApplyResources(Me.pBarReading, "pBarReading")
        Me.pBarReading.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBarReading.BackgroundImage = Nothing
        Me.pBarReading.Font = Nothing
        Me.pBarReading.Name = "pBarReading"
        Me.pBarReading.Value = 35
        '
        'gboxTestConf1
        '
        Me.gboxTestConf1.AccessibleDescription = Nothing
        Me.gboxTestConf1.AccessibleName = Nothing
        resources.ApplyResources(Me.gboxTestConf1, "gboxTestConf1")
        Me.gboxTestConf1.BackgroundImage = Nothing
        Me.gboxTestConf1.Controls.Add(Me.PictureBoxGuastoCanale1)
        Me.gboxTestConf1.Controls.Add(Me.Label87)
        Me.gboxTestConf1.Controls.Add(Me.TextBoxGiuntofreddo1)
        Me.gboxTestConf1.Controls.Add(Me.Label2)
        Me.gboxTestConf1.Controls.Add(Me.TextBoxMisuraFloat1)
        Me.gboxTestConf1.Controls.Add(Me.Label81)
        Me.gboxTestConf1.Controls.Add(Me.PictureBoxGuastoSensore1)
        Me.gboxTestConf1.Controls.Add(Me.Label166)
        Me.gboxTestConf1.Font = Nothing
        Me.gboxTestConf1.ForeColor = System.Drawing.Color.White
        Me.gboxTestConf1.Name = "gboxTestConf1"
        Me.gboxTestConf1.TabStop = False
        '
        'PictureBoxGuastoCanale1
        '
        Me.PictureBoxGuastoCanale1.AccessibleDescription = Nothing
        Me.PictureBoxGuastoCanale1.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoCanale1, "PictureBoxGuastoCanale1")
        Me.PictureBoxGuastoCanale1.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoCanale1.Font = Nothing
        Me.PictureBoxGuastoCanale1.ImageLocation = Nothing
        Me.PictureBoxGuastoCanale1.Name = "PictureBoxGuastoCanale1"
        Me.PictureBoxGuastoCanale1.TabStop = False
        '
        'Label87
        '
        Me.Label87.AccessibleDescription = Nothing
        Me.Label87.AccessibleName = Nothing
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Name = "Label87"
        '
        'TextBoxGiuntofreddo1
        '
        Me.TextBoxGiuntofreddo1.AccessibleDescription = Nothing
        Me.TextBoxGiuntofreddo1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxGiuntofreddo1, "TextBoxGiuntofreddo1")
        Me.TextBoxGiuntofreddo1.BackgroundImage = Nothing
        Me.TextBoxGiuntofreddo1.Name = "TextBoxGiuntofreddo1"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'TextBoxMisuraFloat1
        '
        Me.TextBoxMisuraFloat1.AccessibleDescription = Nothing
        Me.TextBoxMisuraFloat1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMisuraFloat1, "TextBoxMisuraFloat1")
        Me.TextBoxMisuraFloat1.BackgroundImage = Nothing
        Me.TextBoxMisuraFloat1.Name = "TextBoxMisuraFloat1"
        '
        'Label81
        '
        Me.Label81.AccessibleDescription = Nothing
        Me.Label81.AccessibleName = Nothing
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Name = "Label81"
        '
        'PictureBoxGuastoSensore1
        '
        Me.PictureBoxGuastoSensore1.AccessibleDescription = Nothing
        Me.PictureBoxGuastoSensore1.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBoxGuastoSensore1, "PictureBoxGuastoSensore1")
        Me.PictureBoxGuastoSensore1.BackgroundImage = My.Resources.Resources.led_spento
        Me.PictureBoxGuastoSensore1.Font = Nothing
        Me.PictureBoxGuastoSensore1.ImageLocation = Nothing
        Me.PictureBoxGuastoSensore1.Name = "PictureBoxGuastoSensore1"
        Me.PictureBoxGuastoSensore1.TabStop = False
        '
        'Label166
        '
        Me.Label166.AccessibleDescription = Nothing
        Me.Label166.AccessibleName = Nothing
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.Name = "Label166"
        '
        'Label113
        '
        Me.Label113.AccessibleDescription = Nothing
        Me.Label113.AccessibleName = Nothing
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Name = "Label113"
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = Nothing
        Me.TabPage1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.BackColor = System.Drawing.Color.Blue
        Me.TabPage1.BackgroundImage = Nothing
        Me.TabPage1.Controls.Add(Me.Label116)
        Me.TabPage1.Controls.Add(Me.DratefenGroupBox18)
        Me.TabPage1.Controls.Add(Me.cmbModbusCom)
        Me.TabPage1.Controls.Add(Me.Label109)
        Me.TabPage1.Font = Nothing
        Me.TabPage1.Name = "TabPage1"
        '
        'Label116
        '
        Me.Label116.AccessibleDescription = Nothing
        Me.Label116.AccessibleName = Nothing
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Name = "Label116"
        '
        'DratefenGroupBox18
        '
        Me.DratefenGroupBox18.AccessibleDescription = Nothing
        Me.DratefenGroupBox18.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox18, "DratefenGroupBox18")
        Me.DratefenGroupBox18.BackgroundImage = Nothing
        Me.DratefenGroupBox18.Controls.Add(Me.Label112)
        Me.DratefenGroupBox18.Controls.Add(Me.Label111)
        Me.DratefenGroupBox18.Controls.Add(Me.Label110)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusParity)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusBaud)
        Me.DratefenGroupBox18.Controls.Add(Me.numModbusAddr)
        Me.DratefenGroupBox18.Font = Nothing
        Me.DratefenGroupBox18.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox18.Name = "DratefenGroupBox18"
        Me.DratefenGroupBox18.TabStop = False
        '
        'Label112
        '
        Me.Label112.AccessibleDescription = Nothing
        Me.Label112.AccessibleName = Nothing
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Name = "Label112"
        '
        'Label111
        '
        Me.Label111.AccessibleDescription = Nothing
        Me.Label111.AccessibleName = Nothing
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Name = "Label111"
        '
        'Label110
        '
        Me.Label110.AccessibleDescription = Nothing
        Me.Label110.AccessibleName = Nothing
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Name = "Label110"
        '
        'cmbModbusParity
        '
        Me.cmbModbusParity.AccessibleDescription = Nothing
        Me.cmbModbusParity.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbModbusParity, "cmbModbusParity")
        Me.cmbModbusParity.BackColor = System.Drawing.Color.LightSkyBlue
    End Sub

#End Region

End Class
