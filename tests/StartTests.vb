''' <summary>
''' Opens the main form and checks that its three top menu items, file list, add buttons and status
''' strip are all shown.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithItsMenuListButtonsAndStatus()
        Using form = OpenMainForm()
            Assert.True(form.Visible)
            Assert.Equal(3, form._mainMenuStrip.Items.Count)
            Assert.True(form.lstFiles.Visible)
            Assert.True(form._addFilesButton.Visible AndAlso form.cmdAddFolder.Visible AndAlso form.btnFolderOption.Visible)
            Assert.True(form.StatusStrip1.Visible)
        End Using
    End Sub

End Class
