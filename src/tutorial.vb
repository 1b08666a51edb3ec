''' <summary>
''' Handles two button clicks: the first shows ListBox1 in place of PictureBox1, and the second
''' calls Show on Images.
''' </summary>
Public Class tutorial

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Repeated clicks leave the same state, since both visibility values are set outright
        ' rather than toggled.
        ListBox1.Visible = True
        PictureBox1.Visible = False
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Images.Show()
    End Sub
End Class
