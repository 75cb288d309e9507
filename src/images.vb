''' <summary>
''' Displays the picture named by the selected list item: that item is used as a resource name in
''' this form's resources, and the object found is cast to an image.
''' </summary>
Public Class images

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(images))
        Me.PictureBox1.Image = CType(resources.GetObject(Me.ListBox1.SelectedItem), System.Drawing.Image)
    End Sub
End Class
