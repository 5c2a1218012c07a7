Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Name = "Label103"
        Me.Label115.AccessibleDescription = Nothing
        Me.Label115.AccessibleName = Nothing
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Name = "Label115"
        Me.btnRicercaMan.AccessibleDescription = Nothing
        Me.btnRicercaMan.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRicercaMan, "btnRicercaMan")
        Me.btnRicercaMan.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnRicercaMan.BackgroundImage = Nothing
        Me.btnRicercaMan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRicercaMan.Font = Nothing
        Me.btnRicercaMan.Image = My.Resources.Resources.ricerca_trasp
        Me.btnRicercaMan.Name = "btnRicercaMan"
        Me.btnRicercaMan.UseVisualStyleBackColor = False
        Me.Label99.AccessibleDescription = Nothing
        Me.Label99.AccessibleName = Nothing
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Name = "Label99"
        Me.Label137.AccessibleDescription = Nothing
        Me.Label137.AccessibleName = Nothing
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Name = "Label137"
        Me.Label104.AccessibleDescription = Nothing
        Me.Label104.AccessibleName = Nothing
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Name = "Label104"
        Me.Label102.AccessibleDescription = Nothing
        Me.Label102.AccessibleName = Nothing
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Name = "Label102"
        Me.Label33.AccessibleDescription = Nothing
        Me.Label33.AccessibleName = Nothing
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Name = "Label33"
        Me.Label13.AccessibleDescription = Nothing
        Me.Label13.AccessibleName = Nothing
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Name = "Label13"
        Me.btnOffline.AccessibleDescription = Nothing
        Me.btnOffline.AccessibleName = Nothing
        resources.ApplyResources(Me.btnOffline, "btnOffline")
        Me.btnOffline.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnOffline.BackgroundImage = My.Resources.Resources.offline_trasp_Z
        Me.btnOffline.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOffline.Font = Nothing
        Me.btnOffline.Name = "btnOffline"
        Me.btnOffline.UseVisualStyleBackColor = False
        Me.btnRicercaAut.AccessibleDescription = Nothing
        Me.btnRicercaAut.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRicercaAut, "btnRicercaAut")
        Me.btnRicercaAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnRicercaAut.BackgroundImage = Nothing
        Me.btnRicercaAut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRicercaAut.Font = Nothing
        Me.btnRicercaAut.Image = My.Resources.Resources.ricerca_auto_trasp_ok
        Me.btnRicercaAut.Name = "btnRicercaAut"
        Me.btnRicercaAut.UseVisualStyleBackColor = False
        Me.PictureBox3.AccessibleDescription = Nothing
        Me.PictureBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Font = Nothing
        Me.PictureBox3.ImageLocation = Nothing
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        Me.TabPage31.AccessibleDescription = Nothing
        Me.TabPage31.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage31, "TabPage31")
        Me.TabPage31.BackColor = System.Drawing.Color.Blue
        Me.TabPage31.BackgroundImage = Nothing
        Me.TabPage31.Controls.Add(Me.Label107)
        Me.TabPage31.Controls.Add(Me.Label106)
        Me.TabPage31.Controls.Add(Me.btnStopRicAut)
        Me.TabPage31.Controls.Add(Me.pBarRicercaAut)
        Me.TabPage31.Font = Nothing
        Me.TabPage31.ForeColor = System.Drawing.Color.Black
        Me.TabPage31.Name = "TabPage31"
        Me.Label107.AccessibleDescription = Nothing
        Me.Label107.AccessibleName = Nothing
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Name = "Label107"
        Me.Label106.AccessibleDescription = Nothing
        Me.Label106.AccessibleName = Nothing
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Name = "Label106"
        Me.btnStopRicAut.AccessibleDescription = Nothing
        Me.btnStopRicAut.AccessibleName = Nothing
        resources.ApplyResources(Me.btnStopRicAut, "btnStopRicAut")
        Me.btnStopRicAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnStopRicAut.BackgroundImage = Nothing
        Me.btnStopRicAut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStopRicAut.Font = Nothing
        Me.btnStopRicAut.Image = My.Resources.Resources.stop_trasp
        Me.btnStopRicAut.Name = "btnStopRicAut"
        Me.btnStopRicAut.UseVisualStyleBackColor = False
        Me.pBarRicercaAut.AccessibleDescription = Nothing
        Me.pBarRicercaAut.AccessibleName = Nothing
        resources.ApplyResources(Me.pBarRicercaAut, "pBarRicercaAut")
        Me.pBarRicercaAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBarRicercaAut.BackgroundImage = Nothing
        Me.pBarRicercaAut.Font = Nothing
        Me.pBarRicercaAut.Name = "pBarRicercaAut"
        Me.pBarRicercaAut.Value = 50
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackColor = System.Drawing.Color.Blue
        Me.TabPage2.BackgroundImage = Nothing
        Me.TabPage2.Controls.Add(Me.DratefenGroupBox24)
        Me.TabPage2.Controls.Add(Me.DratefenGroupBox11)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.ComboBoxFiltraggio1_2)
        Me.TabPage2.Controls.Add(Me.Label147)
        Me.TabPage2.Controls.Add(Me.ComboBoxUnitaMisura1_2)
        Me.TabPage2.Controls.Add(Me.ComboBoxCompensazioneGiuntoFreddo1_2)
        Me.TabPage2.Controls.Add(Me.Label130)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.ForeColor = System.Drawing.Color.Black
        Me.TabPage2.Name = "TabPage2"
        Me.DratefenGroupBox24.AccessibleDescription = Nothing
        Me.DratefenGroupBox24.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox24, "DratefenGroupBox24")
        Me.DratefenGroupBox24.BackgroundImage = Nothing
        Me.DratefenGroupBox24.Controls.Add(Me.ComboBoxTipo2_mV)
        Me.DratefenGroupBox24.Controls.Add(Me.LabelValoreRestituito2)
        Me.DratefenGroupBox24.Controls.Add(Me.NumericUpDownForzaturaVal2)
        Me.DratefenGroupBox24.Controls.Add(Me.ComboBoxComportamentoGuasto2)
        Me.DratefenGroupBox24.Controls.Add(Me.Label95)
        Me.DratefenGroupBox24.Controls.Add(Me.ComboBoxTipo2)
        Me.DratefenGroupBox24.Controls.Add(Me.Label114)
        Me.DratefenGroupBox24.Font = Nothing
        Me.DratefenGroupBox24.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox24.Name = "DratefenGroupBox24"
        Me.DratefenGroupBox24.TabStop = False
        Me.ComboBoxTipo2_mV.AccessibleDescription = Nothing
        Me.ComboBoxTipo2_mV.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo2_mV, "ComboBoxTipo2_mV")
        Me.ComboBoxTipo2_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo2_mV.BackgroundImage = Nothing
        Me.ComboBoxTipo2_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo2_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo2_mV.FormattingEnabled = True
        Me.ComboBoxTipo2_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo2_mV.Items"), resources.GetString("ComboBoxTipo2_mV.Items1")})
        Me.ComboBoxTipo2_mV.Name = "ComboBoxTipo2_mV"
        Me.LabelValoreRestituito2.AccessibleDescription = Nothing
        Me.LabelValoreRestituito2.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelValoreRestituito2, "LabelValoreRestituito2")
        Me.LabelValoreRestituito2.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito2.Name = "LabelValoreRestituito2"
        Me.NumericUpDownForzaturaVal2.AccessibleDescription = Nothing
        Me.NumericUpDownForzaturaVal2.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownForzaturaVal2, "NumericUpDownForzaturaVal2")
        Me.NumericUpDownForzaturaVal2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownForzaturaVal2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal2.Name = "NumericUpDownForzaturaVal2"
        Me.ComboBoxComportamentoGuasto2.AccessibleDescription = Nothing
        Me.ComboBoxComportamentoGuasto2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto2, "ComboBoxComportamentoGuasto2")
        Me.ComboBoxComportamentoGuasto2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto2.BackgroundImage = Nothing
        Me.ComboBoxComportamentoGuasto2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxComportamentoGuasto2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto2.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto2.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto2.Items"), resources.GetString("ComboBoxComportamentoGuasto2.Items1")})
        Me.ComboBoxComportamentoGuasto2.Name = "ComboBoxComportamentoGuasto2"
        Me.Label95.AccessibleDescription = Nothing
        Me.Label95.AccessibleName = Nothing
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Name = "Label95"
        Me.ComboBoxTipo2.AccessibleDescription = Nothing
        Me.ComboBoxTipo2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo2, "ComboBoxTipo2")
        Me.ComboBoxTipo2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo2.BackgroundImage = Nothing
        Me.ComboBoxTipo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo2.FormattingEnabled = True
        Me.ComboBoxTipo2.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo2.Items"), resources.GetString("ComboBoxTipo2.Items1"), resources.GetString("ComboBoxTipo2.Items2"), resources.GetString("ComboBoxTipo2.Items3"), resources.GetString("ComboBoxTipo2.Items4"), resources.GetString("ComboBoxTipo2.Items5"), resources.GetString("ComboBoxTipo2.Items6"), resources.GetString("ComboBoxTipo2.Items7"), resources.GetString("ComboBoxTipo2.Items8")})
        Me.ComboBoxTipo2.Name = "ComboBoxTipo2"
        Me.Label114.AccessibleDescription = Nothing
        Me.Label114.AccessibleName = Nothing
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Name = "Label114"
        Me.DratefenGroupBox11.AccessibleDescription = Nothing
        Me.DratefenGroupBox11.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox11, "DratefenGroupBox11")
        Me.DratefenGroupBox11.BackgroundImage = Nothing
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxTipo1_mV)
        Me.DratefenGroupBox11.Controls.Add(Me.LabelValoreRestituito1)
        Me.DratefenGroupBox11.Controls.Add(Me.NumericUpDownForzaturaVal1)
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxComportamentoGuasto1)
        Me.DratefenGroupBox11.Controls.Add(Me.Label76)
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxTipo1)
        Me.DratefenGroupBox11.Controls.Add(Me.Label8)
        Me.DratefenGroupBox11.Font = Nothing
        Me.DratefenGroupBox11.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox11.Name = "DratefenGroupBox11"
        Me.DratefenGroupBox11.TabStop = False
        Me.ComboBoxTipo1_mV.AccessibleDescription = Nothing
        Me.ComboBoxTipo1_mV.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo1_mV, "ComboBoxTipo1_mV")
        Me.ComboBoxTipo1_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo1_mV.BackgroundImage = Nothing
        Me.ComboBoxTipo1_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo1_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo1_mV.FormattingEnabled = True
        Me.ComboBoxTipo1_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo1_mV.Items"), resources.GetString("ComboBoxTipo1_mV.Items1")})
        Me.ComboBoxTipo1_mV.Name = "ComboBoxTipo1_mV"
        Me.LabelValoreRestituito1.AccessibleDescription = Nothing
        Me.LabelValoreRestituito1.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelValoreRestituito1, "LabelValoreRestituito1")
        Me.LabelValoreRestituito1.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito1.Name = "LabelValoreRestituito1"
        Me.NumericUpDownForzaturaVal1.AccessibleDescription = Nothing
        Me.NumericUpDownForzaturaVal1.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownForzaturaVal1, "NumericUpDownForzaturaVal1")
        Me.NumericUpDownForzaturaVal1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownForzaturaVal1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal1.Name = "NumericUpDownForzaturaVal1"
        Me.ComboBoxComportamentoGuasto1.AccessibleDescription = Nothing
        Me.ComboBoxComportamentoGuasto1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto1, "ComboBoxComportamentoGuasto1")
        Me.ComboBoxComportamentoGuasto1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto1.BackgroundImage = Nothing
        Me.ComboBoxComportamentoGuasto1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxComportamentoGuasto1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto1.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto1.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto1.Items"), resources.GetString("ComboBoxComportamentoGuasto1.Items1")})
        Me.ComboBoxComportamentoGuasto1.Name = "ComboBoxComportamentoGuasto1"
        Me.Label76.AccessibleDescription = Nothing
        Me.Label76.AccessibleName = Nothing
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Name = "Label76"
        Me.ComboBoxTipo1.AccessibleDescription = Nothing
        Me.ComboBoxTipo1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo1, "ComboBoxTipo1")
        Me.ComboBoxTipo1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo1.BackgroundImage = Nothing
        Me.ComboBoxTipo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo1.FormattingEnabled = True
        Me.ComboBoxTipo1.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo1.Items"), resources.GetString("ComboBoxTipo1.Items1"), resources.GetString("ComboBoxTipo1.Items2"), resources.GetString("ComboBoxTipo1.Items3"), resources.GetString("ComboBoxTipo1.Items4"), resources.GetString("ComboBoxTipo1.Items5"), resources.GetString("ComboBoxTipo1.Items6"), resources.GetString("ComboBoxTipo1.Items7"), resources.GetString("ComboBoxTipo1.Items8")})
        Me.ComboBoxTipo1.Name = "ComboBoxTipo1"
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Name = "Label8"
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Name = "Label7"
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Name = "Label12"
        Me.ComboBoxFiltraggio1_2.AccessibleDescription = Nothing
        Me.ComboBoxFiltraggio1_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxFiltraggio1_2, "ComboBoxFiltraggio1_2")
        Me.ComboBoxFiltraggio1_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltraggio1_2.BackgroundImage = Nothing
        Me.ComboBoxFiltraggio1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFiltraggio1_2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltraggio1_2.FormattingEnabled = True
        Me.ComboBoxFiltraggio1_2.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltraggio1_2.Items"), resources.GetString("ComboBoxFiltraggio1_2.Items1"), resources.GetString("ComboBoxFiltraggio1_2.Items2"), resources.GetString("ComboBoxFiltraggio1_2.Items3"), resources.GetString("ComboBoxFiltraggio1_2.Items4"), resources.GetString("ComboBoxFiltraggio1_2.Items5"), resources.GetString("ComboBoxFiltraggio1_2.Items6"), resources.GetString("ComboBoxFiltraggio1_2.Items7")})
        Me.ComboBoxFiltraggio1_2.Name = "ComboBoxFiltraggio1_2"
        Me.Label147.AccessibleDescription = Nothing
        Me.Label147.AccessibleName = Nothing
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Name = "Label147"
        Me.ComboBoxUnitaMisura1_2.AccessibleDescription = Nothing
        Me.ComboBoxUnitaMisura1_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxUnitaMisura1_2, "ComboBoxUnitaMisura1_2")
        Me.ComboBoxUnitaMisura1_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxUnitaMisura1_2.BackgroundImage = Nothing
        Me.ComboBoxUnitaMisura1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUnitaMisura1_2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxUnitaMisura1_2.FormattingEnabled = True
        Me.ComboBoxUnitaMisura1_2.Items.AddRange(New Object() {resources.GetString("ComboBoxUnitaMisura1_2.Items"), resources.GetString("ComboBoxUnitaMisura1_2.Items1")})
        Me.ComboBoxUnitaMisura1_2.Name = "ComboBoxUnitaMisura1_2"
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.AccessibleDescription = Nothing
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxCompensazioneGiuntoFreddo1_2, "ComboBoxCompensazioneGiuntoFreddo1_2")
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.BackgroundImage = Nothing
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.FormattingEnabled = True
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.Items.AddRange(New Object() {resources.GetString("ComboBoxCompensazioneGiuntoFreddo1_2.Items"), resources.GetString("ComboBoxCompensazioneGiuntoFreddo1_2.Items1")})
        Me.ComboBoxCompensazioneGiuntoFreddo1_2.Name = "ComboBoxCompensazioneGiuntoFreddo1_2"
        Me.Label130.AccessibleDescription = Nothing
        Me.Label130.AccessibleName = Nothing
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Name = "Label130"
        Me.TabPage3.AccessibleDescription = Nothing
        Me.TabPage3.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.BackColor = System.Drawing.Color.Blue
        Me.TabPage3.BackgroundImage = Nothing
        Me.TabPage3.Controls.Add(Me.DratefenGroupBox5)
        Me.TabPage3.Controls.Add(Me.DratefenGroupBox25)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Label79)
        Me.TabPage3.Controls.Add(Me.ComboBoxFiltraggio3_4)
        Me.TabPage3.Controls.Add(Me.Label92)
        Me.TabPage3.Controls.Add(Me.ComboBoxUnitaMisura3_4)
        Me.TabPage3.Controls.Add(Me.ComboBoxCompensazioneGiuntoFreddo3_4)
        Me.TabPage3.Controls.Add(Me.Label96)
        Me.TabPage3.Font = Nothing
        Me.TabPage3.ForeColor = System.Drawing.Color.White
        Me.TabPage3.Name = "TabPage3"
        Me.DratefenGroupBox5.AccessibleDescription = Nothing
        Me.DratefenGroupBox5.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox5, "DratefenGroupBox5")
        Me.DratefenGroupBox5.BackgroundImage = Nothing
        Me.DratefenGroupBox5.Controls.Add(Me.ComboBoxTipo4_mV)
        Me.DratefenGroupBox5.Controls.Add(Me.LabelValoreRestituito4)
        Me.DratefenGroupBox5.Controls.Add(Me.NumericUpDownForzaturaVal4)
        Me.DratefenGroupBox5.Controls.Add(Me.ComboBoxComportamentoGuasto4)
        Me.DratefenGroupBox5.Controls.Add(Me.Label14)
        Me.DratefenGroupBox5.Controls.Add(Me.ComboBoxTipo4)
        Me.DratefenGroupBox5.Controls.Add(Me.Label41)
        Me.DratefenGroupBox5.Font = Nothing
        Me.DratefenGroupBox5.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox5.Name = "DratefenGroupBox5"
        Me.DratefenGroupBox5.TabStop = False
        Me.ComboBoxTipo4_mV.AccessibleDescription = Nothing
        Me.ComboBoxTipo4_mV.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo4_mV, "ComboBoxTipo4_mV")
        Me.ComboBoxTipo4_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo4_mV.BackgroundImage = Nothing
        Me.ComboBoxTipo4_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo4_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo4_mV.FormattingEnabled = True
        Me.ComboBoxTipo4_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo4_mV.Items"), resources.GetString("ComboBoxTipo4_mV.Items1")})
        Me.ComboBoxTipo4_mV.Name = "ComboBoxTipo4_mV"
        Me.LabelValoreRestituito4.AccessibleDescription = Nothing
        Me.LabelValoreRestituito4.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelValoreRestituito4, "LabelValoreRestituito4")
        Me.LabelValoreRestituito4.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito4.Name = "LabelValoreRestituito4"
        Me.NumericUpDownForzaturaVal4.AccessibleDescription = Nothing
        Me.NumericUpDownForzaturaVal4.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownForzaturaVal4, "NumericUpDownForzaturaVal4")
        Me.NumericUpDownForzaturaVal4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownForzaturaVal4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal4.Name = "NumericUpDownForzaturaVal4"
        Me.ComboBoxComportamentoGuasto4.AccessibleDescription = Nothing
        Me.ComboBoxComportamentoGuasto4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto4, "ComboBoxComportamentoGuasto4")
        Me.ComboBoxComportamentoGuasto4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto4.BackgroundImage = Nothing
        Me.ComboBoxComportamentoGuasto4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxComportamentoGuasto4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto4.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto4.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto4.Items"), resources.GetString("ComboBoxComportamentoGuasto4.Items1")})
        Me.ComboBoxComportamentoGuasto4.Name = "ComboBoxComportamentoGuasto4"
        Me.Label14.AccessibleDescription = Nothing
        Me.Label14.AccessibleName = Nothing
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Name = "Label14"
        Me.ComboBoxTipo4.AccessibleDescription = Nothing
        Me.ComboBoxTipo4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo4, "ComboBoxTipo4")
        Me.ComboBoxTipo4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo4.BackgroundImage = Nothing
        Me.ComboBoxTipo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo4.FormattingEnabled = True
        Me.ComboBoxTipo4.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo4.Items"), resources.GetString("ComboBoxTipo4.Items1"), resources.GetString("ComboBoxTipo4.Items2"), resources.GetString("ComboBoxTipo4.Items3"), resources.GetString("ComboBoxTipo4.Items4"), resources.GetString("ComboBoxTipo4.Items5"), resources.GetString("ComboBoxTipo4.Items6"), resources.GetString("ComboBoxTipo4.Items7"), resources.GetString("ComboBoxTipo4.Items8")})
        Me.ComboBoxTipo4.Name = "ComboBoxTipo4"
        Me.Label41.AccessibleDescription = Nothing
        Me.Label41.AccessibleName = Nothing
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Name = "Label41"
        Me.DratefenGroupBox25.AccessibleDescription = Nothing
        Me.DratefenGroupBox25.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox25, "DratefenGroupBox25")
        Me.DratefenGroupBox25.BackgroundImage = Nothing
        Me.DratefenGroupBox25.Controls.Add(Me.ComboBoxTipo3_mV)
        Me.DratefenGroupBox25.Controls.Add(Me.LabelValoreRestituito3)
        Me.DratefenGroupBox25.Controls.Add(Me.NumericUpDownForzaturaVal3)
        Me.DratefenGroupBox25.Controls.Add(Me.ComboBoxComportamentoGuasto3)
        Me.DratefenGroupBox25.Controls.Add(Me.Label48)
        Me.DratefenGroupBox25.Controls.Add(Me.ComboBoxTipo3)
        Me.DratefenGroupBox25.Controls.Add(Me.Label54)
        Me.DratefenGroupBox25.Font = Nothing
        Me.DratefenGroupBox25.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox25.Name = "DratefenGroupBox25"
        Me.DratefenGroupBox25.TabStop = False
        Me.ComboBoxTipo3_mV.AccessibleDescription = Nothing
        Me.ComboBoxTipo3_mV.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo3_mV, "ComboBoxTipo3_mV")
        Me.ComboBoxTipo3_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo3_mV.BackgroundImage = Nothing
        Me.ComboBoxTipo3_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo3_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo3_mV.FormattingEnabled = True
        Me.ComboBoxTipo3_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo3_mV.Items"), resources.GetString("ComboBoxTipo3_mV.Items1")})
        Me.ComboBoxTipo3_mV.Name = "ComboBoxTipo3_mV"
        Me.LabelValoreRestituito3.AccessibleDescription = Nothing
        Me.LabelValoreRestituito3.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelValoreRestituito3, "LabelValoreRestituito3")
        Me.LabelValoreRestituito3.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito3.Name = "LabelValoreRestituito3"
        Me.NumericUpDownForzaturaVal3.AccessibleDescription = Nothing
        Me.NumericUpDownForzaturaVal3.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownForzaturaVal3, "NumericUpDownForzaturaVal3")
        Me.NumericUpDownForzaturaVal3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownForzaturaVal3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal3.Name = "NumericUpDownForzaturaVal3"
        Me.ComboBoxComportamentoGuasto3.AccessibleDescription = Nothing
        Me.ComboBoxComportamentoGuasto3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto3, "ComboBoxComportamentoGuasto3")
        Me.ComboBoxComportamentoGuasto3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto3.BackgroundImage = Nothing
        Me.ComboBoxComportamentoGuasto3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxComportamentoGuasto3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto3.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto3.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto3.Items"), resources.GetString("ComboBoxComportamentoGuasto3.Items1")})
        Me.ComboBoxComportamentoGuasto3.Name = "ComboBoxComportamentoGuasto3"
        Me.Label48.AccessibleDescription = Nothing
        Me.Label48.AccessibleName = Nothing
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Name = "Label48"
        Me.ComboBoxTipo3.AccessibleDescription = Nothing
        Me.ComboBoxTipo3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo3, "ComboBoxTipo3")
        Me.ComboBoxTipo3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo3.BackgroundImage = Nothing
        Me.ComboBoxTipo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo3.FormattingEnabled = True
        Me.ComboBoxTipo3.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo3.Items"), resources.GetString("ComboBoxTipo3.Items1"), resources.GetString("ComboBoxTipo3.Items2"), resources.GetString("ComboBoxTipo3.Items3"), resources.GetString("ComboBoxTipo3.Items4"), resources.GetString("ComboBoxTipo3.Items5"), resources.GetString("ComboBoxTipo3.Items6"), resources.GetString("ComboBoxTipo3.Items7"), resources.GetString("ComboBoxTipo3.Items8")})
        Me.ComboBoxTipo3.Name = "ComboBoxTipo3"
        Me.Label54.AccessibleDescription = Nothing
        Me.Label54.AccessibleName = Nothing
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Name = "Label54"
        Me.Label64.AccessibleDescription = Nothing
        Me.Label64.AccessibleName = Nothing
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Name = "Label64"
        Me.Label79.AccessibleDescription = Nothing
        Me.Label79.AccessibleName = Nothing
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Name = "Label79"
        Me.ComboBoxFiltraggio3_4.AccessibleDescription = Nothing
        Me.ComboBoxFiltraggio3_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxFiltraggio3_4, "ComboBoxFiltraggio3_4")
        Me.ComboBoxFiltraggio3_4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltraggio3_4.BackgroundImage = Nothing
        Me.ComboBoxFiltraggio3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFiltraggio3_4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltraggio3_4.FormattingEnabled = True
        Me.ComboBoxFiltraggio3_4.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltraggio3_4.Items"), resources.GetString("ComboBoxFiltraggio3_4.Items1"), resources.GetString("ComboBoxFiltraggio3_4.Items2"), resources.GetString("ComboBoxFiltraggio3_4.Items3"), resources.GetString("ComboBoxFiltraggio3_4.Items4"), resources.GetString("ComboBoxFiltraggio3_4.Items5"), resources.GetString("ComboBoxFiltraggio3_4.Items6"), resources.GetString("ComboBoxFiltraggio3_4.Items7")})
        Me.ComboBoxFiltraggio3_4.Name = "ComboBoxFiltraggio3_4"
        Me.Label92.AccessibleDescription = Nothing
        Me.Label92.AccessibleName = Nothing
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Name = "Label92"
        Me.ComboBoxUnitaMisura3_4.AccessibleDescription = Nothing
        Me.ComboBoxUnitaMisura3_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxUnitaMisura3_4, "ComboBoxUnitaMisura3_4")
        Me.ComboBoxUnitaMisura3_4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxUnitaMisura3_4.BackgroundImage = Nothing
        Me.ComboBoxUnitaMisura3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUnitaMisura3_4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxUnitaMisura3_4.FormattingEnabled = True
        Me.ComboBoxUnitaMisura3_4.Items.AddRange(New Object() {resources.GetString("ComboBoxUnitaMisura3_4.Items"), resources.GetString("ComboBoxUnitaMisura3_4.Items1")})
        Me.ComboBoxUnitaMisura3_4.Name = "ComboBoxUnitaMisura3_4"
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.AccessibleDescription = Nothing
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxCompensazioneGiuntoFreddo3_4, "ComboBoxCompensazioneGiuntoFreddo3_4")
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.BackgroundImage = Nothing
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.FormattingEnabled = True
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.Items.AddRange(New Object() {resources.GetString("ComboBoxCompensazioneGiuntoFreddo3_4.Items"), resources.GetString("ComboBoxCompensazioneGiuntoFreddo3_4.Items1")})
        Me.ComboBoxCompensazioneGiuntoFreddo3_4.Name = "ComboBoxCompensazioneGiuntoFreddo3_4"
        Me.Label96.AccessibleDescription = Nothing
        Me.Label96.AccessibleName = Nothing
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Name = "Label96"
        Me.TabPage4.AccessibleDescription = Nothing
        Me.TabPage4.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackColor = System.Drawing.Color.Blue
        Me.TabPage4.BackgroundImage = Nothing
        Me.TabPage4.Controls.Add(Me.DratefenGroupBox2)
        Me.TabPage4.Controls.Add(Me.DratefenGroupBox3)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.Controls.Add(Me.Label57)
        Me.TabPage4.Controls.Add(Me.ComboBoxFiltraggio5_6)
        Me.TabPage4.Controls.Add(Me.Label58)
        Me.TabPage4.Controls.Add(Me.ComboBoxUnitaMisura5_6)
        Me.TabPage4.Controls.Add(Me.ComboBoxCompensazioneGiuntoFreddo5_6)
        Me.TabPage4.Controls.Add(Me.Label59)
        Me.TabPage4.Font = Nothing
        Me.TabPage4.ForeColor = System.Drawing.Color.Black
        Me.TabPage4.Name = "TabPage4"
        Me.DratefenGroupBox2.AccessibleDescription = Nothing
        Me.DratefenGroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox2, "DratefenGroupBox2")
        Me.DratefenGroupBox2.BackgroundImage = Nothing
        Me.DratefenGroupBox2.Controls.Add(Me.ComboBoxTipo6_mV)
        Me.DratefenGroupBox2.Controls.Add(Me.LabelValoreRestituito6)
        Me.DratefenGroupBox2.Controls.Add(Me.NumericUpDownForzaturaVal6)
        Me.DratefenGroupBox2.Controls.Add(Me.ComboBoxComportamentoGuasto6)
        Me.DratefenGroupBox2.Controls.Add(Me.Label9)
        Me.DratefenGroupBox2.Controls.Add(Me.ComboBoxTipo6)
        Me.DratefenGroupBox2.Controls.Add(Me.Label15)
        Me.DratefenGroupBox2.Font = Nothing
        Me.DratefenGroupBox2.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox2.Name = "DratefenGroupBox2"
        Me.DratefenGroupBox2.TabStop = False
        Me.ComboBoxTipo6_mV.AccessibleDescription = Nothing
        Me.ComboBoxTipo6_mV.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo6_mV, "ComboBoxTipo6_mV")
        Me.ComboBoxTipo6_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo6_mV.BackgroundImage = Nothing
        Me.ComboBoxTipo6_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo6_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo6_mV.FormattingEnabled = True
        Me.ComboBoxTipo6_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo6_mV.Items"), resources.GetString("ComboBoxTipo6_mV.Items1")})
        Me.ComboBoxTipo6_mV.Name = "ComboBoxTipo6_mV"
        Me.LabelValoreRestituito6.AccessibleDescription = Nothing
        Me.LabelValoreRestituito6.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelValoreRestituito6, "LabelValoreRestituito6")
        Me.LabelValoreRestituito6.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito6.Name = "LabelValoreRestituito6"
        Me.NumericUpDownForzaturaVal6.AccessibleDescription = Nothing
        Me.NumericUpDownForzaturaVal6.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownForzaturaVal6, "NumericUpDownForzaturaVal6")
        Me.NumericUpDownForzaturaVal6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownForzaturaVal6.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal6.Name = "NumericUpDownForzaturaVal6"
        Me.ComboBoxComportamentoGuasto6.AccessibleDescription = Nothing
        Me.ComboBoxComportamentoGuasto6.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto6, "ComboBoxComportamentoGuasto6")
        Me.ComboBoxComportamentoGuasto6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto6.BackgroundImage = Nothing
        Me.ComboBoxComportamentoGuasto6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxComportamentoGuasto6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto6.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto6.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto6.Items"), resources.GetString("ComboBoxComportamentoGuasto6.Items1")})
        Me.ComboBoxComportamentoGuasto6.Name = "ComboBoxComportamentoGuasto6"
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Name = "Label9"
        Me.ComboBoxTipo6.AccessibleDescription = Nothing
        Me.ComboBoxTipo6.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo6, "ComboBoxTipo6")
        Me.ComboBoxTipo6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo6.BackgroundImage = Nothing
        Me.ComboBoxTipo6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo6.FormattingEnabled = True
        Me.ComboBoxTipo6.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo6.Items"), resources.GetString("ComboBoxTipo6.Items1"), resources.GetString("ComboBoxTipo6.Items2"), resources.GetString("ComboBoxTipo6.Items3"), resources.GetString("ComboBoxTipo6.Items4"), resources.GetString("ComboBoxTipo6.Items5"), resources.GetString("ComboBoxTipo6.Items6"), resources.GetString("ComboBoxTipo6.Items7"), resources.GetString("ComboBoxTipo6.Items8")})
        Me.ComboBoxTipo6.Name = "ComboBoxTipo6"
        Me.Label15.AccessibleDescription = Nothing
        Me.Label15.AccessibleName = Nothing
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Name = "Label15"
        Me.DratefenGroupBox3.AccessibleDescription = Nothing
        Me.DratefenGroupBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox3, "DratefenGroupBox3")
        Me.DratefenGroupBox3.BackgroundImage = Nothing
        Me.DratefenGroupBox3.Controls.Add(Me.ComboBoxTipo5_mV)
        Me.DratefenGroupBox3.Controls.Add(Me.LabelValoreRestituito5)
        Me.DratefenGroupBox3.Controls.Add(Me.NumericUpDownForzaturaVal5)
        Me.DratefenGroupBox3.Controls.Add(Me.ComboBoxComportamentoGuasto5)
        Me.DratefenGroupBox3.Controls.Add(Me.Label53)
        Me.DratefenGroupBox3.Controls.Add(Me.ComboBoxTipo5)
        Me.DratefenGroupBox3.Controls.Add(Me.Label55)
        Me.DratefenGroupBox3.Font = Nothing
        Me.DratefenGroupBox3.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox3.Name = "DratefenGroupBox3"
        Me.DratefenGroupBox3.TabStop = False
        Me.ComboBoxTipo5_mV.AccessibleDescription = Nothing
        Me.ComboBoxTipo5_mV.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo5_mV, "ComboBoxTipo5_mV")
        Me.ComboBoxTipo5_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo5_mV.BackgroundImage = Nothing
        Me.ComboBoxTipo5_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo5_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo5_mV.FormattingEnabled = True
        Me.ComboBoxTipo5_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo5_mV.Items"), resources.GetString("ComboBoxTipo5_mV.Items1")})
        Me.ComboBoxTipo5_mV.Name = "ComboBoxTipo5_mV"
        Me.LabelValoreRestituito5.AccessibleDescription = Nothing
        Me.LabelValoreRestituito5.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelValoreRestituito5, "LabelValoreRestituito5")
        Me.LabelValoreRestituito5.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito5.Name = "LabelValoreRestituito5"
        Me.NumericUpDownForzaturaVal5.AccessibleDescription = Nothing
        Me.NumericUpDownForzaturaVal5.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownForzaturaVal5, "NumericUpDownForzaturaVal5")
        Me.NumericUpDownForzaturaVal5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownForzaturaVal5.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal5.Name = "NumericUpDownForzaturaVal5"
        Me.ComboBoxComportamentoGuasto5.AccessibleDescription = Nothing
        Me.ComboBoxComportamentoGuasto5.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto5, "ComboBoxComportamentoGuasto5")
        Me.ComboBoxComportamentoGuasto5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto5.BackgroundImage = Nothing
        Me.ComboBoxComportamentoGuasto5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxComportamentoGuasto5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto5.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto5.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto5.Items"), resources.GetString("ComboBoxComportamentoGuasto5.Items1")})
        Me.ComboBoxComportamentoGuasto5.Name = "ComboBoxComportamentoGuasto5"
        Me.Label53.AccessibleDescription = Nothing
        Me.Label53.AccessibleName = Nothing
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Name = "Label53"
        Me.ComboBoxTipo5.AccessibleDescription = Nothing
        Me.ComboBoxTipo5.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo5, "ComboBoxTipo5")
        Me.ComboBoxTipo5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo5.BackgroundImage = Nothing
        Me.ComboBoxTipo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo5.FormattingEnabled = True
        Me.ComboBoxTipo5.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo5.Items"), resources.GetString("ComboBoxTipo5.Items1"), resources.GetString("ComboBoxTipo5.Items2"), resources.GetString("ComboBoxTipo5.Items3"), resources.GetString("ComboBoxTipo5.Items4"), resources.GetString("ComboBoxTipo5.Items5"), resources.GetString("ComboBoxTipo5.Items6"), resources.GetString("ComboBoxTipo5.Items7"), resources.GetString("ComboBoxTipo5.Items8")})
        Me.ComboBoxTipo5.Name = "ComboBoxTipo5"
        Me.Label55.AccessibleDescription = Nothing
        Me.Label55.AccessibleName = Nothing
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Name = "Label55"
        Me.Label56.AccessibleDescription = Nothing
        Me.Label56.AccessibleName = Nothing
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Name = "Label56"
        Me.Label57.AccessibleDescription = Nothing
        Me.Label57.AccessibleName = Nothing
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Name = "Label57"
        Me.ComboBoxFiltraggio5_6.AccessibleDescription = Nothing
        Me.ComboBoxFiltraggio5_6.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxFiltraggio5_6, "ComboBoxFiltraggio5_6")
        Me.ComboBoxFiltraggio5_6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltraggio5_6.BackgroundImage = Nothing
        Me.ComboBoxFiltraggio5_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFiltraggio5_6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltraggio5_6.FormattingEnabled = True
        Me.ComboBoxFiltraggio5_6.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltraggio5_6.Items"), resources.GetString("ComboBoxFiltraggio5_6.Items1"), resources.GetString("ComboBoxFiltraggio5_6.Items2"), resources.GetString("ComboBoxFiltraggio5_6.Items3"), resources.GetString("ComboBoxFiltraggio5_6.Items4"), resources.GetString("ComboBoxFiltraggio5_6.Items5"), resources.GetString("ComboBoxFiltraggio5_6.Items6"), resources.GetString("ComboBoxFiltraggio5_6.Items7")})
        Me.ComboBoxFiltraggio5_6.Name = "ComboBoxFiltraggio5_6"
        Me.Label58.AccessibleDescription = Nothing
        Me.Label58.AccessibleName = Nothing
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Name = "Label58"
        Me.ComboBoxUnitaMisura5_6.AccessibleDescription = Nothing
        Me.ComboBoxUnitaMisura5_6.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxUnitaMisura5_6, "ComboBoxUnitaMisura5_6")
        Me.ComboBoxUnitaMisura5_6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxUnitaMisura5_6.BackgroundImage = Nothing
        Me.ComboBoxUnitaMisura5_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUnitaMisura5_6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxUnitaMisura5_6.FormattingEnabled = True
        Me.ComboBoxUnitaMisura5_6.Items.AddRange(New Object() {resources.GetString("ComboBoxUnitaMisura5_6.Items"), resources.GetString("ComboBoxUnitaMisura5_6.Items1")})
        Me.ComboBoxUnitaMisura5_6.Name = "ComboBoxUnitaMisura5_6"
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.AccessibleDescription = Nothing
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxCompensazioneGiuntoFreddo5_6, "ComboBoxCompensazioneGiuntoFreddo5_6")
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.BackgroundImage = Nothing
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.FormattingEnabled = True
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.Items.AddRange(New Object() {resources.GetString("ComboBoxCompensazioneGiuntoFreddo5_6.Items"), resources.GetString("ComboBoxCompensazioneGiuntoFreddo5_6.Items1")})
        Me.ComboBoxCompensazioneGiuntoFreddo5_6.Name = "ComboBoxCompensazioneGiuntoFreddo5_6"
        Me.Label59.AccessibleDescription = Nothing
        Me.Label59.AccessibleName = Nothing
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Name = "Label59"
        Me.TabPage26.AccessibleDescription = Nothing
        Me.TabPage26.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage26, "TabPage26")
        Me.TabPage26.BackColor = System.Drawing.Color.Blue
        Me.TabPage26.BackgroundImage = Nothing
        Me.TabPage26.Controls.Add(Me.Label46)
        Me.TabPage26.Controls.Add(Me.Label162)
        Me.TabPage26.Controls.Add(Me.Label94)
        Me.TabPage26.Controls.Add(Me.Label44)
        Me.TabPage26.Controls.Add(Me.Label42)
        Me.TabPage26.Controls.Add(Me.pBar1)
        Me.TabPage26.Controls.Add(Me.DratefenGroupBox1)
        Me.TabPage26.Controls.Add(Me.Btn_InviaCfg)
        Me.TabPage26.Controls.Add(Me.ButtonTornaMenuCfg)
        Me.TabPage26.Controls.Add(Me.btnSaveCfgFile)
        Me.TabPage26.Font = Nothing
        Me.TabPage26.ForeColor = System.Drawing.Color.Black
        Me.TabPage26.Name = "TabPage26"
        Me.Label46.AccessibleDescription = Nothing
        Me.Label46.AccessibleName = Nothing
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Name = "Label46"
        Me.Label162.AccessibleDescription = Nothing
        Me.Label162.AccessibleName = Nothing
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Name = "Label162"
        Me.Label94.AccessibleDescription = Nothing
        Me.Label94.AccessibleName = Nothing
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Name = "Label94"
        Me.Label44.AccessibleDescription = Nothing
        Me.Label44.AccessibleName = Nothing
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Name = "Label44"
        Me.Label42.AccessibleDescription = Nothing
        Me.Label42.AccessibleName = Nothing
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Name = "Label42"
        Me.pBar1.AccessibleDescription = Nothing
        Me.pBar1.AccessibleName = Nothing
        resources.ApplyResources(Me.pBar1, "pBar1")
        Me.pBar1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBar1.BackgroundImage = Nothing
        Me.pBar1.Font = Nothing
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Value = 35
        Me.DratefenGroupBox1.AccessibleDescription = Nothing
        Me.DratefenGroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox1, "DratefenGroupBox1")
        Me.DratefenGroupBox1.BackgroundImage = Nothing
        Me.DratefenGroupBox1.Controls.Add(Me.LabelBaud)
        Me.DratefenGroupBox1.Controls.Add(Me.LabelAddr)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr3)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr8)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr2)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr9)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr1)
    End Sub
End Class
