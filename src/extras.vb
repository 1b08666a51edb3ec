''' <summary>
''' A form that works like a tab strip: nine list boxes share the form, and each click handler makes
''' exactly one of them visible and hides the other eight. The only shared state is the Visible flag
''' on each list box. Each handler sets all nine flags, so the result does not depend on which
''' buttons were clicked before. Button numbers do not match list box numbers, so check each handler
''' for its pair. Adding a list box means adding a line to every handler, or it will stay on screen
''' once shown.
''' </summary>
Public Class extras

    ''' <summary>
    ''' Button1 shows ListBox1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ListBox1.Visible = True
        ListBox2.Visible = False
        ListBox3.Visible = False
        ListBox4.Visible = False
        ListBox5.Visible = False
        ListBox6.Visible = False
        ListBox7.Visible = False
        ListBox8.Visible = False
        ListBox9.Visible = False
    End Sub

   
    ''' <summary>
    ''' Button3 shows ListBox2, not ListBox3.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ListBox1.Visible = False
        ListBox2.Visible = True
        ListBox3.Visible = False
        ListBox4.Visible = False
        ListBox5.Visible = False
        ListBox6.Visible = False
        ListBox7.Visible = False
        ListBox8.Visible = False
        ListBox9.Visible = False
    End Sub

    ''' <summary>
    ''' Button4 shows ListBox3.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ListBox1.Visible = False
        ListBox2.Visible = False
        ListBox3.Visible = True
        ListBox4.Visible = False
        ListBox5.Visible = False
        ListBox6.Visible = False
        ListBox7.Visible = False
        ListBox8.Visible = False
        ListBox9.Visible = False
    End Sub

    ''' <summary>
    ''' Button2 shows ListBox4.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ListBox1.Visible = False
        ListBox2.Visible = False
        ListBox3.Visible = False
        ListBox4.Visible = True
        ListBox5.Visible = False
        ListBox6.Visible = False
        ListBox7.Visible = False
        ListBox8.Visible = False
        ListBox9.Visible = False
    End Sub

    ''' <summary>
    ''' Button6 shows ListBox5. The shown box is set first here, but all nine flags are set before
    ''' the handler returns, so the order of the lines does not change the final state.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ListBox5.Visible = True
        ListBox1.Visible = False
        ListBox2.Visible = False
        ListBox3.Visible = False
        ListBox4.Visible = False
        ListBox6.Visible = False
        ListBox7.Visible = False
        ListBox8.Visible = False
        ListBox9.Visible = False
    End Sub

    ''' <summary>
    ''' Button7 shows ListBox9.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ListBox1.Visible = False
        ListBox2.Visible = False
        ListBox3.Visible = False
        ListBox4.Visible = False
        ListBox5.Visible = False
        ListBox6.Visible = False
        ListBox7.Visible = False
        ListBox8.Visible = False
        ListBox9.Visible = True
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub
    ''' <summary>
    ''' Button8 shows ListBox6.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ListBox6.Visible = True
        ListBox1.Visible = False
        ListBox2.Visible = False
        ListBox3.Visible = False
        ListBox4.Visible = False
        ListBox5.Visible = False
        ListBox7.Visible = False
        ListBox8.Visible = False
        ListBox9.Visible = False
    End Sub

    ''' <summary>
    ''' Button9 shows ListBox7.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ListBox7.Visible = True
        ListBox1.Visible = False
        ListBox2.Visible = False
        ListBox3.Visible = False
        ListBox4.Visible = False
        ListBox5.Visible = False
        ListBox6.Visible = False
        ListBox8.Visible = False
        ListBox9.Visible = False
    End Sub

    ''' <summary>
    ''' Button5 clicks reach this handler through its Handles clause, and it shows ListBox8.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ListBox1.Visible = False
        ListBox2.Visible = False
        ListBox3.Visible = False
        ListBox4.Visible = False
        ListBox5.Visible = False
        ListBox6.Visible = False
        ListBox7.Visible = False
        ListBox8.Visible = True
        ListBox9.Visible = False
    End Sub
End Class
