' Keeps the wizard form's INI section and key names, message dialogs, startup setup, language
' choice, helpers that pack text into 16-bit words and shift bits, and the serial-port cleanup on
' close. At load, every tab page is moved into the tabs array and only the first is shown again,
' with stato set to 0. The version label, default combo choices and the working folder from the
' INI file are also set there.
Imports Int_Modbus
Imports UTILITY
Imports Controlli
Imports System.Reflection
Imports System.IO


Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

#End Region

    ' GESTIONE FILE INI
    ' sezione generale
    Public Shared sezGenerale As String = "GENERAL"
    Public Shared sezHelp As String = "HELP-"
    Public Shared keyWkDir As String = "WORKING DIR"
    Public Shared keyLang As String = "LANGUAGE"
    Public Shared keyStart As String = "FIRSTSTART"
    Public Shared keyUpdate As String = "UPDATE"
    Public Shared keyUpdateName As String = "UPDATE-NAME"
    ''' <summary>
    ''' Full path of "default.pdm8tc" in the folder that holds the running executable.
    ''' </summary>
    Public Shared default_ini As String = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "default.pdm8tc")


    Public Sub EasySetupInit()
        Me.MenuStrip1.Items.Clear()
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1})
    End Sub


    ''' <summary>
    ''' Returns True only when the dialog closes with OK; any other result, such as Cancel or
    ''' closing the window, gives False.
    ''' </summary>
    Public Function visualizzaConfermaMsg(ByVal s As String) As Boolean
        Dim f As frmVisualizzaMessaggio = New frmVisualizzaMessaggio(2, s, Me.Location, Me.Size)
        If (f.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            visualizzaConfermaMsg = True
        Else
            visualizzaConfermaMsg = False
        End If
        f.Dispose()
    End Function
    Public Sub visualizzaMsg(ByVal s As String)
        Dim f As frmVisualizzaMessaggio = New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        f.ShowDialog()
        f.Dispose()
    End Sub
    ''' <summary>
    ''' Shows the user text first, then, only when ex is not Nothing, a second dialog with
    ''' ex.ToString, which includes the exception type and stack trace.
    ''' </summary>
    Public Sub visualizzaMsgErrore(ByVal s As String, ByVal ex As Exception)
        Dim f As frmVisualizzaMessaggio = New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        f.ShowDialog()
        f.Dispose()

        If Not ex Is Nothing Then
            f = New frmVisualizzaMessaggio(1, ex.ToString, Me.Location, Me.Size)
            f.ShowDialog()
            f.Dispose()
        End If
    End Sub

    Private Sub Procedura_guidata_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReDim tabs(TabControl1.TabCount - 1)

        ' Each pass saves and removes page 0, so tabs keeps the designer order and the control
        ' ends up empty.
        For i As Integer = 0 To TabControl1.TabCount - 1
            tabs(i) = TabControl1.TabPages(0)
            TabControl1.TabPages.RemoveAt(0)

        Next
        stato = 0

        TabControl1.TabPages.Add(tabs(stato))

        TabControl1.TabPages(0).Text = ""

        Dim V As Version = Assembly.GetExecutingAssembly().GetName().Version
        ' Minor and build are joined with no separator, so version 2.1.5 is shown as "VER 2.15".
        Label_versione.Text = String.Format("VER {0}.{1}{2}", V.Major, V.Minor, V.Build)
        btnIndietro.Enabled = False
        btnAvanti.Enabled = True
        ButtonHome.Enabled = True
        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 0
        txtStato.Text = My.Resources.StNonConnesso
        ' Yields an empty string when the GENERAL section has no WORKING DIR key.
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")


    End Sub
    Private Sub cambiaLingua(ByVal warnRestart As Boolean)
        Dim f As New frmSelezioneLinguaggio(cult)
        ' On cancel the INI file is left unchanged. warnRestart only controls whether the restart
        ' warning appears.
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyLang, f.cult)
            If warnRestart Then
                visualizzaMsg(My.Resources.avvertimentoRestart)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Pairs of characters become one word, low byte first. Odd-length text gets a Chr(0) pad, so
    ''' "ABC" fills reply(pos) with 66*256+65 = 16961 and reply(pos+1) with 67. reply must have room
    ''' up to pos + length/2 - 1.
    ''' </summary>
    Private Sub buildWord(ByRef reply() As Integer, ByVal pos As Integer, ByVal s As String)
        Dim i As Integer
        If (s.Length Mod 2 <> 0) Then
            s = s + Chr(0)
        End If
        For i = 0 To s.Length / 2 - 1
            reply(pos + i) = (Asc(s(2 * i + 1)) * (256)) + Asc(s(2 * i))
        Next
    End Sub
    ''' <summary>
    ''' Integer division by 2^nr_bit; for example, 200 shifted by 3 gives 25.
    ''' </summary>
    Private Function Right_Shift(ByVal valore As UInt32, ByVal nr_bit As Integer) As UInt32
        Return CLng(valore) \ CLng(Math.Pow(2, nr_bit))
    End Function
    Private Function Left_Shift(ByVal valore As UInt32, ByVal nr_bit As Integer) As UInt32
        ' A product above UInt32.MaxValue makes CUInt throw OverflowException instead of dropping
        ' the high bits.
        Return CUInt(valore * Math.Pow(2, nr_bit))
    End Function

    Private Sub Procedura_guidata_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If (mCom.Serial_isOpen) Then

            mCom.Serial_Close()

        End If
    End Sub


End Class
