' Launches bundled modding tools picked by radio buttons, writes an XOR checksum into a chosen map
' file, and keeps a user-built list of executables shown in a ListView with their icons. The user
' list lives in three parallel arrays (names, paths, icons) whose indices match both the list
' items and the image list. Adding, removing, renaming and closing all end in savePrograms, which
' rewrites programs.dat and then refreshes the summary label. On load the data folder and settings
' file are created if missing, and the saved list is parsed back into the arrays. The first
' character of the settings text then picks single-click or standard activation.
Imports System.IO

Public Class ModTools

    ''' <summary>
    ''' Handles are passed as Integer here. The handle returned by ExtractIcon is wrapped in an
    ''' IntPtr, copied into a Bitmap, and only then released through DestroyIcon.
    ''' </summary>
    Public Declare Function ExtractIcon Lib "shell32.dll" Alias "ExtractIconA" (ByVal hInst As Integer, ByVal lpszExeFileName As String, ByVal nIconIndex As Integer) As Integer
    Public Declare Function DestroyIcon Lib "user32.dll" (ByVal hIcon As IntPtr) As Boolean
#Region " Variables "

    ' Program variables
    Dim programCount As Integer
    Dim programFiles As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    Dim programFolder As String = "\UVH"
    Dim programName As String = "\Modding Tools"
    ''' <summary>
    ''' Field initializers run in declaration order, so programPath joins the roaming application
    ''' data folder with the two subfolder names already set above it.
    ''' </summary>
    Dim programPath As String = programFiles & programFolder & programName
    Dim filePrograms As String = "\programs.dat"
    Dim fileProgramsData As Byte()
    Dim maxPrograms As Integer = 100
    ''' <summary>
    ''' Declared with upper bound maxPrograms, so each of the three arrays has 101 slots, indices 0
    ''' to 100.
    ''' </summary>
    Dim programIcons(maxPrograms) As Image
    Dim programNames(maxPrograms) As String
    Dim programPaths(maxPrograms) As String
    ''' <summary>
    ''' Set by savePrograms and polled by the retry loop in ModTools_FormClosing.
    ''' </summary>
    Dim didSave As Boolean
    Dim sawMessage As Boolean
    ''' <summary>
    ''' Index of the item whose label was last edited, read back by timSave_Tick.
    ''' </summary>
    Dim lastSelected As Integer

    ' Layout variables
    Dim borderWidth As Integer
    Dim titleHeight As Integer
    Dim tabHeight As Integer

    ' Standard variables
    Dim vbQuote As String = Chr(34)
    Dim fileSettings As String = "\settings.txt"
    Dim defaultSettings As String = "0"
    Dim settings As String
    Dim maxSize As Size
    Dim ar As SortedList
#End Region

