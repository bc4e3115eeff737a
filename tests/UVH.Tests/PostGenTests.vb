''' <summary>
''' Drives the post generator form. FilledForm sets every field the tests use, then the Generate,
''' Save, Load and copy buttons are clicked, and the text they produce is compared with the expected
''' BBCode line by line. Lines joins the parts with line feeds only, matching the text these
''' RichTextBoxes hold. Footer is the fixed last line of every generated and saved post.
''' </summary>
Public Class PostGenTests

    Private Shared ReadOnly Footer As String = "[i]This topic was generated with the[url=http://files.halomods.com/viewtopic.php?t=57692&sid=SESSION_ID_PLACEHOLDER] Universal Halo Post Generator[/url][/i]"

    Private Shared Function Lines(ByVal ParamArray parts As String()) As String
        Return String.Join(vbLf, parts)
    End Function

    ''' <summary>
    ''' Between them, the two ticked boxes account for the Weapon mods and Effect mods lines that
    ''' the expected posts contain.
    ''' </summary>
    Private Shared Function FilledForm() As UVH.Postgen
        Dim form As New UVH.Postgen
        form.Show()
        form.TextBox1.Text = "Ann"
        form.TextBox2.Text = "Blood Gulch Tanks"
        form.TextBox3.Text = "http://example.org/tanks.zip"
        form.TextBox4.Text = "http://example.org/tanks.avi"
        form.TextBox6.Text = "bloodgulch"
        form.ComboBox1.SelectedItem = "Map (Halo CE)"
        form.ComboBox3.SelectedItem = "[map]"
        form.CheckBox1.Checked = True
        form.CheckBox3.Checked = True
        form.RichTextBox3.Text = "[img]pic.png[/img]"
        ' The é checks that text outside ASCII survives generating, saving and loading.
        form.RichTextBox1.Text = "Tanks everywhere, café included."
        Return form
    End Function

    <Fact>
    Public Sub GenerateWritesThePostAndTitleAndLeavesNoScratchFile()
        ' The file is removed first, so the check below shows that Generate left no scratch file
        ' behind, rather than finding one from earlier.
        File.Delete(Application.StartupPath & "\application\test.txt")
        Using form As UVH.Postgen = FilledForm()
            ' In the generated post, the title is indented by seven spaces and the Video and
            ' Download links are wrapped in [url] tags.
            Dim post As String = Lines(
                "       [color=red][b]Blood Gulch Tanks by, Ann[/b][/color]", "",
                "[color=grey][b]Author:[/b][/color]Ann",
                "[color=grey][b]Mod Name:[/b][/color]Blood Gulch Tanks",
                "[color=grey][b]Mod type:[/b][/color]Map (Halo CE)",
                "[color=grey][b]Base map:[/b][/color]bloodgulch",
                "[color=grey][b]Video:[/b][/color] [url]http://example.org/tanks.avi[/url]",
                "[color=grey][b]Download:[/b][/color] [url]http://example.org/tanks.zip[/url]", "", "", "",
                "[color=green][b][i]Weapon mods[/b][/i][/color]",
                "[color=green][b][i]Effect mods[/b][/i][/color]", "", "",
                "[color=blue][b]Pictures:[/b][/color]",
                "[img]pic.png[/img]", "", "",
                "[color=blue][b]Discription:[/b][/color]",
                "Tanks everywhere, café included.", "", "", Footer)
            form.Button1.PerformClick()
            Assert.Equal(post, form.RichTextBox4.Text)
            Assert.Equal("[map] Blood Gulch Tanks by, Ann", form.TextBox5.Text)
            Assert.False(File.Exists(Application.StartupPath & "\application\test.txt"))
            ' Generating a second time must give the same post, so nothing from the first run
            ' piles up.
            form.Button1.PerformClick()
            Assert.Equal(post, form.RichTextBox4.Text)

            ' A Video of "None" drops the Video line; a Download of "below" is written without [url] tags.
            form.TextBox4.Text = "None"
            form.TextBox3.Text = "below"
            form.Button1.PerformClick()
            Assert.Equal(post.Replace("[color=grey][b]Video:[/b][/color] [url]http://example.org/tanks.avi[/url]" & vbLf, "").Replace(
                "[color=grey][b]Download:[/b][/color] [url]http://example.org/tanks.zip[/url]", "[color=grey][b]Download:[/b][/color]below"),
                form.RichTextBox4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveTextWritesThePostToTheChosenFileAndCancelWritesNothing()
        Dim saved As String = Path.Combine(Path.GetTempPath(), "uvh-saved.pgt")
        File.Delete(saved)
        ' The first Save dialog is cancelled, which must write nothing; the second is given the
        ' path.
        Using form As UVH.Postgen = FilledForm(), dialogs As New Dialogs("Cancel", saved)
            form.Button3.PerformClick()
            Assert.False(File.Exists(saved))
            form.Button3.PerformClick()
        End Using
        ' The saved text differs from the generated post: its title is indented by three spaces,
        ' and Video and Download carry bare links without [url] tags.
        Assert.Equal(Lines(
            "   [color=red][b]Blood Gulch Tanks by, Ann[/b][/color]", "",
            "[color=grey][b]Author:[/b][/color]Ann",
            "[color=grey][b]Mod Name:[/b][/color]Blood Gulch Tanks",
            "[color=grey][b]Mod type:[/b][/color]Map (Halo CE)",
            "[color=grey][b]Base map:[/b][/color]bloodgulch",
            "[color=grey][b]Video:[/b][/color]http://example.org/tanks.avi",
            "[color=grey][b]Download:[/b][/color]http://example.org/tanks.zip", "", "", "",
            "[color=green][b][i]Weapon mods[/b][/i][/color]",
            "[color=green][b][i]Effect mods[/b][/i][/color]", "", "",
            "[color=blue][b]Pictures:[/b][/color]",
            "[img]pic.png[/img]", "", "",
            "[color=blue][b]Discription:[/b][/color]",
            "Tanks everywhere, café included.", "", "", Footer), File.ReadAllText(saved))
    End Sub

    <Fact>
    Public Sub LoadTextShowsTheChosenFileInFinished()
        Dim loaded As String = Path.Combine(Path.GetTempPath(), "uvh-loaded.pgt")
        ' The loaded text must appear unchanged, line feed and é included.
        File.WriteAllText(loaded, "[b]Saved post[/b]" & vbLf & "second line, café")
        Using form As New UVH.Postgen, dialogs As New Dialogs(loaded)
            form.Show()
            form.Button5.PerformClick()
            Assert.Equal("[b]Saved post[/b]" & vbLf & "second line, café", form.RichTextBox4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyFromFinishedPastesIntoPicsAndDiscription()
        Using form As New UVH.Postgen
            form.Show()
            form.RichTextBox3.Text = "pics: "
            form.RichTextBox1.Text = "about: "
            form.TabControl1.SelectedTab = form.TabPage2
            form.RichTextBox4.Text = "one [img]two[/img] three"
            ' Select(4, 14) picks "[img]two[/img]": "one " fills indexes 0 to 3, and the tag is 5
            ' + 3 + 6 = 14 characters long.
            form.RichTextBox4.Select(4, 14)
            ' Button6 copies the selection from the Finished tab; Button2 and Button4 paste it at
            ' the caret in Pics and Discription.
            form.Button6.PerformClick()
            form.TabControl1.SelectedTab = form.TabPage1
            ' The caret goes at 6, just after "pics: ", and below at 7, just after "about: ", so
            ' each paste lands at the end.
            form.RichTextBox3.Select(6, 0)
            form.Button2.PerformClick()
            form.RichTextBox1.Select(7, 0)
            form.Button4.PerformClick()
            ' Mono's RichTextBox pastes the copied text as a paragraph, ended by a line feed.
            Assert.Equal("pics: [img]two[/img]" & vbLf, form.RichTextBox3.Text)
            Assert.Equal("about: [img]two[/img]" & vbLf, form.RichTextBox1.Text)
        End Using
    End Sub
End Class
