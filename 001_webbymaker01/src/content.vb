''' <summary>
''' Builds page code in the newcod box by appending the add text, wrapped in before and after text
''' and, when hy is checked, preceded by a link made from beforeh, url and afterh. Button3 resets
''' newcod to originalco, and Button2 saves newcod to content.txt in the current directory.
''' </summary>
Public Class content

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty newcod is first seeded from originalco, so the first append builds on the
        ' original code.
        If newcod.Text = "" Then
            newcod.Text = originalco.Text
        End If

        ' Nothing is appended when originalco or add is empty, though the seeding above has
        ' already happened.
        If originalco.Text = "" Then

        ElseIf add.Text = "" Then

        Else

            If hy.Checked Then
                ' Example: before "<p>", add "Hi", after "</p>" with hy unchecked appends
                ' "<p>Hi</p>".
                newcod.Text = newcod.Text + before.Text + beforeh.Text + url.Text + afterh.Text + add.Text + after.Text
            Else
                newcod.Text = newcod.Text + before.Text + add.Text + after.Text
            End If
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Discards every piece appended so far.
        newcod.Text = originalco.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The old file is deleted first because the write below appends, so the file
        ' holds only the current new code.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\content.txt") Then
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "\content.txt", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin)
        End If

        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.CurrentDirectory + "\content.txt", newcod.Text, True)
    End Sub

End Class
