''' <summary>
''' Checking a topic's radio button and clicking Show puts that topic's file in the viewer,
''' replacing the text of the previous topic.
''' </summary>
Public Class TutorialsTests

    <Fact>
    Public Sub ShowPutsTheChosenTopicsFileInTheViewer()
        Using form As New UVH.Tutorials
            form.Show()
            form.RadioButton4.Checked = True
            form.Button1.PerformClick()
            Assert.Equal("HMT basics" & vbLf, form.RichTextBox1.Text)
            form.RadioButton13.Checked = True
            form.Button1.PerformClick()
            Assert.Equal("Add Jakal Shield" & vbLf, form.RichTextBox1.Text)
        End Using
    End Sub
End Class
