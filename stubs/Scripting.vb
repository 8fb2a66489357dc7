' Stand-in for the Windows Scripting Runtime (Scripting.FileSystemObject), a COM library that is
' not on this machine. It holds only the members that Main.vb calls and does their work with System.IO.
Namespace Scripting

    Friend Class FileSystemObject

        ' Fails when there is no folder at that path.
        Public Function GetFolder(ByVal FolderPath As String) As Folder
            If Not IO.Directory.Exists(FolderPath) Then Throw New IO.DirectoryNotFoundException(FolderPath)
            Return New Folder(IO.Path.GetFullPath(FolderPath))
        End Function

    End Class

    ' What a file and a folder share: a path, and a name that renames the item where it stands.
    Friend MustInherit Class Item

        Protected FullPath As String

        Public Sub New(ByVal ItemPath As String)
            FullPath = ItemPath
        End Sub

        Protected MustOverride Sub Move(ByVal NewPath As String)

        ' Setting it fails, overwriting nothing, when the name is taken in that folder.
        Public Property Name() As String
            Get
                Return IO.Path.GetFileName(FullPath)
            End Get
            Set(ByVal value As String)
                Dim NewPath As String = IO.Path.Combine(IO.Path.GetDirectoryName(FullPath), value)
                Move(NewPath) : FullPath = NewPath
            End Set
        End Property

    End Class

    Friend Class Folder
        Inherits Item

        Public Sub New(ByVal FolderPath As String)
            MyBase.New(FolderPath)
        End Sub

        ' Each list is read once, when asked for, in name order without regard to case as Windows
        ' lists them, so renaming inside a For Each visits no item twice.
        Public ReadOnly Property Files() As List(Of File)
            Get
                Return IO.Directory.GetFiles(FullPath).OrderBy(Function(P) IO.Path.GetFileName(P), StringComparer.OrdinalIgnoreCase).Select(Function(P) New File(P)).ToList
            End Get
        End Property

        Public ReadOnly Property SubFolders() As List(Of Folder)
            Get
                Return IO.Directory.GetDirectories(FullPath).OrderBy(Function(P) IO.Path.GetFileName(P), StringComparer.OrdinalIgnoreCase).Select(Function(P) New Folder(P)).ToList
            End Get
        End Property

        Protected Overrides Sub Move(ByVal NewPath As String)
            IO.Directory.Move(FullPath, NewPath)
        End Sub

    End Class

    Friend Class File
        Inherits Item

        Public Sub New(ByVal FilePath As String)
            MyBase.New(FilePath)
        End Sub

        Protected Overrides Sub Move(ByVal NewPath As String)
            IO.File.Move(FullPath, NewPath)
        End Sub

    End Class

End Namespace
