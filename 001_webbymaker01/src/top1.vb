''' <summary>
''' Builds text in newcod by appending pieces from the form's text boxes to a copy of originalco,
''' and writes the result to top.txt in the current directory. Button1 appends one piece per click,
''' Button3 resets newcod to originalco, and Button2 saves.
''' </summary>
Public Class top1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty newcod is seeded from originalco, so later clicks keep appending to the growing
        ' result.
        If newcod.Text = "" Then newcod.Text = originalco.Text
        If originalco.Text = "" Then Exit Sub
        ' An empty add makes the click append nothing.
        If add.Text = "" Then
        ElseIf hy.Checked = True Then
            ' With hy checked, url sits between beforeh and afterh, ahead of add.
            newcod.Text = newcod.Text + before.Text + beforeh.Text + url.Text + afterh.Text + add.Text + after.Text

        Else
            newcod.Text = newcod.Text + before.Text + add.Text + after.Text
        End If


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Drops every piece appended so far.
        newcod.Text = originalco.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Any earlier top.txt is deleted first because the write below appends; without this,
        ' each save would pile onto the old content.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\top.txt") = True Then
            ' The old file goes to the Recycle Bin, and only error dialogs are shown.
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "\top.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        End If
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.CurrentDirectory + "\top.txt", newcod.Text, True)
    End Sub
End Class
