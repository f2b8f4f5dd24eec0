''' <summary>
''' Checks how the licence check's outcome reaches Help &gt; Activate, and the exit panel.
''' UnusedServiceUrl binds port 0 to get a free loopback port, releases it and writes its URL into
''' the shared AppSettings.ServiceUrl. One test starts the refusing LicenceService stub on that URL;
''' the other leaves nothing listening, so the request fails to connect. RegistrationText clears
''' StatusText, opens the form, pumps messages until StatusText arrives or 20 seconds pass, then
''' clicks Activate and reads the first control of the newest open form. Because these tests share
''' AppSettings, they rely on the assembly-wide ban on parallel tests.
''' </summary>
Public Class LicenceTests

    ''' <summary>
    ''' Starts the program, waits until the licence state has come in, as a user would before asking
    ''' for it, and returns what Help > Activate then shows.
    ''' </summary>
    ''' <summary>Points the ServiceUrl setting at a port of this machine that nothing listens on.</summary>
    Private Shared Function UnusedServiceUrl() As String
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        AppSettings.ServiceUrl = "http://127.0.0.1:" & CType(probe.LocalEndpoint, Net.IPEndPoint).Port & "/"
        probe.Stop()
        Return AppSettings.ServiceUrl
    End Function

    Private Shared Function RegistrationText() As String
        AppSettings.StatusText = Nothing
        Using form = OpenMainForm()
            Dim deadline = DateTime.Now.AddSeconds(20)
            Do While AppSettings.StatusText Is Nothing AndAlso DateTime.Now < deadline
                Application.DoEvents()
            Loop
            form._activateMenuItem.PerformClick()
            Using register = Application.OpenForms.Cast(Of Form)().Last()
                Assert.NotSame(form, register)
                Assert.True(form.Visible)
                Return register.Controls(0).Text
            End Using
        End Using
    End Function

    <Fact>
    Public Sub TheServicesRefusalShowsInTheRegistrationForm()
        Dim service As New LicenceService.LicenceService(UnusedServiceUrl())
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
        UnusedServiceUrl()
        Dim text = RegistrationText()
        Assert.NotEqual(vbCrLf, text)
        Assert.DoesNotContain("Refused", text)
        Assert.False(AppSettings.IsRegistered)
    End Sub

    <Fact>
    Public Sub ExitShowsItsPanelNoHidesItAndClosingAsksFirst()
        Using form = OpenMainForm()
            form._exitMenuItem.PerformClick()
            Assert.True(form._exitPanel.Visible)
            form._exitCancelButton.PerformClick()
            Assert.False(form._exitPanel.Visible)
            form._exitMenuItem.PerformClick()
            Invoke(form._exitCloseLabel, "OnClick", EventArgs.Empty)
            Assert.False(form._exitPanel.Visible)
            WithDialog(AddressOf form.Close, Sub(box) box.DialogResult = DialogResult.Cancel)
            Assert.True(form.Visible)
        End Using
    End Sub

End Class