#Region " Buttons "

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The checks are independent Ifs, so nothing starts when no button is checked.
        If RadioButton1.Checked Then Process.Start(Application.StartupPath & "\apps\HaloPC\HMT\hmt.exe")
        If RadioButton2.Checked Then Process.Start(Application.StartupPath & "\apps\HaloPC\HHT\hht.exe")
        If RadioButton3.Checked Then Process.Start(Application.StartupPath & "\apps\HaloPC\sparkedit\sparkedit.exe")
        If RadioButton4.Checked Then Process.Start(Application.StartupPath & "\apps\Halo2\dothalo\dothalo.exe")
        If RadioButton5.Checked Then Process.Start(Application.StartupPath & "\apps\HaloPC\ppfstudio\ppfstudio.exe")
        If RadioButton6.Checked Then Process.Start(Application.StartupPath & "\apps\HaloPC\ppfomatic\ppfomatic.exe")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If RadioButton15.Checked Then Process.Start(Application.StartupPath & "\apps\HaloPC\HMT\hmt.exe")
        If RadioButton14.Checked Then Process.Start(Application.StartupPath & "\apps\HaloPC\HHT\hht.exe")
        If RadioButton13.Checked Then Process.Start(Application.StartupPath & "\apps\HaloPC\sparkedit\sparkedit.exe")
        ' These three launches use a fixed absolute install path instead of the application
        ' folder.
        If RadioButton12.Checked Then Process.Start("C:\Program Files\Microsoft Games\Halo Custom Edition\guerilla.exe")
        If RadioButton11.Checked Then Process.Start("C:\Program Files\Microsoft Games\Halo Custom Edition\sapien.exe")
        If RadioButton7.Checked Then Process.Start(Application.StartupPath & "\apps\HaloPC\hekplus\Halo Editing Kit Plus\hekplus.exe")
        If RadioButton8.Checked Then Process.Start(Application.StartupPath & "\apps\HaloPC\ppfstudio\ppfstudio.exe")
        If RadioButton9.Checked Then Process.Start(Application.StartupPath & "\apps\HaloPC\ppfomatic\ppfomatic.exe")
        If RadioButton10.Checked Then Process.Start("C:\Program Files\Microsoft Games\Halo Custom Edition\tool++.exe")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Process.Start(Application.StartupPath & "\apps\halopc\mapmanager.exe")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If RadioButton21.Checked Then Process.Start(Application.StartupPath & "\apps\Halo2\Entity\entity.exe")
        If RadioButton20.Checked Then Process.Start(Application.StartupPath & "\apps\Halo2\ADI\ADI.exe")
        If RadioButton19.Checked Then Process.Start(Application.StartupPath & "\apps\Halo2\dothalo\dothalo.exe")
        If RadioButton18.Checked Then Process.Start(Application.StartupPath & "\apps\Halo2\serenity\serenity.exe")
        If RadioButton17.Checked Then Process.Start(Application.StartupPath & "\apps\Halo2\sppf.exe")
        If RadioButton16.Checked Then Process.Start(Application.StartupPath & "\apps\Halo2\LOD Remover.exe")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim openDialog As New OpenFileDialog
        With openDialog
            .Filter = "Halo2 Map (*.map)|*.map"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                TextBox1.Text = .FileName
                Button6.Enabled = True
                ' Reader and writer are two separate streams on the same file. Both allow
                ' ReadWrite sharing, so the second open does not fail while the first is still
                ' held. A map that cannot be opened for writing is left unsigned.
                Dim br As New BinaryReader(New FileStream(TextBox1.Text, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
                Dim bw As BinaryWriter
                Try
                    bw = New BinaryWriter(New FileStream(TextBox1.Text, FileMode.Open, FileAccess.Write, FileShare.ReadWrite))
                Catch exc As Exception
                    br.Close()
                    MsgBox("The map " & vbQuote & TextBox1.Text & vbQuote & " could not be opened for writing, so it was not signed.")
                    Exit Sub
                End Try
                ' Starting from zero, every 32-bit little-endian word from offset 0x800 up to the
                ' last whole word is folded in with XOR.
                Dim newSig As Integer = &H0
                br.BaseStream.Seek(&H800, SeekOrigin.Begin)
                ' The loop reads only whole words. For a length of 0x80A, i takes 0x800 and 0x804,
                ' so 8 bytes are read and the last 2 are ignored.
                For i As Integer = &H800 To br.BaseStream.Length - &H4 Step 4
                    newSig = newSig Xor br.ReadInt32
                Next
                ' The result goes to offset 0x2D0. That offset lies before 0x800, so writing it
                ' never changes the sum on a later run.
                bw.BaseStream.Seek(&H2D0, SeekOrigin.Begin)
                bw.Write(newSig)
                br.BaseStream.Close()
                bw.BaseStream.Close()
                br.Close()
                bw.Close()
                ' Hex prints without leading zeros.
                MsgBox("Map signature is now: " & Hex(newSig))
            End If
        End With
    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim openDialog As New OpenFileDialog
        With openDialog
            .Filter = "windows executeable program (*.exe)|*.exe"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim i As Integer
                Dim iconHandle As Integer
                Dim iconInfo As Bitmap
                ' With Multiselect left at its default, FileNames holds only the one chosen file,
                ' and it is appended at slot programCount.
                For i = 0 To .FileNames.Length - 1
                    Try
                        Dim pTest As IntPtr
                        pTest = Handle
                        iconHandle = ExtractIcon(pTest.ToInt32, .FileNames(i), 0)
                        pTest = New IntPtr(iconHandle)
                        ' The icon is copied into a new Bitmap before DestroyIcon, so the stored
                        ' image does not depend on the freed handle. Any failure in extraction
                        ' falls to the Catch, which stores a bundled resource image instead.
                        iconInfo = New Bitmap(Drawing.Icon.FromHandle(pTest).ToBitmap)
                        DestroyIcon(pTest)
                        programIcons(programCount) = iconInfo
                    Catch exc As Exception
                        programIcons(programCount) = My.Resources.Resources._3908vw
                    End Try
                    programPaths(programCount) = .FileNames(i)
                    ' Takes the text between the last backslash and the last dot. For
                    ' "C:\Tools\map.exe" those indices are 8 and 12, so Mid$ starts at 1-based
                    ' position 10 with length 12-8-1=3, giving "map".
                    programNames(programCount) = Mid$(programPaths(programCount), programPaths(programCount).LastIndexOf("\") + 2, programPaths(programCount).LastIndexOf(".") - programPaths(programCount).LastIndexOf("\") - 1)
                    ' The image is added at the same index as programCount, and the item refers to
                    ' that index, which keeps the list, the image list and the arrays aligned.
                    programImages.Images.Add(programIcons(programCount))
                    ListPrograms.Items.Add(programNames(programCount), programCount)
                    programCount += 1
                Next
                savePrograms()
            End If
        End With
    End Sub
#End Region

    Private Sub ListPrograms_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListPrograms.ItemActivate
        launchProgram()
    End Sub

    Private Sub ListPrograms_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles ListPrograms.ItemCheck

    End Sub

    Private Sub ListPrograms_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListPrograms.MouseDoubleClick
        ListPrograms.SelectedItems.Clear()
    End Sub

    Private Sub ListPrograms_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListPrograms.SelectedIndexChanged

    End Sub

#Region " Program Functions "

    ''' <summary>
    ''' Maps each selected item's Index straight into programPaths, so it relies on the arrays
    ''' staying aligned with the list. One selected item starts at once; two or more first need a
    ''' Yes. With nothing selected, Item(0) throws and the outer Try swallows it silently.
    ''' </summary>
    Private Sub launchProgram()

        Try
            Dim i As Integer
            If (ListPrograms.SelectedItems.Count < 2) Then
                If programPaths(ListPrograms.SelectedItems.Item(0).Index) <> "" Then
                    Try
                        ' The path is wrapped in quotes so that paths containing spaces reach
                        ' Shell as one argument.
                        Shell(vbQuote & programPaths(ListPrograms.SelectedItems.Item(0).Index) & vbQuote, AppWinStyle.NormalFocus)
                    Catch es As Exception
                        MsgBox("The program " & vbQuote & programNames(ListPrograms.SelectedItems.Item(0).Index) & vbQuote & " could not be found, or it is not a valid executable program.")
                    End Try

                End If
            Else
                If MsgBox("Running " & ListPrograms.SelectedItems.Count & " programs at once may cause your computer to not respond, are you sure you want to run these " & ListPrograms.SelectedItems.Count & " programs?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Run Multiple Programs?") = MsgBoxResult.Yes Then
                    For i = 0 To ListPrograms.SelectedItems.Count - 1
                        If programPaths(ListPrograms.SelectedItems.Item(i).Index) <> "" Then
                            Try
                                Shell(vbQuote & programPaths(ListPrograms.SelectedItems.Item(i).Index) & vbQuote, AppWinStyle.NormalFocus)
                            Catch err As Exception
                                MsgBox("The program " & vbQuote & programNames(ListPrograms.SelectedItems.Item(i).Index) & vbQuote & " could not be found, or it is not a valid executable program.")
                            End Try

                        End If
                    Next
                End If
            End If
        Catch exc As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each record is written as the path, CR, the name, LF, then Chr(179) as the record
    ''' terminator. The loop stops at the first Nothing name, so only the entries before a gap are
    ''' written.
    ''' </summary>
    Private Sub savePrograms()
        Dim filePackage As String = ""
        Dim i As Integer
        For i = 0 To programNames.Length
            If Not programNames(i) = Nothing Then
                filePackage &= programPaths(i) & vbCr & programNames(i) & vbLf & Chr(179)
            Else
                Exit For
            End If
        Next
        Try
            ' Passing False overwrites the file, so it always holds the full current list.
            My.Computer.FileSystem.WriteAllText(programPath & filePrograms, filePackage, False)
            didSave = True
        Catch exc As Exception
            didSave = False
        End Try
        ' Every save refreshes the count and size label, even when the write failed.
        updateProgramInfo()
    End Sub

    ''' <summary>
    ''' For a single selection, removes the item and its image, then shifts the three arrays down by
    ''' one from the removed index. For several, it repeats that on the first selected item and
    ''' saves after each one until none are left. With no selection, Item(0) throws and the message
    ''' is shown.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            Dim i As Integer
            If (ListPrograms.SelectedItems.Count < 2) Then
                i = ListPrograms.SelectedItems.Item(0).Index
                ListPrograms.SelectedItems.Item(0).Remove()
                programImages.Images.RemoveAt(i)
                ' Example: for items A, B, C, removing B gives i=1 with two items left. names(1)
                ' becomes C and names(2) takes the empty slot 3. Items 0 and 1 get image indices 0
                ' and 1, so each icon still matches its item.
                For i = i To ListPrograms.Items.Count
                    programNames(i) = programNames(i + 1)
                    programPaths(i) = programPaths(i + 1)
                    programIcons(i) = programIcons(i + 1)
                    If i <> 0 Then
                        ListPrograms.Items(i - 1).ImageIndex = i - 1
                    End If
                Next
                programCount -= 1
                savePrograms()
            Else
                Dim ii As Integer
                While ListPrograms.SelectedItems.Count > 0
                    ii = ListPrograms.SelectedItems.Item(0).Index
                    ListPrograms.SelectedItems.Item(0).Remove()
                    programImages.Images.RemoveAt(ii)
                    For ii = ii To ListPrograms.Items.Count
                        programNames(ii) = programNames(ii + 1)
                        programPaths(ii) = programPaths(ii + 1)
                        programIcons(ii) = programIcons(ii + 1)
                        If ii <> 0 Then
                            ListPrograms.Items(ii - 1).ImageIndex = ii - 1
                        End If
                    Next
                    programCount -= 1
                    savePrograms()
                End While
            End If
        Catch exc As Exception
            MsgBox("Select an application to remove.")
            Exit Sub
        End Try
    End Sub

#End Region

#Region " Form Functions "

    ''' <summary>
    ''' Runs only when the settings file is missing. It creates any missing folders, outermost
    ''' first, then writes the default settings "0". When the settings file already exists, nothing
    ''' else is checked.
    ''' </summary>
    Private Sub testDirectories()
        If Not My.Computer.FileSystem.FileExists(programPath & fileSettings) Then
            If Not My.Computer.FileSystem.DirectoryExists(programFiles & programFolder & programName) Then
                If Not My.Computer.FileSystem.DirectoryExists(programFiles & programFolder) Then
                    If Not My.Computer.FileSystem.DirectoryExists(programFiles) Then
                        My.Computer.FileSystem.CreateDirectory(programFiles)
                    End If
                    My.Computer.FileSystem.CreateDirectory(programFiles & programFolder)
                End If
                My.Computer.FileSystem.CreateDirectory(programFiles & programFolder & programName)
            End If
            My.Computer.FileSystem.WriteAllText(programPath & fileSettings, defaultSettings, False)
        End If
    End Sub

    ''' <summary>
    ''' Parses programs.dat byte by byte. A CR switches the target from path to name and an LF
    ''' switches it back. Each 0xB3 ends a record and starts the next one as empty strings. Only
    ''' printable ASCII bytes (32 to 126) are kept, so the separators themselves never reach the
    ''' text. When the loop ends, programIndex equals the number of 0xB3 terminators, which is the
    ''' number of records.
    ''' </summary>
    Private Sub loadPrograms()
        fileProgramsData = My.Computer.FileSystem.ReadAllBytes(programPath & filePrograms)
        Dim programIndex As Integer = 0
        Dim program_Part_Index As Integer = 0
        For Each programByte As Byte In fileProgramsData
            If programByte = &HB3 Then
                programNames(programIndex) = Mid$(programNames(programIndex), 1, programNames(programIndex).Length)
                programPaths(programIndex) = Mid$(programPaths(programIndex), 1, programPaths(programIndex).Length)
                programIndex += 1
                programNames(programIndex) = ""
                programPaths(programIndex) = ""
            End If
            If (program_Part_Index = 0) And (programByte >= 32) And (programByte <= 126) Then programPaths(programIndex) &= Chr(programByte)
            If (program_Part_Index = 1) And (programByte >= 32) And (programByte <= 126) Then programNames(programIndex) &= Chr(programByte)
            If programByte = &HA Then program_Part_Index = 0
            If programByte = &HD Then program_Part_Index = 1
        Next
        Dim i As Integer
        Dim iconHandle As Integer
        Dim iconInfo As Bitmap
        ' Builds one list item and image per parsed record, with the same icon extraction and
        ' fallback as when a program is added.
        For i = 0 To programIndex - 1
            Try
                Dim pTest As IntPtr
                pTest = Handle
                iconHandle = ExtractIcon(pTest.ToInt32, programPaths(i), 0)
                pTest = New IntPtr(iconHandle)
                iconInfo = New Bitmap(Drawing.Icon.FromHandle(pTest).ToBitmap)
                DestroyIcon(pTest)
                programIcons(programCount) = iconInfo
            Catch exc As Exception
                programIcons(programCount) = My.Resources.Resources._3908vw
            End Try
            programImages.Images.Add(programIcons(i))
            ListPrograms.Items.Add(programNames(i), i)
            programCount += 1
        Next
    End Sub

    Private Sub updateSettings()
        If My.Computer.FileSystem.FileExists(programPath & fileSettings) = True Then
            settings = My.Computer.FileSystem.ReadAllText(programPath & fileSettings)
        End If
    End Sub

    ''' <summary>
    ''' Only a "1" as the first settings character gives one-click activation. The default "0", or
    ''' anything else, gives standard activation.
    ''' </summary>
    Private Sub updateClicks()
        If Mid$(settings, 1, 1) = "1" Then
            ListPrograms.Activation = ItemActivation.OneClick
        Else
            ListPrograms.Activation = ItemActivation.Standard
        End If
    End Sub


    Private Sub updateProgramInfo()
        Dim programTotalBytes As Long = 0
        Dim programTotalSize As String = ""
        ' This local shadows the field of the same name and counts the list items instead.
        Dim programCount As Integer = ListPrograms.Items.Count

        ' Find file sizes. A program whose file is gone adds nothing.
        For i = 0 To ListPrograms.Items.Count - 1
            If My.Computer.FileSystem.FileExists(programPaths(i)) Then programTotalBytes += My.Computer.FileSystem.GetFileInfo(programPaths(i)).Length
        Next

        ' Divides by 1,000,000 and rounds to one decimal: 2,345,678 bytes gives 2.345678, shown as
        ' "2.3 MB".
        programTotalSize = Math.Round((programTotalBytes / 1000000), 1) & " MB"

        lblProgramInfo.Text = programCount & " Programs, " & programTotalSize

    End Sub

    ''' <summary>
    ''' Works as a one-shot timer that disables itself. It re-reads the item text after label
    ''' editing has finished and saves again.
    ''' </summary>
    Private Sub timSave_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timSave.Tick
        programNames(lastSelected) = ListPrograms.Items.Item(lastSelected).Text
        savePrograms()
        timSave.Enabled = False
    End Sub

    ''' <summary>
    ''' During AfterLabelEdit the item's Text still holds the old label, because the new one is in
    ''' e.Label and is applied after the event. The immediate save therefore stores the old name,
    ''' and the timer that fires 10 ms later picks up the committed text.
    ''' </summary>
    Private Sub listPrograms_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles ListPrograms.AfterLabelEdit
        programNames(ListPrograms.SelectedItems(0).Index) = ListPrograms.SelectedItems(0).Text
        lastSelected = ListPrograms.SelectedItems(0).Index
        timSave.Interval = 10
        timSave.Enabled = True
        savePrograms()
    End Sub

    ''' <summary>
    ''' The directory check runs first so that the settings file exists before it is read. The
    ''' program list is loaded only when its file exists; then the settings, the activation mode and
    ''' the summary label follow.
    ''' </summary>
    Private Sub ModTools_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        testDirectories()
        If My.Computer.FileSystem.FileExists(programPath & filePrograms) Then
            loadPrograms()
        End If
        updateSettings()
        updateClicks()
        updateProgramInfo()
    End Sub

    ''' <summary>
    ''' Keeps the form at least as wide and as tall as maxSize after a resize.
    ''' </summary>
    Private Sub ModTools_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.Width < maxSize.Width Then Me.Width = maxSize.Width
        If Me.Height < maxSize.Height Then Me.Height = maxSize.Height
    End Sub

    ''' <summary>
    ''' Saves on close. If the save fails, it retries each time the user answers Yes and stops when
    ''' a save succeeds or the user answers No. Closing is never cancelled, so No discards the
    ''' unsaved list.
    ''' </summary>
    Private Sub ModTools_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        savePrograms()
        If didSave = False Then
            Do While didSave = False AndAlso MsgBox("Your programs could not be automatically saved." & vbCrLf & "Make sure that the file is not in use." & vbCrLf & "If you want to try and save again, click " & vbQuote & "Yes" & vbQuote & ".", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Error Saving Programs") = MsgBoxResult.Yes
                savePrograms()
                If didSave = True Then
                    MsgBox("Successfully saved your programs.", MsgBoxStyle.Exclamation, "Saved Programs")
                End If
            Loop
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Uses the same launch path as activating an item in the list.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        launchProgram()
    End Sub
End Class
