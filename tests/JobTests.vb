''' <summary>
''' One short test a job of the operator console, each through the program's own forms.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' The home roster points at a file that does not exist, so OK must be refused: the form stays
    ''' visible and Cancel closes it with no game started.
    ''' </summary>
    <Fact>
    Public Sub NewGameStartsFromTheRostersAndRefusesAMissingOne()
        StartProgram()
        ' No game yet, as at the first start.
        UI(Sub() MyGame.CurrentBall = Nothing)
        ' The answer for the new-game form is set up before the call below opens that form, and
        ' the refusal message is pre-answered before OK is clicked.
        Answer(Of frmNewGame)(Sub(f)
                                  f.rsRosterHome.RosterFile = IO.Path.Combine(RosterFolder, "Missing.xml")
                                  f.rsRosterVisitor.RosterFile = IO.Path.Combine(RosterFolder, "Visitor.xml")
                                  AnswerMessage(DialogResult.OK)
                                  f.btnOk.PerformClick()
                                  Assert.True(f.Visible)
                                  f.btnCancel.PerformClick()
                              End Sub)
        ' With Cancel chosen and no game, the last message seen must be the request for a home
        ' roster.
        UI(Sub() Forms.frmController.NewGameWithPrompt())
        Assert.Contains("Please choose a home roster.", MessagesSeen.Last())
        ' PerformClick does nothing on a disabled button, so this checks that Switch Batting Team
        ' stays off while there is no game.
        UI(Sub()
               Forms.frmController.btnSwitchBattingTeam.PerformClick()
               Assert.False(Forms.frmController.btnSwitchBattingTeam.Enabled)
           End Sub)

        ' BattingFirst:=1 puts the visitors in, so visitor players 0 and 1 are expected as facing
        ' and running batsmen, with both scores at zero.
        NewGame(BattingFirst:=1)
        UI(Sub()
               With Forms.frmController
                   Assert.Equal("Home Team", .txtTeamNameHome.Text)
                   Assert.Equal("Visitor Team", .txtTeamNameVisitor.Text)
                   Assert.Equal("0", .txtScoreHome.Text)
                   Assert.Equal("0", .txtScoreVisitor.Text)
                   Assert.Equal("Visitor Team", .txtBattingTeam.Text)
                   Assert.Equal(RosterVisitor.Player(0).Name, .txtBatsmanFacing.Text)
                   Assert.Equal(RosterVisitor.Player(1).Name, .txtBatsmanRunning.Text)
               End With
           End Sub)
    End Sub

    ''' <summary>
    ''' Worked count: one ball of 3 gives score 3, ball 1, over 0; the four makes 7 and ball 2; four
    ''' more balls bring the count to six, which rolls over to over 1, ball 0.
    ''' </summary>
    <Fact>
    Public Sub CompletedBallsAddUpAndSixMakeAnOver()
        NewGame()
        ChooseBowler(0)
        CompleteBall(3)
        UI(Sub()
               With Forms.frmController
                   Assert.Equal("3", .txtScoreHome.Text)
                   Assert.Equal(1, .dgvTrans.Rows.Count)
                   Assert.Equal("3", .dgvTrans.Rows(0).Cells("Score").Value)
                   Assert.Equal("1", .txtBall.Text)
                   Assert.Equal("0", .txtOver.Text)
                   ' A four completes the ball by itself.
                   .UcBall1.btn4.PerformClick()
                   Assert.Equal("7", .txtScoreHome.Text)
               End With
           End Sub)
        ' Ball runs 3 to 6, four passes, one for each ball still missing from the first over.
        For Ball As Integer = 3 To 6
            CompleteBall(0)
        Next
        UI(Sub()
               Assert.Equal("1", Forms.frmController.txtOver.Text)
               Assert.Equal("0", Forms.frmController.txtBall.Text)
           End Sub)
    End Sub

    ''' <summary>
    ''' No bowler is chosen, so the completed ball is refused: the message asks for a bowler, and
    ''' neither the transaction grid nor the score changes.
    ''' </summary>
    <Fact>
    Public Sub BallCompletedWantsABowler()
        NewGame()
        ' The refusal message is pre-answered before CompleteBall so the modal box does not block.
        AnswerMessage(DialogResult.OK)
        CompleteBall(2)
        Assert.Contains("Please choose a bowler.", MessagesSeen.Last())
        UI(Sub()
               Assert.Equal(0, Forms.frmController.dgvTrans.Rows.Count)
               Assert.Equal("0", Forms.frmController.txtScoreHome.Text)
           End Sub)
    End Sub

    ''' <summary>
    ''' The batsman out is list entry 0, the facing home player 0, caught by visitor fielder 2; the
    ''' wicket is recorded on the current ball before that ball is completed.
    ''' </summary>
    <Fact>
    Public Sub WicketBringsInTheNextBatsman()
        NewGame()
        ChooseBowler(0)
        Answer(Of frmBatsmanOut)(Sub(f)
                                     f.lstBatsman.SelectedIndex = 0
                                     f.cboHowOut.SelectedIndex = HowOutEnum.Caught
                                     f.lstFielder.SelectedIndex = 2
                                     f.btnOK.PerformClick()
                                 End Sub)
        UI(Sub() Forms.frmController.btnWicket.PerformClick())
        UI(Sub()
               Assert.True(Forms.frmController.lblBatsmanFacingWicketed.Visible)
               Dim Out As Wicket = MyGame.CurrentBall.Wickets.Single()
               Assert.Equal(RosterHome.Player(0).Number, Out.BatsmanOutPlayerNumber)
               ' The fielder number is compared as a Long because FielderPlayerNumber holds a Long
               ' while the roster number does not.
               Assert.Equal(CLng(RosterVisitor.Player(2).Number), Out.FielderPlayerNumber)
           End Sub)
        ' Completing the ball brings in home player 2 as the next facing batsman, leaves player 1
        ' running, and clears the wicket marker.
        CompleteBall(0)
        UI(Sub()
               Assert.Equal(RosterHome.Player(2).Name, Forms.frmController.txtBatsmanFacing.Text)
               Assert.Equal(RosterHome.Player(1).Name, Forms.frmController.txtBatsmanRunning.Text)
               Assert.False(Forms.frmController.lblBatsmanFacingWicketed.Visible)
           End Sub)
    End Sub

    ''' <summary>
    ''' Entry 4 of the batsman list becomes the facing batsman, and the one who was facing, home
    ''' player 0, moves to running.
    ''' </summary>
    <Fact>
    Public Sub ChosenBatsmanFacesAndTheOldOneRuns()
        NewGame()
        Answer(Of frmCurrentBatsman)(Sub(f)
                                         f.lstPlayers.SelectedIndex = 4
                                         f.btnOK.PerformClick()
                                     End Sub)
        UI(Sub() Forms.frmController.btnChooseBatsman.PerformClick())
        UI(Sub()
               Assert.Equal(RosterHome.Player(4).Name, Forms.frmController.txtBatsmanFacing.Text)
               Assert.Equal(RosterHome.Player(0).Name, Forms.frmController.txtBatsmanRunning.Text)
           End Sub)
    End Sub

    ''' <summary>
    ''' The home roster is copied into its own temp folder, so the reorder below writes to the copy
    ''' and leaves the shared roster file as it was.
    ''' </summary>
    <Fact>
    Public Sub NewBattingOrderSurvivesTheRosterReload()
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "cricket-order-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Folder)
        Dim HomeCopy As String = IO.Path.Combine(Folder, "Home.xml")
        IO.File.Copy(IO.Path.Combine(RosterFolder, "Home.xml"), HomeCopy)
        NewGame(HomeRoster:=HomeCopy)
        ' The number of the last of the eleven players is read before the move, so it can be found
        ' again after the reload.
        Dim Last As String = UI(Function() RosterHome.Player(10).Number)
        ' Moving entry 10 up one place puts the last player at index 9.
        Answer(Of frmRosterEdit)(Sub(f)
                                     f.lstPlayers.SelectedIndex = 10
                                     f.btnUp.PerformClick()
                                     f.btnOK.PerformClick()
                                 End Sub)
        UI(Sub() Forms.frmController.btnReorderBatsman.PerformClick())
        UI(Sub()
               ' Every resize reloads the rosters from their files.
               Forms.frmController.ApplyOptions()
               ' Index 9 still holding the old last player after the reload shows the new order
               ' reached the file, and the count of 11 shows no player was lost or doubled.
               Assert.Equal(Last, RosterHome.Player(9).Number)
               Assert.Equal(11, RosterHome.PlayerCount)
           End Sub)
    End Sub

    ''' <summary>
    ''' Choosing bowler 0 then bowler 1 makes 1 current and 0 previous; Switch Bowler swaps them,
    ''' and Switch Batsman swaps facing and running home players 0 and 1.
    ''' </summary>
    <Fact>
    Public Sub SwitchBatsmanAndBowlerSwapThePair()
        NewGame()
        ChooseBowler(0)
        ChooseBowler(1)
        UI(Sub()
               With Forms.frmController
                   Assert.Equal(RosterVisitor.Player(1).Name, .txtBowlerCurrent.Text)
                   Assert.Equal(RosterVisitor.Player(0).Name, .txtBowlerPrevious.Text)
                   .btnSwitchBowler.PerformClick()
                   Assert.Equal(RosterVisitor.Player(0).Name, .txtBowlerCurrent.Text)
                   Assert.Equal(RosterVisitor.Player(1).Name, .txtBowlerPrevious.Text)
                   .btnSwitchBatsman.PerformClick()
                   Assert.Equal(RosterHome.Player(1).Name, .txtBatsmanFacing.Text)
                   Assert.Equal(RosterHome.Player(0).Name, .txtBatsmanRunning.Text)
               End With
           End Sub)
    End Sub

    ''' <summary>
    ''' Before any ball, only Switch Batting Team is on; after the switch the visitors bat, it turns
    ''' off and Next Inning turns on, which moves to inning 2 with the home team in.
    ''' </summary>
    <Fact>
    Public Sub SwitchBattingTeamThenNextInningFollowTheirRules()
        NewGame()
        UI(Sub()
               With Forms.frmController
                   Assert.True(.btnSwitchBattingTeam.Enabled)
                   Assert.False(.btnNextInning.Enabled)
                   .btnSwitchBattingTeam.PerformClick()
                   Assert.Equal("Visitor Team", .txtBattingTeam.Text)
                   Assert.Equal(RosterVisitor.Player(0).Name, .txtBatsmanFacing.Text)
                   Assert.False(.btnSwitchBattingTeam.Enabled)
                   Assert.True(.btnNextInning.Enabled)
                   .btnNextInning.PerformClick()
                   Assert.Equal("2", .txtInning.Text)
                   Assert.Equal("Home Team", .txtBattingTeam.Text)
                   Assert.Equal("2ND", MyGame.InningCountText())
               End With
           End Sub)
    End Sub

    ''' <summary>
    ''' Balls of 1 and 4 make 5; undo leaves 1 with one row and ball 1, and puts the 4 back in the
    ''' ball entry.
    ''' </summary>
    <Fact>
    Public Sub UndoLastEventTakesBackTheLastBall()
        NewGame()
        ChooseBowler(0)
        CompleteBall(1)
        CompleteBall(4)
        UI(Sub()
               With Forms.frmController
                   Assert.Equal("5", .txtScoreHome.Text)
                   .btnUndoLastEvent.PerformClick()
                   Assert.Equal("1", .txtScoreHome.Text)
                   Assert.Equal(1, .dgvTrans.Rows.Count)
                   Assert.Equal("1", .txtBall.Text)
                   ' The undone ball is back in the entry, ready to be completed again.
                   Assert.Equal(4L, .UcBall1.Score1s)
                   .btnNextBall.PerformClick()
               End With
           End Sub)
        ' Undoing back across a switch of batting team shows the home team's players again.
        Dim HomePlayers As String() = UI(Function() {Forms.frmController.txtBatsmanFacing.Text, Forms.frmController.txtBatsmanRunning.Text, Forms.frmController.txtBowlerCurrent.Text})
        ' After the switch a new bowler is needed, so visitor bowler 1 is chosen before a ball of
        ' 2 is completed.
        UI(Sub() Forms.frmController.btnSwitchBattingTeam.PerformClick())
        ChooseBowler(1)
        CompleteBall(2)
        UI(Sub()
               With Forms.frmController
                   ' The first undo takes back the ball of 2 and the second takes back the switch
                   ' of batting team, restoring the home players saved above, with no previous
                   ' bowler shown.
                   .btnUndoLastEvent.PerformClick()
                   .btnUndoLastEvent.PerformClick()
                   Assert.Equal("Home Team", .txtBattingTeam.Text)
                   Assert.Equal(HomePlayers, {.txtBatsmanFacing.Text, .txtBatsmanRunning.Text, .txtBowlerCurrent.Text})
                   Assert.Equal("N/A", .txtBowlerPrevious.Text)
               End With
           End Sub)
    End Sub

    ''' <summary>
    ''' Balls of 2 and 1 make 3; the edit turns the first ball into 6 with a wicket, so the total
    ''' becomes 6 + 1 = 7.
    ''' </summary>
    <Fact>
    Public Sub EditingAPastBallChangesItsRowAndTheTotal()
        NewGame()
        ChooseBowler(0)
        CompleteBall(2)
        CompleteBall(1)
        ' Both answers are set up before the Edit click; the wicket button inside the ball form
        ' opens the batsman-out form, whose answer comes second.
        Answer(Of frmBallBowled)(Sub(f)
                                     f.UcBall1.nud1s.Value = 6
                                     f.btnBatsmanOut.PerformClick()
                                     f.btnSave.PerformClick()
                                 End Sub)
        Answer(Of frmBatsmanOut)(Sub(f)
                                     f.lstBatsman.SelectedIndex = 0
                                     f.btnOK.PerformClick()
                                 End Sub)
        UI(Sub()
               With Forms.frmController
                   ' A click on the Edit link of the first row.
                   Dim OnCellContentClick = GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                   OnCellContentClick.Invoke(.dgvTrans, {New DataGridViewCellEventArgs(.dgvTrans.Columns("Edit").Index, 0)})
                   Assert.Equal("6", CStr(.dgvTrans.Rows(0).Cells("Score").Value))
                   Assert.Equal("7", .txtScoreHome.Text)
                   ' The wicket is the edited ball's alone, not the one being entered.
                   Assert.Equal("1", CStr(.dgvTrans.Rows(0).Cells("Wickets").Value))
                   Assert.False(.lblBatsmanFacingWicketed.Visible)
               End With
           End Sub)
        ' The ball completed after the edit carries no wicket, and the inning half counts only the
        ' one wicket saved on the edited ball.
        CompleteBall(0)
        UI(Sub()
               Assert.Equal("0", CStr(Forms.frmController.dgvTrans.Rows(2).Cells("Wickets").Value))
               Assert.Equal(1L, WicketsScoreAndOvers.CreateFromCurrentGame().WicketsForCurrentInningHalf)
           End Sub)
    End Sub

    ''' <summary>
    ''' With focus on a button, the key set for SwitchBatsman swaps the batsmen, so home player 1
    ''' faces.
    ''' </summary>
    <Fact>
    Public Sub ConfiguredKeyRunsItsAction()
        NewGame()
        UI(Sub()
               With Forms.frmController
                   .btnNewGame.Focus()
                   PressKey(Forms.frmController, SBOptions("SwitchBatsman"))
                   Assert.Equal(RosterHome.Player(1).Name, .txtBatsmanFacing.Text)
                   ' In the scrolling text box the same key is only typing.
                   .txtScrollingText.Focus()
                   ' The facing batsman is still home player 1, not swapped back, showing the key
                   ' did not run its action a second time.
                   PressKey(Forms.frmController, SBOptions("SwitchBatsman"))
                   Assert.Equal(RosterHome.Player(1).Name, .txtBatsmanFacing.Text)
               End With
           End Sub)
    End Sub

    ''' <summary>
    ''' Recording goes to a fresh temp folder, and the file is named after the game, here Final.txt.
    ''' </summary>
    <Fact>
    Public Sub RecordingWritesTheGameDate()
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "cricket-log-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Folder)
        StartProgram()
        UI(Sub()
               SBOptions.Text("RecordActions") = "1"
               SBOptions.Text("RecordActionsFolder") = Folder
           End Sub)
        ' Recording is switched off in Finally so a failing NewGame cannot leave it on for later
        ' tests.
        Try
            NewGame(GameName:="Final")
        Finally
            UI(Sub() SBOptions.Text("RecordActions") = "0")
        End Try
        ' The date is taken from Now at assert time, so a run crossing midnight would see a
        ' different date.
        Assert.Contains("Game Date: " & Now.Date, IO.File.ReadAllText(IO.Path.Combine(Folder, "Final.txt")))
    End Sub

    ''' <summary>
    ''' Worked total: a four, then balls of 1, 3 and 2 make 4 + 1 + 3 + 2 = 10 for one wicket over
    ''' four balls, shown as 1/10 and 0.4 overs.
    ''' </summary>
    <Fact>
    Public Sub SmallScreensShowFiguresOfTheSavedBalls()
        StartProgram()
        NewGame()
        UI(Sub()
               SBOptions.Text("DisplayScreen") = CStr(frmScoreboard.DisplayScreenEnum.SmallLandscape)
               Forms.frmController.ApplyOptions()
               Assert.Equal(RosterHome.Player(0).Name, Forms.frmSB128x64.lblBatsmanPlayer1Name.TextFull)
           End Sub)
        ChooseBowler(0)
        ' The four completes its ball by itself, so no CompleteBall follows it.
        UI(Sub() Forms.frmController.UcBall1.btn4.PerformClick())
        Answer(Of frmBatsmanOut)(Sub(f)
                                     f.lstBatsman.SelectedIndex = 0
                                     f.cboHowOut.SelectedIndex = HowOutEnum.Bowled
                                     f.btnOK.PerformClick()
                                 End Sub)
        ' The bowled wicket is recorded on the second ball, which CompleteBall(1) then completes.
        UI(Sub() Forms.frmController.btnWicket.PerformClick())
        CompleteBall(1)
        CompleteBall(3)
        CompleteBall(2)
        UI(Sub()
               With Forms.frmSB128x64
                   Assert.True(.Visible)
                   Assert.Equal("1/10", .lblBatsmanWicketsToPoints.Text)
                   Assert.Equal("Ov:0.4", .lblBatsmanOvers.Text)
                   Assert.Equal(RosterHome.Player(2).Name, .lblBatsmanPlayer1Name.TextFull)
                   ' The asserts expect the new batsman, home player 2, to have 5 runs from 2
                   ' balls, the 3 and the 2.
                   Assert.Equal("5", .lblBatsmanPlayer1Score.Text)
                   Assert.Equal("2", .lblBatsmanPlayer1BallsFaced.Text)
                   ' The bowler screen replaces the batsman figures on the same small form and
                   ' credits the wicket and all 10 runs to visitor bowler 0.
                   Forms.frmController.btnShowBowlerScreen.PerformClick()
                   Assert.Equal(RosterVisitor.Player(0).Name, .lblBowlerPlayer1Name.TextFull)
                   Assert.Equal("1/ 10", .lblBowlerPlayer1WicketsToPoints.Text)
                   Assert.Equal("0.4", .lblBowlerPlayer1Overs.Text)
               End With
               ' Switching to the portrait screen hides the landscape one and shows the same saved
               ' figures in its own layout.
               SBOptions.Text("DisplayScreen") = CStr(frmScoreboard.DisplayScreenEnum.SmallPortrait)
               Forms.frmController.ApplyOptions()
               With Forms.frmSB150x210
                   Assert.True(.Visible)
                   Assert.False(Forms.frmSB128x64.Visible)
                   Assert.Equal("1/10", .lblBatsmanWicketsToPoints.Text)
                   Assert.Equal("ov  0", .lblBatsmanOvers.Text)
                   Assert.Equal("5", .lblBatsmanPlayer1Score.Text)
                   Assert.Equal("1/10", .lblBowlerPlayer1WicketsToPoints.Text)
               End With
               ' The display is set back to none so later tests start without a small screen.
               SBOptions.Text("DisplayScreen") = CStr(frmScoreboard.DisplayScreenEnum.None)
           End Sub)
    End Sub

    ''' <summary>
    ''' Scrolling text started straight on a small screen runs and ends by itself within the wait,
    ''' but the controller's Scroll Text button is refused with a message naming registration.
    ''' </summary>
    <Fact>
    Public Sub ScrollingTextRunsOnTheSmallScreensButTheControllerIsRefusedUnregistered()
        StartProgram()
        UI(Sub()
               With Forms.frmSB150x210
                   .SetScrollingTextSetSpeedDelay(10)
                   .ScrollingTextShow("Six!")
                   Assert.True(.IsScrollingText)
               End With
           End Sub)
        WaitFor(Function() Not Forms.frmSB150x210.IsScrollingText, 30)

        UI(Sub() Forms.frmController.txtScrollingText.Text = "Well bowled")
        AnswerMessage(DialogResult.OK)
        UI(Sub() Forms.frmController.btnScrollText.PerformClick())
        Assert.Contains("registered", MessagesSeen.Last())
        UI(Sub()
               Assert.False(Forms.frmSB128x64.IsScrollingText)
               Assert.False(Forms.frmSB150x210.IsScrollingText)
           End Sub)
    End Sub

    ''' <summary>
    ''' Blue is set before the options form opens, to show the form loads the saved colour into its
    ''' picker.
    ''' </summary>
    <Fact>
    Public Sub OptionsKeepKeysAndColoursThroughTheRegistry()
        StartProgram()
        UI(Sub() SBOptions.Color("Text") = Color.Blue)
        Answer(Of frmOptions)(Sub(f)
                                  Dim KeyBox As TextBox = f.ksBallCompleted.Controls.OfType(Of TextBox)().First()
                                  Assert.Equal(Color.Blue.ToArgb(), f.csText.SelectedColor.ToArgb())
                                  ' F1 is reserved and N belongs to New Game: both are refused.
                                  AnswerMessage(DialogResult.OK)
                                  PressKey(KeyBox, Keys.F1)
                                  AnswerMessage(DialogResult.OK)
                                  PressKey(KeyBox, Keys.N)
                                  ' After both refusals the key is still the default C; X is then
                                  ' accepted.
                                  Assert.Equal(Keys.C, f.ksBallCompleted.KeyCode)
                                  PressKey(KeyBox, Keys.X)
                                  ' Tab index 1 holds the colours; the reset asks for
                                  ' confirmation, answered Yes, and sets the text colour back to
                                  ' white.
                                  f.TabControl1.SelectedIndex = 1
                                  AnswerMessage(DialogResult.Yes)
                                  f.btnResetColors.PerformClick()
                                  Assert.Equal(Color.White.ToArgb(), f.csText.SelectedColor.ToArgb())
                                  f.btnOk.PerformClick()
                              End Sub)
        UI(Sub() Forms.frmController.btnOptions.PerformClick())
        UI(Sub()
               Assert.Equal(Keys.X, SBOptions("BallCompleted"))
               Assert.Equal(Color.White.ToArgb(), SBOptions.Color("Text").ToArgb())
               ' Setting C in memory and then loading from the registry brings back X, which shows
               ' OK wrote the options to the registry.
               SBOptions("BallCompleted") = Keys.C
               SBOptions.LoadFromRegistry(cAppName)
               Assert.Equal(Keys.X, SBOptions("BallCompleted"))
               ' The key is set back to C and saved, so later tests start from the default.
               SBOptions("BallCompleted") = Keys.C
               SBOptions.SaveToRegistry(cAppName)
           End Sub)
    End Sub
End Class
