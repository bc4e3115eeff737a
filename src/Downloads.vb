''' <summary>
''' Windows form where the user ticks boxes for files. When the button is clicked, each ticked file
''' is fetched into a downloads folder beside the program.
''' </summary>
Public Class Downloads

    ''' <summary>
    ''' Checks the boxes in a fixed order and downloads each ticked file one after another on the
    ''' form's thread. The form does not respond until the last file is done or one fails.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            ' Each block follows the same pattern: test one box, download to a fixed name, then
            ' confirm. Ticking three boxes gives three download-complete messages, each shown
            ' after its own file has finished.
            If CheckBox1.Checked = True Then
                ' After the path come an empty user name and password, false for no progress
                ' dialog, a connection timeout of 100000 milliseconds (100 seconds), and true to
                ' overwrite an existing file of the same name.
                My.Computer.Network.DownloadFile("http://files.halomods.com/download.php?id=51289", Application.StartupPath & "\downloads\screenshottool.rar", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
            If CheckBox2.Checked = True Then
                ' The saved name need not match the remote one, because the file is stored under
                ' the name given here.
                My.Computer.Network.DownloadFile("http://www.radgametools.com/down/Bink/RADTools.exe", Application.StartupPath & "\downloads\RADvidtools.exe", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
            If CheckBox3.Checked = True Then
                ' Application.StartupPath is the folder of the running executable, so every target
                ' path sits under the program's own folder rather than the user's profile.
                My.Computer.Network.DownloadFile("http://www.rarlab.com/rar/wrar351.exe", Application.StartupPath & "\downloads\WINrar.exe", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
            If CheckBox4.Checked = True Then
                ' Some entries fetch a torrent file rather than the program itself, so the user
                ' still needs a torrent client to get the content.
                My.Computer.Network.DownloadFile("http://forums.maxconsole.net/attachment.php?attachmentid=4695", Application.StartupPath & "\downloads\Xored.torrent", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
            If CheckBox5.Checked = True Then
                My.Computer.Network.DownloadFile("http://download.bittorrent.com/dl/BitTorrent-Stable.exe", Application.StartupPath & "\downloads\bittorrent.exe", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
            If CheckBox6.Checked = True Then
                ' Archives are saved exactly as downloaded, and nothing in this method extracts
                ' them.
                My.Computer.Network.DownloadFile("http://www.swissquake.ch/chumbalum-soft/files/ms3d179.zip", Application.StartupPath & "\downloads\Milkshape.zip", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
            If CheckBox7.Checked = True Then
                My.Computer.Network.DownloadFile("http://ghost.halomaps.org/bluestreak/gbxmodel/GBXModel_Importer_v2-0-0.ms", Application.StartupPath & "\downloads\GBX_Model_importer.ms", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
            If CheckBox8.Checked = True Then
                My.Computer.Network.DownloadFile("http://ghost.halomaps.org/bluestreak/jms/JMS_Exporter_v1-0-1.ms", Application.StartupPath & "\downloads\JMS_Model_Exporter.ms", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
            If CheckBox9.Checked = True Then
                My.Computer.Network.DownloadFile("http://ghost.halomaps.org/bluestreak/animation/Animation_Importer_v1-0-3.ms", Application.StartupPath & "\downloads\Animation_Importer.ms", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If

            ' To add a download, copy one block and give it a new box, address and target name.
            ' Its place in this sequence sets when it runs and whether an earlier failure skips
            ' it.
            If CheckBox13.Checked = True Then
                My.Computer.Network.DownloadFile("http://www.angrycamel.com/xbox/apps/RPPE-10-22-1.rar", Application.StartupPath & "\downloads\RPPE.rar", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
            If CheckBox14.Checked = True Then
                My.Computer.Network.DownloadFile("http://www.angrycamel.com/xbox/apps/hmpi/HMPi-v1.rar", Application.StartupPath & "\downloads\HMPi.rar", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
            If CheckBox15.Checked = True Then
                My.Computer.Network.DownloadFile("http://www.angrycamel.com/xbox/NMP2-CXE1_With-HMPi_Final.rar", Application.StartupPath & "\downloads\Halo_CXE_NMP.rar", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
            If CheckBox16.Checked = True Then
                ' The address keeps its percent-encoding, so it is passed to the download call
                ' unchanged.
                My.Computer.Network.DownloadFile("http://www.angrycamel.com/xbox/sp2mp_MapPack/ConversionsMapPack-%5BAC%5D.torrent", Application.StartupPath & "\downloads\ConversionsMapPack.torrent", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
            If CheckBox17.Checked = True Then
                My.Computer.Network.DownloadFile("", Application.StartupPath & "\downloads\HMPi.rar", "", "", False, 100000, True)
                MessageBox.Show("Download complete! Find file in the downloads folder.")
            End If
        Catch exc As Exception
            ' A failed download ends the click with its reason; the boxes after it are not downloaded.
            MessageBox.Show("Download failed! " & exc.Message)
        End Try
    End Sub
End Class
