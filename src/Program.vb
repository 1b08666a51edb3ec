''' <summary>
''' Opens the Extras and Tutorial windows; the program ends when the Tutorial window is closed.
''' </summary>
Module Program

    <System.STAThread()> _
    Sub Main()
        extras.Show()
        System.Windows.Forms.Application.Run(tutorial)
    End Sub
End Module
