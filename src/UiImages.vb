' The images of the main form's buttons and menu items: blank placeholders.
Public Module UiImages

    Public Function InfoImage() As Image
        Return New Bitmap(16, 16)
    End Function

    Public Function AddFilesImage() As Image
        Return New Bitmap(16, 16)
    End Function

    Public Function RemoveImage() As Image
        Return New Bitmap(16, 16)
    End Function

    Public Function ClearImage() As Image
        Return New Bitmap(16, 16)
    End Function

    Public Function FolderImage() As Image
        Return New Bitmap(16, 16)
    End Function

End Module
