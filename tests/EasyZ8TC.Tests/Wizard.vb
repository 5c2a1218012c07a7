Imports System.IO
Imports System.Reflection
Imports Controlli

''' <summary>
''' The form as the program's start makes it, shown, with its dialogs answered: each message
''' shown is kept in Messages and answered with the next DialogResult queued in Answers (OK when
''' none); a file dialog gets the next path queued in Files, the language form Language.
''' </summary>
Friend NotInheritable Class Wizard
    Implements IDisposable

    Public ReadOnly Form As Procedura_guidata
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Public ReadOnly Files As New Queue(Of String)
    Public Language As String
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread whenever messages are pumped, including inside
    ''' a modal dialog's own loop, so it can answer dialogs that block the program.
    ''' </summary>
    Private WithEvents answerer As New Timer With {.Interval = 30}

    Public Sub New()
        Dim app As Object = EasyZ8TC.My.MyProject.Application
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        ' OnCreateMainForm and MainForm are not public on the application object, so reflection
        ' with NonPublic flags builds the main form as the program's start does and then fetches
        ' it.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Form = app.GetType().GetProperty("MainForm", flags).GetValue(app, Nothing)
        ' The answerer starts before Show, so dialogs raised while the form loads are answered
        ' too.
        answerer.Start()
        Form.Show()
        Pump(100)
    End Sub

    Public Function Page() As String
        ' The name of the first tab page is taken as the page on show.
        Return Form.TabControl1.TabPages(0).Name
    End Function

    Public Sub Click(ByVal c As Object)
        ' The call is late-bound, so it works on any control with PerformClick, buttons and menu
        ' items alike. The 50 ms pump lets the handlers and their queued events run.
        c.PerformClick()
        Pump(50)
    End Sub

    Public Shared Sub Pump(ByVal ms As Integer)
        Dim clock As Stopwatch = Stopwatch.StartNew()
        ' Do...Loop While runs at least once, so Pump(0) still processes pending messages; the 5
        ' ms sleep keeps the loop from spinning.
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While clock.ElapsedMilliseconds < ms
    End Sub

    ''' <summary>Pumps until cond holds, at most ms milliseconds.</summary>
    Public Function WaitFor(ByVal cond As Func(Of Boolean), Optional ByVal ms As Integer = 15000) As Boolean
        Dim clock As Stopwatch = Stopwatch.StartNew()
        ' The condition is checked before each 20 ms pump, so WaitFor returns True at once if it
        ' already holds.
        Do Until cond()
            If clock.ElapsedMilliseconds > ms Then Return False
            Pump(20)
        Loop
        Return True
    End Function

    Private Sub answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answerer.Tick
        ' OpenForms is copied first because answering a dialog closes it, which changes the
        ' collection during the loop.
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            If TypeOf f Is frmVisualizzaMessaggio Then
                Messages.Add(CType(f, frmVisualizzaMessaggio).lblMessaggio.Text)
                ' Setting DialogResult on a modal form closes it, so the text is kept before that.
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            ElseIf TypeOf f Is frmSelezioneLinguaggio Then
                Dim l As frmSelezioneLinguaggio = f
                If Language Is Nothing Then
                    l.btnAnnulla.PerformClick()
                Else
                    l.lstLingue.SelectedItem = Language
                    l.btnOk.PerformClick()
                End If
            ElseIf f.Modal AndAlso Files.Count > 0 Then
                ' Mono's file dialog: its file name box and its Open/Save button.
                Dim name As Control = Find(f, Function(c) TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)
                ' The queued path goes into the file name box before the Open or Save button is
                ' pressed.
                name.Text = Files.Dequeue()
                CType(Find(f, Function(c) TypeOf c Is Button AndAlso (c.Text.Contains("Open") OrElse c.Text.Contains("Save"))), Button).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' The search goes depth-first through nested controls and returns the first match, or Nothing
    ''' if none matches.
    ''' </summary>
    Private Shared Function Find(ByVal parent As Control, ByVal pred As Func(Of Control, Boolean)) As Control
        For Each c As Control In parent.Controls
            If pred(c) Then Return c
            Dim inner As Control = Find(c, pred)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The program's timers stop first, so none of them fires against a closing form.
        Form.Timer2.Stop()
        Form.Timer3.Stop()
        Form.Timer4.Stop()
        ' A form already closed by the test, as in the exit test, is disposed by that Close, so
        ' only a form still open is closed here.
        If Not Form.IsDisposed Then
            ' Clearing Answers lets any dialog raised while closing get OK, so it does not stop
            ' the Close.
            Answers.Clear()
            Form.Close()
            Pump(100)
            Form.Dispose()
        End If
        answerer.Stop()
        answerer.Dispose()
    End Sub

End Class
