Public Class publish

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The page is laid out as the main window shows it: top, links, then left side links,
        ' content and right side links side by side, then bottom.
        Dim page = "<html>" & vbCrLf & "<body>" & vbCrLf & "<table>" & vbCrLf _
            & "<tr><td colspan=""3"">" & part("\top.txt") & "</td></tr>" & vbCrLf _
            & "<tr><td colspan=""3"">" & part("\links.txt") & "</td></tr>" & vbCrLf _
            & "<tr><td>" & part("\sidelinksl.txt") & "</td><td>" & part("\content.txt") & "</td><td>" & part("\sidelinksr.txt") & "</td></tr>" & vbCrLf _
            & "<tr><td colspan=""3"">" & part("\bottom.txt") & "</td></tr>" & vbCrLf _
            & "</table>" & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf

        ' Removed first because the write below appends, as the part editors do with their files.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\index.html") Then
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory & "\index.html", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        End If
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.CurrentDirectory & "\index.html", page, True)
        pagecode.Text = page
    End Sub

    ' A part that its editor has not saved yet stands empty.
    Private Function part(ByVal file As String) As String
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & file) Then
            Return My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.CurrentDirectory & file)
        End If
        Return ""
    End Function
End Class
