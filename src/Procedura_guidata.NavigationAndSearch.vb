' Runs a step-by-step Windows Forms wizard for reaching a Modbus RTU device over a serial port.
' The number in stato selects which page from tabs is shown, and nuovaTab swaps that page into
' TabControl1. The Avanti and Indietro handlers move stato forward or back and set which
' navigation buttons are enabled. Connection is tested by checkConnected, a quick probe of holding
' register 0 that accepts model 24 in the high byte, and by check_fw_rel, a slower probe that also
' stores the low byte in fw. The automatic search resets shared ra_ and ricaut counters and then
' lets Timer3 try one port, baud, parity and address combination per tick.
Imports System.IO.Ports

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the current state to the next one: 0 goes to 1, 3 to 4, 4 to 5, 5 to 13, 13 to 14, 14
    ''' to 12 and 12 to 6. State 11 tries a manual connection and moves to 7 only when both probes
    ''' succeed. Other states keep stato unchanged, but nuovaTab still runs at the end and puts the
    ''' same page back.
    ''' </summary>
    Private Sub btnAvanti_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAvanti.Click
        If stato = 0 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 3 Then
            stato = 4
            ' Refreshes the eight channel rows so the page being entered reflects the current type
            ' and fault-behaviour selections; the same call follows the 4 and 5 transitions.
            AbilitaVisualizzazioneValorePredefinito()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 4 Then
            stato = 5
            AbilitaVisualizzazioneValorePredefinito()
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 5 Then
            stato = 13
            AbilitaVisualizzazioneValorePredefinito()
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 12 Then
            stato = 6
            stato6()
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
        ElseIf stato = 13 Then
            stato = 14
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 14 Then
            stato = 12
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 11 Then
            Dim baud As String

            ' Device-dependent buttons are re-enabled before the probe and stay enabled even if
            ' the connection then fails.
            setOffline(False)
            Try
                ' Takes the baud from the item text up to the first space, for example "9600 baud"
                ' gives "9600". No selection or an item without a space makes these calls throw,
                ' which is handled by the Catch below.
                baud = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
                baud = baud.Substring(0, baud.IndexOf(" "))
                ' On success checkConnected returns with the port still open; check_fw_rel closes
                ' any open port and reopens it with more retries and a longer timeout, then closes
                ' it before returning.
                If checkConnected(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), baud, cmbModbusParity.SelectedIndex, numModbusAddr.Value) Then
                    If check_fw_rel(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), baud, cmbModbusParity.SelectedIndex, numModbusAddr.Value) Then
                        Timer2.Stop()
                        stato = 7
                        btnAvanti.Enabled = False
                        btnIndietro.Enabled = True
                        visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + baud + " Parity : " + cmbModbusParity.SelectedItem)
                        showStatoConnesso()
                    Else
                        visualizzaMsg(My.Resources.FwError)
                        txtStato.Text = My.Resources.StNonConnesso
                        ' On either failure the wizard stays on state 11 with both buttons
                        ' enabled, so the user can change the settings and press Avanti again.
                        stato = 11
                        btnAvanti.Enabled = True
                        btnIndietro.Enabled = True
                    End If
                Else
                    visualizzaMsg(My.Resources.NonConnessoaZ)
                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 11
                    btnAvanti.Enabled = True
                    btnIndietro.Enabled = True
                End If
            Catch ex As Exception
                visualizzaMsg(My.Resources.NonConnessoaZ)
                txtStato.Text = My.Resources.StNonConnesso
            End Try

        End If
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Channels 1 to 8 each follow the same rule. Type index 0 hides the forced-value label and
    ''' box, locks the fault-behaviour combo at index 1, zeroes the value and sets EnableN to 1. Any
    ''' other type sets EnableN to 0 and unlocks the combo. The forced-value controls are shown only
    ''' when the fault behaviour is index 0; for example, type 2 with behaviour 0 shows the box, and
    ''' behaviour 1 hides it.
    ''' </summary>
    Private Sub AbilitaVisualizzazioneValorePredefinito()

        If ComboBoxTipo1.SelectedIndex = 0 Then
            LabelValoreRestituito1.Visible = False
            NumericUpDownForzaturaVal1.Visible = False
            ComboBoxComportamentoGuasto1.Enabled = False
            ' Requires the fault-behaviour combo to hold at least two items, otherwise assigning
            ' index 1 throws ArgumentOutOfRangeException.
            ComboBoxComportamentoGuasto1.SelectedIndex = 1 'default
            NumericUpDownForzaturaVal1.Value = 0
            Enable1 = 1
        Else
            ' Only reached for a non-zero type, so the fault-behaviour combo is always enabled on
            ' this branch.
            If ComboBoxComportamentoGuasto1.SelectedIndex = 0 Then
                LabelValoreRestituito1.Visible = True
                NumericUpDownForzaturaVal1.Visible = True
                ComboBoxComportamentoGuasto1.Enabled = True
                Enable1 = 0
            Else
                LabelValoreRestituito1.Visible = False
                NumericUpDownForzaturaVal1.Visible = False
                ComboBoxComportamentoGuasto1.Enabled = True
                Enable1 = 0
            End If
        End If
        If ComboBoxTipo2.SelectedIndex = 0 Then
            LabelValoreRestituito2.Visible = False
            NumericUpDownForzaturaVal2.Visible = False
            ComboBoxComportamentoGuasto2.Enabled = False
            ComboBoxComportamentoGuasto2.SelectedIndex = 1 'default
            NumericUpDownForzaturaVal2.Value = 0
            Enable2 = 1
        Else
            If ComboBoxComportamentoGuasto2.SelectedIndex = 0 Then
                LabelValoreRestituito2.Visible = True
                NumericUpDownForzaturaVal2.Visible = True
                ComboBoxComportamentoGuasto2.Enabled = True
                Enable2 = 0
            Else
                LabelValoreRestituito2.Visible = False
                NumericUpDownForzaturaVal2.Visible = False
                ComboBoxComportamentoGuasto2.Enabled = True
                Enable2 = 0
            End If
        End If
        If ComboBoxTipo3.SelectedIndex = 0 Then
            LabelValoreRestituito3.Visible = False
            NumericUpDownForzaturaVal3.Visible = False
            ComboBoxComportamentoGuasto3.Enabled = False
            ComboBoxComportamentoGuasto3.SelectedIndex = 1 'default
            NumericUpDownForzaturaVal3.Value = 0
            Enable3 = 1
        Else
            If ComboBoxComportamentoGuasto3.SelectedIndex = 0 Then
                LabelValoreRestituito3.Visible = True
                NumericUpDownForzaturaVal3.Visible = True
                ComboBoxComportamentoGuasto3.Enabled = True
                Enable3 = 0
            Else
                LabelValoreRestituito3.Visible = False
                NumericUpDownForzaturaVal3.Visible = False
                ComboBoxComportamentoGuasto3.Enabled = True
                Enable3 = 0
            End If
        End If
        If ComboBoxTipo4.SelectedIndex = 0 Then
            LabelValoreRestituito4.Visible = False
            NumericUpDownForzaturaVal4.Visible = False
            ComboBoxComportamentoGuasto4.Enabled = False
            ComboBoxComportamentoGuasto4.SelectedIndex = 1 'default
            NumericUpDownForzaturaVal4.Value = 0
            Enable4 = 1
        Else
            If ComboBoxComportamentoGuasto4.SelectedIndex = 0 Then
                LabelValoreRestituito4.Visible = True
                NumericUpDownForzaturaVal4.Visible = True
                ComboBoxComportamentoGuasto4.Enabled = True
                Enable4 = 0
            Else
                LabelValoreRestituito4.Visible = False
                NumericUpDownForzaturaVal4.Visible = False
                ComboBoxComportamentoGuasto4.Enabled = True
                Enable4 = 0
            End If
        End If
        If ComboBoxTipo5.SelectedIndex = 0 Then
            LabelValoreRestituito5.Visible = False
            NumericUpDownForzaturaVal5.Visible = False
            ComboBoxComportamentoGuasto5.Enabled = False
            ComboBoxComportamentoGuasto5.SelectedIndex = 1 'default
            NumericUpDownForzaturaVal5.Value = 0
            Enable5 = 1
        Else
            If ComboBoxComportamentoGuasto5.SelectedIndex = 0 Then
                LabelValoreRestituito5.Visible = True
                NumericUpDownForzaturaVal5.Visible = True
                ComboBoxComportamentoGuasto5.Enabled = True
                Enable5 = 0
            Else
                LabelValoreRestituito5.Visible = False
                NumericUpDownForzaturaVal5.Visible = False
                ComboBoxComportamentoGuasto5.Enabled = True
                Enable5 = 0
            End If
        End If
        If ComboBoxTipo6.SelectedIndex = 0 Then
            LabelValoreRestituito6.Visible = False
            NumericUpDownForzaturaVal6.Visible = False
            ComboBoxComportamentoGuasto6.Enabled = False
            ComboBoxComportamentoGuasto6.SelectedIndex = 1 'default
            NumericUpDownForzaturaVal6.Value = 0
            Enable6 = 1
        Else
            If ComboBoxComportamentoGuasto6.SelectedIndex = 0 Then
                LabelValoreRestituito6.Visible = True
                NumericUpDownForzaturaVal6.Visible = True
                ComboBoxComportamentoGuasto6.Enabled = True
                Enable6 = 0
            Else
                LabelValoreRestituito6.Visible = False
                NumericUpDownForzaturaVal6.Visible = False
                ComboBoxComportamentoGuasto6.Enabled = True
                Enable6 = 0
            End If
        End If
        If ComboBoxTipo7.SelectedIndex = 0 Then
            LabelValoreRestituito7.Visible = False
            NumericUpDownForzaturaVal7.Visible = False
            ComboBoxComportamentoGuasto7.Enabled = False
            ComboBoxComportamentoGuasto7.SelectedIndex = 1 'default
            NumericUpDownForzaturaVal7.Value = 0
            Enable7 = 1
        Else
            If ComboBoxComportamentoGuasto7.SelectedIndex = 0 Then
                LabelValoreRestituito7.Visible = True
                NumericUpDownForzaturaVal7.Visible = True
                ComboBoxComportamentoGuasto7.Enabled = True
                Enable7 = 0
            Else
                LabelValoreRestituito7.Visible = False
                NumericUpDownForzaturaVal7.Visible = False
                ComboBoxComportamentoGuasto7.Enabled = True
                Enable7 = 0
            End If
        End If
        If ComboBoxTipo8.SelectedIndex = 0 Then
            LabelValoreRestituito8.Visible = False
            NumericUpDownForzaturaVal8.Visible = False
            ComboBoxComportamentoGuasto8.Enabled = False
            ComboBoxComportamentoGuasto8.SelectedIndex = 1 'default
            NumericUpDownForzaturaVal8.Value = 0
            Enable8 = 1
        Else
            If ComboBoxComportamentoGuasto8.SelectedIndex = 0 Then
                LabelValoreRestituito8.Visible = True
                NumericUpDownForzaturaVal8.Visible = True
                ComboBoxComportamentoGuasto8.Enabled = True
                Enable8 = 0
            Else
                LabelValoreRestituito8.Visible = False
                NumericUpDownForzaturaVal8.Visible = False
                ComboBoxComportamentoGuasto8.Enabled = True
                Enable8 = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enables the protocol group box for every cmbMBon choice except index 0. In this file it runs
    ''' only on the Indietro move from 6 to 12; the Avanti move from 14 to 12 does not call it.
    ''' </summary>
    Private Sub stato12()

        If cmbMBon.SelectedIndex = 0 Then
            DratefenGroupBoxProtocol.Enabled = False
        Else
            DratefenGroupBoxProtocol.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Appends fw straight after the connected text with no separator, so check_fw_rel must have
    ''' run first for the release to be current.
    ''' </summary>
    Private Sub showStatoConnesso()
        txtStato.Text = My.Resources.StConnesso
        txtStato.Text = txtStato.Text + String.Format("{0}", fw)
    End Sub

    Private Sub showStatoDisconnesso()
        txtStato.Text = My.Resources.StNonConnesso
    End Sub

    ''' <summary>
    ''' Assumes TabControl1 shows exactly one page at index 0: that page is removed and replaced by
    ''' tabs(stato), with a blank caption. An empty TabControl1, or a state with no entry in tabs,
    ''' makes this throw.
    ''' </summary>
    Private Sub nuovaTab()
        TabControl1.TabPages.RemoveAt(0)
        TabControl1.TabPages.Add(tabs(stato))
        TabControl1.TabPages(0).Text = ""

    End Sub

    ''' <summary>
    ''' Fills cmbModbusCom with the ports in descending order and probes each one at 2400 baud, no
    ''' parity and address 1, stopping at the first reply. Both exits set the same not-connected
    ''' text and return 0, which converts to False.
    ''' </summary>
    Private Function ricercaOffline() As Boolean
        Dim coms() As String = mCom.Get_Serial
        Dim i As Integer

        ' Sort then Reverse gives descending string order, for example COM1, COM10, COM3 becomes
        ' COM3, COM10, COM1, because strings compare character by character.
        Array.Sort(coms)
        Array.Reverse(coms)
        If coms.Length > 0 Then
            'tento la connessione sulla prima seriale
            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(coms)
            cmbModbusCom.SelectedIndex = 0
            For i = 0 To coms.Length - 1
                If checkConnected(coms(i), 2400, 0, 1) Then
                    'sono connesso 
                    txtStato.Text = My.Resources.StNonConnesso
                    Return 0
                End If
            Next
        End If
        txtStato.Text = My.Resources.StNonConnesso
        Return 0
    End Function

    ''' <summary>
    ''' Starts the automatic search on state 2 with both navigation buttons disabled, so Indietro
    ''' needs no branch for this state. It then collects the serial ports, counts all combinations
    ''' for the progress bar and hands control to Timer3.
    ''' </summary>
    Private Sub btnRicercaAut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRicercaAut.Click
        Dim tot As Integer, i As Integer, cts As String, t1 As String, t2 As String

        stato = 2
        nuovaTab()
        setOffline(False)
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False
        pBarRicercaAut.Value = 0
        ricautAddr = 1
        ricautBaud = 0
        ricautParity = 0
        'ricerca delle serial disponibili
        ricautComs = mCom.Get_Serial

        ' Uses the same descending order as the port list in Timer3_Tick, so ricautIndCom can
        ' later select the matching item once cmbModbusCom is refilled from this array.
        Array.Sort(ricautComs)
        Array.Reverse(ricautComs)
        If ricautComs.Length > 0 Then
            'ho trovato delle seriali
            ricautIndCom = 0
            ra_index = 0
            ' False makes the first Timer3 tick load the address range of the first ra_values
            ' entry.
            ra_newAddr = False
            'calcolo del totale
            tot = 0
            ' Each entry reads "baudIndex,parity,min-max". Dropping two comma-separated fields
            ' leaves the range: "3,0,1-10" becomes "1-10", which adds 10 addresses to tot. A
            ' malformed entry throws here.
            For i = 0 To ra_values.Length - 1
                cts = ra_values(i)
                cts = cts.Substring(cts.IndexOf(",") + 1)
                cts = cts.Substring(cts.IndexOf(",") + 1)
                t1 = cts.Substring(0, cts.IndexOf("-"))
                t2 = cts.Substring(cts.IndexOf("-") + 1)
                tot += CInt(t2) - CInt(t1) + 1

            Next
            ' For example, 2 ports and 40 addresses per port give 80 probes.
            ra_total = ricautComs.Length * tot
            ' Counts probes from 1, so with 80 probes the first tick shows 100/80, stored as 1,
            ' and the last tick reaches 100.
            ra_tent = 1

            ' Each tick makes exactly one probe; Timer3_Tick stops the timer on entry and restarts
            ' it only while the search goes on, so probes never overlap.
            Timer3.Start() 'da qui in avanti gestisce automaticamente per ciascuna combinazione le diverse opzioni
        Else
            'non ci sono porte serial disponibili, ritorno al passo precedente
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If

        Return
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs)

        Timer2_action()
    End Sub

    ''' <summary>
    ''' Opens the port at 8 data bits, one stop bit and no handshake, with 1 retry and a 300 ms
    ''' timeout, and reads holding register 0. The reply is accepted when its high byte is 24; for
    ''' example 6149 (0x1805) \ 256 = 24. On success the port is left open; every other path closes
    ''' it and returns 0, converted to False.
    ''' </summary>
    Private Function checkConnected(ByVal com As String, ByVal baud As Integer, ByVal p As Integer, ByVal addr As Integer) As Boolean

        ' Only the model is read here; check_fw_rel sets the release (fw) that showStatoConnesso
        ' shows.
        Dim par As Parity, res() As Integer, model As Integer

        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If

            ' Parity code 0 means none, 2 means even, and any other value, including 1, means odd.
            ' Both callers pass combo indices or ra_values fields in this code; check_fw_rel uses
            ' the same mapping.
            If (p = 0) Then 'none
                par = Parity.None
            ElseIf (p = 2) Then 'even
                par = Parity.Even
            Else 'odd
                par = Parity.Odd
            End If
            '8 e 1 e no handshake
            mCom.Serial_Open(com, baud, par, 8, StopBits.One, 100, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            ' The short retry count and timeout keep each search tick brief; check_fw_rel confirms
            ' with 3 retries and 800 ms.
            mRtu.nRetry = 1
            mRtu.Timeout = 300
            mRtu.Address = addr

            'ora provo a collegarmi
            'ricerco i dati firmware
            res = mRtu.Read_Holding_Registers(0, 1)
            ' A reply of any other length counts as no device.
            If res.Length = 1 Then
                'sono connesso 
                model = res(0) \ 256
                If model = 24 Then
                    Return 1
                End If
            End If
            mCom.Serial_Close()

            Return 0
        Catch ex As Exception
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Repeats the probe with 3 retries and an 800 ms timeout, saves the release in fw, and accepts
    ''' only model 24. The port is closed on every return path.
    ''' </summary>
    Private Function check_fw_rel(ByVal com As String, ByVal baud As Integer, ByVal p As Integer, ByVal addr As Integer) As Boolean

        Dim par As Parity, res() As Integer

        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If

            If (p = 0) Then 'none
                par = Parity.None
            ElseIf (p = 2) Then 'even
                par = Parity.Even
            Else 'odd
                par = Parity.Odd
            End If
            '8 e 1 e no handshake
            mCom.Serial_Open(com, baud, par, 8, StopBits.One, 100, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Timeout = 800
            mRtu.Address = addr

            'ora provo a collegarmi
            'ricerco i dati firmware
            res = mRtu.Read_Holding_Registers(0, 1)
            If res.Length = 1 Then
                'sono connesso 
                fw = res(0) And &HFF
                res(0) = (res(0) And &HFF00) / 256
                If res(0) <> 24 Then
                    'modello non compatibile
                    mCom.Serial_Close()
                    Return 0
                End If
                mCom.Serial_Close()
                Return 1
            End If
            mCom.Serial_Close()

            Return 0
        Catch ex As Exception
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Steps backward: 1 to 0, 3 and 8 and 11 to 1, 4 to 3, 5 to 4, 13 to 5, 14 to 13, 12 to 14, 6
    ''' to 12, 7 to 1, 9 to 8, 10 to 7 and 17 to 9. This mirrors the forward path 5, 13, 14, 12, 6.
    ''' </summary>
    Private Sub btnIndietro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIndietro.Click
        If stato = 0 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
        ElseIf stato = 1 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 3 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 4 Then
            stato = 3
            AbilitaVisualizzazioneValorePredefinito()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 5 Then
            stato = 4
            AbilitaVisualizzazioneValorePredefinito()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 6 Then
            stato = 12
            stato12()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 7 Then
            stato = 1
            btnIndietro.Enabled = True
            ' Coming back from the connected page leaves Avanti enabled, while the other moves to
            ' state 1 disable it.
            btnAvanti.Enabled = True
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 8 Then 'ok
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 9 Then
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        ElseIf stato = 10 Then 'ok
            stato = 7
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            ' Leaving state 10 stops all three timers before returning to page 7.
            Timer2.Stop()
            Timer3.Stop()
            Timer4.Stop()
        ElseIf stato = 11 Then 'ok
            ' se premo Indietro fermo il timer 2
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            ' State 11 is the manual connection page; Timer2 is stopped when leaving it, as it is
            ' after a successful connection there.
            Timer2.Stop()
        ElseIf stato = 12 Then
            stato = 14
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 13 Then
            stato = 5
            AbilitaVisualizzazioneValorePredefinito()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 14 Then
            stato = 13
            AbilitaVisualizzazioneValorePredefinito()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 17 Then
            stato = 9
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
        End If

        nuovaTab()
    End Sub

    ''' <summary>
    ''' Goes straight to page 7 in offline mode without opening any port.
    ''' </summary>
    Private Sub btnOffline_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOffline.Click
        stato = 7
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
        setOffline(True)

    End Sub

    ''' <summary>
    ''' Stores the mode in offline. Offline leaves only btnSendStrum enabled among the four
    ''' configuration buttons; online enables all four.
    ''' </summary>
    Private Sub setOffline(ByVal b As Boolean)
        offline = b
        If b Then
            btnTestCfg.Enabled = False
            btnLoadStrum.Enabled = False
            btnSendStrum.Enabled = True
            Btn_InviaCfg.Enabled = False
        Else
            Btn_InviaCfg.Enabled = True
            btnTestCfg.Enabled = True
            btnLoadStrum.Enabled = True
            btnSendStrum.Enabled = True

        End If
    End Sub
    ''' <summary>
    ''' Each tick tests one combination. The address is the inner loop, then the ra_values entry,
    ''' then the port. For example, with entry "2,0,1-3" and baud item 2 reading "9600 ...", the
    ''' tick probes 9600 baud, no parity, at addresses 1 to 3 on successive ticks; after address 3
    ''' fails, the next entry is loaded.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Dim entry As String
        ' Stopped first so that ticks cannot stack up while a probe waits for its timeout; the
        ' timer restarts at the end only when the search continues.
        Timer3.Stop()
        pBarRicercaAut.Value = ((ra_tent * 100) / ra_total)
        ra_tent += 1
        entry = ra_values(ra_index)
        Dim vn, bd, pr, mx, mn As String, v As Integer
        vn = entry.Substring(0, entry.IndexOf(","))
        v = Integer.Parse(vn)
        entry = entry.Substring(entry.IndexOf(",") + 1)
        ' The first field is an index into cmbModbusBaud, not a baud value; the baud is the item
        ' text up to its first space.
        bd = cmbModbusBaud.Items(v)
        bd = bd.Substring(0, bd.IndexOf(" "))
        pr = entry.Substring(0, entry.IndexOf(","))
        entry = entry.Substring(entry.IndexOf(",") + 1)
        mn = entry.Substring(0, entry.IndexOf("-"))
        mx = entry.Substring(entry.IndexOf("-") + 1)
        If Not ra_newAddr Then
            ra_addr = CInt(mn)
            ra_addr_max = CInt(mx)
            ra_newAddr = True
        End If
        ' A failed probe moves to the next address. Past the range's maximum it moves to the next
        ' entry, and after the last entry it moves to the next port with the entries restarting at
        ' 0. Clearing ra_newAddr makes the next tick reload min and max.
        If Not checkConnected(ricautComs(ricautIndCom), CInt(bd), CInt(pr), ra_addr) Then
            ra_addr += 1
            If ra_addr > ra_addr_max Then
                ra_index += 1
                If ra_index = ra_values.Length Then
                    ricautIndCom += 1
                    ' Every port, entry and address has been tried without a reply, so the search
                    ' ends on the state 1 page.
                    If ricautIndCom = ricautComs.Length Then
                        'non ho trovato niente
                        visualizzaMsg(My.Resources.NonTrovatoZ)
                        txtStato.Text = My.Resources.StNonConnesso
                        stato = 1
                        nuovaTab()
                        btnIndietro.Enabled = True
                        btnAvanti.Enabled = False
                        Exit Sub
                    End If
                    ra_index = 0
                End If
                ra_newAddr = False
            End If
        Else
            'ora controllo anche la versione e le release
            'in questo caso non dovrei occuparmi di cts ed rts e di parametri diversi dalla velocità e dalla parità
            'in quanto gia settai il simulatore in modo tale che tutti questi valori fossero quelli corretti. 
            'sottolineo che non occorre neanche verificare se è in modbus !
            If check_fw_rel(ricautComs(ricautIndCom), CInt(bd), CInt(pr), ra_addr) Then
                Timer2.Stop()
                'aggiungo la seriale alla lista delle porte disponibili e gliela seleziono
                cmbModbusCom.Items.Clear()
                cmbModbusCom.Items.AddRange(ricautComs)
                ' cmbModbusCom is refilled from the same sorted array, so ricautIndCom selects the
                ' same port that was probed.
                cmbModbusCom.SelectedIndex = ricautIndCom

                'setto i parametri di modbus connessione
                cmbModbusBaud.SelectedIndex = v
                ' The parity code from ra_values is used directly as the combo index, matching the
                ' 0 none, 1 odd, 2 even mapping used by the probes.
                cmbModbusParity.SelectedIndex = CInt(pr)
                numModbusAddr.Value = ra_addr


                ' Unlike the manual connection from state 11, this path leaves Avanti enabled on
                ' page 7.
                stato = 7
                btnIndietro.Enabled = True
                btnAvanti.Enabled = True
                nuovaTab()
                visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + bd + " Parity : " + cmbModbusParity.SelectedItem)
                showStatoConnesso()
            Else
                'modello non corrispondente
                visualizzaMsg(My.Resources.FwError)
                txtStato.Text = My.Resources.StNonConnesso
                stato = 1
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False

            End If
            ' Leaves Timer3 stopped whichever way the confirmation went, so the search ends at the
            ' first address that answered.
            Exit Sub
        End If
        Timer3.Start()

    End Sub

    ''' <summary>
    ''' Opens a new configuration at state 3. The channel rows are refreshed from the selections
    ''' present before loadCfgDefFromFile runs; the next Avanti step refreshes them again.
    ''' </summary>
    Private Sub btnNuovaCfg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNuovaCfg.Click

        stato = 3
        AbilitaVisualizzazioneValorePredefinito()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        loadCfgDefFromFile()
        nuovaTab()

    End Sub

End Class
