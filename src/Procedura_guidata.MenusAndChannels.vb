' Holds the wizard form's constructor, which picks the culture from an ini file before the
' controls are built, and the handlers for its menus, navigation buttons, serial-port list and
' channel combo boxes. Most navigation handlers set stato, set btnAvanti and btnIndietro, and call
' nuovaTab. showHelp later reads stato to pick its help keyword. Timer2 keeps cmbModbusCom filled
' through Timer2_action; the manual-search path and the failed-send paths start it, and
' ButtonHome_Click stops it. The channel handlers keep each ComboBoxTipo box paired with its mV
' twin and call AbilitaVisualizzazioneValorePredefinito after type and fault-behaviour changes.
Imports System.IO

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the saved language before the form is built. The ini file sits in the user's Documents
    ''' folder under Dratefen\EasyZ8TC, and no folder is created here.
    ''' </summary>
    Public Sub New()
        ' inifile is built before the Try, so the language read here and every later INI_LEGGI or
        ' INI_SCRIVI call in this form use the same path.
        inifile = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        inifile = Path.Combine(inifile, "Dratefen")
        inifile = Path.Combine(inifile, "EasyZ8TC")
        inifile = Path.Combine(inifile, "Easy_Z_8TC.ini")
        Try
            ' The stored language is read with "fr" as its default, and the same name is applied
            ' to both CurrentCulture and CurrentUICulture, so formatting and resource lookup
            ' follow one language.
            cult = INI_LEGGI(inifile, sezGenerale, keyLang, "fr")
            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
            ' Both cultures are set before InitializeComponent, so My.Resources lookups made by
            ' this form, such as the status texts, resolve in the chosen language.
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
        Catch ex As Exception
            ' Any exception lands here, whether it comes from reading the file or from
            ' CreateSpecificCulture rejecting the stored name. cult is overwritten as well, so
            ' showHelp afterwards looks in section sezHelp & "en".
            cult = "en"
            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
        End Try

        InitializeComponent()
        ' The styles are set after InitializeComponent, and UpdateStyles applies them to the
        ' window that already exists.
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.EnableNotifyMessage Or ControlStyles.OptimizedDoubleBuffer, True)
        Me.UpdateStyles()
    End Sub

    ''' <summary>
    ''' wkdir is refreshed from the ini file so the dialog opens on the stored folder. The new
    ''' folder is written back only when the user confirms with OK, and Cancel leaves the file as it
    ''' was.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wkdir = INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
        Dim Bd As New FolderBrowserDialog
        Bd.Description = My.Resources.WorkDir
        Bd.SelectedPath = wkdir
        If (Bd.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            wkdir = Bd.SelectedPath
            INI_SCRIVI(inifile, sezGenerale, keyWkDir, wkdir)
        End If
    End Sub

#Region "INIZIO"
    ''' <summary>
    ''' Stops Timer3 and returns to stato 1 with the not-connected status. Both navigation buttons
    ''' are disabled after nuovaTab has returned, so these values are set last.
    ''' </summary>
    Private Sub btnStopRicAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopRicAut.Click
        Timer3.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso

        nuovaTab()
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False

    End Sub
#End Region

#Region "Help"
    ''' <summary>
    ''' showHelp reads stato at the moment of the click, so the help keyword follows whichever state
    ''' the wizard is in.
    ''' </summary>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        showHelp()
    End Sub


    ''' <summary>
    ''' Stops Timer2, Timer3 and Timer4 before resetting, so the port refresh no longer runs. It
    ''' then sets stato 1, shows the not-connected status and enables both navigation buttons before
    ''' calling nuovaTab.
    ''' </summary>
    Private Sub ButtonHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHome.Click
        Timer4.Stop()
        Timer3.Stop()
        Timer2.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        btnAvanti.Enabled = True
        btnIndietro.Enabled = True

        nuovaTab()


    End Sub
#End Region


#Region "Aggiornamenti e versioni"
    ''' <summary>
    ''' Reads the characters at positions 1, 2 and 3 as single digits for major, minor and build,
    ''' skips the first character and uses 0 for the revision: "v123" gives 1.2.3.0. A string
    ''' shorter than four characters makes Substring throw ArgumentOutOfRangeException, and a
    ''' non-digit makes CInt throw.
    ''' </summary>
    Private Function convertVersionDratefen(ByVal s As String) As System.Version
        Return New System.Version(CInt(s.Substring(1, 1)), CInt(s.Substring(2, 1)), CInt(s.Substring(3, 1)), 0)
    End Function
    ''' <summary>
    ''' The update entry read from the ini file goes straight to Process.Start. Any exception from
    ''' the read or the start is shown through visualizzaMsgErrore instead of escaping the menu
    ''' handler.
    ''' </summary>
    Private Sub checkVersione()
        Try

            Dim aggiornamento As String = INI_LEGGI(inifile, sezGenerale, keyUpdate, "")
            System.Diagnostics.Process.Start(aggiornamento)


        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.Aggiornamento, ex)
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' Shows exactly one of two groups. With cmbMBon at index 0, the ten switch-address labels and
    ''' pictures are hidden and LabelBaud and LabelAddr are shown. Any other index, including -1
    ''' with nothing selected, does the reverse.
    ''' </summary>
    Private Sub stato6()
        If (cmbMBon.SelectedIndex = 0) Then
            labelSwitchAddr1.Visible = False
            labelSwitchAddr2.Visible = False
            labelSwitchAddr3.Visible = False
            labelSwitchAddr4.Visible = False
            labelSwitchAddr5.Visible = False
            labelSwitchAddr6.Visible = False
            labelSwitchAddr7.Visible = False
            labelSwitchAddr8.Visible = False
            labelSwitchAddr9.Visible = False
            labelSwitchAddr10.Visible = False
            picSwitchAddr1.Visible = False
            picSwitchAddr2.Visible = False
            picSwitchAddr3.Visible = False
            picSwitchAddr4.Visible = False
            picSwitchAddr5.Visible = False
            picSwitchAddr6.Visible = False
            picSwitchAddr7.Visible = False
            picSwitchAddr8.Visible = False
            picSwitchAddr9.Visible = False
            picSwitchAddr10.Visible = False

            LabelBaud.Visible = True
            LabelAddr.Visible = True
        Else
            labelSwitchAddr1.Visible = True
            labelSwitchAddr2.Visible = True
            labelSwitchAddr3.Visible = True
            labelSwitchAddr4.Visible = True
            labelSwitchAddr5.Visible = True
            labelSwitchAddr6.Visible = True
            labelSwitchAddr7.Visible = True
            labelSwitchAddr8.Visible = True
            labelSwitchAddr9.Visible = True
            labelSwitchAddr10.Visible = True
            picSwitchAddr1.Visible = True
            picSwitchAddr2.Visible = True
            picSwitchAddr3.Visible = True
            picSwitchAddr4.Visible = True
            picSwitchAddr5.Visible = True
            picSwitchAddr6.Visible = True
            picSwitchAddr7.Visible = True
            picSwitchAddr8.Visible = True
            picSwitchAddr9.Visible = True
            picSwitchAddr10.Visible = True

            LabelBaud.Visible = False
            LabelAddr.Visible = False


        End If
    End Sub
    ''' <summary>
    ''' The help file is expected beside the executable, under the name held in
    ''' My.Resources.HelpFile.
    ''' </summary>
    Private Sub showHelp()
        Dim helpPath As String
        helpPath = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), My.Resources.HelpFile)
        Try
            Dim keyword As String
            ' The section is sezHelp followed by cult, and the key is stato as text. For example,
            ' with stato 11 and cult "en" the key is "11" in section sezHelp & "en".
            keyword = INI_LEGGI(inifile, sezHelp & cult, String.Format("{0}", stato), "")

            Help.ShowHelp(Me, helpPath, HelpNavigator.KeywordIndex, keyword)
        Catch ex As Exception
            ' If the lookup or the keyword call throws, the same file is opened again without a
            ' keyword.
            Help.ShowHelp(Me, helpPath)
        End Try

    End Sub

#Region "Gestione combobox com"

    ' Metodi per le varie azioni del Timer 2
    Private Sub Timer2_action()
        ' Every exception is swallowed, so a failing port query on a timer tick shows no error.
        Try
            ' Variabili locali
            Dim n As Integer
            ' comSelected holds the selected item itself rather than its index, because
            ' Items.Clear below resets the index.
            Dim comSelected As Object
            Dim com As String()

            ' Verifica le combo delle porte libere
            comSelected = cmbModbusCom.SelectedItem

            com = mCom.Get_Serial()
            ' Array.Sort uses culture-aware string order, and Reverse turns it descending. For
            ' example, COM1, COM3, COM10 sorts to COM1, COM10, COM3 and ends as COM3, COM10, COM1.
            Array.Sort(com)
            Array.Reverse(com)

            ' Clearing the items also resets the selection to -1, which is why the port was saved
            ' first.
            cmbModbusCom.Items.Clear()

            ' The list is rebuilt in that order on every call, even when the set of ports has not
            ' changed.
            For n = 0 To com.Length - 1 Step 1
                cmbModbusCom.Items.Add(com(n))
            Next n

            ' Restores the saved port by name, so it stays selected wherever the changed list puts
            ' it; a port that is gone leaves nothing selected.
            If com.Length > 0 Then
                ' With an empty port list the restore is skipped, and the box stays empty with no
                ' selection.
                cmbModbusCom.SelectedItem = comSelected
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' Each tick reruns the port refresh, so ports that are plugged in or removed show up while
    ''' Timer2 runs.
    ''' </summary>
    Private Sub Timer2_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2_action()
    End Sub

#Region "Modbus sicurezza"
    ''' <summary>
    ''' Opens stato 8 with btnAvanti disabled and btnIndietro enabled.
    ''' </summary>
    Private Sub btnModCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModCfg.Click
        stato = 8
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()


    End Sub

