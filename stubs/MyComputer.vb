' Stand-in for one member of Mono's Visual Basic runtime, compiled into UVH only where the build is not
' on Windows. Mono's My.Computer.FileSystem proxy sends DeleteFile(file, UIOption, RecycleOption) to
' DeleteDirectory, so this property gives My.Computer.FileSystem the type of the shared
' Microsoft.VisualBasic.FileIO.FileSystem: every My.Computer.FileSystem call then goes to its shared
' members (the instance is never read, hence Nothing), whose DeleteFile deletes the file.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem() As Microsoft.VisualBasic.FileIO.FileSystem
            Get
                Return Nothing
            End Get
        End Property
    End Class
End Namespace
