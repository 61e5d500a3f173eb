''' <summary>
''' Builds text in newcod by appending add, framed by before and after and optionally preceded by
''' url framed by beforeh and afterh. Button3 resets newcod to originalco, and Button2 saves newcod
''' to bottom.txt in the current directory.
''' </summary>
Public Class botto

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' Seeds the output only when it is empty, so repeated clicks keep appending to the
        ' accumulated text.
        If newcod.Text = "" Then
            newcod.Text = originalco.Text
        End If




        ' If originalco is empty, nothing is appended.
        If originalco.Text = "" Then
            Exit Sub
        End If



        If add.Text = "" Then
        Else

            ' For example, before "<p>", beforeh "[", url "x", afterh "]", add "Hi" and after
            ' "</p>" append "<p>[x]Hi</p>".
            If hy.Checked = True Then
                newcod.Text = newcod.Text & before.Text & beforeh.Text & url.Text & afterh.Text & add.Text & after.Text
            Else
                newcod.Text = newcod.Text & before.Text & add.Text & after.Text
            End If

        End If


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        newcod.Text = originalco.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Deleted first because the write below appends; otherwise each save would stack onto
        ' earlier ones.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\bottom.txt") Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "\bottom.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.CurrentDirectory + "\bottom.txt", newcod.Text, True)
    End Sub


End Class
