' Each test shows the form Main as the program does, fills its boxes, clicks a button and reads the folder on disk.
Public Class MainTests

    ' Makes a new folder holding the named files and, for names ending in "/", subfolders.
    Private Shared Function MakeFolder(ParamArray Names() As String) As String
        Dim Root As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Root)
        For Each N As String In Names
            If N.EndsWith("/") Then IO.Directory.CreateDirectory(IO.Path.Combine(Root, N)) Else IO.File.WriteAllText(IO.Path.Combine(Root, N), N)
        Next
        Return Root
    End Function

    ' The folder's files, then its subfolders with a "/" behind, each in name order.
    Private Shared Function Listing(ByVal Root As String) As String()
        Return IO.Directory.GetFiles(Root).Select(Function(P) IO.Path.GetFileName(P)).OrderBy(Function(N) N, StringComparer.Ordinal).Concat(
               IO.Directory.GetDirectories(Root).Select(Function(P) IO.Path.GetFileName(P) & "/").OrderBy(Function(N) N, StringComparer.Ordinal)).ToArray()
    End Function

    ' Shows the form, sets its boxes, picks Files or Folders and clicks the button; given a Later path, puts it
    ' in the Folder box and clicks once more.
    Private Shared Sub Click(ByVal Root As String, ByVal Button As Func(Of Main, Windows.Forms.Button), ByVal Folders As Boolean,
                             Optional ByVal Index As String = "0", Optional ByVal Find As String = "", Optional ByVal Replacement As String = "", Optional ByVal Prefix As String = "",
                             Optional ByVal Later As String = Nothing)
        Using Form As New Main()
            Form.Show()
            Form.FOLD.Text = Root : Form.StartIndex.Text = Index
            Form.REP.Text = Find : Form.WIT.Text = Replacement : Form.PFX.Text = Prefix
            If Folders Then Form.RadioButton2.Checked = True Else Form.RadioButton1.Checked = True
            Button(Form).PerformClick()
            If Later IsNot Nothing Then Form.FOLD.Text = Later : Button(Form).PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub StartShowsFilesChosenAndVersion()
        Using Form As New Main()
            Form.Show()
            Assert.True(Form.RadioButton1.Checked)
            Assert.Equal("0", Form.StartIndex.Text)
            Assert.Equal("1.0.5", Form.VerLbl.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RenumberFilesInNameOrderFromStartIndex()
        Dim Root As String = MakeFolder("b.txt", "a.txt", "C.txt", "sub/")
        Click(Root, Function(F) F.Button1, False, Index:="9")
        Assert.Equal({"009 a.txt", "010 b.txt", "011 C.txt", "sub/"}, Listing(Root))
    End Sub

    <Fact>
    Public Sub RenumberFoldersLeavesFiles()
        Dim Root As String = MakeFolder("y/", "x/", "f.txt")
        Click(Root, Function(F) F.Button1, True)
        Assert.Equal({"f.txt", "000 x/", "001 y/"}, Listing(Root))
    End Sub

    <Fact>
    Public Sub RenameFilesReplacesThenPrefixes()
        Dim Root As String = MakeFolder("old one.txt", "other.txt", "sub old/")
        Click(Root, Function(F) F.Button2, False, Find:="old", Replacement:="new", Prefix:="old ")
        Assert.Equal({"old new one.txt", "old other.txt", "sub old/"}, Listing(Root))
    End Sub

    <Fact>
    Public Sub RenameFoldersReplacesThenPrefixes()
        Dim Root As String = MakeFolder("old a/", "b/", "old.txt")
        Click(Root, Function(F) F.Button2, True, Find:="old", Replacement:="new", Prefix:="p ")
        Assert.Equal({"old.txt", "p b/", "p new a/"}, Listing(Root))
    End Sub

    <Fact>
    Public Sub RenumberRules()
        ' With the Folder box empty nothing changes.
        Dim Root As String = MakeFolder("a.txt")
        Click("", Function(F) F.Button1, False)
        Assert.Equal({"a.txt"}, Listing(Root))
        ' Start Index counts from its leading digits.
        Click(Root, Function(F) F.Button1, False, Index:="12a")
        Assert.Equal({"012 a.txt"}, Listing(Root))
        ' A folder that is gone by the next click leaves the last run's folder as it was.
        Click(Root, Function(F) F.Button1, False, Later:=Root & "-gone")
        Assert.Equal({"000 012 a.txt"}, Listing(Root))
    End Sub

    <Fact>
    Public Sub RenameRules()
        ' A name already taken leaves both items as they were; the others are still renamed.
        Dim Root As String = MakeFolder("x.txt", "y.txt", "yz.txt")
        Click(Root, Function(F) F.Button2, False, Find:="y", Replacement:="x")
        Assert.Equal({"x.txt", "xz.txt", "y.txt"}, Listing(Root))
        Assert.Equal("x.txt", IO.File.ReadAllText(IO.Path.Combine(Root, "x.txt")))
        ' With Replace empty only the prefix goes on.
        Click(Root, Function(F) F.Button2, False, Replacement:="x", Prefix:="p")
        Assert.Equal({"px.txt", "pxz.txt", "py.txt"}, Listing(Root))
        ' A folder that is gone by the next click leaves the last run's folder as it was.
        Click(Root, Function(F) F.Button2, False, Prefix:="q", Later:=Root & "-gone")
        Assert.Equal({"qpx.txt", "qpxz.txt", "qpy.txt"}, Listing(Root))
    End Sub

End Class
