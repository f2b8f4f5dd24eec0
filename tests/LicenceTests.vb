Public Class LicenceTests

    ''' <summary>
    ''' Starts the program, waits until the licence state has come in, as a user would before asking
    ''' for it, and returns what Help > Activate then shows.
    ''' </summary>
    Private Shared Function RegistrationText() As String
        AppSettings.StatusText = Nothing
        Using form = OpenMainForm()
            Dim deadline = DateTime.Now.AddSeconds(20)
            Do While AppSettings.StatusText Is Nothing AndAlso DateTime.Now < deadline
                Application.DoEvents()
            Loop
            form.ToolStripMenuItem41.PerformClick()
            Using register = Application.OpenForms.Cast(Of Form)().Last()
                Assert.NotSame(form, register)
                Assert.True(form.Visible)
                Return register.Controls(0).Text
            End Using
        End Using
    End Function

    <Fact>
    Public Sub TheServicesRefusalShowsInTheRegistrationForm()
        Dim service As New LicenceService.LicenceService(New Uri(AppSettings.ServiceUrl).GetLeftPart(UriPartial.Authority) & "/")
        service.Start()
        Try
            Assert.StartsWith("Refused", RegistrationText())
            Assert.False(AppSettings.IsRegistered)
        Finally
            service.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub AnUnreachableServiceShowsTheConnectionErrorAndTheProgramGoesOn()
        Dim text = RegistrationText()
        Assert.NotEqual(vbCrLf, text)
        Assert.DoesNotContain("Refused", text)
        Assert.False(AppSettings.IsRegistered)
    End Sub

    <Fact>
    Public Sub ExitShowsItsPanelNoHidesItAndClosingAsksFirst()
        Using form = OpenMainForm()
            form.ToolStripMenuItem36.PerformClick()
            Assert.True(form.ThumbnailPanel.Visible)
            form.CancelButton.PerformClick()
            Assert.False(form.ThumbnailPanel.Visible)
            form.ToolStripMenuItem36.PerformClick()
            Invoke(form.TitleLabel, "OnClick", EventArgs.Empty)
            Assert.False(form.ThumbnailPanel.Visible)
            WithDialog(AddressOf form.Close, Sub(box) box.DialogResult = DialogResult.Cancel)
            Assert.True(form.Visible)
        End Using
    End Sub

End Class
