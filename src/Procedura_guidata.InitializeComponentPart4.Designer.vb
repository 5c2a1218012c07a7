Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'Editor del Codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        '
        'cmbModbusParity
        '
        Me.cmbModbusParity.BackgroundImage = Nothing
        Me.cmbModbusParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModbusParity.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusParity.FormattingEnabled = True
        Me.cmbModbusParity.Items.AddRange(New Object() {resources.GetString("cmbModbusParity.Items"), resources.GetString("cmbModbusParity.Items1"), resources.GetString("cmbModbusParity.Items2")})
        Me.cmbModbusParity.Name = "cmbModbusParity"
        '
        'cmbModbusBaud
        '
        Me.cmbModbusBaud.AccessibleDescription = Nothing
        Me.cmbModbusBaud.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbModbusBaud, "cmbModbusBaud")
        Me.cmbModbusBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusBaud.BackgroundImage = Nothing
        Me.cmbModbusBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModbusBaud.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusBaud.FormattingEnabled = True
        Me.cmbModbusBaud.Items.AddRange(New Object() {resources.GetString("cmbModbusBaud.Items"), resources.GetString("cmbModbusBaud.Items1"), resources.GetString("cmbModbusBaud.Items2"), resources.GetString("cmbModbusBaud.Items3"), resources.GetString("cmbModbusBaud.Items4"), resources.GetString("cmbModbusBaud.Items5"), resources.GetString("cmbModbusBaud.Items6")})
        Me.cmbModbusBaud.Name = "cmbModbusBaud"
        '
        'numModbusAddr
        '
        Me.numModbusAddr.AccessibleDescription = Nothing
        Me.numModbusAddr.AccessibleName = Nothing
        resources.ApplyResources(Me.numModbusAddr, "numModbusAddr")
        Me.numModbusAddr.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numModbusAddr.ForeColor = System.Drawing.Color.Black
        Me.numModbusAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numModbusAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numModbusAddr.Name = "numModbusAddr"
        Me.numModbusAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbModbusCom
        '
        Me.cmbModbusCom.AccessibleDescription = Nothing
        Me.cmbModbusCom.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbModbusCom, "cmbModbusCom")
        Me.cmbModbusCom.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusCom.BackgroundImage = Nothing
        Me.cmbModbusCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModbusCom.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusCom.FormattingEnabled = True
        Me.cmbModbusCom.Name = "cmbModbusCom"
        '
        'Label109
        '
        Me.Label109.AccessibleDescription = Nothing
        Me.Label109.AccessibleName = Nothing
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Name = "Label109"
        '
        'TabPage7
        '
        Me.TabPage7.AccessibleDescription = Nothing
        Me.TabPage7.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.BackColor = System.Drawing.Color.Blue
        Me.TabPage7.BackgroundImage = Nothing
        Me.TabPage7.Controls.Add(Me.GroupBox43)
        Me.TabPage7.Controls.Add(Me.DratefenGroupBoxProtocol)
        Me.TabPage7.Controls.Add(Me.Label133)
        Me.TabPage7.Font = Nothing
        Me.TabPage7.Name = "TabPage7"
        '
        'GroupBox43
        '
        Me.GroupBox43.AccessibleDescription = Nothing
        Me.GroupBox43.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox43, "GroupBox43")
        Me.GroupBox43.BackgroundImage = Nothing
        Me.GroupBox43.Controls.Add(Me.Label148)
        Me.GroupBox43.Controls.Add(Me.cmbMBon)
        Me.GroupBox43.Font = Nothing
        Me.GroupBox43.ForeColor = System.Drawing.Color.White
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.TabStop = False
        '
        'Label148
        '
        Me.Label148.AccessibleDescription = Nothing
        Me.Label148.AccessibleName = Nothing
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.Name = "Label148"
        '
        'cmbMBon
        '
        Me.cmbMBon.AccessibleDescription = Nothing
        Me.cmbMBon.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbMBon, "cmbMBon")
        Me.cmbMBon.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbMBon.BackgroundImage = Nothing
        Me.cmbMBon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMBon.ForeColor = System.Drawing.Color.Black
        Me.cmbMBon.FormattingEnabled = True
        Me.cmbMBon.Items.AddRange(New Object() {resources.GetString("cmbMBon.Items"), resources.GetString("cmbMBon.Items1")})
        Me.cmbMBon.Name = "cmbMBon"
        '
        'DratefenGroupBoxProtocol
        '
        Me.DratefenGroupBoxProtocol.AccessibleDescription = Nothing
        Me.DratefenGroupBoxProtocol.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBoxProtocol, "DratefenGroupBoxProtocol")
        Me.DratefenGroupBoxProtocol.BackgroundImage = Nothing
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.NumericUpDownModbusDelayResponse)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label119)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label89)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxNewParity)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.NumericUpDownModbusNewAddr)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label139)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label138)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxNewBaud)
        Me.DratefenGroupBoxProtocol.Font = Nothing
        Me.DratefenGroupBoxProtocol.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBoxProtocol.Name = "DratefenGroupBoxProtocol"
        Me.DratefenGroupBoxProtocol.TabStop = False
        '
        'NumericUpDownModbusDelayResponse
        '
        Me.NumericUpDownModbusDelayResponse.AccessibleDescription = Nothing
        Me.NumericUpDownModbusDelayResponse.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownModbusDelayResponse, "NumericUpDownModbusDelayResponse")
        Me.NumericUpDownModbusDelayResponse.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownModbusDelayResponse.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownModbusDelayResponse.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownModbusDelayResponse.Name = "NumericUpDownModbusDelayResponse"
        Me.NumericUpDownModbusDelayResponse.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label119
        '
        Me.Label119.AccessibleDescription = Nothing
        Me.Label119.AccessibleName = Nothing
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Name = "Label119"
        '
        'Label89
        '
        Me.Label89.AccessibleDescription = Nothing
        Me.Label89.AccessibleName = Nothing
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Name = "Label89"
        '
        'ComboBoxNewParity
        '
        Me.ComboBoxNewParity.AccessibleDescription = Nothing
        Me.ComboBoxNewParity.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxNewParity, "ComboBoxNewParity")
        Me.ComboBoxNewParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNewParity.BackgroundImage = Nothing
        Me.ComboBoxNewParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNewParity.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNewParity.FormattingEnabled = True
        Me.ComboBoxNewParity.Items.AddRange(New Object() {resources.GetString("ComboBoxNewParity.Items"), resources.GetString("ComboBoxNewParity.Items1"), resources.GetString("ComboBoxNewParity.Items2")})
        Me.ComboBoxNewParity.Name = "ComboBoxNewParity"
        '
        'NumericUpDownModbusNewAddr
        '
        Me.NumericUpDownModbusNewAddr.AccessibleDescription = Nothing
        Me.NumericUpDownModbusNewAddr.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownModbusNewAddr, "NumericUpDownModbusNewAddr")
        Me.NumericUpDownModbusNewAddr.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownModbusNewAddr.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownModbusNewAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDownModbusNewAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownModbusNewAddr.Name = "NumericUpDownModbusNewAddr"
        Me.NumericUpDownModbusNewAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label139
        '
        Me.Label139.AccessibleDescription = Nothing
        Me.Label139.AccessibleName = Nothing
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Name = "Label139"
        '
        'Label138
        '
        Me.Label138.AccessibleDescription = Nothing
        Me.Label138.AccessibleName = Nothing
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Name = "Label138"
        '
        'ComboBoxNewBaud
        '
        Me.ComboBoxNewBaud.AccessibleDescription = Nothing
        Me.ComboBoxNewBaud.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxNewBaud, "ComboBoxNewBaud")
        Me.ComboBoxNewBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNewBaud.BackgroundImage = Nothing
        Me.ComboBoxNewBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNewBaud.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNewBaud.FormattingEnabled = True
        Me.ComboBoxNewBaud.Items.AddRange(New Object() {resources.GetString("ComboBoxNewBaud.Items"), resources.GetString("ComboBoxNewBaud.Items1"), resources.GetString("ComboBoxNewBaud.Items2"), resources.GetString("ComboBoxNewBaud.Items3"), resources.GetString("ComboBoxNewBaud.Items4"), resources.GetString("ComboBoxNewBaud.Items5"), resources.GetString("ComboBoxNewBaud.Items6"), resources.GetString("ComboBoxNewBaud.Items7")})
        Me.ComboBoxNewBaud.Name = "ComboBoxNewBaud"
        '
        'Label133
        '
        Me.Label133.AccessibleDescription = Nothing
        Me.Label133.AccessibleName = Nothing
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Name = "Label133"
        '
        'TabPage5
        '
        Me.TabPage5.AccessibleDescription = Nothing
        Me.TabPage5.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.BackColor = System.Drawing.Color.Blue
        Me.TabPage5.BackgroundImage = Nothing
        Me.TabPage5.Controls.Add(Me.DratefenGroupBox6)
        Me.TabPage5.Controls.Add(Me.DratefenGroupBox7)
        Me.TabPage5.Controls.Add(Me.Label67)
        Me.TabPage5.Controls.Add(Me.Label84)
        Me.TabPage5.Controls.Add(Me.ComboBoxFiltraggio7_8)
        Me.TabPage5.Controls.Add(Me.Label86)
        Me.TabPage5.Controls.Add(Me.ComboBoxUnitaMisura7_8)
        Me.TabPage5.Controls.Add(Me.ComboBoxCompensazioneGiuntoFreddo7_8)
        Me.TabPage5.Controls.Add(Me.Label88)
        Me.TabPage5.Font = Nothing
        Me.TabPage5.Name = "TabPage5"
        '
        'DratefenGroupBox6
        '
        Me.DratefenGroupBox6.AccessibleDescription = Nothing
        Me.DratefenGroupBox6.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox6, "DratefenGroupBox6")
        Me.DratefenGroupBox6.BackgroundImage = Nothing
        Me.DratefenGroupBox6.Controls.Add(Me.ComboBoxTipo8_mV)
        Me.DratefenGroupBox6.Controls.Add(Me.LabelValoreRestituito8)
        Me.DratefenGroupBox6.Controls.Add(Me.NumericUpDownForzaturaVal8)
        Me.DratefenGroupBox6.Controls.Add(Me.ComboBoxComportamentoGuasto8)
        Me.DratefenGroupBox6.Controls.Add(Me.Label43)
        Me.DratefenGroupBox6.Controls.Add(Me.ComboBoxTipo8)
        Me.DratefenGroupBox6.Controls.Add(Me.Label60)
        Me.DratefenGroupBox6.Font = Nothing
        Me.DratefenGroupBox6.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox6.Name = "DratefenGroupBox6"
        Me.DratefenGroupBox6.TabStop = False
        '
        'ComboBoxTipo8_mV
        '
        Me.ComboBoxTipo8_mV.AccessibleDescription = Nothing
        Me.ComboBoxTipo8_mV.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo8_mV, "ComboBoxTipo8_mV")
        Me.ComboBoxTipo8_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo8_mV.BackgroundImage = Nothing
        Me.ComboBoxTipo8_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo8_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo8_mV.FormattingEnabled = True
        Me.ComboBoxTipo8_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo8_mV.Items"), resources.GetString("ComboBoxTipo8_mV.Items1")})
        Me.ComboBoxTipo8_mV.Name = "ComboBoxTipo8_mV"
        '
        'LabelValoreRestituito8
        '
        Me.LabelValoreRestituito8.AccessibleDescription = Nothing
        Me.LabelValoreRestituito8.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelValoreRestituito8, "LabelValoreRestituito8")
        Me.LabelValoreRestituito8.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito8.Name = "LabelValoreRestituito8"
        '
        'NumericUpDownForzaturaVal8
        '
        Me.NumericUpDownForzaturaVal8.AccessibleDescription = Nothing
        Me.NumericUpDownForzaturaVal8.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownForzaturaVal8, "NumericUpDownForzaturaVal8")
        Me.NumericUpDownForzaturaVal8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownForzaturaVal8.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal8.Name = "NumericUpDownForzaturaVal8"
        '
        'ComboBoxComportamentoGuasto8
        '
        Me.ComboBoxComportamentoGuasto8.AccessibleDescription = Nothing
        Me.ComboBoxComportamentoGuasto8.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto8, "ComboBoxComportamentoGuasto8")
        Me.ComboBoxComportamentoGuasto8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto8.BackgroundImage = Nothing
        Me.ComboBoxComportamentoGuasto8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxComportamentoGuasto8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto8.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto8.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto8.Items"), resources.GetString("ComboBoxComportamentoGuasto8.Items1")})
        Me.ComboBoxComportamentoGuasto8.Name = "ComboBoxComportamentoGuasto8"
        '
        'Label43
        '
        Me.Label43.AccessibleDescription = Nothing
        Me.Label43.AccessibleName = Nothing
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Name = "Label43"
        '
        'ComboBoxTipo8
        '
        Me.ComboBoxTipo8.AccessibleDescription = Nothing
        Me.ComboBoxTipo8.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo8, "ComboBoxTipo8")
        Me.ComboBoxTipo8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo8.BackgroundImage = Nothing
        Me.ComboBoxTipo8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo8.FormattingEnabled = True
        Me.ComboBoxTipo8.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo8.Items"), resources.GetString("ComboBoxTipo8.Items1"), resources.GetString("ComboBoxTipo8.Items2"), resources.GetString("ComboBoxTipo8.Items3"), resources.GetString("ComboBoxTipo8.Items4"), resources.GetString("ComboBoxTipo8.Items5"), resources.GetString("ComboBoxTipo8.Items6"), resources.GetString("ComboBoxTipo8.Items7"), resources.GetString("ComboBoxTipo8.Items8")})
        Me.ComboBoxTipo8.Name = "ComboBoxTipo8"
        '
        'Label60
        '
        Me.Label60.AccessibleDescription = Nothing
        Me.Label60.AccessibleName = Nothing
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Name = "Label60"
        '
        'DratefenGroupBox7
        '
        Me.DratefenGroupBox7.AccessibleDescription = Nothing
        Me.DratefenGroupBox7.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox7, "DratefenGroupBox7")
        Me.DratefenGroupBox7.BackgroundImage = Nothing
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxTipo7_mV)
        Me.DratefenGroupBox7.Controls.Add(Me.LabelValoreRestituito7)
        Me.DratefenGroupBox7.Controls.Add(Me.NumericUpDownForzaturaVal7)
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxComportamentoGuasto7)
        Me.DratefenGroupBox7.Controls.Add(Me.Label65)
        Me.DratefenGroupBox7.Controls.Add(Me.ComboBoxTipo7)
        Me.DratefenGroupBox7.Controls.Add(Me.Label66)
        Me.DratefenGroupBox7.Font = Nothing
        Me.DratefenGroupBox7.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox7.Name = "DratefenGroupBox7"
        Me.DratefenGroupBox7.TabStop = False
        '
        'ComboBoxTipo7_mV
        '
        Me.ComboBoxTipo7_mV.AccessibleDescription = Nothing
        Me.ComboBoxTipo7_mV.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo7_mV, "ComboBoxTipo7_mV")
        Me.ComboBoxTipo7_mV.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo7_mV.BackgroundImage = Nothing
        Me.ComboBoxTipo7_mV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo7_mV.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo7_mV.FormattingEnabled = True
        Me.ComboBoxTipo7_mV.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo7_mV.Items"), resources.GetString("ComboBoxTipo7_mV.Items1")})
        Me.ComboBoxTipo7_mV.Name = "ComboBoxTipo7_mV"
        '
        'LabelValoreRestituito7
        '
        Me.LabelValoreRestituito7.AccessibleDescription = Nothing
        Me.LabelValoreRestituito7.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelValoreRestituito7, "LabelValoreRestituito7")
        Me.LabelValoreRestituito7.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito7.Name = "LabelValoreRestituito7"
        '
        'NumericUpDownForzaturaVal7
        '
        Me.NumericUpDownForzaturaVal7.AccessibleDescription = Nothing
        Me.NumericUpDownForzaturaVal7.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownForzaturaVal7, "NumericUpDownForzaturaVal7")
        Me.NumericUpDownForzaturaVal7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownForzaturaVal7.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownForzaturaVal7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownForzaturaVal7.Name = "NumericUpDownForzaturaVal7"
        '
        'ComboBoxComportamentoGuasto7
        '
        Me.ComboBoxComportamentoGuasto7.AccessibleDescription = Nothing
        Me.ComboBoxComportamentoGuasto7.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxComportamentoGuasto7, "ComboBoxComportamentoGuasto7")
        Me.ComboBoxComportamentoGuasto7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxComportamentoGuasto7.BackgroundImage = Nothing
        Me.ComboBoxComportamentoGuasto7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxComportamentoGuasto7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxComportamentoGuasto7.FormattingEnabled = True
        Me.ComboBoxComportamentoGuasto7.Items.AddRange(New Object() {resources.GetString("ComboBoxComportamentoGuasto7.Items"), resources.GetString("ComboBoxComportamentoGuasto7.Items1")})
        Me.ComboBoxComportamentoGuasto7.Name = "ComboBoxComportamentoGuasto7"
        '
        'Label65
        '
        Me.Label65.AccessibleDescription = Nothing
        Me.Label65.AccessibleName = Nothing
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Name = "Label65"
        '
        'ComboBoxTipo7
        '
        Me.ComboBoxTipo7.AccessibleDescription = Nothing
        Me.ComboBoxTipo7.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipo7, "ComboBoxTipo7")
        Me.ComboBoxTipo7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipo7.BackgroundImage = Nothing
        Me.ComboBoxTipo7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipo7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipo7.FormattingEnabled = True
        Me.ComboBoxTipo7.Items.AddRange(New Object() {resources.GetString("ComboBoxTipo7.Items"), resources.GetString("ComboBoxTipo7.Items1"), resources.GetString("ComboBoxTipo7.Items2"), resources.GetString("ComboBoxTipo7.Items3"), resources.GetString("ComboBoxTipo7.Items4"), resources.GetString("ComboBoxTipo7.Items5"), resources.GetString("ComboBoxTipo7.Items6"), resources.GetString("ComboBoxTipo7.Items7"), resources.GetString("ComboBoxTipo7.Items8")})
        Me.ComboBoxTipo7.Name = "ComboBoxTipo7"
        '
        'Label66
        '
        Me.Label66.AccessibleDescription = Nothing
        Me.Label66.AccessibleName = Nothing
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Name = "Label66"
        '
        'Label67
        '
        Me.Label67.AccessibleDescription = Nothing
        Me.Label67.AccessibleName = Nothing
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Name = "Label67"
        '
        'Label84
        '
        Me.Label84.AccessibleDescription = Nothing
        Me.Label84.AccessibleName = Nothing
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Name = "Label84"
        '
        'ComboBoxFiltraggio7_8
        '
        Me.ComboBoxFiltraggio7_8.AccessibleDescription = Nothing
        Me.ComboBoxFiltraggio7_8.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxFiltraggio7_8, "ComboBoxFiltraggio7_8")
        Me.ComboBoxFiltraggio7_8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxFiltraggio7_8.BackgroundImage = Nothing
        Me.ComboBoxFiltraggio7_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFiltraggio7_8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxFiltraggio7_8.FormattingEnabled = True
        Me.ComboBoxFiltraggio7_8.Items.AddRange(New Object() {resources.GetString("ComboBoxFiltraggio7_8.Items"), resources.GetString("ComboBoxFiltraggio7_8.Items1"), resources.GetString("ComboBoxFiltraggio7_8.Items2"), resources.GetString("ComboBoxFiltraggio7_8.Items3"), resources.GetString("ComboBoxFiltraggio7_8.Items4"), resources.GetString("ComboBoxFiltraggio7_8.Items5"), resources.GetString("ComboBoxFiltraggio7_8.Items6"), resources.GetString("ComboBoxFiltraggio7_8.Items7")})
        Me.ComboBoxFiltraggio7_8.Name = "ComboBoxFiltraggio7_8"
        '
        'Label86
        '
        Me.Label86.AccessibleDescription = Nothing
        Me.Label86.AccessibleName = Nothing
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Name = "Label86"
        '
        'ComboBoxUnitaMisura7_8
        '
        Me.ComboBoxUnitaMisura7_8.AccessibleDescription = Nothing
        Me.ComboBoxUnitaMisura7_8.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxUnitaMisura7_8, "ComboBoxUnitaMisura7_8")
        Me.ComboBoxUnitaMisura7_8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxUnitaMisura7_8.BackgroundImage = Nothing
        Me.ComboBoxUnitaMisura7_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUnitaMisura7_8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxUnitaMisura7_8.FormattingEnabled = True
        Me.ComboBoxUnitaMisura7_8.Items.AddRange(New Object() {resources.GetString("ComboBoxUnitaMisura7_8.Items"), resources.GetString("ComboBoxUnitaMisura7_8.Items1")})
        Me.ComboBoxUnitaMisura7_8.Name = "ComboBoxUnitaMisura7_8"
        '
        'ComboBoxCompensazioneGiuntoFreddo7_8
        '
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.AccessibleDescription = Nothing
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxCompensazioneGiuntoFreddo7_8, "ComboBoxCompensazioneGiuntoFreddo7_8")
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.BackgroundImage = Nothing
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.FormattingEnabled = True
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.Items.AddRange(New Object() {resources.GetString("ComboBoxCompensazioneGiuntoFreddo7_8.Items"), resources.GetString("ComboBoxCompensazioneGiuntoFreddo7_8.Items1")})
        Me.ComboBoxCompensazioneGiuntoFreddo7_8.Name = "ComboBoxCompensazioneGiuntoFreddo7_8"
        '
        'Label88
        '
        Me.Label88.AccessibleDescription = Nothing
        Me.Label88.AccessibleName = Nothing
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Name = "Label88"
        '
        'TabPage6
        '
        Me.TabPage6.AccessibleDescription = Nothing
        Me.TabPage6.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.BackColor = System.Drawing.Color.Blue
        Me.TabPage6.BackgroundImage = Nothing
        Me.TabPage6.Controls.Add(Me.Label73)
        Me.TabPage6.Controls.Add(Me.DratefenGroupBox8)
        Me.TabPage6.Font = Nothing
        Me.TabPage6.Name = "TabPage6"
        '
        'Label73
        '
        Me.Label73.AccessibleDescription = Nothing
        Me.Label73.AccessibleName = Nothing
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Name = "Label73"
        '
        'DratefenGroupBox8
        '
        Me.DratefenGroupBox8.AccessibleDescription = Nothing
        Me.DratefenGroupBox8.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox8, "DratefenGroupBox8")
        Me.DratefenGroupBox8.BackgroundImage = Nothing
        Me.DratefenGroupBox8.Controls.Add(Me.ComboBoxReiezioneFreqRete)
        Me.DratefenGroupBox8.Controls.Add(Me.Label131)
        Me.DratefenGroupBox8.Controls.Add(Me.ComboBoxTipoFloatingPoint)
        Me.DratefenGroupBox8.Controls.Add(Me.Label71)
        Me.DratefenGroupBox8.Font = Nothing
        Me.DratefenGroupBox8.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox8.Name = "DratefenGroupBox8"
        Me.DratefenGroupBox8.TabStop = False
        '
        'ComboBoxReiezioneFreqRete
        '
        Me.ComboBoxReiezioneFreqRete.AccessibleDescription = Nothing
        Me.ComboBoxReiezioneFreqRete.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxReiezioneFreqRete, "ComboBoxReiezioneFreqRete")
        Me.ComboBoxReiezioneFreqRete.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxReiezioneFreqRete.BackgroundImage = Nothing
        Me.ComboBoxReiezioneFreqRete.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxReiezioneFreqRete.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxReiezioneFreqRete.FormattingEnabled = True
        Me.ComboBoxReiezioneFreqRete.Items.AddRange(New Object() {resources.GetString("ComboBoxReiezioneFreqRete.Items"), resources.GetString("ComboBoxReiezioneFreqRete.Items1")})
        Me.ComboBoxReiezioneFreqRete.Name = "ComboBoxReiezioneFreqRete"
        '
        'Label131
        '
        Me.Label131.AccessibleDescription = Nothing
        Me.Label131.AccessibleName = Nothing
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Name = "Label131"
        '
        'ComboBoxTipoFloatingPoint
        '
        Me.ComboBoxTipoFloatingPoint.AccessibleDescription = Nothing
        Me.ComboBoxTipoFloatingPoint.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxTipoFloatingPoint, "ComboBoxTipoFloatingPoint")
        Me.ComboBoxTipoFloatingPoint.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoFloatingPoint.BackgroundImage = Nothing
        Me.ComboBoxTipoFloatingPoint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTipoFloatingPoint.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoFloatingPoint.FormattingEnabled = True
        Me.ComboBoxTipoFloatingPoint.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoFloatingPoint.Items"), resources.GetString("ComboBoxTipoFloatingPoint.Items1")})
        Me.ComboBoxTipoFloatingPoint.Name = "ComboBoxTipoFloatingPoint"
        '
        'Label71
        '
        Me.Label71.AccessibleDescription = Nothing
        Me.Label71.AccessibleName = Nothing
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Name = "Label71"
        '
        'TabPage8
        '
        Me.TabPage8.AccessibleDescription = Nothing
        Me.TabPage8.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.BackColor = System.Drawing.Color.Blue
        Me.TabPage8.BackgroundImage = Nothing
        Me.TabPage8.Font = Nothing
        Me.TabPage8.Name = "TabPage8"
        '
        'TabPage9
        '
        Me.TabPage9.AccessibleDescription = Nothing
        Me.TabPage9.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.BackColor = System.Drawing.Color.Blue
        Me.TabPage9.BackgroundImage = Nothing
        Me.TabPage9.Font = Nothing
        Me.TabPage9.Name = "TabPage9"
        '
        'TabPage10
        '
        Me.TabPage10.AccessibleDescription = Nothing
        Me.TabPage10.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.BackColor = System.Drawing.Color.Blue
        Me.TabPage10.BackgroundImage = Nothing
        Me.TabPage10.Controls.Add(Me.Label170)
        Me.TabPage10.Controls.Add(Me.Label173)
        Me.TabPage10.Controls.Add(Me.Label175)
        Me.TabPage10.Controls.Add(Me.Label176)
        Me.TabPage10.Controls.Add(Me.Label177)
        Me.TabPage10.Controls.Add(Me.Label178)
        Me.TabPage10.Controls.Add(Me.Label179)
        Me.TabPage10.Controls.Add(Me.Label180)
        Me.TabPage10.Controls.Add(Me.Label181)
        Me.TabPage10.Controls.Add(Me.DratefenGroupBox4)
        Me.TabPage10.Controls.Add(Me.btn_sendClone)
        Me.TabPage10.Controls.Add(Me.Label169)
        Me.TabPage10.Controls.Add(Me.pBarMult)
        Me.TabPage10.Controls.Add(Me.numAddrSendMult)
        Me.TabPage10.Font = Nothing
        Me.TabPage10.Name = "TabPage10"
        '
        'Label170
        '
        Me.Label170.AccessibleDescription = Nothing
        Me.Label170.AccessibleName = Nothing
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Name = "Label170"
        '
        'Label173
        '
        Me.Label173.AccessibleDescription = Nothing
        Me.Label173.AccessibleName = Nothing
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Name = "Label173"
        '
        'Label175
        '
        Me.Label175.AccessibleDescription = Nothing
        Me.Label175.AccessibleName = Nothing
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.Color.White
        Me.Label175.Name = "Label175"
        '
        'Label176
        '
        Me.Label176.AccessibleDescription = Nothing
        Me.Label176.AccessibleName = Nothing
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Name = "Label176"
        '
        'Label177
        '
        Me.Label177.AccessibleDescription = Nothing
        Me.Label177.AccessibleName = Nothing
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.Color.White
        Me.Label177.Name = "Label177"
        '
        'Label178
        '
        Me.Label178.AccessibleDescription = Nothing
        Me.Label178.AccessibleName = Nothing
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.Color.White
        Me.Label178.Name = "Label178"
        '
        'Label179
        '
        Me.Label179.AccessibleDescription = Nothing
        Me.Label179.AccessibleName = Nothing
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Name = "Label179"
        '
        'Label180
        '
        Me.Label180.AccessibleDescription = Nothing
        Me.Label180.AccessibleName = Nothing
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Name = "Label180"
        '
        'Label181
        '
        Me.Label181.AccessibleDescription = Nothing
        Me.Label181.AccessibleName = Nothing
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.Color.White
        Me.Label181.Name = "Label181"
        '
        'DratefenGroupBox4
        '
        Me.DratefenGroupBox4.AccessibleDescription = Nothing
        Me.DratefenGroupBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox4, "DratefenGroupBox4")
        Me.DratefenGroupBox4.BackgroundImage = Nothing
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox15)
        Me.DratefenGroupBox4.Controls.Add(Me.Label132)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox16)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox17)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox18)
        Me.DratefenGroupBox4.Controls.Add(Me.Label134)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox19)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox20)
        Me.DratefenGroupBox4.Controls.Add(Me.Label135)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox21)
        Me.DratefenGroupBox4.Controls.Add(Me.Label140)
        Me.DratefenGroupBox4.Controls.Add(Me.Label141)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox23)
        Me.DratefenGroupBox4.Controls.Add(Me.Label142)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox24)
        Me.DratefenGroupBox4.Controls.Add(Me.Label143)
        Me.DratefenGroupBox4.Controls.Add(Me.Label144)
        Me.DratefenGroupBox4.Controls.Add(Me.Label145)
        Me.DratefenGroupBox4.Controls.Add(Me.Label146)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox22)
        Me.DratefenGroupBox4.Font = Nothing
        Me.DratefenGroupBox4.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox4.Name = "DratefenGroupBox4"
        Me.DratefenGroupBox4.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.AccessibleDescription = Nothing
        Me.PictureBox15.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox15.Font = Nothing
        Me.PictureBox15.ImageLocation = Nothing
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        '
        'Label132
        '
        Me.Label132.AccessibleDescription = Nothing
        Me.Label132.AccessibleName = Nothing
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Name = "Label132"
        '
        'PictureBox16
        '
        Me.PictureBox16.AccessibleDescription = Nothing
        Me.PictureBox16.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox16.Font = Nothing
        Me.PictureBox16.ImageLocation = Nothing
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.AccessibleDescription = Nothing
        Me.PictureBox17.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox17.Font = Nothing
        Me.PictureBox17.ImageLocation = Nothing
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.AccessibleDescription = Nothing
        Me.PictureBox18.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox18.Font = Nothing
        Me.PictureBox18.ImageLocation = Nothing
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabStop = False
        '
        'Label134
        '
        Me.Label134.AccessibleDescription = Nothing
        Me.Label134.AccessibleName = Nothing
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Name = "Label134"
        '
        'PictureBox19
        '
        Me.PictureBox19.AccessibleDescription = Nothing
        Me.PictureBox19.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox19.Font = Nothing
        Me.PictureBox19.ImageLocation = Nothing
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.AccessibleDescription = Nothing
        Me.PictureBox20.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox20, "PictureBox20")
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox20.Font = Nothing
        Me.PictureBox20.ImageLocation = Nothing
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.TabStop = False
        '
        'Label135
        '
        Me.Label135.AccessibleDescription = Nothing
        Me.Label135.AccessibleName = Nothing
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Name = "Label135"
        '
        'PictureBox21
        '
        Me.PictureBox21.AccessibleDescription = Nothing
        Me.PictureBox21.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox21, "PictureBox21")
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox21.Font = Nothing
        Me.PictureBox21.ImageLocation = Nothing
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.TabStop = False
        '
        'Label140
        '
        Me.Label140.AccessibleDescription = Nothing
        Me.Label140.AccessibleName = Nothing
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Name = "Label140"
        '
        'Label141
        '
        Me.Label141.AccessibleDescription = Nothing
        Me.Label141.AccessibleName = Nothing
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.Name = "Label141"
        '
        'PictureBox23
        '
        Me.PictureBox23.AccessibleDescription = Nothing
        Me.PictureBox23.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox23, "PictureBox23")
        Me.PictureBox23.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox23.Font = Nothing
        Me.PictureBox23.ImageLocation = Nothing
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.TabStop = False
        '
        'Label142
        '
        Me.Label142.AccessibleDescription = Nothing
        Me.Label142.AccessibleName = Nothing
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.Name = "Label142"
        '
        'PictureBox24
        '
        Me.PictureBox24.AccessibleDescription = Nothing
        Me.PictureBox24.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox24, "PictureBox24")
        Me.PictureBox24.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox24.Font = Nothing
        Me.PictureBox24.ImageLocation = Nothing
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.TabStop = False
        '
        'Label143
        '
        Me.Label143.AccessibleDescription = Nothing
        Me.Label143.AccessibleName = Nothing
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Name = "Label143"
        '
        'Label144
        '
        Me.Label144.AccessibleDescription = Nothing
        Me.Label144.AccessibleName = Nothing
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Name = "Label144"
        '
        'Label145
        '
        Me.Label145.AccessibleDescription = Nothing
        Me.Label145.AccessibleName = Nothing
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Name = "Label145"
        '
        'Label146
        '
        Me.Label146.AccessibleDescription = Nothing
        Me.Label146.AccessibleName = Nothing
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Name = "Label146"
        '
        'PictureBox22
        '
        Me.PictureBox22.AccessibleDescription = Nothing
        Me.PictureBox22.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox22, "PictureBox22")
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox22.Font = Nothing
        Me.PictureBox22.ImageLocation = Nothing
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.TabStop = False
        '
        'btn_sendClone
        '
        Me.btn_sendClone.AccessibleDescription = Nothing
        Me.btn_sendClone.AccessibleName = Nothing
        resources.ApplyResources(Me.btn_sendClone, "btn_sendClone")
        Me.btn_sendClone.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btn_sendClone.BackgroundImage = Nothing
        Me.btn_sendClone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_sendClone.Font = Nothing
        Me.btn_sendClone.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.btn_sendClone.Name = "btn_sendClone"
        Me.btn_sendClone.UseVisualStyleBackColor = False
        '
        'Label169
        '
        Me.Label169.AccessibleDescription = Nothing
        Me.Label169.AccessibleName = Nothing
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Name = "Label169"
        '
        'pBarMult
        '
        Me.pBarMult.AccessibleDescription = Nothing
        Me.pBarMult.AccessibleName = Nothing
        resources.ApplyResources(Me.pBarMult, "pBarMult")
        Me.pBarMult.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBarMult.BackgroundImage = Nothing
        Me.pBarMult.Font = Nothing
        Me.pBarMult.Name = "pBarMult"
        Me.pBarMult.Value = 35
        '
        'numAddrSendMult
        '
        Me.numAddrSendMult.AccessibleDescription = Nothing
        Me.numAddrSendMult.AccessibleName = Nothing
        resources.ApplyResources(Me.numAddrSendMult, "numAddrSendMult")
        Me.numAddrSendMult.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numAddrSendMult.ForeColor = System.Drawing.Color.Black
        Me.numAddrSendMult.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numAddrSendMult.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAddrSendMult.Name = "numAddrSendMult"
        Me.numAddrSendMult.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage11
        '
        Me.TabPage11.AccessibleDescription = Nothing
        Me.TabPage11.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.BackColor = System.Drawing.Color.Blue
        Me.TabPage11.BackgroundImage = Nothing
        Me.TabPage11.Font = Nothing
        Me.TabPage11.Name = "TabPage11"
        '
        'TabPage12
        '
        Me.TabPage12.AccessibleDescription = Nothing
        Me.TabPage12.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.BackColor = System.Drawing.Color.Blue
        Me.TabPage12.BackgroundImage = Nothing
        Me.TabPage12.Font = Nothing
        Me.TabPage12.Name = "TabPage12"
        '
        'TabPage24
        '
        Me.TabPage24.AccessibleDescription = Nothing
        Me.TabPage24.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage24, "TabPage24")
        Me.TabPage24.BackColor = System.Drawing.Color.Blue
        Me.TabPage24.BackgroundImage = Nothing
        Me.TabPage24.Font = Nothing
        Me.TabPage24.Name = "TabPage24"
        '
        'TabPage25
        '
        Me.TabPage25.AccessibleDescription = Nothing
        Me.TabPage25.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage25, "TabPage25")
        Me.TabPage25.BackColor = System.Drawing.Color.Blue
        Me.TabPage25.BackgroundImage = Nothing
        Me.TabPage25.Font = Nothing
        Me.TabPage25.Name = "TabPage25"
        '
        'TabPage32
        '
        Me.TabPage32.AccessibleDescription = Nothing
        Me.TabPage32.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage32, "TabPage32")
        Me.TabPage32.BackColor = System.Drawing.Color.Blue
        Me.TabPage32.BackgroundImage = Nothing
        Me.TabPage32.Font = Nothing
        Me.TabPage32.Name = "TabPage32"
        '
        'TabPage34
        '
        Me.TabPage34.AccessibleDescription = Nothing
        Me.TabPage34.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage34, "TabPage34")
        Me.TabPage34.BackColor = System.Drawing.Color.Blue
        Me.TabPage34.BackgroundImage = Nothing
        Me.TabPage34.Font = Nothing
        Me.TabPage34.Name = "TabPage34"
        '
        'TabPage36
        '
        Me.TabPage36.AccessibleDescription = Nothing
        Me.TabPage36.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage36, "TabPage36")
        Me.TabPage36.BackColor = System.Drawing.Color.Blue
        Me.TabPage36.BackgroundImage = Nothing
        Me.TabPage36.Font = Nothing
        Me.TabPage36.Name = "TabPage36"
        '
        'TabPage37
        '
        Me.TabPage37.AccessibleDescription = Nothing
        Me.TabPage37.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage37, "TabPage37")
        Me.TabPage37.BackColor = System.Drawing.Color.Blue
        Me.TabPage37.BackgroundImage = Nothing
        Me.TabPage37.Font = Nothing
        Me.TabPage37.Name = "TabPage37"
        '
        'TabPage13
        '
        Me.TabPage13.AccessibleDescription = Nothing
        Me.TabPage13.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage13.BackgroundImage = Nothing
        Me.TabPage13.Controls.Add(Me.TextBox5)
        Me.TabPage13.Controls.Add(Me.Label17)
        Me.TabPage13.Controls.Add(Me.TextBox6)
        Me.TabPage13.Controls.Add(Me.Label18)
        Me.TabPage13.Controls.Add(Me.Label19)
        Me.TabPage13.Controls.Add(Me.Button3)
        Me.TabPage13.Controls.Add(Me.Button4)
        Me.TabPage13.Controls.Add(Me.Button5)
        Me.TabPage13.Controls.Add(Me.TextBox7)
        Me.TabPage13.Controls.Add(Me.Button6)
        Me.TabPage13.Controls.Add(Me.Button7)
        Me.TabPage13.Controls.Add(Me.NumericUpDown5)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.Label21)
        Me.TabPage13.Controls.Add(Me.ComboBox13)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.ComboBox14)
        Me.TabPage13.Controls.Add(Me.ComboBox15)
        Me.TabPage13.Controls.Add(Me.Label23)
        Me.TabPage13.Font = Nothing
        Me.TabPage13.Name = "TabPage13"
        '
        'TextBox5
        '
        Me.TextBox5.AccessibleDescription = Nothing
        Me.TextBox5.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.BackgroundImage = Nothing
        Me.TextBox5.Font = Nothing
        Me.TextBox5.Name = "TextBox5"
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = Nothing
        Me.Label17.AccessibleName = Nothing
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Font = Nothing
        Me.Label17.Name = "Label17"
        '
        'TextBox6
        '
        Me.TextBox6.AccessibleDescription = Nothing
        Me.TextBox6.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.BackgroundImage = Nothing
        Me.TextBox6.Font = Nothing
        Me.TextBox6.Name = "TextBox6"
        '
        'Label18
        '
        Me.Label18.AccessibleDescription = Nothing
        Me.Label18.AccessibleName = Nothing
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Font = Nothing
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        Me.Label19.AccessibleDescription = Nothing
        Me.Label19.AccessibleName = Nothing
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Font = Nothing
        Me.Label19.Name = "Label19"
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = Nothing
        Me.Button3.AccessibleName = Nothing
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.BackgroundImage = Nothing
        Me.Button3.Font = Nothing
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AccessibleDescription = Nothing
        Me.Button4.AccessibleName = Nothing
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.BackgroundImage = Nothing
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AccessibleDescription = Nothing
        Me.Button5.AccessibleName = Nothing
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.BackgroundImage = Nothing
        Me.Button5.Font = Nothing
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.AccessibleDescription = Nothing
        Me.TextBox7.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.BackgroundImage = Nothing
        Me.TextBox7.Font = Nothing
        Me.TextBox7.Name = "TextBox7"
        '
        'Button6
        '
        Me.Button6.AccessibleDescription = Nothing
        Me.Button6.AccessibleName = Nothing
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.BackgroundImage = Nothing
        Me.Button6.Font = Nothing
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.AccessibleDescription = Nothing
        Me.Button7.AccessibleName = Nothing
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.BackgroundImage = Nothing
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.AccessibleDescription = Nothing
        Me.NumericUpDown5.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Font = Nothing
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = Nothing
        Me.Label20.AccessibleName = Nothing
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        Me.Label21.AccessibleDescription = Nothing
        Me.Label21.AccessibleName = Nothing
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'ComboBox13
        '
        Me.ComboBox13.AccessibleDescription = Nothing
        Me.ComboBox13.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.BackgroundImage = Nothing
        Me.ComboBox13.Font = Nothing
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {resources.GetString("ComboBox13.Items"), resources.GetString("ComboBox13.Items1"), resources.GetString("ComboBox13.Items2")})
        Me.ComboBox13.Name = "ComboBox13"
        '
        'Label22
        '
        Me.Label22.AccessibleDescription = Nothing
        Me.Label22.AccessibleName = Nothing
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'ComboBox14
        '
        Me.ComboBox14.AccessibleDescription = Nothing
        Me.ComboBox14.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
    End Sub
End Class
