''' <summary>
''' Modal choice of the program's language among those it names: "fr", its default, and "en",
''' its fallback. cult holds the choice when OK returns DialogResult.OK.
''' </summary>
Public Class frmSelezioneLinguaggio
    Inherits System.Windows.Forms.Form

    Public cult As String

    Friend WithEvents lstLingue As New ListBox
    Friend WithEvents btnOk As New Button
    Friend WithEvents btnAnnulla As New Button

    Public Sub New(ByVal c As String)
        cult = c
        Me.Text = "Language"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(220, 150)
        lstLingue.Items.AddRange(New Object() {"fr", "en"})
        lstLingue.SelectedItem = c
        lstLingue.SetBounds(12, 12, 196, 90)
        btnOk.Text = "OK"
        btnOk.SetBounds(52, 112, 75, 28)
        btnAnnulla.Text = "Cancel"
        btnAnnulla.DialogResult = DialogResult.Cancel
        btnAnnulla.SetBounds(133, 112, 75, 28)
        Me.Controls.AddRange(New Control() {lstLingue, btnOk, btnAnnulla})
        Me.AcceptButton = btnOk
        Me.CancelButton = btnAnnulla
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
        If lstLingue.SelectedItem IsNot Nothing Then cult = lstLingue.SelectedItem
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
