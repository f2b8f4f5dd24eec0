Imports App.Text

Namespace AppForms

    ' The about and registration dialogs.
    Public Module Dialogs

        Public Function AboutForm() As Form
            ' Each call builds a new dialog showing a caption with the assembly's version on the
            ' line below.
            Return NewDialog(StringTable.Text34(), StringTable.Text338() & vbCrLf & AppSettings.AppVersion)
        End Function

        Public Function RegisterForm() As Form
            ' StartFetchThread fills StatusText and ExpiryText from the licence response, and a
            ' Nothing value joins as an empty string.
            Return NewDialog(StringTable.Text237(), AppSettings.StatusText & vbCrLf & AppSettings.ExpiryText)
        End Function

        Private Function NewDialog(ByVal title As String, ByVal text As String) As Form
            ' A fixed border without maximize or minimize keeps the dialog at 320 by 120.
            Dim dialog As New Form With {.Text = title, .ClientSize = New Size(320, 120), .StartPosition = FormStartPosition.CenterScreen,
                                         .FormBorderStyle = FormBorderStyle.FixedDialog, .MaximizeBox = False, .MinimizeBox = False}
            ' A label docked to fill centres its text in the whole client area.
            dialog.Controls.Add(New Label With {.Text = text, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
            Return dialog
        End Function

    End Module

End Namespace
