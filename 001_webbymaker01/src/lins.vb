''' <summary>
''' Builds output text by appending fragments to a copy of the original text. The copy is kept
''' across clicks, so output accumulates. The reset handler restores the original, and the save
''' handler writes the output to links.txt in the current directory.
''' </summary>
Public Class lins

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The output is seeded from the original only while empty, so later clicks append to the
        ' existing output.
        If newcod.Text = "" Then
            newcod.Text = originalco.Text
        End If

        If originalco.Text = "" Then
            Exit Sub
        End If

        ' The seeding above has already happened even when these checks stop the click.
        If add.Text = "" Then

            Exit Sub
        End If

        ' With the box checked, the url and its surrounding text sit between before and add.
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

        ' The old file is deleted first, so the appending write below starts a new
        ' file holding only the current output.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\links.txt") Then
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory & "\links.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        End If

        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.CurrentDirectory & "\links.txt", newcod.Text, True)
    End Sub
End Class
