''' <summary>Jobs on the module stand-in: search, connection, read, send, clone and test.</summary>
Public Class SerialTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test starts from Reset: the
    ''' module at address 1 as model 24 release 1, with registers 51 to 65 back to their start
    ''' values.
    ''' </summary>
    Public Sub New()
        Stand.Reset()
    End Sub

    ''' <summary>Manual connection to the stand-in's port at addr, from the start page.</summary>
    Private Shared Sub Connect(ByVal w As Wizard, Optional ByVal addr As Integer = 1)
        ' From the welcome page, Next leads to the search page. After the manual search choice,
        ' Next with the port and address set tries the connection. It lands on TabPage27 when the
        ' module answers as model 24 and stays on TabPage1 otherwise.
        w.Click(w.Form.btnAvanti)
        w.Click(w.Form.btnRicercaMan)
        w.Form.cmbModbusCom.SelectedItem = Stand.Port
        w.Form.numModbusAddr.Value = addr
        w.Click(w.Form.btnAvanti)
    End Sub

    ''' <summary>Connected, straight to Read from the module.</summary>
    Private Shared Sub ReadFromModule(ByVal w As Wizard)
        Connect(w)
        ' btnModCfg opens the module page and btnLoadStrum reads the module; a successful read
        ' ends on TabPage29.
        w.Click(w.Form.btnModCfg)
        w.Click(w.Form.btnLoadStrum)
    End Sub

    <Fact>
    Public Sub AutomaticSearchFindsTheModule()
        ' Register 0 holds the model in its high byte and the release in its low byte. 24 * 256 +
        ' 7 = 6151 is model 24 release 7, which is why the status text ends in "7".
        Stand.WriteRegs(1, 0, 24 * 256 + 7)
        Using w As New Wizard()
            w.Click(w.Form.btnAvanti)
            w.Click(w.Form.btnRicercaAut)
            ' The search runs on the form's timers, so WaitFor pumps messages for up to its
            ' default 15 seconds until the menu page appears.
            Assert.True(w.WaitFor(Function() w.Page() = "TabPage27"))
            Assert.StartsWith(EasyZ8TC.My.Resources.ConnessoaZ, w.Messages(0))
            Assert.Equal(Stand.Port, w.Form.cmbModbusCom.SelectedItem)
            ' After finding the module, the search leaves the controls on the settings it got an
            ' answer at: baud index 4, parity index 0, address 1.
            Assert.Equal(4, w.Form.cmbModbusBaud.SelectedIndex)
            Assert.Equal(0, w.Form.cmbModbusParity.SelectedIndex)
            Assert.Equal(1D, w.Form.numModbusAddr.Value)
            Assert.Equal(EasyZ8TC.My.Resources.StConnesso & "7", w.Form.txtStato.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AutomaticSearchWithNoModuleInReachEndsNotFound()
        ' Moving the module to address 9 leaves it where the search does not find it, so the
        ' search must run to its end.
        Stand.Readdress(1, 9)
        Using w As New Wizard()
            w.Click(w.Form.btnAvanti)
            w.Click(w.Form.btnRicercaAut)
            ' A search that finds nothing goes through all its attempts before reporting, hence
            ' the 60-second limit instead of the default 15.
            Assert.True(w.WaitFor(Function() w.Messages.Count > 0, 60000))
            Assert.Equal({EasyZ8TC.My.Resources.NonTrovatoZ}, w.Messages)
            Assert.Equal("TabPage30", w.Page())
        End Using
    End Sub

    <Fact>
    Public Sub StopEndsTheAutomaticSearch()
        Using w As New Wizard()
            w.Click(w.Form.btnAvanti)
            ' PerformClick without pumping makes the stop arrive before any search timer tick has
            ' run. The 300 ms pump then lets pending events settle before Timer3 is checked.
            w.Form.btnRicercaAut.PerformClick()
            w.Form.btnStopRicAut.PerformClick()
            Wizard.Pump(300)
            Assert.False(w.Form.Timer3.Enabled)
            Assert.Equal("TabPage30", w.Page())
        End Using
    End Sub

    <Fact>
    Public Sub ManualConnectionReachesTheMenuConnected()
        ' A release of 128 or more in the low byte still reads as model 24.
        Stand.WriteRegs(1, 0, 24 * 256 + 200)
        Using w As New Wizard()
            Connect(w)
            Assert.Equal("TabPage27", w.Page())
            Assert.StartsWith(EasyZ8TC.My.Resources.ConnessoaZ, w.Messages(0))
            Assert.Equal(EasyZ8TC.My.Resources.StConnesso & "200", w.Form.txtStato.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ManualConnectionRefusesAnotherModelOrSilence()
        ' 25 * 256 + 1 = 6401 is model 25, which the connection refuses, so the wizard stays on
        ' TabPage1 with NonConnessoaZ.
        Stand.WriteRegs(1, 0, 25 * 256 + 1)
        Using w As New Wizard()
            Connect(w)
            Assert.Equal("TabPage1", w.Page())
            ' Nothing answers at address 5, so the second try fails by silence and gives the
            ' second NonConnessoaZ.
            w.Form.numModbusAddr.Value = 5
            w.Click(w.Form.btnAvanti)
            Assert.Equal("TabPage1", w.Page())
            Assert.Equal({EasyZ8TC.My.Resources.NonConnessoaZ, EasyZ8TC.My.Resources.NonConnessoaZ}, w.Messages)
            Assert.Equal(EasyZ8TC.My.Resources.StNonConnesso, w.Form.txtStato.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SendWritesTheConfigurationRegisters()
        Using w As New Wizard()
            Connect(w)
            Config.ToSendPage(w)
            Config.Change(w.Form)
            ' Parity index 0 makes register 51 read &H100: address 1 in the high byte and parity 0
            ' in the low byte.
            w.Form.ComboBoxNewParity.SelectedIndex = 0
            w.Click(w.Form.Btn_InviaCfg)
            Assert.Equal(EasyZ8TC.My.Resources.SendOk, w.Messages.Last())
            ' 51: address 1, parity 0; 52: baud 3, delay 10; 53: ch1 type R (3) on, ch2 off, cold junction,
            ' mains rejection, filter 2; 55: ch5 and ch6 type J in mV; 56: filter 7; 57: swap, fault action 2-7; 58, 65: values.
            Assert.Equal({&H100, &H30A, &H9A20, &HD807, &HE800, &HDF00, &H807E, 123, 0, 0, 0, 0, 0, 0, 65000}, Stand.ReadRegs(1, 51, 15))
            ' A successful send also writes &HCCCC to register 40, the same store value Readdress
            ' writes.
            Assert.Equal(&HCCCC, Stand.ReadRegs(1, 40, 1)(0))
            ' The send goes to the address in numModbusAddr; nothing answers at 5, so it ends in
            ' SendErr.
            w.Form.numModbusAddr.Value = 5
            w.Click(w.Form.Btn_InviaCfg)
            Assert.Equal(EasyZ8TC.My.Resources.SendErr, w.Messages.Last())
        End Using
    End Sub

    <Fact>
    Public Sub ReadDecodesTheModuleConfiguration()
        ' WriteRegs takes register and value pairs. Register 52 &H20A gives baud 2 and delay 10,
        ' the same way &H30A gives baud 3 and delay 10 in the send test. Registers 58 and 65 hold
        ' the values 7 and 300, and register 51 keeps Reset's 256, which is address 1.
        Stand.WriteRegs(1, 52, &H20A, 53, &HE251, 54, &H1000, 55, &H4803, 56, &H8770, 57, &H8041, 58, 7, 65, 300)
        Using w As New Wizard()
            ReadFromModule(w)
            Assert.Equal("TabPage29", w.Page())
            Assert.Equal(EasyZ8TC.My.Resources.ReadOk, w.Messages.Last())
            Dim f = w.Form
            Assert.Equal({6, 2, 0, 0, 0, 4, 8, 0}, {f.ComboBoxTipo1.SelectedIndex, f.ComboBoxTipo2.SelectedIndex, f.ComboBoxTipo3.SelectedIndex, f.ComboBoxTipo4.SelectedIndex,
                                                   f.ComboBoxTipo5.SelectedIndex, f.ComboBoxTipo6.SelectedIndex, f.ComboBoxTipo7.SelectedIndex, f.ComboBoxTipo8.SelectedIndex})
            Assert.Equal({1, 0, 0, 0}, {f.ComboBoxUnitaMisura1_2.SelectedIndex, f.ComboBoxUnitaMisura3_4.SelectedIndex, f.ComboBoxUnitaMisura5_6.SelectedIndex, f.ComboBoxUnitaMisura7_8.SelectedIndex})
            Assert.Equal({2, 0, 0, 7}, {f.ComboBoxFiltraggio1_2.SelectedIndex, f.ComboBoxFiltraggio3_4.SelectedIndex, f.ComboBoxFiltraggio5_6.SelectedIndex, f.ComboBoxFiltraggio7_8.SelectedIndex})
            Assert.Equal(1, f.ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex)
            Assert.Equal(0, f.ComboBoxReiezioneFreqRete.SelectedIndex)
            Assert.Equal(1, f.ComboBoxTipoFloatingPoint.SelectedIndex)
            ' A channel off keeps fault action 1 whatever the register says.
            Assert.Equal({0, 1, 1, 1, 1, 0, 0, 1}, {f.ComboBoxComportamentoGuasto1.SelectedIndex, f.ComboBoxComportamentoGuasto2.SelectedIndex, f.ComboBoxComportamentoGuasto3.SelectedIndex, f.ComboBoxComportamentoGuasto4.SelectedIndex,
                                                   f.ComboBoxComportamentoGuasto5.SelectedIndex, f.ComboBoxComportamentoGuasto6.SelectedIndex, f.ComboBoxComportamentoGuasto7.SelectedIndex, f.ComboBoxComportamentoGuasto8.SelectedIndex})
            Assert.Equal({1D, 2D, 10D, 7D, 300D}, {f.NumericUpDownModbusNewAddr.Value, f.ComboBoxNewBaud.SelectedIndex, f.NumericUpDownModbusDelayResponse.Value, f.NumericUpDownForzaturaVal1.Value, f.NumericUpDownForzaturaVal8.Value})
        End Using
    End Sub

    <Fact>
    Public Sub ReadWithNoAnswerShowsTheErrorAndReturnsToTheStart()
        Using w As New Wizard()
            Connect(w)
            w.Click(w.Form.btnModCfg)
            ' Changing the address after the module page opens sends the read to address 5, where
            ' nothing answers.
            w.Form.numModbusAddr.Value = 5
            w.Click(w.Form.btnLoadStrum)
            Assert.Equal(EasyZ8TC.My.Resources.ReadErr, w.Messages.Last())
            ' A failed read shows ReadErr and drops back to the search page, TabPage30.
            Assert.Equal("TabPage30", w.Page())
        End Using
    End Sub

    <Fact>
    Public Sub ConfigurationSentAndReadBackLandsInTheSameControls()
        Dim sent As Integer()
        Using w As New Wizard()
            Connect(w)
            Config.ToSendPage(w)
            Config.Change(w.Form)
            w.Form.ComboBoxNewParity.SelectedIndex = 0
            ' The control values are taken before the send. Comparing them after the read-back
            ' checks that each value survives encoding into registers and decoding again.
            sent = Config.Values(w.Form)
            w.Click(w.Form.Btn_InviaCfg)
            Assert.Equal(EasyZ8TC.My.Resources.SendOk, w.Messages.Last())
            ' This goes back to the menu, then to the module page and Read: the same path
            ' ReadFromModule takes after connecting.
            w.Click(w.Form.ButtonTornaMenuCfg)
            w.Click(w.Form.btnModCfg)
            w.Click(w.Form.btnLoadStrum)
            Assert.Equal(EasyZ8TC.My.Resources.ReadOk, w.Messages.Last())
            Assert.Equal(sent, Config.Values(w.Form))
        End Using
    End Sub

    <Fact>
    Public Sub CloneSendsWithTheNewAddress()
        Using w As New Wizard()
            ReadFromModule(w)
            ' The clone page starts from the configuration just read, and btn_sendClone sends it
            ' with numAddrSendMult as the new address.
            w.Click(w.Form.btnSendMultipleStrum)
            Assert.Equal("TabPage10", w.Page())
            w.Form.numAddrSendMult.Value = 2
            w.Click(w.Form.btn_sendClone)
            Assert.Equal(EasyZ8TC.My.Resources.SendOk, w.Messages.Last())
            ' The module now answers at address 2, and its register 51 holds 2 * 256 = 512:
            ' address 2 in the high byte and parity 0 in the low byte.
            Assert.Equal(2 * 256, Stand.ReadRegs(2, 51, 1)(0))
            ' The module now answers at 2, so the next send from address 1 fails.
            w.Click(w.Form.btn_sendClone)
            Assert.Equal(EasyZ8TC.My.Resources.SendErr, w.Messages.Last())
            ' After the failed clone send, the wizard shows TabPage31 and the status goes back to
            ' not connected.
            Assert.Equal("TabPage31", w.Page())
            Assert.Equal(EasyZ8TC.My.Resources.StNonConnesso, w.Form.txtStato.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TestPageShowsTheReadingsEachSecond()
        ' The arguments are register and value pairs. Registers 10 and 11 hold &H41AC0000, the
        ' IEEE 754 single for 21.5, high word first, and registers 14 and 15 hold &H3FA00000,
        ' which is 1.25. Register 27 holds 235, shown as 23.5 °C. Register 28 holds &HFFF6, which
        ' is -10 as a signed 16-bit value and is shown as -1 °C.
        Stand.WriteRegs(1, 53, &HC000, 54, &HA000, 1, &H8800, 27, 235, 28, &HFFF6, 10, &H41AC, 11, 0, 14, &H3FA0, 15, 0)
        Using w As New Wizard()
            Dim f = w.Form
            Connect(w)
            w.Click(f.btnTestCfg)
            Assert.Equal("TabPage33", w.Page())
            ' The test page refreshes on a timer, so the test waits for the first reading instead
            ' of reading the box at once.
            Assert.True(w.WaitFor(Function() f.TextBoxMisuraFloat1.Text <> ""))
            ' The expected strings are built with String.Format and ToString, so the decimal
            ' separator follows the culture the program set.
            Assert.Equal(String.Format("{0:0.00}", 21.5) & " °C", f.TextBoxMisuraFloat1.Text)
            Assert.Equal(String.Format("{0:0.00}", 1.25) & " mV", f.TextBoxMisuraFloat3.Text)
            Assert.Equal((23.5).ToString() & " °C", f.TextBoxGiuntofreddo1.Text)
            Assert.Equal("-1 °C", f.TextBoxGiuntofreddo3.Text)
            Assert.Equal({True, True, True, False}, {f.gboxTestConf1.Enabled, f.gboxTestConf2.Enabled, f.gboxTestConf3.Enabled, f.gboxTestConf4.Enabled})
            Dim lit As Color = EasyZ8TC.My.Resources.led_acceso.GetPixel(0, 0)
            Assert.Equal({True, True, False, True, False}, {CType(f.PictureBoxGuastoCanale1.BackgroundImage, Bitmap).GetPixel(0, 0) = lit, CType(f.PictureBoxGuastoSensore1.BackgroundImage, Bitmap).GetPixel(0, 0) = lit,
                                                          CType(f.PictureBoxGuastoSensore2.BackgroundImage, Bitmap).GetPixel(0, 0) = lit, CType(f.PictureBoxGuastoCanale2.BackgroundImage, Bitmap).GetPixel(0, 0) = lit,
                                                          CType(f.PictureBoxGuastoCanale3.BackgroundImage, Bitmap).GetPixel(0, 0) = lit})
            ' With the word swap of register 57 the module sends the low word first; the reading stays.
            Stand.WriteRegs(1, 57, &H8000)
            ' Clearing the box lets WaitFor tell the next reading from the one already shown.
            f.TextBoxMisuraFloat1.Text = ""
            Assert.True(w.WaitFor(Function() f.TextBoxMisuraFloat1.Text <> ""))
            Assert.Equal(String.Format("{0:0.00}", 21.5) & " °C", f.TextBoxMisuraFloat1.Text)
            ' A module that stops answering ends the test.
            Stand.Readdress(1, 9)
            ' The first message came from connecting, so a second one marks the end of the test
            ' page.
            Assert.True(w.WaitFor(Function() w.Messages.Count > 1))
            Assert.Equal(EasyZ8TC.My.Resources.CambioParModbus, w.Messages.Last())
            Assert.Equal("TabPage30", w.Page())
        End Using
    End Sub

End Class
