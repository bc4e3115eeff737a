''' <summary>
''' Starts the program through its generated Main, which blocks in the message loop, so every check
''' runs from a Timer tick inside that loop. Once the main window is open, each button is clicked in
''' tab order and the titles of the forms that appear are collected. Every open form is then closed
''' so that Main can return. Finally, the four button texts must match the opened forms' titles, in
''' the same order.
''' </summary>
Public Class MainTests

    ''' <summary>
    ''' The program's own start (the Main that MyType WindowsForms makes) opens the main window, and
    ''' each of its buttons opens the form whose title it shows.
    ''' </summary>
    <Fact>
    Public Sub StartOpensTheMainWindowWhoseButtonsOpenEachForm()
        Dim buttons As New List(Of String)
        Dim opened As New List(Of String)
        Dim ticks As Integer
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ticks += 1
                    Dim window As UVH.Main = Application.OpenForms.OfType(Of UVH.Main)().FirstOrDefault()
                    ' Gives the window up to 100 ticks of 100 ms, about ten seconds, to appear
                    ' before going on regardless.
                    If window Is Nothing AndAlso ticks < 100 Then Return
                    timer.Stop()
                    Try
                        For Each button As Button In window.Controls.OfType(Of Button)().OrderBy(Function(b) b.TabIndex)
                            ' Taking a snapshot before the click lets Except leave only the form
                            ' that this click opened.
                            Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                            button.PerformClick()
                            buttons.Add(button.Text)
                            opened.AddRange(Application.OpenForms.Cast(Of Form)().Except(before).Select(Function(f) f.Text))
                        Next
                    Finally
                        ' ToArray copies the collection first, since each Close removes a form
                        ' from OpenForms while the loop runs.
                        For Each form As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToArray()
                            form.Close()
                        Next
                    End Try
                End Sub
            timer.Start()
            UVH.My.MyApplication.Main(New String() {})
        End Using
        Assert.Equal({"Modding Tools", "Post Generator", "Downloads", "Tutorials"}, buttons)
        Assert.Equal(buttons, opened)
    End Sub
End Class
