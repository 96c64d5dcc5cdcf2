''' <summary>
''' The scoring player's list, offering the batting team's players not out.
''' </summary>
Friend Class frmCurrentBatsman
    Inherits frmScoringPlayer

    ''' <summary>
    ''' Lists the batting team's players not out in this half inning. OK with a player picked
    ''' returns that player; Cancel, or OK with none picked, returns Nothing.
    ''' </summary>
    Friend Function SetCurrentBatsman(ByVal Ball As Ball, ByVal OwnerForm As Form) As Player
        Dim NotOut As Roster = Ball.ParentOver.ParentHalfInning.BattingTeamNonWickets()
        Me.Text = "Choose Batsman"
        Return NotOut.PlayerByNumber(GetScoringPlayer(NotOut, OwnerForm))
    End Function
End Class
