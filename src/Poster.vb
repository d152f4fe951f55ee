''' <summary>
''' Toolbar handlers copy the shown picture or lPoster's text to the clipboard, or hand that text to
''' the shell to open.
''' </summary>
Public Class Poster

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        ' The clipboard receives a separate Bitmap copy.
        Clipboard.SetImage(New Bitmap(PictureBox1.Image))
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Clipboard.SetText(lPoster.Text)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Process.Start(lPoster.Text)
    End Sub

End Class
