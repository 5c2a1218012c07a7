''' <summary>Ways through the configuration pages, and a configuration to set and compare.</summary>
Friend Module Config

    ''' <summary>Offline (or connected, when the menu is shown already) to New configuration.</summary>
    Public Sub NewConfiguration(ByVal w As Wizard)
        ' TabPage27 is the page that holds btnNuovaCfg. Any other page is taken as the start, and
        ' Next then Offline lead from it to that page.
        If w.Page() <> "TabPage27" Then
            w.Click(w.Form.btnAvanti)
            w.Click(w.Form.btnOffline)
        End If
        w.Click(w.Form.btnNuovaCfg)
    End Sub

    ''' <summary>
    ''' Each click moves at most one page, and a page may refuse to advance, so callers check Page()
    ''' afterwards.
    ''' </summary>
    Public Sub Forward(ByVal w As Wizard, ByVal pages As Integer)
        For i As Integer = 1 To pages
            w.Click(w.Form.btnAvanti)
        Next
    End Sub

    ''' <summary>New configuration, then Next through pages 4, 5, 13, 14, 12 to the send page.</summary>
    Public Sub ToSendPage(ByVal w As Wizard)
        NewConfiguration(w)
        ' If any page refuses to advance, the assertion stops the test before later steps run on
        ' the wrong page.
        Forward(w, 6)
        Assert.Equal("TabPage26", w.Page())
    End Sub

    ''' <summary>Sets a configuration unlike the default one and returns Values.</summary>
    Public Function Change(ByVal f As Procedura_guidata) As Integer()
        ' Every index set here must exist in its list, or the assignment throws. Several differ
        ' from the default file (ComboBoxNewBaud 3 against its default 4), so a load that ignored
        ' the file would not match.
        f.ComboBoxTipo1.SelectedIndex = 3
        f.ComboBoxTipo2.SelectedIndex = 0
        f.ComboBoxTipo4.SelectedIndex = 8
        f.ComboBoxUnitaMisura5_6.SelectedIndex = 1
        f.ComboBoxFiltraggio1_2.SelectedIndex = 2
        f.ComboBoxFiltraggio7_8.SelectedIndex = 7
        f.ComboBoxReiezioneFreqRete.SelectedIndex = 1
        f.ComboBoxTipoFloatingPoint.SelectedIndex = 1
        f.ComboBoxComportamentoGuasto1.SelectedIndex = 0
        f.NumericUpDownForzaturaVal1.Value = 123
        f.ComboBoxComportamentoGuasto8.SelectedIndex = 0
        ' 65000 requires NumericUpDownForzaturaVal8.Maximum to be at least 65000, or setting Value
        ' throws.
        f.NumericUpDownForzaturaVal8.Value = 65000
        f.cmbMBon.SelectedIndex = 1
        f.ComboBoxNewBaud.SelectedIndex = 3
        f.ComboBoxNewParity.SelectedIndex = 2
        f.NumericUpDownModbusDelayResponse.Value = 10
        Return Values(f)
    End Function

    ''' <summary>Every control a configuration sets, as numbers (cmbMBon, which a read resets, left out).</summary>
    Public Function Values(ByVal f As Procedura_guidata) As Integer()
        ' Assert.Equal compares these arrays element by element, so the values taken after Change
        ' and after loading must come from this one function in this fixed order.
        ' NumericUpDownModbusNewAddr is read here but not set in Change, so it is compared at the
        ' value the default file gives it.
        Return {f.ComboBoxTipo1.SelectedIndex, f.ComboBoxTipo2.SelectedIndex, f.ComboBoxTipo3.SelectedIndex, f.ComboBoxTipo4.SelectedIndex,
                f.ComboBoxTipo5.SelectedIndex, f.ComboBoxTipo6.SelectedIndex, f.ComboBoxTipo7.SelectedIndex, f.ComboBoxTipo8.SelectedIndex,
                f.ComboBoxUnitaMisura1_2.SelectedIndex, f.ComboBoxUnitaMisura3_4.SelectedIndex, f.ComboBoxUnitaMisura5_6.SelectedIndex, f.ComboBoxUnitaMisura7_8.SelectedIndex,
                f.ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex, f.ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex,
                f.ComboBoxCompensazioneGiuntoFreddo5_6.SelectedIndex, f.ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex,
                f.ComboBoxFiltraggio1_2.SelectedIndex, f.ComboBoxFiltraggio3_4.SelectedIndex, f.ComboBoxFiltraggio5_6.SelectedIndex, f.ComboBoxFiltraggio7_8.SelectedIndex,
                f.ComboBoxReiezioneFreqRete.SelectedIndex, f.ComboBoxTipoFloatingPoint.SelectedIndex,
                f.ComboBoxComportamentoGuasto1.SelectedIndex, f.ComboBoxComportamentoGuasto8.SelectedIndex,
                CInt(f.NumericUpDownForzaturaVal1.Value), CInt(f.NumericUpDownForzaturaVal8.Value),
                CInt(f.NumericUpDownModbusNewAddr.Value), f.ComboBoxNewBaud.SelectedIndex, f.ComboBoxNewParity.SelectedIndex,
                CInt(f.NumericUpDownModbusDelayResponse.Value)}
    End Function

End Module
