''' <summary>
''' Renders the cricket scoreboard's batting, bowling and run-rate panels on one form, refreshing
''' whichever panel is current when the game raises BallDataChanged or when PanelStack1 is about to
''' switch panels. The batting and bowling screens walk the game's innings, half innings, overs and
''' balls to total figures for the current and previous players, then take team totals from
''' WicketsScoreAndOvers. Load subscribes to the game and creates the stretch helper, Shown creates
''' and optionally loads the window state, SizeChanged restretches and reapplies the option colours,
''' and FormClosed saves the window state. While a slide show plays, the panel stack is hidden and
''' the form background is made transparent. A scrolling text bar shows one message at a time and
''' hides itself when the scroll completes, and keys other than F11 are passed on to frmScoreboard.
''' </summary>
Friend Class frmSB128x64

    ''' <summary>
    ''' Stays Nothing until Load creates it, which is why SizeChanged checks it before stretching.
    ''' </summary>
    Dim m_oStretch As MD.Common.Stretch
    ''' <summary>
    ''' Created only in Shown, so FormClosed saves the window state only when Shown has run.
    ''' </summary>
    Dim m_oWindowState As MD.Common.WindowState
    ''' <summary>
    ''' Passed with the application name to the WindowState created in Shown.
    ''' </summary>
    Const cWindowName As String = "Scoreboard 128x64"
    ''' <summary>
    ''' Declared WithEvents so that the ShowStart and HideStart handlers below bind to it; New
    ''' creates it before InitializeComponent.
    ''' </summary>
    Friend WithEvents SlideShow As MD.Common.PowerPointSlides

#Region "Event Handlers"
    ''' <summary>
    ''' Attached to MyGame.BallDataChanged in Load; calling with no arguments refreshes whatever
    ''' panel the stack reports as current.
    ''' </summary>
    Private Sub BallDataChanged()
        UpdateCurrentPanel()
    End Sub

#End Region

