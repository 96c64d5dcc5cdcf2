Friend Class frmSplash

    ''' <summary>
    ''' The default instance is hidden, not disposed, when it closes, and both the controller and
    ''' the scoreboard show it; so the timer is started each time it becomes visible.
    ''' </summary>
    Private Sub frmSplash_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            lblVersion.Text = "Version " & My.Application.Info.Version.ToString
            tmrClose.Start()
        End If
    End Sub

    Private Sub CloseSplash(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrClose.Tick, Me.Click, lblName.Click, lblVersion.Click
        tmrClose.Stop()
        Me.Close()
    End Sub
End Class
