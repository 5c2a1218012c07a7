Public Class StartTests

    <Fact>
    Public Sub StartShowsTheWelcomePageNotConnected()
        Using w As New Wizard()
            Assert.Equal("TabPage35", w.Page())
            Assert.False(w.Form.btnIndietro.Enabled)
            Assert.True(w.Form.btnAvanti.Enabled)
            Assert.Equal(EasyZ8TC.My.Resources.StNonConnesso, w.Form.txtStato.Text)
            Assert.StartsWith("VER ", w.Form.Label_versione.Text)
        End Using
    End Sub

End Class
