''' <summary>
''' The pictures that the tutorial text points to; each is embedded in the program as ImageN.png.
''' </summary>
Public Class Images

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        PictureBox1.Image = New System.Drawing.Bitmap(GetType(Images), "Image" & (ListBox1.SelectedIndex + 1) & ".png")
    End Sub
End Class
