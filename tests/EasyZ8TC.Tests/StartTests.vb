Imports System.IO
Imports System.Threading

''' <summary>Jobs that need no module: start, navigation, menus, language, help, update, exit.</summary>
Public Class StartTests

    ''' <summary>
    ''' This is the settings file the program reads, with the language under GENERAL/LANGUAGE and
    ''' help entries in HELP- sections.
    ''' </summary>
    Private Shared Function IniFile() As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Dratefen", "EasyZ8TC", "Easy_Z_8TC.ini")
    End Function

    Private Shared Sub SetIni(ByVal section As String, ByVal key As String, ByVal value As String)
        ' Deleting the file first means each call leaves at most one key in it; a Nothing key
        ' leaves no file at all.
        If File.Exists(IniFile()) Then File.Delete(IniFile())
        If key IsNot Nothing Then EasyZ8TC.INI_SCRIVI(IniFile(), section, key, value)
    End Sub

    <Fact>
    Public Sub StartShowsTheWelcomePageNotConnected()
        ' With no settings file, the program starts in French on the welcome page, TabPage35, with
        ' Back disabled.
        SetIni("", Nothing, "")
        Using w As New Wizard()
            Assert.Equal("TabPage35", w.Page())
            Assert.False(w.Form.btnIndietro.Enabled)
            Assert.True(w.Form.btnAvanti.Enabled)
            Assert.Equal(EasyZ8TC.My.Resources.StNonConnesso, w.Form.txtStato.Text)
            ' The version label reads "VER" followed by a major.minor number.
            Assert.Matches("^VER \d+\.\d+$", w.Form.Label_versione.Text)
            Assert.Equal("fr", Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName)
        End Using
    End Sub

    <Fact>
    Public Sub StartFallsBackToEnglishOnAnUnknownLanguage()
        ' A LANGUAGE value that names no culture makes the program fall back to English.
        SetIni("GENERAL", "LANGUAGE", "not a culture")
        Using w As New Wizard()
            Assert.Equal("en", Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName)
        End Using
    End Sub

    <Fact>
    Public Sub NextBackAndHomeMoveThroughThePages()
        Using w As New Wizard()
            w.Click(w.Form.btnAvanti)
            Assert.Equal("TabPage30", w.Page())
            Assert.False(w.Form.btnAvanti.Enabled)
            w.Click(w.Form.btnIndietro)
            Assert.Equal("TabPage35", w.Page())
            w.Click(w.Form.btnAvanti)
            w.Click(w.Form.btnOffline)
            ' Timer4 is started by hand so the test can see Home stop it. Home returns to the
            ' search page, TabPage30, not to the welcome page.
            w.Form.Timer4.Start()
            w.Click(w.Form.ButtonHome)
            Assert.False(w.Form.Timer4.Enabled)
            Assert.Equal("TabPage30", w.Page())
        End Using
    End Sub

    <Fact>
    Public Sub OfflineOpensTheMenuWithoutTheDeviceButtons()
        Using w As New Wizard()
            w.Click(w.Form.btnAvanti)
            w.Click(w.Form.btnOffline)
            Assert.Equal("TabPage27", w.Page())
            Assert.False(w.Form.btnTestCfg.Enabled)
            Assert.False(w.Form.btnLoadStrum.Enabled)
            Assert.False(w.Form.Btn_InviaCfg.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ModuleMenuOpensTheOpenPageAndTheSendPageReturnsToTheMenu()
        Using w As New Wizard()
            ' The send page can be reached without a module, since no Connect comes before it
            ' here.
            Config.ToSendPage(w)
            w.Click(w.Form.ButtonTornaMenuCfg)
            Assert.Equal("TabPage27", w.Page())
            w.Click(w.Form.btnModCfg)
            Assert.Equal("TabPage28", w.Page())
        End Using
    End Sub

    <Fact>
    Public Sub LanguageOkWritesTheChoiceAndCancelWritesNothing()
        SetIni("", Nothing, "")
        Using w As New Wizard()
            ' With Language left Nothing, the answerer cancels the language form, so no settings
            ' file is written and no message is shown.
            w.Click(w.Form.LinguaToolStripMenuItem1)
            Assert.False(File.Exists(IniFile()))
            w.Language = "en"
            ' With "en" set, the answerer picks it and presses OK, which writes GENERAL/LANGUAGE
            ' and shows one restart warning.
            w.Click(w.Form.LinguaToolStripMenuItem1)
            Assert.Equal("en", EasyZ8TC.INI_LEGGI(IniFile(), "GENERAL", "LANGUAGE", ""))
            Assert.Equal({EasyZ8TC.My.Resources.avvertimentoRestart}, w.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub HelpOpensWithoutAMessage()
        ' The help entry sits in the HELP-fr section, matching the French culture the program
        ' starts with.
        SetIni("HELP-fr", "0", "welcome")
        Using w As New Wizard()
            w.Click(w.Form.btnHelp)
            w.Click(w.Form.HelpToolStripMenuItem1)
            Assert.Empty(w.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateWithNoAddressInTheIniShowsTheUpdateError()
        SetIni("", Nothing, "")
        Using w As New Wizard()
            ' Without a settings file there is no update address, so the check shows the
            ' Aggiornamento message.
            w.Click(w.Form.ControllaAggiornamentoToolStripMenuItem1)
            Assert.Equal(EasyZ8TC.My.Resources.Aggiornamento, w.Messages(0))
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksFirstAndCancelKeepsTheWindow()
        Using w As New Wizard()
            ' The queued Cancel answers the FinePrg confirmation, so the window stays open. The
            ' second click gets the default OK and the form closes.
            w.Answers.Enqueue(DialogResult.Cancel)
            w.Click(w.Form.ExitToolStripMenuItem)
            Assert.Equal({EasyZ8TC.My.Resources.FinePrg}, w.Messages)
            Assert.True(w.Form.Visible)
            w.Click(w.Form.ExitToolStripMenuItem)
            Assert.False(w.Form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ReducedMenuHoldsOnlyFile()
        Using w As New Wizard()
            ' EasySetupInit cuts the menu strip down to the File item. Cast turns the item
            ' collection into a sequence to compare with a one-item array.
            w.Form.EasySetupInit()
            Assert.Equal({CType(w.Form.FileToolStripMenuItem1, ToolStripItem)}, w.Form.MenuStrip1.Items.Cast(Of ToolStripItem)())
        End Using
    End Sub

End Class
