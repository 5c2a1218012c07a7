Imports System.IO

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for a target file, then writes each setting one key at a time. The INI_SCRIVI calls are
    ''' independent of each other, so an exception midway (for example a combo box with nothing
    ''' selected) leaves a file that holds only the keys written before it.
    ''' </summary>
    Private Sub btnSaveCfgFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCfgFile.Click
        Try
            Dim dlgSaveFile As New SaveFileDialog
            Dim strFilename As String
            dlgSaveFile.Title = My.Resources.SelSaveFile
            dlgSaveFile.InitialDirectory = wkdir
            dlgSaveFile.Filter = "(*.pdm8tc) | *.pdm8tc"
            ' Cancelling the dialog writes nothing and leaves any existing file untouched.
            If (dlgSaveFile.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                strFilename = dlgSaveFile.FileName
                ' The old file is removed and an empty one is created so that keys left from an
                ' earlier save cannot carry over into the new file. Close releases the handle
                ' before clsINI opens the file by name.
                If (File.Exists(strFilename)) Then File.Delete(strFilename)
                Dim newFile As FileStream = File.Create(strFilename)
                newFile.Close()
                ' Combo boxes are stored through encodeCmb, so item text "abc" at index 2 is
                ' written as "abc,2".
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyInputType1, encodeCmb(ComboBoxTipo1))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyInputType2, encodeCmb(ComboBoxTipo2))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyInputType3, encodeCmb(ComboBoxTipo3))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyInputType4, encodeCmb(ComboBoxTipo4))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyInputType5, encodeCmb(ComboBoxTipo5))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyInputType6, encodeCmb(ComboBoxTipo6))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyInputType7, encodeCmb(ComboBoxTipo7))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyInputType8, encodeCmb(ComboBoxTipo8))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyUnit1_2, encodeCmb(ComboBoxUnitaMisura1_2))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyUnit3_4, encodeCmb(ComboBoxUnitaMisura3_4))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyUnit5_6, encodeCmb(ComboBoxUnitaMisura5_6))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyUnit7_8, encodeCmb(ComboBoxUnitaMisura7_8))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyCompensation1_2, encodeCmb(ComboBoxCompensazioneGiuntoFreddo1_2))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyCompensation3_4, encodeCmb(ComboBoxCompensazioneGiuntoFreddo3_4))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyCompensation5_6, encodeCmb(ComboBoxCompensazioneGiuntoFreddo5_6))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyCompensation7_8, encodeCmb(ComboBoxCompensazioneGiuntoFreddo7_8))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFrequency, encodeCmb(ComboBoxReiezioneFreqRete))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFilter1_2, encodeCmb(ComboBoxFiltraggio1_2))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFilter3_4, encodeCmb(ComboBoxFiltraggio3_4))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFilter5_6, encodeCmb(ComboBoxFiltraggio5_6))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFilter7_8, encodeCmb(ComboBoxFiltraggio7_8))
                ' The Enable values are written with CStr rather than encodeCmb, so they carry no
                ' index suffix.
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyEnable1, CStr(Enable1))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyEnable2, CStr(Enable2))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyEnable3, CStr(Enable3))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyEnable4, CStr(Enable4))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyEnable5, CStr(Enable5))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyEnable6, CStr(Enable6))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyEnable7, CStr(Enable7))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyEnable8, CStr(Enable8))

                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailAction1, encodeCmb(ComboBoxComportamentoGuasto1))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailAction2, encodeCmb(ComboBoxComportamentoGuasto2))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailAction3, encodeCmb(ComboBoxComportamentoGuasto3))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailAction4, encodeCmb(ComboBoxComportamentoGuasto4))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailAction5, encodeCmb(ComboBoxComportamentoGuasto5))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailAction6, encodeCmb(ComboBoxComportamentoGuasto6))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailAction7, encodeCmb(ComboBoxComportamentoGuasto7))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailAction8, encodeCmb(ComboBoxComportamentoGuasto8))

                ' Value is a Decimal, and CStr formats it with the current culture's decimal
                ' separator. The load handler converts it back implicitly under the current
                ' culture.
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailValue1, CStr(NumericUpDownForzaturaVal1.Value))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailValue2, CStr(NumericUpDownForzaturaVal2.Value))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailValue3, CStr(NumericUpDownForzaturaVal3.Value))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailValue4, CStr(NumericUpDownForzaturaVal4.Value))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailValue5, CStr(NumericUpDownForzaturaVal5.Value))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailValue6, CStr(NumericUpDownForzaturaVal6.Value))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailValue7, CStr(NumericUpDownForzaturaVal7.Value))
                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFailValue8, CStr(NumericUpDownForzaturaVal8.Value))

                clsINI.INI_SCRIVI(strFilename, sezMain, KeyFloatingPointType, encodeCmb(ComboBoxTipoFloatingPoint))
                ' These keys are written last here but read first by btnLoadFile_Click. Both
                ' handlers address each entry by section and key, not by position.
                clsINI.INI_SCRIVI(strFilename, sezMain, keyModConfiguration, encodeCmb(cmbMBon))
                clsINI.INI_SCRIVI(strFilename, sezMain, keyModAddr, CStr(NumericUpDownModbusNewAddr.Value))
                clsINI.INI_SCRIVI(strFilename, sezMain, keyModBaud, encodeCmb(ComboBoxNewBaud))
                clsINI.INI_SCRIVI(strFilename, sezMain, keyModParity, encodeCmb(ComboBoxNewParity))
                clsINI.INI_SCRIVI(strFilename, sezMain, keyModResponse, CStr(NumericUpDownModbusDelayResponse.Value))

            End If
        Catch ex As Exception
            ' Covers failures from the dialog, from deleting or creating the file, and from any
            ' encodeCmb or INI_SCRIVI call.
            visualizzaMsgErrore(My.Resources.ErrSaveFile, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the stored form of a combo selection: the selected item's text, a comma, then
    ''' SelectedIndex in decimal. For example, item "abc" at index 3 gives "abc,3". With no
    ''' selection, SelectedIndex is -1 and Items(-1) throws ArgumentOutOfRangeException, which
    ''' reaches the caller's Catch.
    ''' </summary>
    Private Function encodeCmb(ByRef c As Windows.Forms.ComboBox) As String
        ' Items holds Objects, and the item is converted to String implicitly by late binding.
        Dim a As String = c.Items(c.SelectedIndex)
        a &= "," & String.Format("{0}", c.SelectedIndex)
        Return a
    End Function

    ''' <summary>
    ''' Restores a selection from the encodeCmb form by index only; the item text is discarded. The
    ''' combo box must therefore hold the same items in the same order as when the file was saved,
    ''' or a different item is selected or the index is out of range.
    ''' </summary>
    Private Sub decodeCmb(ByRef c As Windows.Forms.ComboBox, ByVal s As String)
        ' For "abc,3", IndexOf returns 3 and Substring(4) gives "3". For a value with no comma,
        ' IndexOf returns -1 and the whole string is kept.
        Dim a As String = s.Substring(s.IndexOf(",") + 1)
        ' The string is converted to Integer implicitly. Non-numeric text throws
        ' InvalidCastException, and an index outside 0 to Items.Count - 1 throws
        ' ArgumentOutOfRangeException; both are caught by the calling handler.
        c.SelectedIndex = a
    End Sub

    ''' <summary>
    ''' Opens an existing .pdm8tc file and pushes each stored value into its control in turn. The
    ''' assignments are not undone on failure. If one read or conversion throws, the controls
    ''' already set keep their new values, the rest keep their old ones, and the state lines at the
    ''' end are skipped.
    ''' </summary>
    Private Sub btnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Try
            Dim dlgOpenFile As New OpenFileDialog
            Dim strFilename As String

            ' CheckFileExists makes the dialog reject names of files that do not exist, so only
            ' existing paths reach INI_LEGGI.
            dlgOpenFile.CheckFileExists = True
            dlgOpenFile.Multiselect = False
            dlgOpenFile.Title = My.Resources.SelLoadFile
            dlgOpenFile.InitialDirectory = wkdir
            dlgOpenFile.Filter = "(*.pdm8tc) | *.pdm8tc"
            If (dlgOpenFile.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                strFilename = dlgOpenFile.FileName
                decodeCmb(cmbMBon, clsINI.INI_LEGGI(strFilename, sezMain, keyModConfiguration, ""))
                ' The returned string is converted to Decimal implicitly. Setting Value outside
                ' the control's Minimum to Maximum range throws ArgumentOutOfRangeException.
                NumericUpDownModbusNewAddr.Value = clsINI.INI_LEGGI(strFilename, sezMain, keyModAddr, "")
                decodeCmb(ComboBoxNewBaud, clsINI.INI_LEGGI(strFilename, sezMain, keyModBaud, ""))
                decodeCmb(ComboBoxNewParity, clsINI.INI_LEGGI(strFilename, sezMain, keyModParity, ""))
                NumericUpDownModbusDelayResponse.Value = clsINI.INI_LEGGI(strFilename, sezMain, keyModResponse, "")

                ' Each combo box must already contain its full item list when the button is
                ' clicked, because decodeCmb sets only SelectedIndex.
                decodeCmb(ComboBoxTipo1, clsINI.INI_LEGGI(strFilename, sezMain, KeyInputType1, ""))
                decodeCmb(ComboBoxTipo2, clsINI.INI_LEGGI(strFilename, sezMain, KeyInputType2, ""))
                decodeCmb(ComboBoxTipo3, clsINI.INI_LEGGI(strFilename, sezMain, KeyInputType3, ""))
                decodeCmb(ComboBoxTipo4, clsINI.INI_LEGGI(strFilename, sezMain, KeyInputType4, ""))
                decodeCmb(ComboBoxTipo5, clsINI.INI_LEGGI(strFilename, sezMain, KeyInputType5, ""))
                decodeCmb(ComboBoxTipo6, clsINI.INI_LEGGI(strFilename, sezMain, KeyInputType6, ""))
                decodeCmb(ComboBoxTipo7, clsINI.INI_LEGGI(strFilename, sezMain, KeyInputType7, ""))
                decodeCmb(ComboBoxTipo8, clsINI.INI_LEGGI(strFilename, sezMain, KeyInputType8, ""))
                decodeCmb(ComboBoxUnitaMisura1_2, clsINI.INI_LEGGI(strFilename, sezMain, KeyUnit1_2, ""))
                decodeCmb(ComboBoxUnitaMisura3_4, clsINI.INI_LEGGI(strFilename, sezMain, KeyUnit3_4, ""))
                decodeCmb(ComboBoxUnitaMisura5_6, clsINI.INI_LEGGI(strFilename, sezMain, KeyUnit5_6, ""))
                decodeCmb(ComboBoxUnitaMisura7_8, clsINI.INI_LEGGI(strFilename, sezMain, KeyUnit7_8, ""))
                decodeCmb(ComboBoxCompensazioneGiuntoFreddo1_2, clsINI.INI_LEGGI(strFilename, sezMain, KeyCompensation1_2, ""))
                decodeCmb(ComboBoxCompensazioneGiuntoFreddo3_4, clsINI.INI_LEGGI(strFilename, sezMain, KeyCompensation3_4, ""))
                decodeCmb(ComboBoxCompensazioneGiuntoFreddo5_6, clsINI.INI_LEGGI(strFilename, sezMain, KeyCompensation5_6, ""))
                decodeCmb(ComboBoxCompensazioneGiuntoFreddo7_8, clsINI.INI_LEGGI(strFilename, sezMain, KeyCompensation7_8, ""))
                decodeCmb(ComboBoxReiezioneFreqRete, clsINI.INI_LEGGI(strFilename, sezMain, KeyFrequency, ""))
                decodeCmb(ComboBoxFiltraggio1_2, clsINI.INI_LEGGI(strFilename, sezMain, KeyFilter1_2, ""))
                decodeCmb(ComboBoxFiltraggio3_4, clsINI.INI_LEGGI(strFilename, sezMain, KeyFilter3_4, ""))
                decodeCmb(ComboBoxFiltraggio5_6, clsINI.INI_LEGGI(strFilename, sezMain, KeyFilter5_6, ""))
                decodeCmb(ComboBoxFiltraggio7_8, clsINI.INI_LEGGI(strFilename, sezMain, KeyFilter7_8, ""))
                decodeCmb(ComboBoxComportamentoGuasto1, clsINI.INI_LEGGI(strFilename, sezMain, KeyFailAction1, ""))
                decodeCmb(ComboBoxComportamentoGuasto2, clsINI.INI_LEGGI(strFilename, sezMain, KeyFailAction2, ""))
                decodeCmb(ComboBoxComportamentoGuasto3, clsINI.INI_LEGGI(strFilename, sezMain, KeyFailAction3, ""))
                decodeCmb(ComboBoxComportamentoGuasto4, clsINI.INI_LEGGI(strFilename, sezMain, KeyFailAction4, ""))
                decodeCmb(ComboBoxComportamentoGuasto5, clsINI.INI_LEGGI(strFilename, sezMain, KeyFailAction5, ""))
                decodeCmb(ComboBoxComportamentoGuasto6, clsINI.INI_LEGGI(strFilename, sezMain, KeyFailAction6, ""))
                decodeCmb(ComboBoxComportamentoGuasto7, clsINI.INI_LEGGI(strFilename, sezMain, KeyFailAction7, ""))
                decodeCmb(ComboBoxComportamentoGuasto8, clsINI.INI_LEGGI(strFilename, sezMain, KeyFailAction8, ""))

                ' Converted with the current culture, matching the CStr formatting used in
                ' btnSaveCfgFile_Click.
                NumericUpDownForzaturaVal1.Value = clsINI.INI_LEGGI(strFilename, sezMain, KeyFailValue1, "")
                NumericUpDownForzaturaVal2.Value = clsINI.INI_LEGGI(strFilename, sezMain, KeyFailValue2, "")
                NumericUpDownForzaturaVal3.Value = clsINI.INI_LEGGI(strFilename, sezMain, KeyFailValue3, "")
                NumericUpDownForzaturaVal4.Value = clsINI.INI_LEGGI(strFilename, sezMain, KeyFailValue4, "")
                NumericUpDownForzaturaVal5.Value = clsINI.INI_LEGGI(strFilename, sezMain, KeyFailValue5, "")
                NumericUpDownForzaturaVal6.Value = clsINI.INI_LEGGI(strFilename, sezMain, KeyFailValue6, "")
                NumericUpDownForzaturaVal7.Value = clsINI.INI_LEGGI(strFilename, sezMain, KeyFailValue7, "")
                NumericUpDownForzaturaVal8.Value = clsINI.INI_LEGGI(strFilename, sezMain, KeyFailValue8, "")

                ' ComboBoxTipoFloatingPoint is restored after all the channel settings, and the
                ' Modbus keys were restored at the start of the load.
                decodeCmb(ComboBoxTipoFloatingPoint, clsINI.INI_LEGGI(strFilename, sezMain, KeyFloatingPointType, ""))

                ' Reached only when every read above succeeded. stato is set to 9 before nuovaTab
                ' is called, and btnIndietro is enabled and btnAvanti disabled after that call, so
                ' these button values are the ones left in effect.
                stato = 9
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
            End If
        Catch ex As Exception
            ' Reports the failure with the ErrLoadFile resource text. Controls already assigned
            ' before the exception keep their loaded values.
            visualizzaMsgErrore(My.Resources.ErrLoadFile, ex)
        End Try
    End Sub

End Class
