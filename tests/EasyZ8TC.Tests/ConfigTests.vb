Imports System.IO

''' <summary>Configuration jobs offline: new configuration, the channel page rules, save and load.</summary>
Public Class ConfigTests

    Private Shared Function TempFile(ByVal text As String) As String
        ' A Guid name gives each call its own file. With Nothing, only the path is returned and no
        ' file exists yet, so the save test can wait for it to appear.
        Dim f As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".pdm8tc")
        If text IsNot Nothing Then File.WriteAllText(f, text)
        Return f
    End Function

    <Fact>
    Public Sub NewConfigurationLoadsTheDefaultFile()
        Using w As New Wizard()
            Config.NewConfiguration(w)
            ' Messages stays empty when the default file loads without error. The three indexes
            ' are checked against what that file holds.
            Assert.Equal("TabPage2", w.Page())
            Assert.Empty(w.Messages)
            Assert.Equal(1, w.Form.ComboBoxTipo8.SelectedIndex)
            Assert.Equal(1, w.Form.ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex)
            Assert.Equal(4, w.Form.ComboBoxNewBaud.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub NewConfigurationFromABadDefaultFileShowsTheError()
        ' default_ini is Shared, so it is restored in Finally. Other tests then get the real
        ' default file even when the assertion fails.
        Dim saved As String = EasyZ8TC.Procedura_guidata.default_ini
        ' "x" cannot be read as a number for MODBUS ADDRESS, so loading this file fails.
        EasyZ8TC.Procedura_guidata.default_ini = TempFile("[CONFIGURATION]" & vbLf & "MODBUS ADDRESS=x" & vbLf)
        Try
            Using w As New Wizard()
                Config.NewConfiguration(w)
                Assert.Equal(EasyZ8TC.My.Resources.ErrLoadFileDef, w.Messages(0))
            End Using
        Finally
            EasyZ8TC.Procedura_guidata.default_ini = saved
        End Try
    End Sub

    <Fact>
    Public Sub ChannelPagesKeepTheirRules()
        Using w As New Wizard()
            Dim f = w.Form
            Config.NewConfiguration(w)
            ' Unit mV hides the types, shows the mV twins and forces no compensation.
            f.ComboBoxUnitaMisura1_2.SelectedIndex = 1
            Assert.False(f.ComboBoxTipo1.Visible)
            Assert.True(f.ComboBoxTipo1_mV.Visible)
            Assert.Equal(0, f.ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex)
            Assert.False(f.ComboBoxCompensazioneGiuntoFreddo1_2.Enabled)
            f.ComboBoxTipo2_mV.SelectedIndex = 0
            Assert.Equal(0, f.ComboBoxTipo2.SelectedIndex)
            ' A channel off has no fault behaviour; fault behaviour 0 shows the value returned.
            Assert.False(f.ComboBoxComportamentoGuasto2.Enabled)
            ' Going back from mV to unit 0 enables compensation again and sets it to index 1.
            f.ComboBoxUnitaMisura1_2.SelectedIndex = 0
            Assert.Equal(1, f.ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex)
            ' Type index 3 pairs with index 1 of the mV twin.
            f.ComboBoxTipo1.SelectedIndex = 3
            Assert.Equal(1, f.ComboBoxTipo1_mV.SelectedIndex)
            Assert.False(f.NumericUpDownForzaturaVal1.Visible)
            f.ComboBoxComportamentoGuasto1.SelectedIndex = 0
            Assert.True(f.NumericUpDownForzaturaVal1.Visible)
            ' cmbMBon enables the protocol group; page 6 then shows the switches.
            Config.Forward(w, 5)
            ' Five Next clicks from TabPage2 reach TabPage7, and one more reaches TabPage26, the
            ' send page.
            Assert.Equal("TabPage7", w.Page())
            Assert.False(f.DratefenGroupBoxProtocol.Enabled)
            f.cmbMBon.SelectedIndex = 1
            Assert.True(f.DratefenGroupBoxProtocol.Enabled)
            Config.Forward(w, 1)
            Assert.Equal("TabPage26", w.Page())
            Assert.True(f.picSwitchAddr1.Visible)
            Assert.False(f.LabelBaud.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SaveThenLoadRestoresEveryControl()
        ' The path is queued just before the click that needs a file, once to save and once to
        ' load.
        Dim file As String = TempFile(Nothing)
        Dim chosen As Integer()
        Using w As New Wizard()
            Config.ToSendPage(w)
            chosen = Config.Change(w.Form)
            w.Files.Enqueue(file)
            w.Click(w.Form.btnSaveCfgFile)
            ' The save can finish after Click returns, so the test waits for the MODBUS RESPONSE
            ' DELAY key, not merely for the file to exist.
            Assert.True(w.WaitFor(Function() IO.File.Exists(file) AndAlso IO.File.ReadAllText(file).Contains("MODBUS RESPONSE DELAY")))
            ' ComboBoxTipo1 set to index 3 is saved as its label followed by that index.
            Assert.Contains("INPUT TYPE 1=Type R,3", IO.File.ReadAllText(file))
        End Using
        ' A fresh Wizard means the values compared below can only come from the file.
        Using w As New Wizard()
            w.Click(w.Form.btnAvanti)
            w.Click(w.Form.btnOffline)
            w.Click(w.Form.btnModCfg)
            w.Files.Enqueue(file)
            w.Click(w.Form.btnLoadFile)
            ' Loading succeeds when TabPage29 is reached. The values are compared there, before
            ' btnChangeCfg returns to the channel pages.
            Assert.True(w.WaitFor(Function() w.Page() = "TabPage29"))
            Assert.Equal(chosen, Config.Values(w.Form))
            w.Click(w.Form.btnChangeCfg)
            Assert.Equal("TabPage2", w.Page())
        End Using
    End Sub

    <Fact>
    Public Sub LoadingABadFileShowsTheErrorAndStays()
        Using w As New Wizard()
            w.Click(w.Form.btnAvanti)
            w.Click(w.Form.btnOffline)
            w.Click(w.Form.btnModCfg)
            ' "x,7" cannot be read as a MODBUS CONFIGURATION value.
            w.Files.Enqueue(TempFile("[CONFIGURATION]" & vbLf & "MODBUS CONFIGURATION=x,7" & vbLf))
            w.Click(w.Form.btnLoadFile)
            Assert.True(w.WaitFor(Function() w.Messages.Count > 0))
            Assert.Equal(EasyZ8TC.My.Resources.ErrLoadFile, w.Messages(0))
            ' After the error the wizard stays on TabPage28 instead of moving on.
            Assert.Equal("TabPage28", w.Page())
        End Using
    End Sub

End Class
