''' <summary>
''' Modal message of the wizard, centred on the window rectangle it is given. tipo 1 has OK, tipo 2
''' OK and Cancel; OK returns DialogResult.OK.
''' </summary>
Public Class frmVisualizzaMessaggio
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblMessaggio As New Label
    Friend WithEvents btnOk As New Button
    Friend WithEvents btnAnnulla As New Button

    Public Sub New(ByVal tipo As Integer, ByVal s As String, ByVal loc As Point, ByVal sz As Size)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.ControlBox = False
        Me.ShowInTaskbar = False
        Me.BackColor = Color.LightSkyBlue
        Me.ClientSize = New Size(420, 170)
        Me.StartPosition = FormStartPosition.Manual
        ' The outer Width and Height include the border, so they are read only after ClientSize is
        ' set. For example, a window 1000 wide and a form 430 wide put the form 285 to the right
        ' of loc.X.
        Me.Location = New Point(loc.X + (sz.Width - Me.Width) \ 2, loc.Y + (sz.Height - Me.Height) \ 2)

        lblMessaggio.Text = s
        lblMessaggio.SetBounds(12, 12, 396, 108)
        btnOk.Text = "OK"
        btnOk.DialogResult = DialogResult.OK
        btnAnnulla.Text = "Cancel"
        btnAnnulla.DialogResult = DialogResult.Cancel
        btnAnnulla.Visible = (tipo = 2)
        ' With tipo 1 the Cancel button is hidden, so OK moves to Cancel's place at the right edge
        ' (333). With tipo 2 it sits to the left of Cancel (222).
        btnOk.SetBounds(If(tipo = 2, 222, 333), 130, 75, 28)
        btnAnnulla.SetBounds(333, 130, 75, 28)
        Me.Controls.AddRange(New Control() {lblMessaggio, btnOk, btnAnnulla})
        Me.AcceptButton = btnOk
        ' ControlBox is off, so with tipo 1 Escape goes to OK and gives DialogResult.OK.
        Me.CancelButton = If(tipo = 2, btnAnnulla, btnOk)
    End Sub

End Class
