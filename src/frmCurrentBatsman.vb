Friend Class frmCurrentBatsman

    ''' <summary>
    ''' Lists the batting team's players not out in this half inning. OK with a player picked
    ''' returns that player; Cancel, or OK with none picked, returns Nothing.
    ''' </summary>
    Friend Function SetCurrentBatsman(ByVal Ball As Ball, ByVal OwnerForm As Form) As Player
        Dim NotOut As Roster = Ball.ParentOver.ParentHalfInning.BattingTeamNonWickets()

        lstPlayers.Items.Clear()
        For Index As Integer = 0 To NotOut.PlayerCount - 1
            lstPlayers.Items.Add(NotOut.Player(Index).Number & " - " & NotOut.Player(Index).Name)
        Next

        If Me.ShowDialog(OwnerForm) = Windows.Forms.DialogResult.OK And lstPlayers.SelectedIndex <> -1 Then
            Return NotOut.Player(lstPlayers.SelectedIndex)
        End If
        Return Nothing
    End Function
End Class
