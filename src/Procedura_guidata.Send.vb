' Moves instrument configuration between the wizard's controls, a default INI file and a device
' reached over a Modbus RTU serial link. Defaults are loaded into the combo boxes and numeric
' fields, and sendModbus then encodes those same controls into holding registers 51 to 65, written
' one by one in that order. The shared mCom serial object is opened at the start of sendModbus,
' handed to mRtu, and closed again before sendModbus returns, whether it succeeds, gets an empty
' reply or catches an exception. The button handlers drive the wizard by setting stato, calling
' nuovaTab and toggling the navigation buttons. Small helpers split 32-bit integers and Single
' values across pairs of 16-bit register words, high word first, and join them back.
Imports System.IO.Ports
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the wizard controls from default_ini, reading every key from section sezMain with an
    ''' empty string as the fallback.
    ''' </summary>
    Private Sub loadCfgDefFromFile()
        Dim infile As String
        Try
            infile = default_ini
            decodeCmb(cmbMBon, clsINI.INI_LEGGI(infile, sezMain, keyModConfiguration, ""))
            ' CDec of an empty string throws, and NumericUpDown.Value throws when the number is
            ' outside the control's Minimum and Maximum. Either way a missing or out-of-range
            ' numeric key ends the load at that point and goes to the Catch below.
            NumericUpDownModbusNewAddr.Value = CDec(clsINI.INI_LEGGI(infile, sezMain, keyModAddr, ""))
            decodeCmb(ComboBoxNewBaud, clsINI.INI_LEGGI(infile, sezMain, keyModBaud, ""))
            decodeCmb(ComboBoxNewParity, clsINI.INI_LEGGI(infile, sezMain, keyModParity, ""))
            NumericUpDownModbusDelayResponse.Value = CDec(clsINI.INI_LEGGI(infile, sezMain, keyModResponse, ""))

            decodeCmb(ComboBoxTipo1, clsINI.INI_LEGGI(infile, sezMain, KeyInputType1, ""))
            decodeCmb(ComboBoxTipo2, clsINI.INI_LEGGI(infile, sezMain, KeyInputType2, ""))

            decodeCmb(ComboBoxTipo3, clsINI.INI_LEGGI(infile, sezMain, KeyInputType3, ""))
            decodeCmb(ComboBoxTipo4, clsINI.INI_LEGGI(infile, sezMain, KeyInputType4, ""))

            decodeCmb(ComboBoxTipo5, clsINI.INI_LEGGI(infile, sezMain, KeyInputType5, ""))
            decodeCmb(ComboBoxTipo6, clsINI.INI_LEGGI(infile, sezMain, KeyInputType6, ""))

            decodeCmb(ComboBoxTipo7, clsINI.INI_LEGGI(infile, sezMain, KeyInputType7, ""))
            decodeCmb(ComboBoxTipo8, clsINI.INI_LEGGI(infile, sezMain, KeyInputType8, ""))


            decodeCmb(ComboBoxUnitaMisura1_2, clsINI.INI_LEGGI(infile, sezMain, KeyUnit1_2, ""))
            decodeCmb(ComboBoxUnitaMisura3_4, clsINI.INI_LEGGI(infile, sezMain, KeyUnit3_4, ""))
            decodeCmb(ComboBoxUnitaMisura5_6, clsINI.INI_LEGGI(infile, sezMain, KeyUnit5_6, ""))
            decodeCmb(ComboBoxUnitaMisura7_8, clsINI.INI_LEGGI(infile, sezMain, KeyUnit7_8, ""))

            decodeCmb(ComboBoxCompensazioneGiuntoFreddo1_2, clsINI.INI_LEGGI(infile, sezMain, KeyCompensation1_2, ""))
            decodeCmb(ComboBoxCompensazioneGiuntoFreddo3_4, clsINI.INI_LEGGI(infile, sezMain, KeyCompensation3_4, ""))
            decodeCmb(ComboBoxCompensazioneGiuntoFreddo5_6, clsINI.INI_LEGGI(infile, sezMain, KeyCompensation5_6, ""))
            decodeCmb(ComboBoxCompensazioneGiuntoFreddo7_8, clsINI.INI_LEGGI(infile, sezMain, KeyCompensation7_8, ""))

            decodeCmb(ComboBoxReiezioneFreqRete, clsINI.INI_LEGGI(infile, sezMain, KeyFrequency, ""))

            decodeCmb(ComboBoxFiltraggio1_2, clsINI.INI_LEGGI(infile, sezMain, KeyFilter1_2, ""))
            decodeCmb(ComboBoxFiltraggio3_4, clsINI.INI_LEGGI(infile, sezMain, KeyFilter3_4, ""))
            decodeCmb(ComboBoxFiltraggio5_6, clsINI.INI_LEGGI(infile, sezMain, KeyFilter5_6, ""))
            decodeCmb(ComboBoxFiltraggio7_8, clsINI.INI_LEGGI(infile, sezMain, KeyFilter7_8, ""))

            decodeCmb(ComboBoxComportamentoGuasto1, clsINI.INI_LEGGI(infile, sezMain, KeyFailAction1, ""))
            decodeCmb(ComboBoxComportamentoGuasto2, clsINI.INI_LEGGI(infile, sezMain, KeyFailAction2, ""))
            decodeCmb(ComboBoxComportamentoGuasto3, clsINI.INI_LEGGI(infile, sezMain, KeyFailAction3, ""))
            decodeCmb(ComboBoxComportamentoGuasto4, clsINI.INI_LEGGI(infile, sezMain, KeyFailAction4, ""))
            decodeCmb(ComboBoxComportamentoGuasto5, clsINI.INI_LEGGI(infile, sezMain, KeyFailAction5, ""))
            decodeCmb(ComboBoxComportamentoGuasto6, clsINI.INI_LEGGI(infile, sezMain, KeyFailAction6, ""))
            decodeCmb(ComboBoxComportamentoGuasto7, clsINI.INI_LEGGI(infile, sezMain, KeyFailAction7, ""))
            decodeCmb(ComboBoxComportamentoGuasto8, clsINI.INI_LEGGI(infile, sezMain, KeyFailAction8, ""))

            NumericUpDownForzaturaVal1.Value = CDec(clsINI.INI_LEGGI(infile, sezMain, KeyFailValue1, ""))
            NumericUpDownForzaturaVal2.Value = CDec(clsINI.INI_LEGGI(infile, sezMain, KeyFailValue2, ""))
            NumericUpDownForzaturaVal3.Value = CDec(clsINI.INI_LEGGI(infile, sezMain, KeyFailValue3, ""))
            NumericUpDownForzaturaVal4.Value = CDec(clsINI.INI_LEGGI(infile, sezMain, KeyFailValue4, ""))
            NumericUpDownForzaturaVal5.Value = CDec(clsINI.INI_LEGGI(infile, sezMain, KeyFailValue5, ""))
            NumericUpDownForzaturaVal6.Value = CDec(clsINI.INI_LEGGI(infile, sezMain, KeyFailValue6, ""))
            NumericUpDownForzaturaVal7.Value = CDec(clsINI.INI_LEGGI(infile, sezMain, KeyFailValue7, ""))
            NumericUpDownForzaturaVal8.Value = CDec(clsINI.INI_LEGGI(infile, sezMain, KeyFailValue8, ""))

            decodeCmb(ComboBoxTipoFloatingPoint, clsINI.INI_LEGGI(infile, sezMain, KeyFloatingPointType, ""))

        Catch ex As Exception
            ' Controls assigned before the failing key keep their new values, and the controls
            ' after it keep whatever they held before.
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, ex)
        End Try
    End Sub

    Private Sub btnTestCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestCfg.Click
        ' Puts the wizard in state 10 and leaves only the back button usable while Timer4 runs.
        stato = 10
        nuovaTab()
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Stores v as two 16-bit words, high word at ind and low word at ind + 1. For example,
    ''' &amp;H12345678 gives reply(ind) = &amp;H1234 and reply(ind + 1) = &amp;H5678. The high word
    ''' only fits an Integer while v is below 2^32.
    ''' </summary>
    Private Sub setUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer, ByVal v As ULong)
        reply(ind) = v \ &H10000
        reply(ind + 1) = v Mod &H10000
    End Sub


    ''' <summary>
    ''' Opens the serial port, writes the configuration registers and returns True only when all of
    ''' registers 51 to 65 got a non-empty reply. Passing sh = False suppresses both the success
    ''' message and the error messages, so callers can run it silently.
    ''' </summary>
    Public Function sendModbus(ByRef pBar As System.Windows.Forms.ProgressBar, Optional ByVal sh As Boolean = True) As Boolean

        Try
            Dim par As Parity
            Dim reply() As Byte
            Dim BaudRate As String
            Dim outMB As Integer

            ' Closes any port left open, so the open below uses the current port, baud and parity
            ' selections.
            If mCom.Serial_isOpen Then mCom.Serial_Close()

            BaudRate = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            ' Keeps the text before the first space, so an item such as "9600 baud" becomes
            ' "9600". An item with no space makes IndexOf return -1, Substring throws, and the
            ' Catch reports a send error.
            BaudRate = BaudRate.Substring(0, BaudRate.IndexOf(" "))

            ' Parity index 0 maps to None and index 2 to Even. Every other index, including 1,
            ' maps to Odd.
            If cmbModbusParity.SelectedIndex = 0 Then
                par = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                par = Parity.Even
            Else
                par = Parity.Odd
            End If

            ' The link is always 8 data bits, one stop bit and no handshake. Only port, baud and
            ' parity come from the user.
            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), CInt(BaudRate), par, 8, StopBits.One, 300, Handshake.None)
            mRtu.Modbus_setSerial(mCom)

            ' The device is addressed at its current address from numModbusAddr. The new address
            ' chosen in the wizard is only sent as data in register 51.
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000

            ' Register 51 holds the new address in the high byte and the new parity index in the
            ' low byte. Address 5 with parity index 2 gives 5 * 256 + 2 = 1282 (&H0502).
            outMB = NumericUpDownModbusNewAddr.Value * 256
            If ComboBoxNewParity.SelectedIndex > 0 Then outMB = outMB + ComboBoxNewParity.SelectedIndex
            reply = mRtu.Write_Single_Register(51, outMB)
            ' An empty reply counts as failure. The port is closed and the remaining registers are
            ' not written, so the device may be left partly configured.
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' The progress bar rises by 8 for each register up to register 61, then by 2, reaching
            ' 96 after register 65.
            pBar.Value = 8

            ' Register 52 holds the new baud index in the high byte and the response delay in the
            ' low byte. Baud index 3 with delay 10 gives 3 * 256 + 10 = 778.
            outMB = ComboBoxNewBaud.SelectedIndex * 256

            outMB = outMB + NumericUpDownModbusDelayResponse.Value
            reply = mRtu.Write_Single_Register(52, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 16


            ' Register 53 packs channels 1 and 2. Bit 15 marks channel 1 enabled and adds its type
            ' minus one at bits 4 to 7. Bit 14 marks channel 2 enabled and adds its type minus one
            ' at bits 0 to 3. Bits 13, 12 and 11 are unit, cold-junction compensation and
            ' mains-frequency rejection. The filter index is added from bit 8. For example, Tipo1
            ' index 3, Tipo2 index 1 and filter 2 give &H8000 + 32 + &H4000 + 0 + 512 = &HC220.
            outMB = 0

            If ComboBoxTipo1.SelectedIndex > 0 Then
                outMB = outMB Or &H8000
                outMB = outMB + ((ComboBoxTipo1.SelectedIndex - 1) * 16)
            End If

            If ComboBoxTipo2.SelectedIndex > 0 Then
                outMB = outMB Or &H4000
                outMB = outMB + ((ComboBoxTipo2.SelectedIndex - 1))
            End If

            If ComboBoxUnitaMisura1_2.SelectedIndex = 1 Then outMB = outMB Or &H2000
            If ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex = 1 Then outMB = outMB Or &H1000
            ' The frequency rejection bit comes from one combo shared by all four channel-pair
            ' registers, so it is the same in registers 53 to 56.
            If ComboBoxReiezioneFreqRete.SelectedIndex = 1 Then outMB = outMB Or &H800

            ' The filter is added rather than ORed, so it stays in bits 8 to 10 only while its
            ' index is below 8. The type fields likewise need type index minus one below 16.
            outMB = outMB + (ComboBoxFiltraggio1_2.SelectedIndex * 256)

            reply = mRtu.Write_Single_Register(53, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 24


            ' Register 54 uses the same layout as register 53, for channels 3 and 4.
            outMB = 0

            If ComboBoxTipo3.SelectedIndex > 0 Then
                outMB = outMB Or &H8000
                outMB = outMB + ((ComboBoxTipo3.SelectedIndex - 1) * 16)
            End If

            If ComboBoxTipo4.SelectedIndex > 0 Then
                outMB = outMB Or &H4000
                outMB = outMB + ((ComboBoxTipo4.SelectedIndex - 1))
            End If

            If ComboBoxUnitaMisura3_4.SelectedIndex = 1 Then outMB = outMB Or &H2000
            If ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex = 1 Then outMB = outMB Or &H1000
            If ComboBoxReiezioneFreqRete.SelectedIndex = 1 Then outMB = outMB Or &H800

            outMB = outMB + (ComboBoxFiltraggio3_4.SelectedIndex * 256)

            reply = mRtu.Write_Single_Register(54, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 32


            ' Register 55 uses the same layout, for channels 5 and 6.
            outMB = 0

            If ComboBoxTipo5.SelectedIndex > 0 Then
                outMB = outMB Or &H8000
                outMB = outMB + ((ComboBoxTipo5.SelectedIndex - 1) * 16)
            End If

            If ComboBoxTipo6.SelectedIndex > 0 Then
                outMB = outMB Or &H4000
                outMB = outMB + ((ComboBoxTipo6.SelectedIndex - 1))
            End If

            If ComboBoxUnitaMisura5_6.SelectedIndex = 1 Then outMB = outMB Or &H2000
            If ComboBoxCompensazioneGiuntoFreddo5_6.SelectedIndex = 1 Then outMB = outMB Or &H1000
            If ComboBoxReiezioneFreqRete.SelectedIndex = 1 Then outMB = outMB Or &H800

            outMB = outMB + (ComboBoxFiltraggio5_6.SelectedIndex * 256)

            reply = mRtu.Write_Single_Register(55, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 40

            ' Register 56 uses the same layout, for channels 7 and 8.
            outMB = 0

            If ComboBoxTipo7.SelectedIndex > 0 Then
                outMB = outMB Or &H8000
                outMB = outMB + ((ComboBoxTipo7.SelectedIndex - 1) * 16)
            End If

            If ComboBoxTipo8.SelectedIndex > 0 Then
                outMB = outMB Or &H4000
                outMB = outMB + ((ComboBoxTipo8.SelectedIndex - 1))
            End If

            If ComboBoxUnitaMisura7_8.SelectedIndex = 1 Then outMB = outMB Or &H2000
            If ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex = 1 Then outMB = outMB Or &H1000
            If ComboBoxReiezioneFreqRete.SelectedIndex = 1 Then outMB = outMB Or &H800

            outMB = outMB + (ComboBoxFiltraggio7_8.SelectedIndex * 256)

            reply = mRtu.Write_Single_Register(56, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 48

            ' Register 57 has bit 15 for floating-point type index 1 and one fail-action bit per
            ' channel, with channel 1 at bit 7 down to channel 8 at bit 0. Channels 1 and 8 alone
            ' give &H81.
            outMB = 0

            If ComboBoxTipoFloatingPoint.SelectedIndex = 1 Then outMB = outMB Or &H8000

            If ComboBoxComportamentoGuasto1.SelectedIndex = 1 Then outMB = outMB Or &H80
            If ComboBoxComportamentoGuasto2.SelectedIndex = 1 Then outMB = outMB Or &H40
            If ComboBoxComportamentoGuasto3.SelectedIndex = 1 Then outMB = outMB Or &H20
            If ComboBoxComportamentoGuasto4.SelectedIndex = 1 Then outMB = outMB Or &H10
            If ComboBoxComportamentoGuasto5.SelectedIndex = 1 Then outMB = outMB Or &H8
            If ComboBoxComportamentoGuasto6.SelectedIndex = 1 Then outMB = outMB Or &H4
            If ComboBoxComportamentoGuasto7.SelectedIndex = 1 Then outMB = outMB Or &H2
            If ComboBoxComportamentoGuasto8.SelectedIndex = 1 Then outMB = outMB Or &H1

            reply = mRtu.Write_Single_Register(57, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 56


            ' Registers 58 to 65 hold the forced values for channels 1 to 8. Assigning the Decimal
            ' Value to an Integer rounds it to the nearest whole number, with ties going to the
            ' even number.
            outMB = NumericUpDownForzaturaVal1.Value
            reply = mRtu.Write_Single_Register(58, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 64


            outMB = NumericUpDownForzaturaVal2.Value
            reply = mRtu.Write_Single_Register(59, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 72


            outMB = NumericUpDownForzaturaVal3.Value
            reply = mRtu.Write_Single_Register(60, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 80


            outMB = NumericUpDownForzaturaVal4.Value
            reply = mRtu.Write_Single_Register(61, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 88


            outMB = NumericUpDownForzaturaVal5.Value
            reply = mRtu.Write_Single_Register(62, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 90


            outMB = NumericUpDownForzaturaVal6.Value
            reply = mRtu.Write_Single_Register(63, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 92


            outMB = NumericUpDownForzaturaVal7.Value
            reply = mRtu.Write_Single_Register(64, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 94

            outMB = NumericUpDownForzaturaVal8.Value
            reply = mRtu.Write_Single_Register(65, outMB)
            If reply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 96

            ' The reply to the register 40 write is not checked, so the function still returns
            ' True after this point.
            reply = mRtu.Write_Single_Register(40, &HCCCC)

            pBar.Value = 100
            mCom.Serial_Close()

            If sh Then visualizzaMsg(My.Resources.SendOk)
            Return True
        Catch ex As Exception
            sendModbusError(ex, sh)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds a Single from two words in the same order as setFloat: reply(ind) is the high word
    ''' and reply(ind + 1) the low word. The four bytes are laid out least significant first for
    ''' BitConverter. For example, 1.0 arrives as &amp;H3F80 and &amp;H0000, which gives bytes 0, 0,
    ''' &amp;H80, &amp;H3F.
    ''' </summary>
    Private Function getFloat(ByRef reply() As Integer, ByVal ind As Integer) As Single
        Dim bytes(3) As Byte
        ' An empty array reads as 0 instead of raising an index error. A non-empty array shorter
        ' than ind + 2 still throws.
        If reply.Length = 0 Then Return 0
        bytes(1) = reply(ind + 1) \ &H100
        bytes(0) = reply(ind + 1) Mod &H100
        bytes(3) = reply(ind + 0) \ &H100
        bytes(2) = reply(ind + 0) Mod &H100
        Return BitConverter.ToSingle(bytes, 0)
    End Function

    ''' <summary>
    ''' Splits s into two words, high word at ind and low word at ind + 1, so getFloat on the same
    ''' index returns s.
    ''' </summary>
    Private Sub setFloat(ByRef reply() As Integer, ByVal ind As Integer, ByVal s As Single)
        Dim v() As Byte = BitConverter.GetBytes(s)

        reply(ind + 1) = v(1) * &H100 + v(0)
        reply(ind + 0) = v(3) * &H100 + v(2)

    End Sub

    ''' <summary>
    ''' Receives Nothing for an empty-reply failure and the caught exception otherwise. It closes
    ''' the port whether or not the message is shown.
    ''' </summary>
    Private Sub sendModbusError(ByRef ex As Exception, ByVal sh As Boolean)
        If mCom.Serial_isOpen Then mCom.Serial_Close()
        If sh Then visualizzaMsgErrore(My.Resources.SendErr, ex)
    End Sub


    ''' <summary>
    ''' Disables both load buttons and shows pBar2 while receiveModbus runs, then restores them
    ''' whichever branch is taken.
    ''' </summary>
    Private Sub btnLoadStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadStrum.Click
        btnLoadFile.Enabled = False
        btnLoadStrum.Enabled = False
        pBar2.Value = 0
        pBar2.Visible = True
        If receiveModbus() Then
            ' On success the wizard moves to state 9 and cmbMBon is reset to its first entry after
            ' nuovaTab.
            stato = 9
            nuovaTab()
            cmbMBon.SelectedIndex = 0
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        Else
            ' On failure the wizard returns to state 1 and the status text shows the not-connected
            ' message before nuovaTab runs.
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If
        btnLoadFile.Enabled = True
        btnLoadStrum.Enabled = True
        pBar2.Value = 0
        pBar2.Visible = False
    End Sub

    ''' <summary>
    ''' Joins two words, high word first. The Long literal &amp;H10000L makes the multiplication run
    ''' in Long, so it cannot overflow Integer. For example, words 1 and 2 give 65538. A negative
    ''' total makes CULng throw OverflowException.
    ''' </summary>
    Private Function getUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer) As ULong
        Return CULng(reply(ind) * &H10000L + reply(ind + 1))
    End Function

End Class
