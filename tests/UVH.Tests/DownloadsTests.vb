''' <summary>
''' Checks the Downloads form end to end. Random bytes are written at each site path under the
''' folder UVH_SITES names, and any earlier copies are cleared from the program's downloads folder.
''' Two boxes are ticked, Download is clicked, and each saved file is compared byte for byte with
''' what was served. A shorter file is then served to show that a second download overwrites the
''' first, and a box with no served file is ticked to get the failure message. Dialogs answers every
''' message box with OK, and its Shown list keeps growing across all three clicks.
''' </summary>
Public Class DownloadsTests

    ''' <summary>
    ''' The download sites' stand-in (stubs/sites.conf, started by tests/run.sh) serves the folder that
    ''' UVH_SITES names; the program reaches it through http_proxy.
    ''' </summary>
    <Fact>
    Public Sub DownloadPutsEachCheckedFileInTheDownloadsFolder()
        Dim sites As String = Environment.GetEnvironmentVariable("UVH_SITES")
        Dim served As New Dictionary(Of String, String) From {
            {"www.radgametools.com/down/Bink/RADTools.exe", "RADvidtools.exe"},
            {"www.rarlab.com/rar/wrar351.exe", "WINrar.exe"}}
        Dim random As New Random()
        Dim contents As New Dictionary(Of String, Byte())
        For Each site As KeyValuePair(Of String, String) In served
            ' Random contents of 1000 bytes each (indexes 0 to 999) tie every compared file to
            ' this run, so a copy left from an earlier run cannot pass.
            Dim bytes(999) As Byte
            random.NextBytes(bytes)
            contents(site.Value) = bytes
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(sites, site.Key)))
            File.WriteAllBytes(Path.Combine(sites, site.Key), bytes)
            ' Deleting any earlier copy means the byte check below can only pass if this click
            ' wrote the file.
            File.Delete(Path.Combine(Application.StartupPath, "downloads", site.Value))
        Next
        Using form As New UVH.Downloads, dialogs As New Dialogs("OK", "OK", "OK", "OK", "OK")
            form.Show()
            form.CheckBox2.Checked = True
            form.CheckBox3.Checked = True
            form.Button1.PerformClick()
            Assert.Equal({"Download complete! Find file in the downloads folder.", "Download complete! Find file in the downloads folder."}, dialogs.Shown)
            For Each download As KeyValuePair(Of String, Byte()) In contents
                Assert.Equal(download.Value, File.ReadAllBytes(Path.Combine(Application.StartupPath, "downloads", download.Key)))
            Next

            ' Downloading again replaces the file that is there.
            Dim update(499) As Byte
            random.NextBytes(update)
            File.WriteAllBytes(Path.Combine(sites, "www.rarlab.com/rar/wrar351.exe"), update)
            form.CheckBox2.Checked = False
            form.Button1.PerformClick()
            Assert.Equal(update, File.ReadAllBytes(Path.Combine(Application.StartupPath, "downloads", "WINrar.exe")))

            ' A file that the site does not have says so.
            form.CheckBox3.Checked = False
            form.CheckBox5.Checked = True
            form.Button1.PerformClick()
            ' The first click shows two messages and the rewrite adds a third, so the failure
            ' message must be the fourth, at index 3.
            Assert.Equal(4, dialogs.Shown.Count)
            Assert.StartsWith("Download failed! ", dialogs.Shown(3))
        End Using
    End Sub
End Class
