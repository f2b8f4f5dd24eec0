' The program's start: runs the main form.
Module Program

    <STAThread()>
    Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New MainForm())
    End Sub

End Module
