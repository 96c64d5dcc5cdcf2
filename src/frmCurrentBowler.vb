''' <summary>
''' The scoring player's list, offering the bowling team.
''' </summary>
Friend Class frmCurrentBowler
    Inherits frmScoringPlayer

    ''' <summary>
    ''' Lists the bowling team in roster order. OK with a player picked returns that player;
    ''' Cancel, or OK with none picked, returns Nothing.
    ''' </summary>
    Friend Function SetCurrentBowler(ByVal Ball As Ball, ByVal OwnerForm As Form) As Player
        Dim BowlingRoster As Roster = Ball.ParentOver.ParentHalfInning.BowlingTeamRoster()
        Me.Text = "Choose Bowler"
        Return BowlingRoster.PlayerByNumber(GetScoringPlayer(BowlingRoster, OwnerForm))
    End Function
End Class
