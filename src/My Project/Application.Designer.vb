'------------------------------------------------------------------------------
' The program's start: My.Application opens Procedura_guidata as its main form.
'------------------------------------------------------------------------------


Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.EasyZ8TC.Procedura_guidata
        End Sub
    End Class
End Namespace
