Public Class sidlinl

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'adds the text before, the entered text and the text after, with the url when it is a hyper link
        If (newcod.Text = "") Then
            newcod.Text = originalco.Text
        End If

        If (originalco.Text = "") Then
            Exit Sub
        End If
        If (add.Text = "") Then
            Exit Sub
        End If
        If (hy.Checked = True) Then
            newcod.Text = newcod.Text & before.Text & beforeh.Text & url.Text & afterh.Text & add.Text & after.Text
        Else
            newcod.Text = newcod.Text & before.Text & add.Text & after.Text
        End If


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Discards every entry added so far.
        newcod.Text = originalco.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The old file is deleted first, so the appending write starts a fresh file.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\sidelinksl.txt") = True Then
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory & "\sidelinksl.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        End If
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.CurrentDirectory & "\sidelinksl.txt", newcod.Text, True)
    End Sub

End Class
