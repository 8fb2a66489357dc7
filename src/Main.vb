''' <summary>
''' Renames either the files or the immediate subfolders of a chosen folder through a
''' Scripting.FileSystemObject, depending on which radio button is checked. The folder path comes
''' from a browse dialog into FOLD. One button prefixes each name with a zero-padded running number
''' starting at StartIndex; the other replaces text in each name and then adds a fixed prefix. Both
''' handlers reuse the form-level loop variables and run under On Error Resume Next, so a failing
''' step is skipped and the loop carries on.
''' </summary>
Friend Class Main
    Dim MyFSO As New Scripting.FileSystemObject, MyFolder As Scripting.Folder, MyFile As Scripting.File, FileName As String = ""
    Dim SubFolder As Scripting.Folder, FolderName As String = ""

    Dim Index As Integer = 0, Number As String = ""

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        RadioButton1.Checked = True
        VerLbl.Text = "1.0.5"

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' FOLD takes whatever SelectedPath holds after the dialog closes, whether or not the
        ' choice was confirmed.
        FDB.ShowDialog() : FOLD.Text = FDB.SelectedPath

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        End

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If FOLD.Text = "" Then Exit Sub
        On Error Resume Next
        ' Nothing is kept from an earlier click, so a folder that can't be opened or listed renames nothing.
        MyFolder = Nothing : MyFile = Nothing : SubFolder = Nothing

        ' Val reads only a leading number, so "7" gives 7 and non-numeric text gives 0.
        Index = Val(StartIndex.Text) : MyFolder = MyFSO.GetFolder(FOLD.Text)

        If RadioButton1.Checked Then

            For Each MyFile In MyFolder.Files

                FileName = MyFile.Name : Number = Index.ToString

                ' Pads to at least three digits: 7 becomes "007" (so "a.txt" becomes "007 a.txt"),
                ' while 1234 stays "1234".
                While Len(Number) < 3 : Number = "0" & Number : End While

                ' Index rises once per item, so numbers run consecutively in enumeration order.
                FileName = Number & " " & FileName : MyFile.Name = FileName : Index += 1

            Next

        End If

        If RadioButton2.Checked Then

            For Each SubFolder In MyFolder.SubFolders

                FolderName = SubFolder.Name

                Number = Index.ToString

                While Len(Number) < 3 : Number = "0" & Number : End While

                FolderName = Number & " " & FolderName : SubFolder.Name = FolderName : Index += 1

            Next

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If FOLD.Text = "" Then Exit Sub
        On Error Resume Next
        MyFolder = Nothing : MyFile = Nothing : SubFolder = Nothing

        MyFolder = MyFSO.GetFolder(FOLD.Text)

        If RadioButton1.Checked Then

            For Each MyFile In MyFolder.Files

                FileName = MyFile.Name

                ' An empty REP means no replacement is attempted.
                If REP.Text = "" Then
                ElseIf FileName.Contains(REP.Text) Then
                    ' Replace changes every occurrence, so "a_b_c" with "_" replaced by " " gives
                    ' "a b c".
                    FileName = FileName.Replace(REP.Text, WIT.Text)
                End If

                ' The prefix is added after replacement, so REP never matches text inside PFX.
                If PFX.Text <> "" Then FileName = PFX.Text & FileName

                MyFile.Name = FileName

            Next
        End If

        If RadioButton2.Checked Then

            For Each SubFolder In MyFolder.SubFolders

                FolderName = SubFolder.Name

                If REP.Text = "" Then
                ElseIf FolderName.Contains(REP.Text) Then
                    FolderName = FolderName.Replace(REP.Text, WIT.Text)
                End If

                If PFX.Text <> "" Then FolderName = PFX.Text & FolderName

                SubFolder.Name = FolderName

            Next
        End If

    End Sub

End Class
