''' <summary>
''' Shows a tutorial's text in RichTextBox1 when Button1 is clicked, with the tutorial chosen by
''' radio buttons. The click handler tests each radio button in turn. For a checked button, it reads
''' a fixed text file from the tutorials folder beside the executable and replaces the box's whole
''' text with it. Adding a tutorial means adding a button, a file and a matching If block in this
''' handler.
''' </summary>
Public Class Tutorials

    ''' <summary>
    ''' The tests are separate Ifs rather than ElseIf, so each checked button triggers its own read,
    ''' and the last checked one in the order below sets the text. With no button checked, the box
    ''' keeps its previous text. An exception from reading a missing or unreadable file is not
    ''' caught here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        If RadioButton1.Checked = True Then
            Dim Scenery As New System.Net.WebClient
            ' DownloadString is given a plain local path, which WebClient treats as a file
            ' location, so the file is read from disk. For example, with the program started from
            ' C:\App, this reads C:\App\tutorials\scenery.txt.
            RichTextBox1.Text = Scenery.DownloadString(Application.StartupPath & "\tutorials\scenery.txt")
        End If
        If RadioButton2.Checked = True Then
            Dim Waterfalls As New System.Net.WebClient
            RichTextBox1.Text = Waterfalls.DownloadString(Application.StartupPath & "\tutorials\waterfalls.txt")
        End If
        If RadioButton3.Checked = True Then
            Dim Warthogneons As New System.Net.WebClient
            RichTextBox1.Text = Warthogneons.DownloadString(Application.StartupPath & "\tutorials\neons.txt")
        End If
        If RadioButton4.Checked = True Then
            Dim hmtbasics As New System.Net.WebClient
            RichTextBox1.Text = hmtbasics.DownloadString(Application.StartupPath & "\tutorials\HMT.txt")
        End If
        If RadioButton5.Checked = True Then
            Dim dds As New System.Net.WebClient
            ' Names containing spaces are joined into the path as they stand.
            RichTextBox1.Text = dds.DownloadString(Application.StartupPath & "\tutorials\apply dds.txt")
        End If
        If RadioButton6.Checked = True Then
            Dim secondaryfire As New System.Net.WebClient
            RichTextBox1.Text = secondaryfire.DownloadString(Application.StartupPath & "\tutorials\secondary fire.txt")
        End If
        If RadioButton7.Checked = True Then
            Dim customtextures As New System.Net.WebClient
            RichTextBox1.Text = customtextures.DownloadString(Application.StartupPath & "\tutorials\custom textures.txt")
        End If
        If RadioButton8.Checked = True Then
            Dim dscenery As New System.Net.WebClient
            RichTextBox1.Text = dscenery.DownloadString(Application.StartupPath & "\tutorials\distructible scenery.txt")
        End If
        If RadioButton9.Checked = True Then
            Dim hgauge As New System.Net.WebClient
            RichTextBox1.Text = hgauge.DownloadString(Application.StartupPath & "\tutorials\Heat gauge.txt")
        End If
        If RadioButton10.Checked = True Then
            Dim xboxtuts As New System.Net.WebClient
            RichTextBox1.Text = xboxtuts.DownloadString(Application.StartupPath & "\tutorials\Xbox Modding.txt")
        End If
        ' Buttons 13, 15 and 14 are tested out of numeric order, and 11 and 12 come last. The
        ' order only decides the result when more than one button is checked at once.
        If RadioButton13.Checked = True Then
            Dim js As New System.Net.WebClient
            RichTextBox1.Text = js.DownloadString(Application.StartupPath & "\tutorials\JackalShield.txt")
        End If
        If RadioButton15.Checked = True Then
            Dim chainspawning As New System.Net.WebClient
            RichTextBox1.Text = chainspawning.DownloadString(Application.StartupPath & "\tutorials\Chain Spawning.txt")
        End If
        If RadioButton14.Checked = True Then
            Dim customreticles As New System.Net.WebClient
            RichTextBox1.Text = customreticles.DownloadString(Application.StartupPath & "\tutorials\Custom Reticles.txt")
        End If
        If RadioButton16.Checked = True Then
            Dim mapfile3 As New System.Net.WebClient
            RichTextBox1.Text = mapfile3.DownloadString(Application.StartupPath & "\tutorials\Mapfile Installment 3.txt")
        End If
        ' The three map file installments are tested in the order 3, 1, 2.
        If RadioButton11.Checked = True Then
            Dim mapfile1 As New System.Net.WebClient
            RichTextBox1.Text = mapfile1.DownloadString(Application.StartupPath & "\tutorials\Mapfile Installment 1.txt")
        End If
        If RadioButton12.Checked = True Then
            Dim mapfile2 As New System.Net.WebClient
            RichTextBox1.Text = mapfile2.DownloadString(Application.StartupPath & "\tutorials\Mapfile Installment 2.txt")
        End If
    End Sub
End Class
