''' <summary>
''' The rules beneath the scoring jobs: overs arithmetic, roster files, batting order, inning
''' lookup and stepping back, and which balls count in the totals.
''' </summary>
Public Class RuleTests

    ''' <summary>
    ''' The half inning is read from the current ball upward through its over, so each use follows
    ''' whatever ball MyGame points at now, including after SwitchBattingTeam or NextInning.
    ''' </summary>
    Private Shared ReadOnly Property CurrentHalf As InningHalf
        Get
            Return MyGame.CurrentBall.ParentOver.ParentHalfInning
        End Get
    End Property

    ' A ball can only be completed once the half inning has a bowler.
    Private Shared Sub SetBowler()
        ' Takes the bowling roster's first player; a game must already be started so that
        ' MyGame.CurrentBall and its half inning exist.
        CurrentHalf.BowlerCurrent = CurrentHalf.BowlingTeamRoster.Player(0)
    End Sub

    <Fact>
    Public Sub BallsGiveOversAndBallsSixToTheOver()
        ' The digit after the point counts balls, not tenths: 14 balls are 12 for two full overs
        ' plus 2, giving 2.2, so 5 balls read 0.5 and 6 roll over to 1.0. The 9 compares the
        ' doubles to nine decimal places.
        Assert.Equal(2.2, BallsToOvers(14), 9)
        Assert.Equal(1.0, BallsToOvers(6), 9)
        Assert.Equal(0.5, BallsToOvers(5), 9)
        ' Only the over part is kept, so 2.2 gives 2.
        Assert.Equal(2L, OversToWholeOvers(2.2))
        ' 1 over and 5 balls is still 1 whole over, not rounded up.
        Assert.Equal(1L, OversToWholeOvers(BallsToOvers(11)))
    End Sub

    <Fact>
    Public Sub RosterFileLoadsPlayersInFileOrderOrNone()
        ' Only the program is started; no game is needed because RosterHome is loaded directly.
        StartProgram()
        UI(Sub()
               ' The roster is shared with the other tests, so its file name is put back and
               ' reloaded in Finally even when an assertion fails.
               Dim Saved As String = RosterHome.FileName
               Try
                   ' With no file name, loading leaves the roster empty.
                   RosterHome.FileName = ""
                   RosterHome.LoadFromFile()
                   Assert.Equal(0, RosterHome.PlayerCount)

                   ' The sample rosters sit in the Rosters folder beside the test binaries.
                   RosterHome.FileName = IO.Path.Combine(RosterFolder, "Home.xml")
                   RosterHome.LoadFromFile()
                   Assert.Equal(11, RosterHome.PlayerCount)
                   For i As Integer = 0 To 10
                       ' Numbers are strings, and the file lists players "1" to "11" in order.
                       Assert.Equal(CStr(i + 1), RosterHome.Player(i).Number)
                   Next
                   Assert.Equal("T Ashdown", RosterHome.Player(0).Name)
                   Assert.Equal("C Kettlewell", RosterHome.Player(10).Name)
                   ' Lookup by number returns the same object held at that index, not a copy:
                   ' index 2 holds number "3".
                   Assert.Same(RosterHome.Player(2), RosterHome.PlayerByNumber("3"))
                   ' An unknown number gives Nothing rather than throwing.
                   Assert.Null(RosterHome.PlayerByNumber("99"))

                   ' A missing file empties a roster that was loaded before.
                   RosterHome.FileName = IO.Path.Combine(RosterFolder, "NoSuchRoster.xml")
                   RosterHome.LoadFromFile()
                   Assert.Equal(0, RosterHome.PlayerCount)
               Finally
                   RosterHome.FileName = Saved
                   RosterHome.LoadFromFile()
               End Try
           End Sub)
    End Sub

    <Fact>
    Public Sub BatsmenAtTheCreaseAreLeftOutOfTheNextBatsmen()
        ' Batting-first index 0 puts the home roster in, so the openers are home players 1 and 2.
        NewGame(0)
        UI(Sub()
               Dim Half As InningHalf = CurrentHalf
               Assert.Equal("1", Half.BatsmanCurrent.Number)
               Assert.Equal("2", Half.BatsmanPrevious.Number)

               ' The roster is walked and shortened in the same loop.
               Dim Waiting As Roster = Half.BattingTeamNonWicketsNotBatting()
               ' 11 players less the 2 at the crease leaves 9.
               Assert.Equal(9, Waiting.PlayerCount)
               Assert.Null(Waiting.PlayerByNumber("1"))
               Assert.Null(Waiting.PlayerByNumber("2"))
               Assert.Equal("3", Waiting.Player(0).Number)
               ' The next batsman is the first player still waiting, roster index 2, number "3".
               Assert.Same(RosterHome.Player(2), Half.NextBatsman())
               ' The team's own roster is not shortened.
               Assert.Equal(11, RosterHome.PlayerCount)
           End Sub)
    End Sub

    <Fact>
    Public Sub InningHalfIsFoundByBattingTeamName()
        ' Index 1 makes the visitors bat first; switching then adds the home half as the inning's
        ' second half.
        NewGame(1)
        UI(Sub()
               MyGame.SwitchBattingTeam()
               Dim Inning As Inning = MyGame.Innings(0)
               Assert.Equal(2, Inning.InningHalfs.Count)
               Assert.Equal(TeamEnum.Visitor, Inning.InningHalfs(0).BattingTeam)
               Assert.Same(Inning.InningHalfs(0), Inning.InningByTeamName(MyGame.TeamNameV))
               Assert.Same(Inning.InningHalfs(1), Inning.InningByTeamName(MyGame.TeamNameH))
               ' A name of neither team is taken as Home, here batting second.
               Assert.Same(Inning.InningHalfs(1), Inning.InningByTeamName("No Such Team"))
           End Sub)
    End Sub

    <Fact>
    Public Sub SteppingBackRemovesTheCurrentOverHalfAndInning()
        ' A bowler is set first so that each NextBall call completes a ball.
        NewGame(0)
        UI(Sub()
               SetBowler()
               For i As Integer = 1 To 6
                   ' Six balls finish the first over and start a second, empty one, hence two
                   ' overs below.
                   MyGame.NextBall()
               Next
               MyGame.SwitchBattingTeam()
               ' The switch adds the second half to inning 1, and NextInning opens inning 2.
               MyGame.NextInning()
               Assert.Equal(2, MyGame.Innings.Count)

               Dim Inning1 As Inning = MyGame.Innings(0)
               Dim Half1 As InningHalf = Inning1.InningHalfs(0)
               Dim Half2 As InningHalf = Inning1.InningHalfs(1)
               Assert.Equal(2, Half1.Overs.Count)

               ' The first over of an inning steps back through the half into the inning before.
               Assert.Same(Half2.Overs(0), MyGame.CurrentBall.ParentOver.PreviousOver())
               Assert.Equal(1, MyGame.Innings.Count)
               Assert.Same(Inning1, MyGame.Innings(0))
               Assert.Equal(2, Inning1.InningHalfs.Count)

               ' Stepping back a half removes it from the inning and returns the half before.
               Assert.Same(Half1, Half2.PreviousHalfInning())
               Assert.Equal(1, Inning1.InningHalfs.Count)

               Dim Over1 As Over = Half1.Overs(0)
               ' The second over is removed, leaving only the first.
               Assert.Same(Over1, Half1.Overs(1).PreviousOver())
               Assert.Equal(1, Half1.Overs.Count)

               ' Before the first inning there is nothing to step back to; the call throws and the
               ' inning stays.
               Assert.ThrowsAny(Of Exception)(Function() Inning1.PreviousInning())
               Assert.Equal(1, MyGame.Innings.Count)
           End Sub)
    End Sub

    <Fact>
    Public Sub BallSavedStateIsWrittenOnce()
        NewGame(0)
        UI(Sub()
               Dim Ball As Ball = MyGame.CurrentBall
               Assert.False(Ball.SavedTransOnce)
               Assert.False(Ball.UseInCalc)

               ' Once set True, the flag ignores a later False, and setting it also marks the ball
               ' for use in the totals.
               Ball.SavedTransOnce = True
               Ball.SavedTransOnce = False
               Assert.True(Ball.SavedTransOnce)
               Assert.True(Ball.UseInCalc)

               ' Undo clears both the flag and the use in totals.
               Ball.SavedTransUndo()
               Assert.False(Ball.SavedTransOnce)
               Assert.False(Ball.UseInCalc)

               Ball.SavedTransOnce = False
               ' Setting the flag again after an undo marks it saved, but the ball is still left
               ' out of the totals.
               Ball.SavedTransOnce = True
               Assert.True(Ball.SavedTransOnce)
               Assert.False(Ball.UseInCalc)
           End Sub)
    End Sub

    <Fact>
    Public Sub TotalsCountOnlyCompletedBalls()
        NewGame(0)
        UI(Sub()
               SetBowler()
               With Forms.frmController
                   ' Two runs typed in are on the ball but not in the totals yet.
                   .UcBall1.nud1s.Value = 2
                   ' The ball reflects the typed runs at once, while the team score and totals
                   ' wait for Ball Completed.
                   Assert.Equal(2L, MyGame.CurrentBall.BattingTeamPoints)
                   Assert.Equal(0L, MyGame.TeamScores.ScoreH)
                   Dim Totals = WicketsScoreAndOvers.CreateFromCurrentGame()
                   Assert.Equal(0L, Totals.ScoreForCurrentInningHalf)
                   Assert.Equal(0.0, Totals.TotalOvers, 9)

                   ' Completing the ball adds its 2 runs, and one legal ball reads as 0.1 overs.
                   .btnNextBall.PerformClick()
                   Assert.Equal(2L, MyGame.TeamScores.ScoreH)
                   Totals = WicketsScoreAndOvers.CreateFromCurrentGame()
                   Assert.Equal(2L, Totals.ScoreForCurrentInningHalf)
                   Assert.Equal(0.1, Totals.TotalOvers, 9)

                   ' A wide with a run out, then a no-ball: runs and wicket count, no legal ball.
                   .UcBall1.nudWides.Value = 1
                   MyGame.CurrentBall.AddNewWicket().HowOut = HowOutEnum.RunOut
                   ' The wicket is on a ball not yet completed, so it is not counted.
                   Assert.Equal(0L, WicketsScoreAndOvers.CreateFromCurrentGame().WicketsForCurrentInningHalf)
                   .btnNextBall.PerformClick()
                   .UcBall1.nudNoBalls.Value = 1
                   .btnNextBall.PerformClick()
                   Totals = WicketsScoreAndOvers.CreateFromCurrentGame()
                   ' The wide and the no-ball add 1 run each, 2 + 1 + 1 = 4, but neither is a
                   ' legal ball, so the overs stay at 0.1.
                   Assert.Equal(4L, Totals.ScoreForCurrentInningHalf)
                   Assert.Equal(1L, Totals.WicketsForCurrentInningHalf)
                   Assert.Equal(0.1, Totals.TotalOvers, 9)
                   Assert.Equal(4L, MyGame.TeamScores.ScoreH)
                   Assert.Equal(0L, MyGame.TeamScores.ScoreV)

                   ' With the other team in, the home total is the bowling team's score.
                   MyGame.SwitchBattingTeam()
                   ' The new visitor half has no completed balls yet, so its score and overs are
                   ' zero, while the home team's 4 is reported as the bowling team's game score.
                   Totals = WicketsScoreAndOvers.CreateFromCurrentGame()
                   Assert.Equal(0L, Totals.ScoreForCurrentInningHalf)
                   Assert.Equal(0.0, Totals.TotalOvers, 9)
                   Assert.Equal(4L, Totals.BowlingTeamScoreForEntireGame)
               End With
           End Sub)
    End Sub
End Class
