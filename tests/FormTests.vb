' Mono's Windows Forms wants one UI thread, so no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test builds a form, works its controls by their designer names, and closes what it opened,
''' so the next test starts with no forms open.
''' </summary>
Public Class FormTests

    ' Each Extras button and the guide its caption names (the designer does not pair them by number).
    Private Shared ReadOnly Guides As String(,) = {
        {"Button1", "ListBox1"}, {"Button3", "ListBox2"}, {"Button4", "ListBox3"},
        {"Button2", "ListBox4"}, {"Button6", "ListBox5"}, {"Button8", "ListBox6"},
        {"Button9", "ListBox7"}, {"Button5", "ListBox8"}, {"Button7", "ListBox9"}}

    ''' <summary>
    ''' Copies the list first, because closing a form takes it out of Application.OpenForms while
    ''' the loop is still running.
    ''' </summary>
    Private Shared Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub Start_opens_Extras_and_Tutorial_and_ends_when_Tutorial_closes()
        Dim seen As List(Of String) = Nothing
        ' Idle fires repeatedly once Main's message loop has shown its forms, so the seen check
        ' makes it record the names and close tutorial only once; closing tutorial ends
        ' Application.Run.
        Dim idle As EventHandler = Sub(sender, e)
                                       If seen Is Nothing Then
                                           seen = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name).ToList()
                                           Application.OpenForms("tutorial").Close()
                                       End If
                                   End Sub
        AddHandler Application.Idle, idle
        Try
            ' Main takes no arguments; it runs on this thread and returns only after the Idle
            ' handler closes tutorial.
            GetType(tutorial).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Finally
            RemoveHandler Application.Idle, idle
            ' Closes extras and anything else still open, since ending the run does not close them
            ' here.
            CloseAll()
        End Try
        ' Sorting makes the check ignore the order in which the forms were opened.
        Assert.Equal({"extras", "tutorial"}, seen.OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub Tutorial_button_shows_the_tutorial_text()
        Using form As New tutorial()
            form.Show()
            CType(form.Controls("Button1"), Button).PerformClick()
            Dim text As ListBox = CType(form.Controls("ListBox1"), ListBox)
            Assert.True(text.Visible)
            Assert.StartsWith("Ok, lets get started", CStr(text.Items(0)))
            Assert.False(form.Controls("PictureBox1").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Images_button_opens_the_Images_window_again_after_it_is_closed()
        Using form As New tutorial()
            form.Show()
            Try
                ' A second click after closing shows the button opens a working Images window
                ' again.
                For Each time As Integer In {1, 2}
                    CType(form.Controls("Button2"), Button).PerformClick()
                    Dim opened As Form = Application.OpenForms("Images")
                    Assert.NotNull(opened)
                    Assert.True(opened.Visible)
                    opened.Close()
                Next
            Finally
                CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Picking_an_image_shows_its_picture()
        Using form As New Images()
            form.Show()
            Dim list As ListBox = CType(form.Controls("ListBox1"), ListBox)
            Dim picture As PictureBox = CType(form.Controls("PictureBox1"), PictureBox)
            ' Index 0 loads Image1.png and index 6 loads Image7.png, because the handler adds one;
            ' clearing the picture first proves the handler set it.
            For Each index As Integer In {0, 6}
                picture.Image = Nothing
                list.SelectedIndex = index
                Assert.NotNull(picture.Image)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Each_Extras_button_shows_only_its_guide_whatever_was_shown_before()
        Using form As New extras()
            form.Show()
            ' Tries all 81 ordered pairs, including the same button twice, and expects only the
            ' row's guide visible.
            For before As Integer = 0 To 8
                For row As Integer = 0 To 8
                    CType(form.Controls(Guides(before, 0)), Button).PerformClick()
                    CType(form.Controls(Guides(row, 0)), Button).PerformClick()
                    For other As Integer = 0 To 8
                        Assert.Equal(other = row, form.Controls(Guides(other, 1)).Visible)
                    Next
                Next
            Next
        End Using
    End Sub
End Class
