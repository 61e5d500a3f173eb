''' <summary>
''' Acts as a launcher for page-section windows: each section button shows that section's default
''' form instance and sets its caption to the section name, and another button shows the publish
''' window. The exit button closes every section window and then this form, so the default instances
''' are the only state the handlers share.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The caption is set again on every click, even when the window is already open.
        top1.Show()
        top1.Text = "top of page"

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        lins.Show()
        lins.Text = "links"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        sidlinl.Show()
        sidlinl.Text = "left side links"
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        sidlinr.Show()
        sidlinr.Text = "right side links"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        content.Show()
        content.Text = "content"
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        botto.Show()
        botto.Text = "bottom of page"
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The six section windows close first, then this form; the publish window from Button7 is
        ' not in this list.
        botto.Close()
        content.Close()
        lins.Close()
        sidlinl.Close()
        sidlinr.Close()
        top1.Close()
        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Unlike the section windows, the publish window keeps whatever caption it already has.
        publish.Show()
    End Sub
End Class
