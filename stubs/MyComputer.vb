' Stand-in for the members of Visual Basic's My.Computer.FileSystem that the program calls. Under Mono,
' DeleteFile with RecycleOption.SendToRecycleBin fails for every file, so this FileSystem shadows the
' runtime's: a file sent to the recycle bin is moved into the user's trash folder (the freedesktop.org
' Trash: $XDG_DATA_HOME/Trash, else ~/.local/share/Trash). CreateDirectory hands on to the runtime.
Imports Microsoft.VisualBasic.FileIO

Namespace My

    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As TrashFileSystem
            Get
                Return New TrashFileSystem()
            End Get
        End Property
    End Class

    Friend Class TrashFileSystem
        Public Sub DeleteFile(ByVal file As String, ByVal showUI As UIOption, ByVal recycle As RecycleOption)
            If recycle = RecycleOption.DeletePermanently Then
                IO.File.Delete(file)
                Return
            End If
            Dim data As String = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
            If String.IsNullOrEmpty(data) Then data = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".local", "share")
            Dim files As String = IO.Path.Combine(data, "Trash", "files")
            Dim info As String = IO.Path.Combine(data, "Trash", "info")
            IO.Directory.CreateDirectory(files)
            IO.Directory.CreateDirectory(info)
            ' A name already in the trash gets a number, as "a.2.jpg".
            Dim name As String = IO.Path.GetFileName(file)
            Dim n As Integer = 1
            While IO.File.Exists(IO.Path.Combine(files, name)) OrElse IO.File.Exists(IO.Path.Combine(info, name & ".trashinfo"))
                n += 1
                name = IO.Path.GetFileNameWithoutExtension(file) & "." & n & IO.Path.GetExtension(file)
            End While
            IO.File.WriteAllText(IO.Path.Combine(info, name & ".trashinfo"),
                "[Trash Info]" & vbLf & "Path=" & Uri.EscapeUriString(IO.Path.GetFullPath(file)) & vbLf & "DeletionDate=" & Now.ToString("yyyy-MM-ddTHH:mm:ss") & vbLf)
            IO.File.Move(file, IO.Path.Combine(files, name))
        End Sub

        Public Sub CreateDirectory(ByVal directory As String)
            Microsoft.VisualBasic.FileIO.FileSystem.CreateDirectory(directory)
        End Sub
    End Class
End Namespace
