' Stand-in for the outside editing tools that Modding Tools starts (HMT, Sparkedit, Guerilla, Entity and
' the others), which are not rebuilt: it prints its own full path and appends the same line to
' started.log in its working folder, so that a start can be seen. install-tools.sh puts a copy at each
' path that ModTools.vb starts. The log is locked while it is written, since Run may start several at once.
Module Tool
    Sub Main()
        Dim line As String = System.Reflection.Assembly.GetEntryAssembly().Location
        Console.WriteLine(line)
        Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(line & Environment.NewLine)
        Using log As New IO.FileStream("started.log", IO.FileMode.OpenOrCreate, IO.FileAccess.Write, IO.FileShare.ReadWrite)
            Do
                Try
                    log.Lock(0, 1)
                    Exit Do
                Catch locked As IO.IOException
                    Threading.Thread.Sleep(10)
                End Try
            Loop
            log.Seek(0, IO.SeekOrigin.End)
            log.Write(bytes, 0, bytes.Length)
            log.Flush()
            log.Unlock(0, 1)
        End Using
    End Sub
End Module
