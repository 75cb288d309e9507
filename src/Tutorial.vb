''' <summary>
''' Tutorial form whose toolbar button opens the images form without blocking this one.
''' </summary>
Public Class Tutorial

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' My.Forms reuses one default instance, so repeated clicks show the same open form instead
        ' of new copies.
        My.Forms.images.Show()
    End Sub
End Class
