' Stand-in for one member of the Visual Basic runtime: My.Computer.FileSystem.DeleteFile(file,
' UIOption, RecycleOption). Under Mono that overload throws DirectoryNotFoundException for a file
' that exists, while the one-argument DeleteFile works. Where there is no recycle bin (not Windows)
' this deletes the file with the runtime's one-argument DeleteFile; on Windows it hands on to the
' runtime's own overload. The one-argument DeleteFile is handed on unchanged.
Namespace My

    Partial Friend Class MyComputer

        ''' <summary>
        ''' The runtime's FileSystem, seen through the stand-in below.
        ''' </summary>
        Public Shadows ReadOnly Property FileSystem As FileSystemStandIn
            Get
                Return New FileSystemStandIn(MyBase.FileSystem)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' The DeleteFile overloads the program calls on My.Computer.FileSystem (see the top of this file).
    ''' </summary>
    Friend Class FileSystemStandIn

        Private ReadOnly runtime As Global.Microsoft.VisualBasic.MyServices.FileSystemProxy

        Public Sub New(runtime As Global.Microsoft.VisualBasic.MyServices.FileSystemProxy)
            Me.runtime = runtime
        End Sub

        Public Sub DeleteFile(file As String)
            runtime.DeleteFile(file)
        End Sub

        Public Sub DeleteFile(file As String, showUI As Global.Microsoft.VisualBasic.FileIO.UIOption, recycle As Global.Microsoft.VisualBasic.FileIO.RecycleOption)
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                runtime.DeleteFile(file, showUI, recycle)
            Else
                runtime.DeleteFile(file)
            End If
        End Sub

    End Class

End Namespace
