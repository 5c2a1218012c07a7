' A tab page that draws through a double buffer, all within WM_PAINT, and hands every notified
' message except 20 on to the base OnNotifyMessage.
Imports System.ComponentModel.Design

Public Class DratefenTabPage
    Inherits Windows.Forms.TabPage

#Region "Costruttore"

    Public Sub New()
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        ' Without this style, the OnNotifyMessage override below is never called.
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
    End Sub

#End Region


    Protected Overrides Sub OnNotifyMessage(ByVal m As System.Windows.Forms.Message)
        'Filter out the WM_ERASEBKGND message
        If m.Msg = 20 Then
        Else
            MyBase.OnNotifyMessage(m)
        End If
    End Sub
End Class
