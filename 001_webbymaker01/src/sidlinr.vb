''' <summary>
''' Windows form handlers that build text from a copy of the original code: Button3 resets the copy,
''' Button1 appends fragments to it, and Button2 saves it to sidelinksr.txt in the current
''' directory.
''' </summary>
Public Class sidlinr

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The copy is seeded before the checks below, so it is filled even when the handler then
        ' exits early.
        If newcod.Text = "" Then newcod.Text = originalco.Text
        If originalco.Text = "" Then Exit Sub
        If add.Text = "" Then Exit Sub



        ' With hy checked, url sits between beforeh and afterh, ahead of add; otherwise before
        ' "x", add "y", after "z" appends "xyz".
        If hy.Checked = True Then
            newcod.Text = newcod.Text + before.Text + beforeh.Text + url.Text + afterh.Text + add.Text + after.Text
        Else
            newcod.Text = newcod.Text + before.Text + add.Text + after.Text
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        newcod.Text = originalco.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\sidelinksr.txt") Then


            ' The old file goes to the Recycle Bin first, so the append-mode write below leaves a
            ' file holding only the current text.
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory & "\sidelinksr.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        End If
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.CurrentDirectory & "\sidelinksr.txt", newcod.Text, True)
    End Sub

End Class