#End Region
#Region "Torna a menu configurazione"
    ''' <summary>
    ''' Returns to stato 7 with the same button states as btnModCfg_Click. After this, showHelp uses
    ''' 7 as its key.
    ''' </summary>
    Private Sub ButtonTornaMenuCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTornaMenuCfg.Click
        stato = 7
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()

    End Sub

#End Region


    Private Sub LinguaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinguaToolStripMenuItem1.Click
        cambiaLingua(True)
    End Sub

    Private Sub ControllaAggiornamentoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllaAggiornamentoToolStripMenuItem1.Click
        checkVersione()
    End Sub

    ''' <summary>
    ''' Me.Close raises FormClosing, so a closing handler can still cancel the exit.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Sets stato 11 and enables both navigation buttons before preparing the connection fields.
    ''' </summary>
    Private Sub btnRicercaMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRicercaMan.Click
        stato = 11
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True


        'se non ritrova la seriale allora si può fare a meno della connessione
        cmbModbusParity.SelectedIndex = 0
        ' Parity index 0 and baud index 4 are selected unconditionally, so they replace any
        ' earlier choice.
        cmbModbusBaud.SelectedIndex = 4
        ' Timer2_action runs once right away so cmbModbusCom is filled before the first tick, and
        ' Timer2 then keeps it current.
        Timer2_action()
        Timer2.Start()
        setOffline(False)


    End Sub

    ''' <summary>
    ''' When offline, ricercaOffline must return True before anything is sent. On False the user
    ''' sees impostaAddrModbus1 and nothing else on the form changes.
    ''' </summary>
    Private Sub btn_sendClone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sendClone.Click
        Dim check As Boolean
        If offline Then
            check = ricercaOffline()

            If (Not check) Then
                visualizzaMsg(My.Resources.impostaAddrModbus1)
                Exit Sub
            End If
        Else

        End If


        'ripristino alla situazione di partenza, dato che ho fatto una ricerca 
        'in precedenza è indispensabile
        cmbMBon.SelectedIndex = 1

        ' cmbMBon at index 1 also enables DratefenGroupBoxProtocol through
        ' cmbMBon_SelectedIndexChanged when the index actually changes. The address from
        ' numAddrSendMult is then copied over, and NumericUpDown.Value throws
        ' ArgumentOutOfRangeException if the number lies outside the target's Minimum to Maximum
        ' range.
        NumericUpDownModbusNewAddr.Value = numAddrSendMult.Value


        ' pBarMult is zeroed and shown only for the sendModbus call. It is zeroed and hidden again
        ' whatever the call returns.
        pBarMult.Value = 0
        pBarMult.Visible = True
        check = sendModbus(pBarMult, True)

        pBarMult.Value = 0
        pBarMult.Visible = False

        ' On failure the wizard falls back to stato 2 with the not-connected status and restarts
        ' the port refresh. Baud index 6 is selected here, whereas btnRicercaMan_Click selects 4.
        If Not check Then
            stato = 2
            txtStato.Text = My.Resources.StNonConnesso

            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

            cmbModbusParity.SelectedIndex = 0
            cmbModbusBaud.SelectedIndex = 6
            Timer2_action()
            Timer2.Start()

        Else



        End If

    End Sub
    ''' <summary>
    ''' Opens stato 17 with btnIndietro enabled and btnAvanti disabled.
    ''' </summary>
    Private Sub btnSendMultipleStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMultipleStrum.Click
        stato = 17
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False

    End Sub

    ''' <summary>
    ''' Index 0 disables the protocol group, and any other index, including -1, enables it.
    ''' btn_sendClone_Click selects index 1, which turns the group on.
    ''' </summary>
    Private Sub cmbMBon_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMBon.SelectedIndexChanged
        If cmbMBon.SelectedIndex = 0 Then
            DratefenGroupBoxProtocol.Enabled = False
        Else
            DratefenGroupBoxProtocol.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' When offline and ricercaOffline fails, the handler redirects to the stato 6 page with the
    ''' port list refreshing and returns without sending.
    ''' </summary>
    Private Sub Btn_InviaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_InviaCfg.Click
        Dim check As Boolean
        If offline Then
            check = ricercaOffline()

            If (Not check) Then
                stato = 6
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False

                ' Parity and baud default to index 0 only when nothing is selected, so values the
                ' user already picked are kept.
                If (cmbModbusParity.SelectedIndex = -1) Then
                    cmbModbusParity.SelectedIndex = 0
                End If
                If (cmbModbusBaud.SelectedIndex = -1) Then
                    cmbModbusBaud.SelectedIndex = 0
                End If

                Timer2_action()
                Timer2.Start()
                Exit Sub
            End If

        Else

        End If


        ' pBar1 is shown only while sendModbus runs and is hidden whatever it returns. Unlike
        ' btn_sendClone_Click, there is no fallback page on this path.
        pBar1.Value = 0
        pBar1.Visible = True
        sendModbus(pBar1, True)
        pBar1.Value = 0
        pBar1.Visible = False

    End Sub

