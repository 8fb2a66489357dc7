Friend Class Main
    Dim MyFSO As New Scripting.FileSystemObject, MyFolder As Scripting.Folder, A1 As Scripting.File, A2 As String = ""
    Dim F1 As Scripting.Folder, F2 As String = ""

    Dim X As Integer = 0, X1 As String = ""

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        RadioButton1.Checked = True
        VerLbl.Text = "1.0.5"

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' FOLD is read-only, so this is the only place it gets a path.
        FDB.ShowDialog() : FOLD.Text = FDB.SelectedPath

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        End

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If FOLD.Text = "" Then Exit Sub
        ' Any failed step, such as renaming onto an existing name, is skipped silently and the
        ' loop continues.
        On Error Resume Next
        ' Nothing is kept from an earlier click, so a folder that can't be opened or listed renames nothing.
        MyFolder = Nothing : A1 = Nothing : F1 = Nothing

        ' Val reads only leading digits, so "12a" gives 12 and blank text gives 0.
        X = Val(StartIndex.Text) : MyFolder = MyFSO.GetFolder(FOLD.Text)

        If RadioButton1.Checked Then

            For Each A1 In MyFolder.Files

                A2 = A1.Name : X1 = X.ToString

                ' Pads to at least three digits, so 7 becomes "007" and 1234 stays "1234".
                While Len(X1) < 3 : X1 = "0" & X1 : End While

                A2 = X1 & " " & A2 : A1.Name = A2 : X += 1

            Next

        End If

        If RadioButton2.Checked Then

            For Each F1 In MyFolder.SubFolders

                F2 = F1.Name

                X1 = X.ToString

                While Len(X1) < 3 : X1 = "0" & X1 : End While

                F2 = X1 & " " & F2 : F1.Name = F2 : X += 1

            Next

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If FOLD.Text = "" Then Exit Sub
        On Error Resume Next
        MyFolder = Nothing : A1 = Nothing : F1 = Nothing

        MyFolder = MyFSO.GetFolder(FOLD.Text)

        If RadioButton1.Checked Then

            For Each A1 In MyFolder.Files

                A2 = A1.Name

                ' Replacing is skipped when the search text is empty, since String.Replace throws
                ' on an empty old value.
                If REP.Text = "" Then
                ElseIf A2.Contains(REP.Text) Then
                    A2 = A2.Replace(REP.Text, WIT.Text)
                End If

                ' The prefix is added after replacing, so the search never changes it.
                If PFX.Text <> "" Then A2 = PFX.Text & A2

                A1.Name = A2

            Next
        End If

        If RadioButton2.Checked Then

            For Each F1 In MyFolder.SubFolders

                F2 = F1.Name

                If REP.Text = "" Then
                ElseIf F2.Contains(REP.Text) Then
                    F2 = F2.Replace(REP.Text, WIT.Text)
                End If

                If PFX.Text <> "" Then F2 = PFX.Text & F2

                F1.Name = F2

            Next
        End If

    End Sub

End Class
