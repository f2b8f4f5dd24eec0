' Shows the program's other forms.
Public Module Navigator

    Public Sub Open(ByVal form As Form)
        form.Show()
    End Sub

End Module
