Friend Class frmCurrentBowler

    ''' <summary>
    ''' Lists the bowling team in roster order. OK with a player picked returns that player;
    ''' Cancel, or OK with none picked, returns Nothing.
    ''' </summary>
    Friend Function SetCurrentBowler(ByVal Ball As Ball, ByVal OwnerForm As Form) As Player
        Dim BowlingRoster As Roster = Ball.ParentOver.ParentHalfInning.BowlingTeamRoster()

        lstPlayers.Items.Clear()
        For Index As Integer = 0 To BowlingRoster.PlayerCount - 1
            lstPlayers.Items.Add(BowlingRoster.Player(Index).Number & " - " & BowlingRoster.Player(Index).Name)
        Next

        If Me.ShowDialog(OwnerForm) = Windows.Forms.DialogResult.OK And lstPlayers.SelectedIndex <> -1 Then
            Return BowlingRoster.Player(lstPlayers.SelectedIndex)
        End If
        Return Nothing
    End Function
End Class