#Region "Scoreboard Display Updates. All the screens are updated here."

    ''' <summary>
    ''' When called from CurrentPanelChanging, NewPanel is the panel about to be shown, so it takes
    ''' precedence over PanelStack1.CurrentPanel.
    ''' </summary>
    Friend Sub UpdateCurrentPanel(Optional ByVal PreviousPanel As MD.Common.PanelStackPanel = Nothing, Optional ByVal NewPanel As MD.Common.PanelStackPanel = Nothing)
        Dim CurrentPanel As MD.Common.PanelStackPanel = Me.PanelStack1.CurrentPanel

        If Not IsNothing(NewPanel) Then
            CurrentPanel = NewPanel
        End If

        ' Every screen reads through CurrentBall.ParentOver.ParentHalfInning, so nothing is drawn
        ' until a current ball exists. Panels are matched by Name, and any other panel, such as
        ' pspBlank, falls to Case Else and is left unchanged.
        If IsNothing(CurrentPanel) = False AndAlso IsNothing(modScoreboard.MyGame.CurrentBall) = False Then
            Select Case CurrentPanel.Name
                Case pspBatsman.Name
                    UpdateBattingScreen()
                Case pspBowler.Name
                    UpdateBowlingScreen()
                Case pspRunRate.Name
                    UpdateRunRateScreen()
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Shows the current and previous batsman of the current half inning, or "N/A" when either is
    ''' missing. Their numbers are then used to total runs and balls faced over the current inning.
    ''' </summary>
    Friend Sub UpdateBattingScreen()
        Me.lblBatsmanPeriod.Text = modScoreboard.MyGame.InningCountText()
        Me.lblBatsmanTeamName.TextFull = modScoreboard.MyGame.BattingTeamName()
        Dim Player1 As String = ""
        Dim Player2 As String = ""
        If IsNothing(modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent) = False Then
            Me.lblBatsmanPlayer1Name.TextFull = modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent.Name
            Player1 = modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent.Number
        Else
            Me.lblBatsmanPlayer1Name.TextFull = "N/A"
        End If
        If IsNothing(modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPrevious) = False Then
            Me.lblBatsmanPlayer2Name.TextFull = modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPrevious.Name
            Player2 = modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPrevious.Number
        Else
            Me.lblBatsmanPlayer2Name.TextFull = "N/A"
        End If

        Dim Player1Score As Long = 0
        Dim Player2Score As Long = 0
        Dim Player1BallsFaced As Long = 0
        Dim Player2BallsFaced As Long = 0

        ' Only the current inning is walked here, while the bowling screen walks every inning of
        ' the game.
        With modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.ParentInning
            For Each HalfInning As XMLClasses.InningHalf In .InningHalfs
                ' Only half innings in which the current batting team batted are counted.
                If HalfInning.BattingTeam = modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BattingTeam Then
                    For Each Over As XMLClasses.Over In HalfInning.Overs
                        For Each Ball As XMLClasses.Ball In Over.Balls
                            ' Player numbers are compared as strings; an empty one (no batsman)
                            ' matches no ball. A ball counts only when UseInCalc is set.
                            If ((Player1 <> "") AndAlso (Ball.BatsmanPlayerNumber = Player1)) And Ball.UseInCalc Then
                                ' A wide is not a ball faced, but its Score6s4s1s still adds to
                                ' the score. No-balls are counted as faced. For example, batsman
                                ' "7" scoring 4, then a wide with 0, then 1 gives a score of 5
                                ' from 2 balls faced.
                                If Ball.Wides = 0 Then
                                    Player1BallsFaced += 1
                                End If
                                Player1Score += Ball.Score6s4s1s
                            End If
                            If ((Player2 <> "") AndAlso (Ball.BatsmanPlayerNumber = Player2)) And Ball.UseInCalc Then
                                If Ball.Wides = 0 Then
                                    Player2BallsFaced += 1
                                End If
                                Player2Score += Ball.Score6s4s1s
                            End If
                        Next
                    Next
                End If
            Next
        End With
        ' The Long totals are converted implicitly to text for the labels.
        Me.lblBatsmanPlayer1Score.Text = Player1Score
        Me.lblBatsmanPlayer1BallsFaced.Text = Player1BallsFaced
        Me.lblBatsmanPlayer2Score.Text = Player2Score
        Me.lblBatsmanPlayer2BallsFaced.Text = Player2BallsFaced

        ' Team totals come from a fresh snapshot of the current game, shown as wickets/score. The
        ' same four values fill the matching labels on the bowling screen.
        Dim WicketsScoreAndOvers As WicketsScoreAndOvers = WicketsScoreAndOvers.CreateFromCurrentGame
        Me.lblBatsmanWicketsToPoints.Text = WicketsScoreAndOvers.WicketsForCurrentInningHalf & "/" & WicketsScoreAndOvers.ScoreForCurrentInningHalf
        Me.lblBatsmanOvers.Text = "Ov:" & WicketsScoreAndOvers.TotalOvers
        Me.lblBatsmanBowlingTeamEntireScore.Text = WicketsScoreAndOvers.BowlingTeamScoreForEntireGame

    End Sub

    ''' <summary>
    ''' Shows the current and previous bowler of the current half inning. Their figures are totalled
    ''' over every half inning, in any inning of MyGame, whose batting team matches the current
    ''' batting team.
    ''' </summary>
    Friend Sub UpdateBowlingScreen()
        Me.lblBowlerPeriod.Text = modScoreboard.MyGame.InningCountText()
        Me.lblBowlerTeamName.TextFull = modScoreboard.MyGame.BowlingTeamName()
        Dim Player1Number As String = ""

        If IsNothing(modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerCurrent) = False Then
            Me.lblBowlerPlayer1Name.TextFull = modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerCurrent.Name
            Player1Number = modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerCurrent.Number
        Else
            Me.lblBowlerPlayer1Name.TextFull = "N/A"
        End If

        Dim Player2Number As String = ""
        If IsNothing(modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerPrevious) = False Then
            Player2Number = modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerPrevious.Number
            Me.lblBowlerPlayer2Name.TextFull = modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerPrevious.Name

        Else
            Me.lblBowlerPlayer2Name.TextFull = "N/A"
        End If

        Dim Player1Wickets As Long = 0
        Dim Player2Wickets As Long = 0
        Dim Player1Runs As Long = 0
        Dim Player2Runs As Long = 0
        Dim Player1Balls As Long = 0
        Dim Player2Balls As Long = 0

        For Each Inning As XMLClasses.Inning In MyGame.Innings
            For Each InningHalf As XMLClasses.InningHalf In Inning.InningHalfs
                If InningHalf.BattingTeam = modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BattingTeam Then
                    For Each Over As XMLClasses.Over In InningHalf.Overs
                        For Each Ball As XMLClasses.Ball In Over.Balls
                            ' An empty Player1Number means no current bowler; the check stops balls
                            ' with a blank bowler number from being counted.
                            If ((Player1Number <> "") AndAlso (Ball.BowlerPlayerNumber = Player1Number)) And Ball.UseInCalc Then
                                ' Runs conceded include extras. A ball with Score6s4s1s 2 and
                                ' NoBalls 1 adds 3 runs but, by the check below, no legal ball.
                                Player1Runs += Ball.Score6s4s1s + Ball.NoBalls + Ball.Wides
                                ' Player1Balls counts legal deliveries only: balls with neither a
                                ' no-ball nor a wide. That count feeds BallsToOvers.
                                If (Ball.NoBalls = 0) And (Ball.Wides = 0) Then
                                    Player1Balls += 1
                                End If
                            End If
                            If ((Player2Number <> "") AndAlso (Ball.BowlerPlayerNumber = Player2Number)) And Ball.UseInCalc Then
                                Player2Runs += Ball.Score6s4s1s + Ball.NoBalls + Ball.Wides
                                If (Ball.NoBalls = 0) And (Ball.Wides = 0) Then
                                    Player2Balls += 1
                                End If
                            End If

                            'wickets
                            If Player1Number <> "" Then
                                For Each Wicket As XMLClasses.Wicket In Ball.Wickets
                                    ' Each wicket on the ball is checked through its ParentBall's
                                    ' bowler number. Run outs are not credited to the bowler, so a
                                    ' ball with one caught and one run out wicket adds 1.
                                    If (Wicket.ParentBall.BowlerPlayerNumber = Player1Number) And Ball.UseInCalc And Wicket.HowOut <> XMLClasses.HowOutEnum.RunOut Then
                                        Player1Wickets += 1
                                    End If
                                Next
                            End If
                            ' The second bowler's wickets are tallied independently, by the same
                            ' rule as the first bowler's.
                            If Player2Number <> "" Then
                                For Each Wicket As XMLClasses.Wicket In Ball.Wickets
                                    If (Wicket.ParentBall.BowlerPlayerNumber = Player2Number) And Ball.UseInCalc And Wicket.HowOut <> XMLClasses.HowOutEnum.RunOut Then
                                        Player2Wickets += 1
                                    End If
                                Next
                            End If
                        Next
                    Next
                End If
            Next
        Next

        ' Bowler figures are shown as wickets, a slash and a space, then runs, for example "2/
        ' 31". The team total has no space after its slash.
        Me.lblBowlerPlayer1WicketsToPoints.Text = Player1Wickets & "/ " & Player1Runs
        Me.lblBowlerPlayer2WicketsToPoints.Text = Player2Wickets & "/ " & Player2Runs
        ' BallsToOvers receives only the legal ball counts gathered above.
        Me.lblBowlerPlayer1Overs.Text = modScoreboard.BallsToOvers(Player1Balls)
        Me.lblBowlerPlayer2Overs.Text = modScoreboard.BallsToOvers(Player2Balls)


        Dim WicketsScoreAndOvers As WicketsScoreAndOvers = WicketsScoreAndOvers.CreateFromCurrentGame
        Me.lblBowlerWicketsToPoints.Text = WicketsScoreAndOvers.WicketsForCurrentInningHalf & "/" & WicketsScoreAndOvers.ScoreForCurrentInningHalf
        Me.lblBowlerOvers.Text = "Ov:" & WicketsScoreAndOvers.TotalOvers
        Me.lblBowlerBowlingTeamEntireScore.Text = WicketsScoreAndOvers.BowlingTeamScoreForEntireGame

    End Sub

    Friend Sub UpdateRunRateScreen()

    End Sub

#End Region

#Region "Initialisation"
    ''' <summary>
    ''' Prepare the form for display. It sets graphics per the current options.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ApplyOptions()
        ' Every colour is looked up by key in SBOptions. SizeChanged calls this after each
        ' stretch, so these settings are reapplied on every resize.
        Me.BackColor = SBOptions.Color("FormBackground")
        Me.lblBatsmanPeriod.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBatsmanTeamName.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBF.ForeColor = modScoreboard.SBOptions.Color("BF")
        Me.lblBatsmanPlayer1Name.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBatsmanPlayer2Name.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBatsmanPlayer1Score.ForeColor = modScoreboard.SBOptions.Color("BatsmanScores")
        Me.lblBatsmanPlayer2Score.ForeColor = modScoreboard.SBOptions.Color("BatsmanScores")
        Me.lblBatsman1Slash.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBatsman2Slash.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBatsmanPlayer1BallsFaced.ForeColor = modScoreboard.SBOptions.Color("BallsFaced")
        Me.lblBatsmanPlayer2BallsFaced.ForeColor = modScoreboard.SBOptions.Color("BallsFaced")
        Me.lblBatsmanWicketsToPoints.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBatsmanBowlingTeamEntireScore.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBatsmanOvers.ForeColor = modScoreboard.SBOptions.Color("Overs")

        Me.lblBowlerPeriod.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBowlerTeamName.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBowlerPlayer1Name.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBowlerPlayer2Name.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBowlerPlayer1WicketsToPoints.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBowlerPlayer2WicketsToPoints.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBowlerPlayer1Overs.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBowlerPlayer2Overs.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBowlerWicketsToPoints.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBowlerBowlingTeamEntireScore.ForeColor = modScoreboard.SBOptions.Color("Text")
        Me.lblBowlerOvers.ForeColor = modScoreboard.SBOptions.Color("Overs")
        tsScrollingText.BackColor = modScoreboard.SBOptions.Color("ScrollingTextBackColor")
        ' The scroll font is rebuilt from the options and given the bar's current font size, so a
        ' size set by stretching carries over.
        tsScrollingText.Font = modScoreboard.TextScrollFontFromOptionStore(modScoreboard.SBOptions, tsScrollingText.Font.Size)
        ' The slide show folder comes from the options text store and is reassigned on every
        ' ApplyOptions call.
        SlideShow.SlideShowPath = modScoreboard.SBOptions.Text("SlideShowPath")
    End Sub

    Private Sub frmSB128x64_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
    End Sub

    Private Sub frmSB128x64_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If m_oWindowState IsNot Nothing Then
            m_oWindowState.Save()
        End If
    End Sub

    Private Sub frmSB128x64_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The closing event arguments go to frmScoreboard.CloseScoreboard so that routine can act
        ' on this form's close.
        Call frmScoreboard.CloseScoreboard(e)
    End Sub

    Private Sub frmSB128x64_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            ' F11 toggles full screen for this form only. All other keys are forwarded to
            ' frmScoreboard's handler, so its shortcuts still work while this form has focus.
            Case Keys.F11
                m_oWindowState.FlipFullScreen()

            Case Else
                Call frmScoreboard.frmScoreboard_KeyDown(sender, e)

        End Select

    End Sub
    Private Sub frmSB128x64_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Key releases are forwarded unconditionally, including F11.
        Call frmScoreboard.frmScoreboard_KeyUp(sender, e)
    End Sub

    Private Sub frmSB128x64_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' From here on, every ball data change in the game refreshes this form's current panel.
        AddHandler modScoreboard.MyGame.BallDataChanged, AddressOf BallDataChanged

        ' RecordProps runs once here, before any StretchProps call from SizeChanged.
        m_oStretch = New MD.Common.Stretch(Me, Nothing)
        m_oStretch.RecordProps()
    End Sub

    Private Sub frmSB128x64_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The window state object always exists after Shown, but saved placement is restored only
        ' when the SaveWindowState option is on.
        m_oWindowState = New MD.Common.WindowState("Cricket Scoreboard Pro", cWindowName, Me)
        If modScoreboard.SaveWindowState Then
            m_oWindowState.Load()
        End If
    End Sub

    Private Sub frmSB128x64_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        ' SizeChanged can be raised before Load has created the stretch helper, and such calls are
        ' skipped.
        If Not IsNothing(m_oStretch) Then
            m_oStretch.StretchProps(Nothing)

            Me.ApplyOptions()
        End If

    End Sub

    Private Sub SlideShow_HideStart() Handles SlideShow.HideStart
        ' Shows the panels again and clears TransparencyKey, because Nothing sets the Color
        ' structure to its empty value.
        Me.PanelStack1.Visible = True
        TransparencyKey = Nothing
    End Sub
    Private Sub SlideShow_ShowStart() Handles SlideShow.ShowStart
        Me.PanelStack1.Visible = False
        ' The key equals the FormBackground colour that ApplyOptions gives BackColor, so the form
        ' background turns transparent while the slides show.
        TransparencyKey = modScoreboard.SBOptions.Color("FormBackground")
    End Sub

    Private Sub ScrollText_SizeChanged(sender As Object, e As EventArgs)

    End Sub

#End Region

#Region "Resize and move handlers."

    Private Sub PanelStack1_CurrentPanelChanging(PreviousPanel As MD.Common.PanelStackPanel, NewPanel As MD.Common.PanelStackPanel) Handles PanelStack1.CurrentPanelChanging
        ' Forwards both panels so the incoming panel is filled before it becomes visible.
        UpdateCurrentPanel(PreviousPanel, NewPanel)
    End Sub

#End Region

    Public Sub New()
        ' SlideShow must exist before InitializeComponent so the WithEvents handlers have an
        ' instance to bind to. Starting on pspBlank means no data panel is drawn until the stack
        ' changes.
        SlideShow = New MD.Common.PowerPointSlides

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        PanelStack1.CurrentPanel = Me.pspBlank
    End Sub


    Friend Sub SetScrollingTextSetSpeedDelay(ByVal NewSpeedDelay As Long)

        ' The delay is scaled to 60 percent, so 100 becomes 60.
        Me.tsScrollingText.SpeedDelay = NewSpeedDelay * 0.6

    End Sub

    ''' <summary>
    ''' Clears both visible and pending messages as well as hiding the bar. IsScrollingText reports
    ''' false afterwards.
    ''' </summary>
    Friend Sub ScrollingTextHide()
        Me.tsScrollingText.Visible = False
        Me.tsScrollingText.ClearMessagesVisible()
        Me.tsScrollingText.ClearMessagesPending()
    End Sub
    Friend Sub ScrollingTextShow(ByVal Text As String)
        ' Brought to the front so the bar is drawn over the panel stack.
        Me.tsScrollingText.BringToFront()
        Me.tsScrollingText.Visible = True
        Me.tsScrollingText.ScrollOnce(Text, modScoreboard.SBOptions.Color("ScrollingTextForeColor"))
    End Sub

    Private Sub tsScrollingText_ScrollComplete(sender As Object) Handles tsScrollingText.ScrollComplete
        ' Each ScrollingTextShow message therefore scrolls once, and the bar then hides and
        ' empties itself.
        Me.ScrollingTextHide()
    End Sub

    Friend Function IsScrollingText() As Boolean
        Return Me.tsScrollingText.Visible
    End Function

    Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
        ' Scale shapes as well as controls when form Is scaled.
        MD.Common.CommonFunctions.ScaleShapes(Me.ShapeContainer1, factor, specified)
        ' Each of the three shape containers gets the same factor and bounds before the base class
        ' scales the controls.
        MD.Common.CommonFunctions.ScaleShapes(Me.ShapeContainer2, factor, specified)
        MD.Common.CommonFunctions.ScaleShapes(Me.ShapeContainer3, factor, specified)
        MyBase.ScaleControl(factor, specified)
    End Sub

End Class
