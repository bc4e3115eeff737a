Imports System.Text

''' <summary>
''' The tools that Modding Tools starts are the stand-in of stubs/tool, put in place by
''' stubs/install-tools.sh: each start appends the tool's path to started.log in the working folder.
''' </summary>
Public Class ModToolsTests

    ''' <summary>
    ''' The program keeps its saved list and settings in this per-user folder, and the constructor
    ''' deletes it so each test starts from an empty list and default settings.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "UVH", "Modding Tools")
    Private ReadOnly programsFile As String = Path.Combine(folder, "programs.dat")
    ''' <summary>
    ''' These paths are written with backslashes, as the program sees them; the assertions turn them
    ''' into / to match the paths the started tools write to started.log.
    ''' </summary>
    Private ReadOnly hmt As String = Application.StartupPath & "\apps\HaloPC\HMT\hmt.exe"
    Private ReadOnly hht As String = Application.StartupPath & "\apps\HaloPC\HHT\hht.exe"
    Private ReadOnly sparkedit As String = Application.StartupPath & "\apps\HaloPC\sparkedit\sparkedit.exe"

    ''' <summary>
    ''' The test framework builds a new instance for every test, so this cleanup, and the removal of
    ''' any started.log left over, runs before each one.
    ''' </summary>
    Public Sub New()
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        File.Delete("started.log")
    End Sub

    ''' <summary>
    ''' Every list test starts here: the form is shown with TabPage4 selected, the tab those tests
    ''' work on.
    ''' </summary>
    Private Shared Function Opened() As UVH.ModTools
        Dim form As New UVH.ModTools
        form.Show()
        form.TabControl1.SelectedTab = form.TabPage4
        Return form
    End Function

    ''' <summary>
    ''' Button6 opens a file dialog, and the Dialogs made here types the program's path into it and
    ''' clicks Open; it is disposed once the click returns, so it cannot answer a later dialog.
    ''' </summary>
    Private Shared Sub Add(ByVal form As UVH.ModTools, ByVal program As String)
        Using dialogs As New Dialogs(program)
            form.Button6.PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' Builds one record as programs.dat is expected to hold it: path, carriage return, name, line
    ''' feed, then Chr(179). For example, Record("a.exe", "a") gives "a.exe", CR, "a", LF, Chr(179),
    ''' and two records are simply joined.
    ''' </summary>
    Private Shared Function Record(ByVal program As String, ByVal name As String) As String
        Return program & vbCr & name & vbLf & Chr(179)
    End Function

    ''' <summary>The paths that the started tools wrote, in the order they started, with / for \.</summary>
    Private Shared Function Started(ByVal count As Integer) As String()
        ' Rereads the log until it has count lines or WaitFor gives up after ten seconds. While
        ' the log is missing, the previous result is kept, so a timeout returns whatever was last
        ' read.
        Dim lines As String() = {}
        Dialogs.WaitFor(Function()
                            lines = If(File.Exists("started.log"), File.ReadAllLines("started.log"), lines)
                            Return lines.Length >= count
                        End Function)
        ' Deleting the log after reading means the next call only sees tools started after this
        ' one.
        File.Delete("started.log")
        Return lines.Select(Function(l) l.Replace("\", "/")).ToArray()
    End Function

    Private Shared Function Names(ByVal form As UVH.ModTools) As String()
        Return form.ListPrograms.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
    End Function

    <Fact>
    Public Sub OpenOnEachTabStartsTheChosenTool()
        Using form As New UVH.ModTools
            form.Show()
            ' Each case gives the tab to select, the radio button to check (Nothing where that
            ' tab's button needs no choice), the button to click, and the end of the path that
            ' must be started.
            Dim cases = {
                (form.TabPage1, form.RadioButton2, form.Button1, "/apps/HaloPC/HHT/hht.exe"),
                (form.TabPage3, form.RadioButton13, form.Button2, "/apps/HaloPC/sparkedit/sparkedit.exe"),
                (form.TabPage3, form.RadioButton11, form.Button2, "/Program Files/Microsoft Games/Halo Custom Edition/sapien.exe"),
                (form.TabPage3, Nothing, form.Button3, "/apps/halopc/mapmanager.exe"),
                (form.TabPage2, form.RadioButton17, form.Button4, "/apps/Halo2/sppf.exe")}
            For Each c In cases
                form.TabControl1.SelectedTab = c.Item1
                If c.Item2 IsNot Nothing Then c.Item2.Checked = True
                c.Item3.PerformClick()
                ' Started(1) deletes the log after reading it, so each case sees only the tool its
                ' own click started.
                Dim tools As String() = Started(1)
                Assert.Single(tools)
                Assert.EndsWith(c.Item4, tools(0))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub FindAndSignWritesTheXorOfTheWordsFrom800At2D0()
        Dim map As String = Path.Combine(Path.GetTempPath(), "uvh-sign.map")
        ' The map is &H80A bytes long. The words at &H800 and &H804 are 1 and 3, and their XOR, 1
        ' Xor 3 = 2, is the value expected at &H2D0 and in the message.
        Dim bytes(&H809) As Byte
        BitConverter.GetBytes(1).CopyTo(bytes, &H800)
        BitConverter.GetBytes(3).CopyTo(bytes, &H804)
        bytes(&H808) = &HFF
        bytes(&H809) = &HFF
        File.WriteAllBytes(map, bytes)
        ' The dialogs answer the file dialog with the map's path and then click OK on the result
        ' message.
        Using form As New UVH.ModTools, dialogs As New Dialogs(map, "OK")
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage2
            form.Button5.PerformClick()
            Assert.Equal(map, form.TextBox1.Text)
            Assert.Equal({"Map signature is now: 2"}, dialogs.Shown)
        End Using
        Assert.Equal(2, BitConverter.ToInt32(File.ReadAllBytes(map), &H2D0))

        ' A map that another program holds open for reading only is not signed, and is let go.
        File.WriteAllBytes(map, bytes)
        ' A second handle that allows only readers makes the program's open for writing fail.
        Using other As New FileStream(map, FileMode.Open, FileAccess.Read, FileShare.Read),
              form As New UVH.ModTools, dialogs As New Dialogs(map, "OK")
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage2
            form.Button5.PerformClick()
            Assert.Equal({"The map " & Chr(34) & map & Chr(34) & " could not be opened for writing, so it was not signed."}, dialogs.Shown)
        End Using
        ' Opening with FileShare.None succeeds only if no other handle is still open, which proves
        ' the program let the map go; the unchanged bytes then show that nothing was written.
        Using File.Open(map, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
        End Using
        Assert.Equal(bytes, File.ReadAllBytes(map))
    End Sub

    <Fact>
    Public Sub AddListsTheProgramWithAnIconAndSavesIt()
        Using form As UVH.ModTools = Opened()
            Add(form, hmt)
            Assert.Equal({"hmt"}, Names(form))
            ' The first program added gets image 0 of the list's ImageList, and that image must
            ' really exist.
            Assert.Equal(0, form.ListPrograms.Items(0).ImageIndex)
            Assert.NotNull(form.ListPrograms.Items(0).ImageList.Images(0))
            Assert.Equal(Record(hmt, "hmt"), File.ReadAllText(programsFile, Encoding.UTF8))
            Assert.Equal("1 Programs, 0 MB", form.lblProgramInfo.Text)

            ' Sizes past 2 GB in all still add up.
            Dim large As String = Path.Combine(Path.GetTempPath(), "uvh-large.exe")
            ' SetLength gives a file of 2 500 000 000 bytes, past Int32.MaxValue (2 147 483 647).
            ' The expected 2500 MB shows the total is kept wide enough and divided by 1 000 000.
            Using stream As FileStream = File.Create(large)
                stream.SetLength(2500000000L)
            End Using
            Add(form, large)
            ' The label is checked after the file is deleted, so the total must come from when the
            ' program was added, not from rereading the disk.
            File.Delete(large)
            Assert.Equal("2 Programs, 2500 MB", form.lblProgramInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RunAndActivatingAnItemStartTheSelectedProgram()
        Using form As UVH.ModTools = Opened()
            Add(form, hmt)
            Add(form, hht)
            form.ListPrograms.Items(1).Selected = True
            form.Button8.PerformClick()
            ' Button8 starts only the selected item; here that is the second one, hht.
            Assert.Equal({hht.Replace("\", "/")}, Started(1))
            form.ListPrograms.Items(1).Selected = False
            form.ListPrograms.Items(0).Selected = True
            form.ListPrograms.Items(0).Focused = True
            ' Sends WM_KEYDOWN (&H100) with Enter to the focused list, the way a keyboard press
            ' would, to activate item 0.
            form.ListPrograms.PreProcessMessage(Message.Create(form.ListPrograms.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero))
            Assert.Equal({hmt.Replace("\", "/")}, Started(1))
        End Using
    End Sub

    <Fact>
    Public Sub RunOfAProgramThatIsGoneSaysItCouldNotBeFoundAndTheListStillSavesAndLoads()
        ' A copy in the startup folder can be deleted without touching the shared hmt file, so Run
        ' finds the record but no file.
        Dim copy As String = Application.StartupPath & "\uvh-gone.exe"
        File.Copy(hmt, copy, True)
        Using form As UVH.ModTools = Opened(), dialogs As New Dialogs(copy, "OK")
            Add(form, copy)
            File.Delete(copy)
            form.ListPrograms.Items(0).Selected = True
            form.Button8.PerformClick()
            Assert.Equal({"The program " & Chr(34) & "uvh-gone" & Chr(34) & " could not be found, or it is not a valid executable program."}, dialogs.Shown)
            ' Closing inside the Using saves the list, so the file checked below holds the record
            ' even though the program is gone.
            form.Close()
        End Using
        Assert.Equal(Record(copy, "uvh-gone"), File.ReadAllText(programsFile, Encoding.UTF8))
        Using form As UVH.ModTools = Opened()
            Assert.Equal({"uvh-gone"}, Names(form))
            Assert.Equal("1 Programs, 0 MB", form.lblProgramInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RunWithSeveralSelectedAsksFirst()
        Using form As UVH.ModTools = Opened()
            Add(form, hmt)
            Add(form, hht)
            form.ListPrograms.Items(0).Selected = True
            form.ListPrograms.Items(1).Selected = True
            ' The first question about running several at once is answered No, which must start
            ' nothing; the second is answered Yes, which starts both.
            Using dialogs As New Dialogs("No", "Yes")
                form.Button8.PerformClick()
                ' Waiting a second gives a wrongly started tool time to write its log before the
                ' check that none started.
                Threading.Thread.Sleep(1000)
                Assert.False(File.Exists("started.log"))
                form.Button8.PerformClick()
                Assert.Equal(2, dialogs.Shown.Count)
                Assert.StartsWith("Running 2 programs at once", dialogs.Shown(0))
            End Using
            ' The two tools run at once and may log in either order, so both sides are sorted.
            Assert.Equal({hht, hmt}.Select(Function(p) p.Replace("\", "/")), Started(2).OrderBy(Function(p) p))
        End Using
    End Sub

    <Fact>
    Public Sub RemoveTakesTheSelectedProgramsOutOfTheListAndTheFile()
        Using form As UVH.ModTools = Opened()
            Add(form, hmt)
            Add(form, hht)
            Add(form, sparkedit)
            form.ListPrograms.Items(0).Selected = True
            form.Button7.PerformClick()
            Assert.Equal({"hht", "sparkedit"}, Names(form))
            ' After the first item is removed, the remaining items' image indexes must be
            ' renumbered 0 and 1, and the file must hold only their records, in order.
            Assert.Equal({0, 1}, form.ListPrograms.Items.Cast(Of ListViewItem)().Select(Function(i) i.ImageIndex))
            Assert.Equal(Record(hht, "hht") & Record(sparkedit, "sparkedit"), File.ReadAllText(programsFile, Encoding.UTF8))

            form.ListPrograms.Items(0).Selected = True
            form.ListPrograms.Items(1).Selected = True
            form.Button7.PerformClick()
            Assert.Empty(Names(form))
            ' With every item removed, programs.dat is rewritten as empty rather than deleted.
            Assert.Equal("", File.ReadAllText(programsFile))

            ' With nothing selected, Remove only shows this message.
            Using dialogs As New Dialogs("OK")
                form.Button7.PerformClick()
                Assert.Equal({"Select an application to remove."}, dialogs.Shown)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ANameChangedByEditingTheLabelIsSaved()
        Using form As UVH.ModTools = Opened()
            Add(form, hmt)
            form.ListPrograms.Focus()
            form.ListPrograms.Items(0).Selected = True
            ' BeginEdit puts a label editor into ActiveControl, and moving focus to Button7 ends
            ' the edit. The file is polled because the new name is only saved once the edit is
            ' committed.
            form.ListPrograms.Items(0).BeginEdit()
            form.ActiveControl.Text = "Map tool"
            form.Button7.Focus()
            Assert.True(Dialogs.WaitFor(Function() File.ReadAllText(programsFile, Encoding.UTF8) = Record(hmt, "Map tool")))
        End Using
    End Sub

    <Fact>
    Public Sub TheSavedListComesBackAndTheSettingsChooseOneClick()
        Using form As UVH.ModTools = Opened()
            ' Without settings.txt the list uses standard activation.
            Assert.Equal(ItemActivation.Standard, form.ListPrograms.Activation)
            Add(form, hmt)
            Add(form, hht)
        End Using
        ' Written between two opens, a settings.txt holding "1" must switch the next form's list
        ' to one-click activation.
        File.WriteAllText(Path.Combine(folder, "settings.txt"), "1")
        Using form As UVH.ModTools = Opened()
            Assert.Equal({"hmt", "hht"}, Names(form))
            Assert.Equal(ItemActivation.OneClick, form.ListPrograms.Activation)
            form.ListPrograms.Items(1).Selected = True
            form.Button8.PerformClick()
            Assert.Equal({hht.Replace("\", "/")}, Started(1))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingSavesTheListAndOffersToTryAgainWhenTheSaveFails()
        ' No Using here, because Close is the step under test and closing is what saves the list.
        Dim form As UVH.ModTools = Opened()
        Add(form, hmt)
        File.Delete(programsFile)
        ' A directory at the file's path makes every save attempt fail until it is removed.
        Directory.CreateDirectory(programsFile)
        Using dialogs As New Dialogs("Yes", "Yes", "OK")
            ' Answering is raised before each answer with its count. On the second, the directory
            ' is removed, so the retry that follows the second Yes succeeds and the third message
            ' reports success.
            AddHandler dialogs.Answering, Sub(number) If number = 2 Then Directory.Delete(programsFile)
            form.Close()
            Assert.Equal(3, dialogs.Shown.Count)
            Assert.StartsWith("Your programs could not be automatically saved.", dialogs.Shown(0))
            Assert.Equal(dialogs.Shown(0), dialogs.Shown(1))
            Assert.Equal("Successfully saved your programs.", dialogs.Shown(2))
        End Using
        Assert.Equal(Record(hmt, "hmt"), File.ReadAllText(programsFile, Encoding.UTF8))
    End Sub
End Class
