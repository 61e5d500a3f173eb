' Stand-in for one member of Visual Basic's run-time library, compiled into both programs.
' Under Mono, My.Computer.FileSystem.DeleteFile(file, UIOption, RecycleOption) throws
' DirectoryNotFoundException on every path, so a second save of a part, or a new licence over an
' old one, fails. This partial My.MyComputer shadows FileSystem with a class that holds just the
' members the forms call, each passed on to the library's own My.Computer.FileSystem; DeleteFile
' goes to its one-argument form, as there is no recycle bin here.
Namespace My

    Partial Friend Class MyComputer
        Private standIn As FileSystemStandIn

        Public Shadows ReadOnly Property FileSystem() As FileSystemStandIn
            Get
                If standIn Is Nothing Then standIn = New FileSystemStandIn(MyBase.FileSystem)
                Return standIn
            End Get
        End Property
    End Class

    Friend Class FileSystemStandIn
        Private ReadOnly library As Global.Microsoft.VisualBasic.MyServices.FileSystemProxy

        Public Sub New(ByVal library As Global.Microsoft.VisualBasic.MyServices.FileSystemProxy)
            Me.library = library
        End Sub

        Public ReadOnly Property CurrentDirectory() As String
            Get
                Return library.CurrentDirectory
            End Get
        End Property

        Public Function FileExists(ByVal file As String) As Boolean
            Return library.FileExists(file)
        End Function

        Public Function ReadAllText(ByVal file As String) As String
            Return library.ReadAllText(file)
        End Function

        Public Sub WriteAllText(ByVal file As String, ByVal text As String, ByVal append As Boolean)
            library.WriteAllText(file, text, append)
        End Sub

        Public Sub DeleteFile(ByVal file As String, ByVal showUI As Global.Microsoft.VisualBasic.FileIO.UIOption, ByVal recycle As Global.Microsoft.VisualBasic.FileIO.RecycleOption)
            library.DeleteFile(file)
        End Sub
    End Class
End Namespace
