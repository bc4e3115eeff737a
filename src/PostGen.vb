' Builds a forum post in BBCode tags from the form's text boxes, combo boxes and check boxes, and
' offers a preview, a save to a .pgt file and a load of one. Generate (Button1) appends every
' piece to a scratch file under the application folder, reads it back into RichTextBox4 with
' WebClient, deletes it and fills TextBox5 with a title line. Save (Button3) writes nearly the
' same sequence straight to a chosen file, and Load (Button5) reads a file into RichTextBox4
' unchanged. RichTextBox4 is the shared output that Copy (Button6) copies from, and RichTextBox2's
' text is the separator written between sections.
Imports System.IO.StreamWriter
Imports System.IO
Imports System.Net

''' <summary>
''' The handlers read control text at click time and the class keeps no state of its own in this
''' code; between clicks, RichTextBox4 is the only thing carried forward, since Generate removes its
''' scratch file before it returns.
''' </summary>
Public Class Postgen

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    Private Sub RichTextBox1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

       
    End Sub

    ''' <summary>
    ''' Loads the scratch file into RichTextBox4 without deleting it; DownloadString throws if the
    ''' file is absent, which is the case after a Generate run has finished and removed it.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Result As String
        Dim Reader As WebClient
        Reader = New WebClient()
        Reader.Encoding = System.Text.Encoding.UTF8
        Result = Reader.DownloadString(Application.StartupPath + "\application\test.txt")
        RichTextBox4.Text = Result
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Copy places only the current selection of RichTextBox4 on the clipboard, so the user has
        ' to select the text (for example with Ctrl+A) before clicking.
        RichTextBox4.Copy()

    End Sub

    Private Sub Button3_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    ''' <summary>
    ''' Each WriteAllText call with True reopens the scratch file and appends one piece, so the post
    ''' is the concatenation in call order and reordering calls reorders the post. Any call that
    ''' throws, such as when the application subfolder does not exist, skips everything after it,
    ''' including the read-back and the delete.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Three bytes of value 32, the ASCII space, open the file, and the red heading string adds
        ' four more, so the title line starts with seven spaces in the preview.
        Dim ByteArray As Byte() = {32, 32, 32}
        My.Computer.FileSystem.WriteAllBytes(Application.StartupPath + "\application\test.txt", ByteArray, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "    [color=red][b]", True)
        ' Title line: for mod name "B" and author "C" this produces "[color=red][b]B by,
        ' C[/b][/color]" after the leading spaces.
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", TextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", " by, ", True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", TextBox1.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[/b][/color]", True)
        ProgressBar1.Value = 20
        ' RichTextBox2's text is appended as a separator wherever a break is wanted; writing it
        ' twice gives two breaks, and if that box is empty the sections run together on one line.
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        ' Each labelled field is a grey bold label, the raw field text and one separator. Field
        ' text is written as typed, so brackets typed into a field act as tags in the post.
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=grey][b]Author:[/b][/color]", True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", TextBox1.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=grey][b]Mod Name:[/b][/color]", True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", TextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=grey][b]Mod type:[/b][/color]", True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", ComboBox1.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=grey][b]Base map:[/b][/color]", True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", TextBox6.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        ' The test is case-insensitive through LCase, so "None" or "NONE" omit the whole Video
        ' block, label included. Anything else, even an empty box, is written between url tags, so
        ' an empty box gives "[url][/url]".
        If LCase(TextBox4.Text) = ("none") Then

        Else
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=grey][b]Video:[/b][/color] [url]", True)

            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", TextBox4.Text, True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[/url]", True)

            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)

        End If

        ' Or evaluates both sides. If the lowercased value is "none" or "below", the download text
        ' is written plain, exactly as typed, for example "Below"; any other value, such as a web
        ' address, goes between url tags. Both branches end with two separators.
        If LCase(TextBox3.Text) = ("none") Or LCase(TextBox3.Text) = ("below") Then
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=grey][b]Download:[/b][/color]", True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", TextBox3.Text, True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        Else

            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=grey][b]Download:[/b][/color] [url]", True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", TextBox3.Text, True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[/url]", True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        End If

        ' Two more separators close the info block, four in all after the download line, before
        ' the category headings start.
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        ProgressBar1.Value = 50
        ' Each checked box adds one green heading and one separator. The order is always CheckBox1
        ' to CheckBox7, whatever order they were ticked in; with none checked the block is empty
        ' and the Pictures heading follows the separators directly.
        If CheckBox1.Checked = True Then
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=green][b][i]Weapon mods[/b][/i][/color]", True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        End If

        If CheckBox2.Checked = True Then
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=green][b][i]Vehicle mods[/b][/i][/color]", True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        End If

        If CheckBox3.Checked = True Then
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=green][b][i]Effect mods[/b][/i][/color]", True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        End If

        If CheckBox4.Checked = True Then
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=green][b][i]Skins[/b][/i][/color]", True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        End If

        If CheckBox5.Checked = True Then
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=green][b][i]Lighting/Sky mods[/b][/i][/color]", True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        End If

        If CheckBox6.Checked = True Then
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=green][b][i]AI[/b][/i][/color]", True)

            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        End If

        If CheckBox7.Checked = True Then
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=green][b][i]SP-MP Conversion[/b][/i][/color]", True)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        End If

        ProgressBar1.Value = 75
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        ' RichTextBox3 holds the picture text, often filled by the paste button. Only its Text
        ' property is written, so rich formatting that came in with a paste does not reach the
        ' post.
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=blue][b]Pictures:[/b][/color]", True)

        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox3.Text, True)

        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)

        ' The description from RichTextBox1 follows its heading and one separator, then three
        ' separators come before the footer.
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[color=blue][b]Discription:[/b][/color]", True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox1.Text, True)

        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", RichTextBox2.Text, True)

        ' The credit footer is the last piece appended and has no separator after it.
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\application\test.txt", "[i]This topic was generated with the[url=http://files.halomods.com/viewtopic.php?t=57692&sid=SESSION_ID_PLACEHOLDER] Universal Halo Post Generator[/url][/i]", True)

        ' The bar is set to 10 and at once to 95; only the later value remains when the next step
        ' runs.
        ProgressBar1.Value = 10

        ProgressBar1.Value = 95

        ' A new WebClient is made for this one read; its Encoding has to be set before
        ' DownloadString for the UTF-8 decoding to apply.
        Dim Result As String
        Dim Reader As WebClient
        Reader = New WebClient()
        Reader.Encoding = System.Text.Encoding.UTF8
        ' DownloadString accepts a local path and returns the whole file as one string, read as the
        ' UTF-8 that WriteAllText wrote. It has to run before the delete below.
        Result = Reader.DownloadString(Application.StartupPath + "\application\test.txt")
        ' RichTextBox4's old contents are replaced, not added to, so a second Generate shows only
        ' the new post.
        RichTextBox4.Text = Result
        ProgressBar1.Value = 99
        ' With OnlyErrorDialogs the shell asks for no confirmation, and the file goes to the
        ' recycle bin rather than being removed outright. If the file is not deleted, the next
        ' Generate appends after this post.
        My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\application\test.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)

        ' The bar goes 100, 0, 50, 100 and 0 within this one handler, so it is empty when the
        ' click finishes.
        ProgressBar1.Value = 100
        ProgressBar1.Value = 0
        ProgressBar1.Value = 50

        ' With ComboBox3 "A", mod name "B" and author "C", TextBox5 reads "A B by, C". Unlike the
        ' post's title line, it carries no tags and no leading spaces.
        TextBox5.Text = ComboBox3.Text + " " + TextBox2.Text + " by, " + TextBox1.Text

        ProgressBar1.Value = 100
        ProgressBar1.Value = 0

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Paste inserts the clipboard at the caret in the pictures box and replaces any selection
        ' there.
        RichTextBox3.Paste()

    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Same paste behaviour as the pictures button, but into the description box that Generate
        ' and Save write under the Description heading.
        RichTextBox1.Paste()

    End Sub

    ''' <summary>
    ''' Save writes the post straight to the chosen file, with no scratch file, no read-back and no
    ''' delete. It does not update RichTextBox4 or TextBox5, and cancelling the dialog writes
    ''' nothing.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim ByteArray As Byte() = {32, 32, 32}
        Dim savePGFile = New System.Windows.Forms.SaveFileDialog()
        savePGFile.Filter = "PostGen Text File (*.pgt)|*.pgt"
        If savePGFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ProgressBar1.Value = 10

            ' Append False creates or truncates the chosen file, so saving over an existing .pgt
            ' replaces it. The three space bytes start it and the red heading follows with no
            ' extra spaces, so a saved title line starts with three spaces, not seven.
            My.Computer.FileSystem.WriteAllBytes(savePGFile.FileName, ByteArray, False)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=red][b]", True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, TextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, " by, ", True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, TextBox1.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[/b][/color]", True)
            ProgressBar1.Value = 20
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=grey][b]Author:[/b][/color]", True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, TextBox1.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=grey][b]Mod Name:[/b][/color]", True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, TextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=grey][b]Mod type:[/b][/color]", True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, ComboBox1.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=grey][b]Base map:[/b][/color]", True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, TextBox6.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            ' Video and Download are written every time and without url tags, whatever the boxes
            ' hold. A value of "none" therefore appears as plain text, and a saved file differs
            ' from the Generate preview for the same input.
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=grey][b]Video:[/b][/color]", True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, TextBox4.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)

            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=grey][b]Download:[/b][/color]", True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, TextBox3.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)

            ' With the separator above, this gives four separators after Download, the same count
            ' Generate writes before the category headings.
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)

            ProgressBar1.Value = 50

            ' Same category headings, in the same fixed order, as in Generate.
            If CheckBox1.Checked = True Then
                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=green][b][i]Weapon mods[/b][/i][/color]", True)
                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            End If

            If CheckBox2.Checked = True Then
                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=green][b][i]Vehicle mods[/b][/i][/color]", True)
                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            End If

            If CheckBox3.Checked = True Then
                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=green][b][i]Effect mods[/b][/i][/color]", True)
                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            End If

            If CheckBox4.Checked = True Then
                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=green][b][i]Skins[/b][/i][/color]", True)

                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            End If

            If CheckBox5.Checked = True Then
                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=green][b][i]Lighting/Sky mods[/b][/i][/color]", True)
                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            End If

            If CheckBox6.Checked = True Then
                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=green][b][i]AI[/b][/i][/color]", True)

                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            End If

            If CheckBox7.Checked = True Then
                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=green][b][i]SP-MP Conversion[/b][/i][/color]", True)
                My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            End If


            ProgressBar1.Value = 75

            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            ' From here to the footer the sequence matches Generate: Pictures heading,
            ' RichTextBox3, three separators, Description heading, RichTextBox1, three separators.
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=blue][b]Pictures:[/b][/color]", True)

            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox3.Text, True)

            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)

            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[color=blue][b]Discription:[/b][/color]", True)

            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox1.Text, True)

            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, RichTextBox2.Text, True)

            ' The footer ends the file with no separator after it, as in Generate.
            My.Computer.FileSystem.WriteAllText(savePGFile.FileName, "[i]This topic was generated with the[url=http://files.halomods.com/viewtopic.php?t=57692&sid=SESSION_ID_PLACEHOLDER] Universal Halo Post Generator[/url][/i]", True)
            ' The bar is filled and then reset to 0 before the handler returns.
            ProgressBar1.Value = 100
            ProgressBar1.Value = 0

        End If

    End Sub

    ''' <summary>
    ''' Load reads the chosen file whole, as UTF-8, into RichTextBox4 only. The input fields are not
    ''' refilled, so a later Generate or Save still uses whatever the fields hold. A save followed
    ''' by a load shows the Save layout, with its plain Video and Download lines.
    ''' </summary>
    Private Sub Button5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim loadPGFile = New System.Windows.Forms.OpenFileDialog()
        loadPGFile.Filter = "PostGen Text File (*.pgt)|*.pgt"
        ' Cancelling the dialog leaves RichTextBox4 as it was.
        If (loadPGFile.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then

            Dim Result As String
            Dim Reader As WebClient
            Reader = New WebClient()
            Reader.Encoding = System.Text.Encoding.UTF8
            Result = Reader.DownloadString(loadPGFile.FileName)
            RichTextBox4.Text = Result
        End If
    End Sub


    Private Sub TextBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.MouseHover
        
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        
    End Sub
End Class
