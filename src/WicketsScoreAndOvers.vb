''' <summary>
''' The team figures the small screens show: wickets, runs and overs of the half inning being
''' played, and the bowling team's total for the whole game. Only saved balls count, e.g. four
''' saved balls worth ten runs with one wicket give "1/10" and 0.4 overs.
''' </summary>
Friend Class WicketsScoreAndOvers
    Friend WicketsForCurrentInningHalf As Long = 0
    Friend ScoreForCurrentInningHalf As Long = 0
    Friend TotalOvers As Double = 0
    Friend BowlingTeamScoreForEntireGame As Long = 0

    Friend Shared Function CreateFromCurrentGame() As WicketsScoreAndOvers
        Dim Result As New WicketsScoreAndOvers
        Dim InningHalf As XMLClasses.InningHalf = MyGame.CurrentBall.ParentOver.ParentHalfInning
        Dim LegalBalls As Long = 0

        For Each Over As XMLClasses.Over In InningHalf.Overs
            For Each Ball As XMLClasses.Ball In Over.Balls
                If Ball.UseInCalc Then
                    ' Runs include the extras; every wicket counts, run outs too.
                    Result.WicketsForCurrentInningHalf += Ball.Wickets.Count
                    Result.ScoreForCurrentInningHalf += Ball.BattingTeamPoints
                    ' Wides and no-balls are bowled again, so they add no ball to the overs.
                    If (Ball.NoBalls = 0) And (Ball.Wides = 0) Then LegalBalls += 1
                End If
            Next
        Next
        Result.TotalOvers = BallsToOvers(LegalBalls)

        With InningHalf.ParentInning.ParentGame.TeamScores
            If InningHalf.BattingTeam = XMLClasses.TeamEnum.Home Then
                Result.BowlingTeamScoreForEntireGame = .ScoreV
            Else
                Result.BowlingTeamScoreForEntireGame = .ScoreH
            End If
        End With

        Return Result
    End Function
End Class
