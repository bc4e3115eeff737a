Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the dialogs of Mono's own that the program shows (file dialogs and message boxes) from a
''' Timer on the test's thread, which ticks inside the dialog's modal loop. Each answer goes to the next
''' dialog in turn: for a file dialog a file name, typed into its "File name" box before Open or Save is
''' clicked, or "Cancel"; for a message box the text of the button to click. Shown keeps each message
''' box's text, and Answering is raised before each answer with its number.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Shown As New List(Of String)
    Public Event Answering(ByVal number As Integer)
    Private ReadOnly pending As Queue(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 50}
    Private answered As New List(Of Form)

    Public Sub New(ByVal ParamArray answers As String())
        pending = New Queue(Of String)(answers)
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(
            Function(f) f.Visible AndAlso Not answered.Contains(f) AndAlso f.GetType().Namespace = GetType(Form).Namespace)
        If dialog Is Nothing OrElse pending.Count = 0 Then Return
        answered.Add(dialog)
        RaiseEvent Answering(answered.Count)
        Dim answer As String = pending.Dequeue()
        Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If text IsNot Nothing Then
            Shown.Add(CStr(text.GetValue(dialog)))
        ElseIf answer <> "Cancel" Then
            Dim label As Label = dialog.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
            dialog.Controls.OfType(Of ComboBox)().OrderBy(Function(c) Math.Abs(c.Top - label.Top)).First().Text = answer
            answer = If(dialog.Controls.OfType(Of Button)().Any(Function(b) b.Text = "Save"), "Save", "Open")
        End If
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = answer).PerformClick()
    End Sub

    ''' <summary>Runs the forms' events until the condition holds, for at most ten seconds.</summary>
    Public Shared Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim until As Date = Date.Now.AddSeconds(10)
        Do Until condition()
            If Date.Now > until Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