#Region "Gestione Canali cfg.eset1"
    ''' <summary>
    ''' Maps a negative value to its 16-bit unsigned counterpart by adding 65536: -1 gives 65535 and
    ''' -32768 gives 32768. Non-negative values come back unchanged.
    ''' </summary>
    Private Function Int32_To_UnsignedShort(ByVal val As Integer) As Integer
        If (val < 0) Then
            Return (65536 + val)
        Else
            Return val
        End If
    End Function

    ''' <summary>
    ''' Keeps the type box and its mV twin in step. Index 0 on ComboBoxTipo1 sets ComboBoxTipo1_mV
    ''' to 0, and any other index sets it to 1. ComboBoxTipoX_mV_SelectedIndexChanged writes the
    ''' other way, turning the channel off or on, and leaves a type already chosen as it is.
    ''' </summary>
    Private Sub ComboBoxTipo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo1.SelectedIndexChanged
        'cambio tutte le tipologie mV del 1mo gruppo
        If (ComboBoxTipo1.SelectedIndex = 0) Then
            ComboBoxTipo1_mV.SelectedIndex = 0 'n/a
        Else
            ComboBoxTipo1_mV.SelectedIndex = 1 '°C
        End If

        ' When ComboBoxTipo1_mV's index changes, ComboBoxTipoX_mV_SelectedIndexChanged runs first.
        ' It writes back either the index ComboBoxTipo1 already holds or nothing, so the pair
        ' settles, and the refresh then runs again here.
        AbilitaVisualizzazioneValorePredefinito()
    End Sub
    ''' <summary>
    ''' Same pairing as ComboBoxTipo1_SelectedIndexChanged, applied to channel 2 and
    ''' ComboBoxTipo2_mV.
    ''' </summary>
    Private Sub ComboBoxTipo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo2.SelectedIndexChanged
        'cambio tutte le tipologie mV del 2do gruppo
        If (ComboBoxTipo2.SelectedIndex = 0) Then
            ComboBoxTipo2_mV.SelectedIndex = 0 'n/a
        Else
            ComboBoxTipo2_mV.SelectedIndex = 1 '°C
        End If

        AbilitaVisualizzazioneValorePredefinito()
    End Sub
    Private Sub ComboBoxTipo3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo3.SelectedIndexChanged
        'cambio tutte le tipologie mV del 3to gruppo
        If (ComboBoxTipo3.SelectedIndex = 0) Then
            ComboBoxTipo3_mV.SelectedIndex = 0 'n/a
        Else
            ComboBoxTipo3_mV.SelectedIndex = 1 '°C
        End If

        AbilitaVisualizzazioneValorePredefinito()
    End Sub
    Private Sub ComboBoxTipo4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo4.SelectedIndexChanged
        'cambio tutte le tipologie mV del 4to gruppo
        If (ComboBoxTipo4.SelectedIndex = 0) Then
            ComboBoxTipo4_mV.SelectedIndex = 0 'n/a
        Else
            ComboBoxTipo4_mV.SelectedIndex = 1 '°C
        End If

        AbilitaVisualizzazioneValorePredefinito()
    End Sub
    Private Sub ComboBoxTipo5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo5.SelectedIndexChanged
        'cambio tutte le tipologie mV del 5to gruppo
        If (ComboBoxTipo5.SelectedIndex = 0) Then
            ComboBoxTipo5_mV.SelectedIndex = 0 'n/a
        Else
            ComboBoxTipo5_mV.SelectedIndex = 1 '°C
        End If

        AbilitaVisualizzazioneValorePredefinito()
    End Sub
    Private Sub ComboBoxTipo6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo6.SelectedIndexChanged
        'cambio tutte le tipologie mV del 6to gruppo
        If (ComboBoxTipo6.SelectedIndex = 0) Then
            ComboBoxTipo6_mV.SelectedIndex = 0 'n/a
        Else
            ComboBoxTipo6_mV.SelectedIndex = 1 '°C
        End If

        AbilitaVisualizzazioneValorePredefinito()
    End Sub
    Private Sub ComboBoxTipo7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo7.SelectedIndexChanged
        'cambio tutte le tipologie mV del 7mo gruppo
        If (ComboBoxTipo7.SelectedIndex = 0) Then
            ComboBoxTipo7_mV.SelectedIndex = 0 'n/a
        Else
            ComboBoxTipo7_mV.SelectedIndex = 1 '°C
        End If

        AbilitaVisualizzazioneValorePredefinito()
    End Sub
    ''' <summary>
    ''' Same pairing for channel 8, the last of the eight type handlers, which are identical apart
    ''' from the channel.
    ''' </summary>
    Private Sub ComboBoxTipo8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo8.SelectedIndexChanged
        'cambio tutte le tipologie mV dell'8vo gruppo
        If (ComboBoxTipo8.SelectedIndex = 0) Then
            ComboBoxTipo8_mV.SelectedIndex = 0 'n/a
        Else
            ComboBoxTipo8_mV.SelectedIndex = 1 '°C
        End If

        AbilitaVisualizzazioneValorePredefinito()
    End Sub
    ''' <summary>
    ''' A fault-behaviour change only calls AbilitaVisualizzazioneValorePredefinito, the same
    ''' routine the type handlers call, and all eight ComboBoxComportamentoGuasto handlers do just
    ''' this.
    ''' </summary>
    Private Sub ComboBoxComportamentoGuasto1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto1.SelectedIndexChanged


        AbilitaVisualizzazioneValorePredefinito()
    End Sub
    Private Sub ComboBoxComportamentoGuasto2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto2.SelectedIndexChanged


        AbilitaVisualizzazioneValorePredefinito()

    End Sub
    Private Sub ComboBoxComportamentoGuasto3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto3.SelectedIndexChanged


        AbilitaVisualizzazioneValorePredefinito()

    End Sub
    Private Sub ComboBoxComportamentoGuasto4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto4.SelectedIndexChanged


        AbilitaVisualizzazioneValorePredefinito()

    End Sub

    Private Sub ComboBoxComportamentoGuasto5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto5.SelectedIndexChanged


        AbilitaVisualizzazioneValorePredefinito()

    End Sub

    Private Sub ComboBoxComportamentoGuasto6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto6.SelectedIndexChanged


        AbilitaVisualizzazioneValorePredefinito()

    End Sub
    Private Sub ComboBoxComportamentoGuasto7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto7.SelectedIndexChanged


        AbilitaVisualizzazioneValorePredefinito()

    End Sub
    Private Sub ComboBoxComportamentoGuasto8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxComportamentoGuasto8.SelectedIndexChanged


        AbilitaVisualizzazioneValorePredefinito()

    End Sub
    ''' <summary>
    ''' Channels 1 and 2 share one unit box. Index 0 takes the first branch, and any other index,
    ''' including -1 with nothing selected, takes the voltage branch.
    ''' </summary>
    Private Sub ComboBoxUnitaMisura1_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxUnitaMisura1_2.SelectedIndexChanged
        'Abilito o disabilito a secondo della scelta l'uso della compens.cold junction
        If (ComboBoxUnitaMisura1_2.SelectedIndex = 0) Then
            'termoresistenza attiva
            ComboBoxTipo1.Enabled = True
            ComboBoxTipo1.Visible = True
            ComboBoxTipo1_mV.Visible = False
            ComboBoxTipo2.Enabled = True
            ComboBoxTipo2.Visible = True
            ComboBoxTipo2_mV.Visible = False
            ComboBoxCompensazioneGiuntoFreddo1_2.Enabled = True
            ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex = 1 'sempre compensato per default
        Else
            'TC tensione
            ComboBoxTipo1.Enabled = False
            ' The hidden ComboBoxTipo1 keeps its index, and the mV handler still updates it while
            ' it is out of view.
            ComboBoxTipo1.Visible = False
            ComboBoxTipo1_mV.Visible = True
            ComboBoxTipo2.Enabled = False
            ComboBoxTipo2.Visible = False
            ComboBoxTipo2_mV.Visible = True
            ComboBoxCompensazioneGiuntoFreddo1_2.Enabled = False
            ComboBoxCompensazioneGiuntoFreddo1_2.SelectedIndex = 0 'mai compensato in tensione
        End If


        ' An mV twin still at -1 is set to 0. That change raises
        ' ComboBoxTipoX_mV_SelectedIndexChanged, which sets the matching ComboBoxTipo to 0 and
        ' calls AbilitaVisualizzazioneValorePredefinito.
        If ComboBoxTipo1_mV.SelectedIndex < 0 Then
            ComboBoxTipo1_mV.SelectedIndex = 0
        End If
        If ComboBoxTipo2_mV.SelectedIndex < 0 Then
            ComboBoxTipo2_mV.SelectedIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' Same logic as ComboBoxUnitaMisura1_2_SelectedIndexChanged, applied to channels 3 and 4 and
    ''' ComboBoxCompensazioneGiuntoFreddo3_4.
    ''' </summary>
    Private Sub ComboBoxUnitaMisura3_4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxUnitaMisura3_4.SelectedIndexChanged
        'Abilito o disabilito a secondo della scelta l'uso della compens.cold junction
        If (ComboBoxUnitaMisura3_4.SelectedIndex = 0) Then
            'termoresistenza attiva
            ComboBoxTipo3.Enabled = True
            ComboBoxTipo3.Visible = True
            ComboBoxTipo3_mV.Visible = False
            ComboBoxTipo4.Enabled = True
            ComboBoxTipo4.Visible = True
            ComboBoxTipo4_mV.Visible = False
            ComboBoxCompensazioneGiuntoFreddo3_4.Enabled = True
            ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex = 1 'sempre compensato per default
        Else
            'TC tensione
            ComboBoxTipo3.Enabled = False
            ComboBoxTipo3.Visible = False
            ComboBoxTipo3_mV.Visible = True
            ComboBoxTipo4.Enabled = False
            ComboBoxTipo4.Visible = False
            ComboBoxTipo4_mV.Visible = True
            ComboBoxCompensazioneGiuntoFreddo3_4.Enabled = False
            ComboBoxCompensazioneGiuntoFreddo3_4.SelectedIndex = 0 'mai compensato in tensione
        End If

        If ComboBoxTipo3_mV.SelectedIndex < 0 Then
            ComboBoxTipo3_mV.SelectedIndex = 0
        End If
        If ComboBoxTipo4_mV.SelectedIndex < 0 Then
            ComboBoxTipo4_mV.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Same logic, applied to channels 5 and 6 and ComboBoxCompensazioneGiuntoFreddo5_6.
    ''' </summary>
    Private Sub ComboBoxUnitaMisura5_6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxUnitaMisura5_6.SelectedIndexChanged
        'Abilito o disabilito a secondo della scelta l'uso della compens.cold junction
        If (ComboBoxUnitaMisura5_6.SelectedIndex = 0) Then
            'termoresistenza attiva
            ComboBoxTipo5.Enabled = True
            ComboBoxTipo5.Visible = True
            ComboBoxTipo5_mV.Visible = False
            ComboBoxTipo6.Enabled = True
            ComboBoxTipo6.Visible = True
            ComboBoxTipo6_mV.Visible = False
            ComboBoxCompensazioneGiuntoFreddo5_6.Enabled = True
            ComboBoxCompensazioneGiuntoFreddo5_6.SelectedIndex = 1 'sempre compensato per default
        Else
            'TC tensione
            ComboBoxTipo5.Enabled = False
            ComboBoxTipo5.Visible = False
            ComboBoxTipo5_mV.Visible = True
            ComboBoxTipo6.Enabled = False
            ComboBoxTipo6.Visible = False
            ComboBoxTipo6_mV.Visible = True
            ComboBoxCompensazioneGiuntoFreddo5_6.Enabled = False
            ComboBoxCompensazioneGiuntoFreddo5_6.SelectedIndex = 0 'mai compensato in tensione
        End If

        If ComboBoxTipo5_mV.SelectedIndex < 0 Then
            ComboBoxTipo5_mV.SelectedIndex = 0
        End If
        If ComboBoxTipo6_mV.SelectedIndex < 0 Then
            ComboBoxTipo6_mV.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Same logic, applied to channels 7 and 8 and ComboBoxCompensazioneGiuntoFreddo7_8.
    ''' </summary>
    Private Sub ComboBoxUnitaMisura7_8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxUnitaMisura7_8.SelectedIndexChanged
        'Abilito o disabilito a secondo della scelta l'uso della compens.cold junction
        If (ComboBoxUnitaMisura7_8.SelectedIndex = 0) Then
            'termoresistenza attiva
            ComboBoxTipo7.Enabled = True
            ComboBoxTipo7.Visible = True
            ComboBoxTipo7_mV.Visible = False
            ComboBoxTipo8.Enabled = True
            ComboBoxTipo8.Visible = True
            ComboBoxTipo8_mV.Visible = False
            ComboBoxCompensazioneGiuntoFreddo7_8.Enabled = True
            ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex = 1 'sempre compensato per default
        Else
            'TC tensione
            ComboBoxTipo7.Enabled = False
            ComboBoxTipo7.Visible = False
            ComboBoxTipo7_mV.Visible = True
            ComboBoxTipo8.Enabled = False
            ComboBoxTipo8.Visible = False
            ComboBoxTipo8_mV.Visible = True
            ComboBoxCompensazioneGiuntoFreddo7_8.Enabled = False
            ComboBoxCompensazioneGiuntoFreddo7_8.SelectedIndex = 0 'mai compensato in tensione
        End If

        If ComboBoxTipo7_mV.SelectedIndex < 0 Then
            ComboBoxTipo7_mV.SelectedIndex = 0
        End If
        If ComboBoxTipo8_mV.SelectedIndex < 0 Then
            ComboBoxTipo8_mV.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all eight mV boxes, and sender picks the channel. Index 0 sets the
    ''' matching ComboBoxTipo to 0; any other index sets it to 1 only when the channel is off
    ''' (index 0 or -1), so a type already chosen stays. Each branch exits after its channel.
    ''' </summary>
    Private Sub ComboBoxTipoX_mV_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTipo2_mV.SelectedIndexChanged, ComboBoxTipo1_mV.SelectedIndexChanged, ComboBoxTipo4_mV.SelectedIndexChanged, ComboBoxTipo3_mV.SelectedIndexChanged, ComboBoxTipo6_mV.SelectedIndexChanged, ComboBoxTipo5_mV.SelectedIndexChanged, ComboBoxTipo8_mV.SelectedIndexChanged, ComboBoxTipo7_mV.SelectedIndexChanged
        ' sender is compared with each mV box in turn, and only the first match is handled.
        If sender.Equals(ComboBoxTipo1_mV) Then
            'cambio tutte le tipologie del 1mo gruppo
            If ComboBoxTipo1_mV.SelectedIndex = 0 Then
                ComboBoxTipo1.SelectedIndex = 0 'n/a ohm
            ElseIf ComboBoxTipo1.SelectedIndex <= 0 Then
                ComboBoxTipo1.SelectedIndex = 1 '°C
            End If
            ' Setting ComboBoxTipo1 above raises ComboBoxTipo1_SelectedIndexChanged when the index
            ' changes, and that handler also calls this routine, so it can run more than once for
            ' one user change.
            AbilitaVisualizzazioneValorePredefinito()
            Exit Sub
        End If
        If sender.Equals(ComboBoxTipo2_mV) Then
            'cambio tutte le tipologie del 2do gruppo
            If ComboBoxTipo2_mV.SelectedIndex = 0 Then
                ComboBoxTipo2.SelectedIndex = 0 'n/a ohm
            ElseIf ComboBoxTipo2.SelectedIndex <= 0 Then
                ComboBoxTipo2.SelectedIndex = 1 '°C
            End If
            AbilitaVisualizzazioneValorePredefinito()
            Exit Sub
        End If

        If sender.Equals(ComboBoxTipo3_mV) Then
            'cambio tutte le tipologie del 3to gruppo
            If ComboBoxTipo3_mV.SelectedIndex = 0 Then
                ComboBoxTipo3.SelectedIndex = 0 'n/a ohm
            ElseIf ComboBoxTipo3.SelectedIndex <= 0 Then
                ComboBoxTipo3.SelectedIndex = 1 '°C
            End If
            AbilitaVisualizzazioneValorePredefinito()
            Exit Sub
        End If
        If sender.Equals(ComboBoxTipo4_mV) Then
            'cambio tutte le tipologie del 4to gruppo
            If ComboBoxTipo4_mV.SelectedIndex = 0 Then
                ComboBoxTipo4.SelectedIndex = 0 'n/a ohm
            ElseIf ComboBoxTipo4.SelectedIndex <= 0 Then
                ComboBoxTipo4.SelectedIndex = 1 '°C
            End If
            AbilitaVisualizzazioneValorePredefinito()
            Exit Sub
        End If


        If sender.Equals(ComboBoxTipo5_mV) Then
            'cambio tutte le tipologie del 5to gruppo
            If ComboBoxTipo5_mV.SelectedIndex = 0 Then
                ComboBoxTipo5.SelectedIndex = 0 'n/a ohm
            ElseIf ComboBoxTipo5.SelectedIndex <= 0 Then
                ComboBoxTipo5.SelectedIndex = 1 '°C
            End If
            AbilitaVisualizzazioneValorePredefinito()
            Exit Sub
        End If
        If sender.Equals(ComboBoxTipo6_mV) Then
            'cambio tutte le tipologie del 6to gruppo
            If ComboBoxTipo6_mV.SelectedIndex = 0 Then
                ComboBoxTipo6.SelectedIndex = 0 'n/a ohm
            ElseIf ComboBoxTipo6.SelectedIndex <= 0 Then
                ComboBoxTipo6.SelectedIndex = 1 '°C
            End If
            AbilitaVisualizzazioneValorePredefinito()
            Exit Sub
        End If


        If sender.Equals(ComboBoxTipo7_mV) Then
            'cambio tutte le tipologie del 7mo gruppo
            If ComboBoxTipo7_mV.SelectedIndex = 0 Then
                ComboBoxTipo7.SelectedIndex = 0 'n/a ohm
            ElseIf ComboBoxTipo7.SelectedIndex <= 0 Then
                ComboBoxTipo7.SelectedIndex = 1 '°C
            End If
            AbilitaVisualizzazioneValorePredefinito()
            Exit Sub
        End If
        If sender.Equals(ComboBoxTipo8_mV) Then
            'cambio tutte le tipologie dell'8vo gruppo
            If ComboBoxTipo8_mV.SelectedIndex = 0 Then
                ComboBoxTipo8.SelectedIndex = 0 'n/a ohm
            ElseIf ComboBoxTipo8.SelectedIndex <= 0 Then
                ComboBoxTipo8.SelectedIndex = 1 '°C
            End If
            AbilitaVisualizzazioneValorePredefinito()
            Exit Sub
        End If

    End Sub


#End Region
    ''' <summary>
    ''' The menu entry calls the same showHelp as btnHelp_Click, so the keyword again follows the
    ''' current stato.
    ''' </summary>
    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        showHelp()

    End Sub

    Private Sub TabPage35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage35.Click

    End Sub
End Class
