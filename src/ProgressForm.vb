Imports App.Text

' The splash that the main form shows while it starts; it closes itself.
Public Class ProgressForm
    Inherits Form

    ''' <summary>
    ''' Interval is in milliseconds, so the splash closes 1.5 seconds after it appears. Tick is a
    ''' Windows Forms Timer event, so it fires on the UI thread, and CloseSplash can call Close
    ''' directly.
    ''' </summary>
    Private WithEvents _closeTimer As New Timer With {.Interval = 1500}

    Public Sub New()
        Text = StringTable.Text338()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(260, 60)
        Controls.Add(New Label With {.Text = StringTable.Text338(), .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
    End Sub

    ''' <summary>
    ''' Counting starts at Shown, not in New, so the delay is measured from first display.
    ''' </summary>
    Private Sub StartClosing(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        _closeTimer.Start()
    End Sub

    Private Sub CloseSplash(ByVal sender As Object, ByVal e As EventArgs) Handles _closeTimer.Tick
        ' Stopping first prevents a second Tick from calling Close again.
        _closeTimer.Stop()
        Close()
    End Sub

End Class
