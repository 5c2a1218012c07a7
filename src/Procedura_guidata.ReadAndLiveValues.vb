' Reads an instrument's settings and live measurements over Modbus RTU on a serial port and shows
' them in this wizard form; it also handles the send and change-configuration buttons and confirms
' before closing. receiveModbus and Timer4_Tick share the mCom port wrapper and the mRtu protocol
' object. Each of them opens the port from the baud, parity, COM-port and address controls, hands
' the port to mRtu, reads holding registers and closes the port again. Register 57 holds
' per-channel fault-behaviour bits, and bit 0x8000 of registers 53 to 56 turns a channel on. The
' stato field together with nuovaTab chooses the wizard page shown after each button action.
Imports System.Threading
Imports System.IO.Ports
Imports Controlli
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    '****************************************************************************************************
    'MODBUS
    Private Function receiveModbus() As Boolean
        ' Every failure path ends in rcvModbusError, which closes the port and reports ReadErr,
        ' and the function then returns False. That covers an empty reply and any exception,
        ' including a malformed baud item or a register value a control rejects.
        Try

            ' The port is closed first so it can be reopened with whatever settings are selected
            ' now.
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            ' Baud items are texts whose number comes before the first space, so "9600 bps"
            ' becomes "9600". An item with no space makes IndexOf return -1, Substring throws, and
            ' the Catch reports the error.
            Dim baud As String = CStr(Me.cmbModbusBaud.Items.Item(Me.cmbModbusBaud.SelectedIndex))
            baud = baud.Substring(0, baud.IndexOf(" "))
            Dim parita As Parity
            ' Parity index 0 gives None and index 2 gives Even. Every other index, including 1,
            ' falls through to Odd.
            If Me.cmbModbusParity.SelectedIndex = 0 Then parita = Parity.None Else If Me.cmbModbusParity.SelectedIndex = 2 Then parita = Parity.Even Else parita = Parity.Odd
            ' The frame is 8 data bits, one stop bit and no handshake; the 300 argument is passed
            ' unchanged to Serial_Open.
            mCom.Serial_Open(Me.cmbModbusCom.Items(Me.cmbModbusCom.SelectedIndex), CInt(baud), parita, 8, StopBits.One, 300, Handshake.None)
            ' mRtu must receive the opened port before any Read_Holding_Registers call; it then
            ' retries each request 3 times at the selected slave address.
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = CInt(Me.numModbusAddr.Value)
            mRtu.Timeout = 300

            Dim lett() As Integer

            Me.pBar2.Value = 10


            ' This overrides the 300 set just above, so every read below waits with a timeout of
            ' 600.
            mRtu.Timeout = 600
            ' Counts how many of registers 53 to 56 have bit 0x800 clear. The result picks the
            ' ComboBoxReiezioneFreqRete setting at the end.
            Dim noRejectionCount As Integer = 0

            '****************************************************************************************************
            lett = mRtu.Read_Holding_Registers(51, 2)
            ' An empty array means the read got no valid reply, so the error is reported with no
            ' exception and the remaining reads are skipped.
            If lett.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Register 51 packs the new address in its high byte and the parity index in its low
            ' two bits. For example, &H0A02 gives address 10 and parity index 2. The masked value
            ' is a multiple of 256, so the division is exact.
            Me.NumericUpDownModbusNewAddr.Value = CDec((lett(0) And &HFF00) / 256)
            Me.ComboBoxNewParity.SelectedIndex = lett(0) And &H3
            ' Register 52 packs the baud index in its high byte and the response delay in its low
            ' byte. For example, &H0305 gives baud index 3 and delay 5.
            Me.ComboBoxNewBaud.SelectedIndex = CInt((lett(1) And &HFF00) / 256)
            Me.NumericUpDownModbusDelayResponse.Value = lett(1) And &HFF
            '****************************************************************************************************
            Me.pBar2.Value = 30
            lett = mRtu.Read_Holding_Registers(53, 1)
            If lett.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' A channel whose enable bit is clear shows type index 0. Otherwise the type code
            ' becomes code + 1: bits 4 to 7 for the odd channel and bits 0 to 3 for the even one.
            ' For example, &H8030 gives ComboBoxTipo1 index 3 + 1 = 4.
            If (lett(0) And &H8000) = 0 Then Me.ComboBoxTipo1.SelectedIndex = 0 Else Me.ComboBoxTipo1.SelectedIndex = CInt((lett(0) And &HF0) / 16 + 1)
            If (lett(0) And &H4000) = 0 Then Me.ComboBoxTipo2.SelectedIndex = 0 Else Me.ComboBoxTipo2.SelectedIndex = (lett(0) And &HF) + 1
            ' Bits 0x2000 and 0x1000 are shared by the channel pair. They set the unit (1 for mV,
            ' matching the live display) and the cold-junction compensation.
            If (lett(0) And &H2000) <> 0 Then Me.ComboBoxUnitaMisura1_2.SelectedIndex = 1 Else Me.ComboBoxUnitaMisura1_2.SelectedIndex = 0
            If (lett(0) And &H1000) <> 0 Then Me.ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex = 1 Else Me.ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex = 0
            If (lett(0) And &H800) = 0 Then noRejectionCount += 1
            ' Bits 8 to 10 give a filter index from 0 to 7. For example, &H0500 / 256 = 5.
            Me.ComboBoxFiltraggio1_2.SelectedIndex = CInt((lett(0) And &H700) / 256)
            Me.pBar2.Value = 40

            '****************************************************************************************************
            lett = mRtu.Read_Holding_Registers(54, 1)
            If lett.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Register 54 uses the same bit layout as register 53, applied to channels 3 and 4.
            If (lett(0) And &H8000) = 0 Then Me.ComboBoxTipo3.SelectedIndex = 0 Else Me.ComboBoxTipo3.SelectedIndex = CInt((lett(0) And &HF0) / 16 + 1)
            If (lett(0) And &H4000) = 0 Then Me.ComboBoxTipo4.SelectedIndex = 0 Else Me.ComboBoxTipo4.SelectedIndex = (lett(0) And &HF) + 1
            If (lett(0) And &H2000) <> 0 Then Me.ComboBoxUnitaMisura3_4.SelectedIndex = 1 Else Me.ComboBoxUnitaMisura3_4.SelectedIndex = 0
            If (lett(0) And &H1000) <> 0 Then Me.ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex = 1 Else Me.ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex = 0
            If (lett(0) And &H800) = 0 Then noRejectionCount += 1
            Me.ComboBoxFiltraggio3_4.SelectedIndex = CInt((lett(0) And &H700) / 256)
            Me.pBar2.Value = 50

            '****************************************************************************************************
            lett = mRtu.Read_Holding_Registers(55, 1)
            If lett.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Register 55 uses the same layout for channels 5 and 6.
            If (lett(0) And &H8000) = 0 Then Me.ComboBoxTipo5.SelectedIndex = 0 Else Me.ComboBoxTipo5.SelectedIndex = CInt((lett(0) And &HF0) / 16 + 1)
            If (lett(0) And &H4000) = 0 Then Me.ComboBoxTipo6.SelectedIndex = 0 Else Me.ComboBoxTipo6.SelectedIndex = (lett(0) And &HF) + 1
            If (lett(0) And &H2000) <> 0 Then Me.ComboBoxUnitaMisura5_6.SelectedIndex = 1 Else Me.ComboBoxUnitaMisura5_6.SelectedIndex = 0
            If (lett(0) And &H1000) <> 0 Then Me.ComboBoxCompensazioneGiuntoFreddo5_6.SelectedIndex = 1 Else Me.ComboBoxCompensazioneGiuntoFreddo5_6.SelectedIndex = 0
            If (lett(0) And &H800) = 0 Then noRejectionCount += 1
            Me.ComboBoxFiltraggio5_6.SelectedIndex = CInt((lett(0) And &H700) / 256)
            Me.pBar2.Value = 60

            '****************************************************************************************************
            lett = mRtu.Read_Holding_Registers(56, 1)
            If lett.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Register 56 uses the same layout for channels 7 and 8.
            If (lett(0) And &H8000) = 0 Then Me.ComboBoxTipo7.SelectedIndex = 0 Else Me.ComboBoxTipo7.SelectedIndex = CInt((lett(0) And &HF0) / 16 + 1)
            If (lett(0) And &H4000) = 0 Then Me.ComboBoxTipo8.SelectedIndex = 0 Else Me.ComboBoxTipo8.SelectedIndex = (lett(0) And &HF) + 1
            If (lett(0) And &H2000) <> 0 Then Me.ComboBoxUnitaMisura7_8.SelectedIndex = 1 Else Me.ComboBoxUnitaMisura7_8.SelectedIndex = 0
            If (lett(0) And &H1000) <> 0 Then Me.ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex = 1 Else Me.ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex = 0
            If (lett(0) And &H800) = 0 Then noRejectionCount += 1
            Me.ComboBoxFiltraggio7_8.SelectedIndex = CInt((lett(0) And &H700) / 256)
            Me.pBar2.Value = 90

            '****************************************************************************************************
            lett = mRtu.Read_Holding_Registers(57, 1)
            If lett.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' Bit 0x8000 of register 57 is the same flag that makes Timer4_Tick swap the two words
            ' of each float.
            If (lett(0) And &H8000) <> 0 Then Me.ComboBoxTipoFloatingPoint.SelectedIndex = 1 Else Me.ComboBoxTipoFloatingPoint.SelectedIndex = 0
            ' Bits 0x80 down to 0x01 give the fault behaviour of channels 1 to 8 in turn, so bit
            ' 0x80 is channel 1 and bit 0x01 is channel 8.
            If (lett(0) And &H80) <> 0 Then Me.ComboBoxComportamentoGuasto1.SelectedIndex = 1 Else Me.ComboBoxComportamentoGuasto1.SelectedIndex = 0
            If (lett(0) And &H40) <> 0 Then Me.ComboBoxComportamentoGuasto2.SelectedIndex = 1 Else Me.ComboBoxComportamentoGuasto2.SelectedIndex = 0
            If (lett(0) And &H20) <> 0 Then Me.ComboBoxComportamentoGuasto3.SelectedIndex = 1 Else Me.ComboBoxComportamentoGuasto3.SelectedIndex = 0
            If (lett(0) And &H10) <> 0 Then Me.ComboBoxComportamentoGuasto4.SelectedIndex = 1 Else Me.ComboBoxComportamentoGuasto4.SelectedIndex = 0
            If (lett(0) And &H8) <> 0 Then Me.ComboBoxComportamentoGuasto5.SelectedIndex = 1 Else Me.ComboBoxComportamentoGuasto5.SelectedIndex = 0
            If (lett(0) And &H4) <> 0 Then Me.ComboBoxComportamentoGuasto6.SelectedIndex = 1 Else Me.ComboBoxComportamentoGuasto6.SelectedIndex = 0
            If (lett(0) And &H2) <> 0 Then Me.ComboBoxComportamentoGuasto7.SelectedIndex = 1 Else Me.ComboBoxComportamentoGuasto7.SelectedIndex = 0
            If (lett(0) And &H1) <> 0 Then Me.ComboBoxComportamentoGuasto8.SelectedIndex = 1 Else Me.ComboBoxComportamentoGuasto8.SelectedIndex = 0

            Me.pBar2.Value = 90
            '****************************************************************************************************
            lett = mRtu.Read_Holding_Registers(58, 8)
            If lett.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' A NumericUpDown raises an exception when given a value outside its Minimum and
            ' Maximum, and the Catch then reports the read as failed.
            Me.NumericUpDownForzaturaVal1.Value = lett(0)
            Me.NumericUpDownForzaturaVal2.Value = lett(1)
            Me.NumericUpDownForzaturaVal3.Value = lett(2)
            Me.NumericUpDownForzaturaVal4.Value = lett(3)
            Me.NumericUpDownForzaturaVal5.Value = lett(4)
            Me.NumericUpDownForzaturaVal6.Value = lett(5)
            Me.NumericUpDownForzaturaVal7.Value = lett(6)
            Me.NumericUpDownForzaturaVal8.Value = lett(7)
            ' The four registers 53 to 56 feed noRejectionCount. If fewer than 2 of them have bit
            ' 0x800 clear, index 1 is chosen. For example, with the bit set in 53 to 55 and clear
            ' in 56, the count is 1 and the index is 1. With the bit clear in two registers, the
            ' index is 0.
            If noRejectionCount < 2 Then Me.ComboBoxReiezioneFreqRete.SelectedIndex = 1 Else Me.ComboBoxReiezioneFreqRete.SelectedIndex = 0

            Me.pBar2.Value = 100
            ' On success the port is closed here; the failure paths close it inside
            ' rcvModbusError.
            mCom.Serial_Close()
            visualizzaMsg(My.Resources.ReadOk)
            Return True

        Catch ex As Exception
            rcvModbusError(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' ex is Nothing when the device sent no valid reply, and it holds the exception when a call
    ''' threw. Closing the port first lets the next read reopen it.
    ''' </summary>
    Private Sub rcvModbusError(ex As Exception)
        If mCom.Serial_isOpen Then mCom.Serial_Close()
        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub

    Private Sub btnSendStrum_Click(sender As Object, e As EventArgs) Handles btnSendStrum.Click
        ' In offline mode, a failed ricercaOffline sends the wizard back to state 1 as not
        ' connected and resets the Modbus parity and baud choices to index 0. Timer2's action runs
        ' once at once, and then the timer is started.
        If offline Then
            If Not ricercaOffline() Then
                stato = 1
                Me.txtStato.Text = My.Resources.StNonConnesso
                nuovaTab()
                Me.btnIndietro.Enabled = False
                Me.btnAvanti.Enabled = True
                Me.cmbModbusParity.SelectedIndex = 0
                Me.cmbModbusBaud.SelectedIndex = 0
                Timer2_action()
                Me.Timer2.Start()
                Exit Sub
            End If
        Else
        End If


        ' Both buttons and the progress bar are locked while sendModbus runs on the UI thread.
        ' They are restored after it returns and before the tab is refreshed.
        Me.btnChangeCfg.Enabled = False
        Me.btnSendStrum.Enabled = False
        Me.pBar3.Value = 0
        Me.pBar3.Visible = True
        sendModbus(Me.pBar3, True)
        Me.btnChangeCfg.Enabled = True
        Me.btnSendStrum.Enabled = True
        Me.pBar3.Value = 0
        Me.pBar3.Visible = False
        nuovaTab()
    End Sub

    Private Sub btnChangeCfg_Click(sender As Object, e As EventArgs) Handles btnChangeCfg.Click
        ' State 3 sets up the wizard for editing the configuration, with both navigation buttons
        ' available.
        stato = 3
        AbilitaVisualizzazioneValorePredefinito()
        nuovaTab()
        Me.btnIndietro.Enabled = True
        Me.btnAvanti.Enabled = True
    End Sub


    ''' <summary>
    ''' Interprets the low 16 bits as a two's-complement value. For example, &amp;HFFF6 (65526)
    ''' gives -10, and &amp;H00FA gives 250.
    ''' </summary>
    Private Function getint(val As Integer) As Integer
        If (val And &H8000) <> 0 Then
            Return val - 65536
        Else
            Return val
        End If
    End Function

    ''' <summary>
    ''' Each tick opens the port, confirms the device answers, refreshes the channel groups, fault
    ''' LEDs, measurements and cold-junction temperatures, and closes the port. The 1000 timeout set
    ''' here applies to every read in the tick.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        Try


            ' The baud and parity parsing works the same way as in receiveModbus.
            Dim baud As String = CStr(Me.cmbModbusBaud.Items.Item(Me.cmbModbusBaud.SelectedIndex))
            baud = baud.Substring(0, baud.IndexOf(" "))
            Dim parita As Parity
            If Me.cmbModbusParity.SelectedIndex = 0 Then parita = Parity.None Else If Me.cmbModbusParity.SelectedIndex = 2 Then parita = Parity.Even Else parita = Parity.Odd
            mCom.Serial_Open(Me.cmbModbusCom.Items(Me.cmbModbusCom.SelectedIndex), CInt(baud), parita, 8, StopBits.One, 300, Handshake.None)

            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = CInt(Me.numModbusAddr.Value)
            mRtu.Timeout = 1000

            '*********************************************************************************************
            If Not checkConnected(Me.cmbModbusCom.Items(Me.cmbModbusCom.SelectedIndex), CInt(baud), parita, CInt(Me.numModbusAddr.Value)) Then
                Timer4.Stop()
                visualizzaMsg(My.Resources.CambioParModbus)
                Me.txtStato.Text = My.Resources.StNonConnesso
                stato = 1
                Me.txtStato.Text = My.Resources.StNonConnesso
                btnAvanti.Enabled = False
                btnIndietro.Enabled = False
                nuovaTab()
                Exit Sub
            End If

            '*********************************************************************************************
            Dim lett() As Integer

            ' Integer division gives 33, so the bar steps through 0, 33, 66 and 100.
            Const pBarStep As Integer = 100 \ 3
            Me.pBarReading.Value = 0
            Dim d1, d2, d3, d4, d5, d6, d7, d8 As Integer
            ' Registers 53 to 56 hold the pair settings. Bit 0x8000 turns on the odd channel and
            ' bit 0x4000 the even channel of each pair, so d1 to d8 are 1 for each channel that is
            ' in use.
            lett = mRtu.Read_Holding_Registers(53, 4)
            If (lett(0) And &H8000) <> 0 Then d1 = 1 Else d1 = 0
            If (lett(0) And &H4000) <> 0 Then d2 = 1 Else d2 = 0
            If (lett(1) And &H8000) <> 0 Then d3 = 1 Else d3 = 0
            If (lett(1) And &H4000) <> 0 Then d4 = 1 Else d4 = 0
            If (lett(2) And &H8000) <> 0 Then d5 = 1 Else d5 = 0
            If (lett(2) And &H4000) <> 0 Then d6 = 1 Else d6 = 0
            If (lett(3) And &H8000) <> 0 Then d7 = 1 Else d7 = 0
            If (lett(3) And &H4000) <> 0 Then d8 = 1 Else d8 = 0
            ' Each channel's test group box is enabled only when that channel is turned on.
            If d1 <> 0 Then Me.gboxTestConf1.Enabled = True Else Me.gboxTestConf1.Enabled = False
            If d2 <> 0 Then Me.gboxTestConf2.Enabled = True Else Me.gboxTestConf2.Enabled = False
            If d3 <> 0 Then Me.gboxTestConf3.Enabled = True Else Me.gboxTestConf3.Enabled = False
            If d4 <> 0 Then Me.gboxTestConf4.Enabled = True Else Me.gboxTestConf4.Enabled = False
            If d5 <> 0 Then Me.gboxTestConf5.Enabled = True Else Me.gboxTestConf5.Enabled = False
            If d6 <> 0 Then Me.gboxTestConf6.Enabled = True Else Me.gboxTestConf6.Enabled = False
            If d7 <> 0 Then Me.gboxTestConf7.Enabled = True Else Me.gboxTestConf7.Enabled = False
            If d8 <> 0 Then Me.gboxTestConf8.Enabled = True Else Me.gboxTestConf8.Enabled = False

            '*********************************************************************************************
            ' In register 1, bits 0x8000, 0x4000, 0x2000 and 0x1000 are shared by channel pairs
            ' 1-2, 3-4, 5-6 and 7-8. Bits 0x800 down to 0x10 give one sensor fault per channel, 1
            ' to 8. A channel whose d flag is 0 always shows the LED off, whatever its bit says.
            lett = mRtu.Read_Holding_Registers(1, 1)    'leggo registro stato led
            ' d1 is an Integer used as a condition, so any nonzero value counts as True.
            If d1 Then
                If (lett(0) And &H8000) <> 0 Then Me.PictureBoxGuastoCanale1.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoCanale1.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoCanale1.BackgroundImage = My.Resources.led_spento
            End If
            If d2 Then
                If (lett(0) And &H8000) <> 0 Then Me.PictureBoxGuastoCanale2.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoCanale2.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoCanale2.BackgroundImage = My.Resources.led_spento
            End If
            If d3 Then
                If (lett(0) And &H4000) <> 0 Then Me.PictureBoxGuastoCanale3.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoCanale3.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoCanale3.BackgroundImage = My.Resources.led_spento
            End If
            If d4 Then
                If (lett(0) And &H4000) <> 0 Then Me.PictureBoxGuastoCanale4.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoCanale4.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoCanale4.BackgroundImage = My.Resources.led_spento
            End If
            If d5 Then
                If (lett(0) And &H2000) <> 0 Then Me.PictureBoxGuastoCanale5.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoCanale5.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoCanale5.BackgroundImage = My.Resources.led_spento
            End If
            If d6 Then
                If (lett(0) And &H2000) <> 0 Then Me.PictureBoxGuastoCanale6.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoCanale6.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoCanale6.BackgroundImage = My.Resources.led_spento
            End If
            If d7 Then
                If (lett(0) And &H1000) <> 0 Then Me.PictureBoxGuastoCanale7.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoCanale7.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoCanale7.BackgroundImage = My.Resources.led_spento
            End If
            If d8 Then
                If (lett(0) And &H1000) <> 0 Then Me.PictureBoxGuastoCanale8.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoCanale8.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoCanale8.BackgroundImage = My.Resources.led_spento
            End If
            If d1 Then
                If (lett(0) And &H800) <> 0 Then Me.PictureBoxGuastoSensore1.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoSensore1.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoSensore1.BackgroundImage = My.Resources.led_spento
            End If
            If d2 Then
                If (lett(0) And &H400) <> 0 Then Me.PictureBoxGuastoSensore2.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoSensore2.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoSensore2.BackgroundImage = My.Resources.led_spento
            End If
            If d3 Then
                If (lett(0) And &H200) <> 0 Then Me.PictureBoxGuastoSensore3.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoSensore3.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoSensore3.BackgroundImage = My.Resources.led_spento
            End If
            If d4 Then
                If (lett(0) And &H100) <> 0 Then Me.PictureBoxGuastoSensore4.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoSensore4.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoSensore4.BackgroundImage = My.Resources.led_spento
            End If
            If d5 Then
                If (lett(0) And &H80) <> 0 Then Me.PictureBoxGuastoSensore5.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoSensore5.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoSensore5.BackgroundImage = My.Resources.led_spento
            End If
            If d6 Then
                If (lett(0) And &H40) <> 0 Then Me.PictureBoxGuastoSensore6.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoSensore6.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoSensore6.BackgroundImage = My.Resources.led_spento
            End If
            If d7 Then
                If (lett(0) And &H20) <> 0 Then Me.PictureBoxGuastoSensore7.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoSensore7.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoSensore7.BackgroundImage = My.Resources.led_spento
            End If
            If d8 Then
                If (lett(0) And &H10) <> 0 Then Me.PictureBoxGuastoSensore8.BackgroundImage = My.Resources.led_acceso Else Me.PictureBoxGuastoSensore8.BackgroundImage = My.Resources.led_spento
            Else
                Me.PictureBoxGuastoSensore8.BackgroundImage = My.Resources.led_spento
            End If

            ' The first third is done once the LEDs are set.
            Me.pBarReading.Value = pBarStep
            Dim testo As String

            '****************************************************************************************************
            'leggo unita di misura canali
            Dim lettUnita() As Integer = mRtu.Read_Holding_Registers(53, 4)
            'floating point
            lett = mRtu.Read_Holding_Registers(57, 1)
            ' Bit 0x8000 of register 57 is the word-order flag checked below.
            Dim reg57 As Integer = lett(0)

            'leggo valori canali
            lett = mRtu.Read_Holding_Registers(10, 16)
            ' When the flag is set, the two words of each of the eight pairs trade places before
            ' getFloat reads them.
            If (reg57 And &H8000) <> 0 Then          'configuro EndianSwap (stampo i valori scambiati tra loro)
                Dim app As Integer = lett(1)
                lett(1) = lett(0)
                lett(0) = app

                app = lett(3)
                lett(3) = lett(2)
                lett(2) = app

                app = lett(5)
                lett(5) = lett(4)
                lett(4) = app

                app = lett(7)
                lett(7) = lett(6)
                lett(6) = app

                app = lett(9)
                lett(9) = lett(8)
                lett(8) = app

                app = lett(11)
                lett(11) = lett(10)
                lett(10) = app

                app = lett(13)
                lett(13) = lett(12)
                lett(12) = app

                app = lett(15)
                lett(15) = lett(14)
                lett(14) = app

            End If
            ' The value is formatted with two decimals using the current culture's separator. Bit
            ' 0x2000 of the pair's register from 53 to 56 chooses the mV suffix; otherwise °C is
            ' used.
            testo = String.Format("{0:0.00}", getFloat(lett, 0))
            If (lettUnita(0) And &H2000) <> 0 Then ' in mV
                Me.TextBoxMisuraFloat1.Text = testo & " mV"
            Else
                Me.TextBoxMisuraFloat1.Text = testo & " °C"
            End If

            testo = String.Format("{0:0.00}", getFloat(lett, 2))
            If (lettUnita(0) And &H2000) <> 0 Then ' in mV
                Me.TextBoxMisuraFloat2.Text = testo & " mV"
            Else
                Me.TextBoxMisuraFloat2.Text = testo & " °C"
            End If

            ' Channels 3 and 4 take their unit from lettUnita(1), 5 and 6 from lettUnita(2), and 7
            ' and 8 from lettUnita(3).
            testo = String.Format("{0:0.00}", getFloat(lett, 4))
            If (lettUnita(1) And &H2000) <> 0 Then ' in mV
                Me.TextBoxMisuraFloat3.Text = testo & " mV"
            Else
                Me.TextBoxMisuraFloat3.Text = testo & " °C"
            End If
            testo = String.Format("{0:0.00}", getFloat(lett, 6))
            If (lettUnita(1) And &H2000) <> 0 Then ' in mV
                Me.TextBoxMisuraFloat4.Text = testo & " mV"
            Else
                Me.TextBoxMisuraFloat4.Text = testo & " °C"
            End If
            testo = String.Format("{0:0.00}", getFloat(lett, 8))
            If (lettUnita(2) And &H2000) <> 0 Then ' in mV
                Me.TextBoxMisuraFloat5.Text = testo & " mV"
            Else
                Me.TextBoxMisuraFloat5.Text = testo & " °C"
            End If
            testo = String.Format("{0:0.00}", getFloat(lett, 10))
            If (lettUnita(2) And &H2000) <> 0 Then ' in mV
                Me.TextBoxMisuraFloat6.Text = testo & " mV"
            Else
                Me.TextBoxMisuraFloat6.Text = testo & " °C"
            End If
            testo = String.Format("{0:0.00}", getFloat(lett, 12))
            If (lettUnita(3) And &H2000) <> 0 Then ' in mV
                Me.TextBoxMisuraFloat7.Text = testo & " mV"
            Else
                Me.TextBoxMisuraFloat7.Text = testo & " °C"
            End If
            testo = String.Format("{0:0.00}", getFloat(lett, 14))
            If (lettUnita(3) And &H2000) <> 0 Then ' in mV
                Me.TextBoxMisuraFloat8.Text = testo & " mV"
            Else
                Me.TextBoxMisuraFloat8.Text = testo & " °C"
            End If

            Me.pBarReading.Value = pBarStep * 2


            '****************************************************************************************************
            'leggo giunto freddo
            lett = mRtu.Read_Holding_Registers(27, 4)
            ' Registers 27 to 30 hold one signed cold-junction reading per channel pair, in tenths
            ' of a degree. The Double result is turned into a String by implicit conversion. For
            ' example, raw &HFF06 gives getint -250 and then "-25", while raw 235 gives 23.5.
            testo = getint(lett(0)) / 10
            Me.TextBoxGiuntofreddo1.Text = testo & " °C"
            Me.TextBoxGiuntofreddo2.Text = testo & " °C"
            testo = getint(lett(1)) / 10
            Me.TextBoxGiuntofreddo3.Text = testo & " °C"
            Me.TextBoxGiuntofreddo4.Text = testo & " °C"
            testo = getint(lett(2)) / 10
            Me.TextBoxGiuntofreddo5.Text = testo & " °C"
            Me.TextBoxGiuntofreddo6.Text = testo & " °C"
            testo = getint(lett(3)) / 10
            Me.TextBoxGiuntofreddo7.Text = testo & " °C"
            Me.TextBoxGiuntofreddo8.Text = testo & " °C"


            Me.pBarReading.Value = 100

            ' The port is closed at the end of each tick so the next tick, or receiveModbus, can
            ' reopen it.
            mCom.Serial_Close()


        Catch ex As Exception
            ' Errors during a tick are not shown to the user. The port is closed, the timer keeps
            ' running, and the next tick tries again.
            If mCom.Serial_isOpen Then mCom.Serial_Close()
        End Try

    End Sub

    Private Sub Procedura_guidata_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Setting e.Cancel when the user declines the FinePrg confirmation keeps the form open.
        If Not visualizzaConfermaMsg(My.Resources.FinePrg) Then e.Cancel = True
    End Sub

End Class
