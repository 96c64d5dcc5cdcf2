''' <summary>
''' Models a cricket match as a tree of Game, Inning, InningHalf, Over and Ball objects, with Wicket
''' records hanging off each ball, and keeps the controller form in step with it. Every child keeps
''' a reference to its parent. Each BallDataChangedSub call climbs that chain to the Game, which
''' raises BallDataChanged. The Game's CurrentBall is the shared cursor that most methods read.
''' Adding a half-inning, over or ball always ends with a fresh ball becoming CurrentBall, and the
''' Previous* methods walk back up the tree, removing the nodes they leave. A ball only counts
''' toward team scores once NextBall has marked it saved; PreviousBall can reset that mark.
''' </summary>
Friend Class XMLClasses
    Public Enum TeamEnum
        Home
        Visitor
    End Enum

    Public Class Game
        Public RosterH As Roster
        Public RosterV As Roster
        Public TeamNameH As String = ""
        Public TeamNameV As String = ""
        ''' <summary>
        ''' Raised by the CurrentBall setter and by every BallDataChangedSub that bubbles up from a
        ''' ball, over, half-inning or inning.
        ''' </summary>
        Public Event BallDataChanged()
        ''' <summary>
        ''' End point of the BallDataChangedSub chain: Ball, Over, InningHalf and Inning each
        ''' forward to their parent until this raises the event once.
        ''' </summary>
        Friend Sub BallDataChangedSub()
            RaiseEvent BallDataChanged()
        End Sub

        ''' <summary>
        ''' Builds the ordinal label shown for the current inning from the number of innings in the
        ''' game.
        ''' </summary>
        Friend Function InningCountText() As String
            InningCountText = ""

            ' With no current ball the count defaults to 1, so a game with no innings still reads
            ' "1ST". Otherwise the count is the size of the game's Innings list, reached through
            ' the ball's parent chain.
            Dim Count As Long = If(IsNothing(CurrentBall), 1, CurrentBall.ParentOver.ParentHalfInning.ParentInning.ParentGame.Innings.Count)

            Select Case Count
                Case 1
                    InningCountText = "1ST"
                Case 2
                    InningCountText = "2ND"
                Case 3
                    InningCountText = "3RD"
                Case 4
                    InningCountText = "4TH"
                Case 5
                    InningCountText = "5TH"
                Case 6
                    InningCountText = "6TH"
                Case 7
                    InningCountText = "7TH"
                Case 8
                    InningCountText = "8TH"
                Case 9
                    InningCountText = "9TH"
                ' Counts above 9 all get "TH" appended to the number, e.g. 12 gives "12TH".
                Case Else
                    InningCountText = Count & "TH"
            End Select
        End Function

        ''' <summary>
        ''' Looks up a team name by side. The two enum values cover every valid input, so the
        ''' exception only fires for a value outside TeamEnum.
        ''' </summary>
        Friend Function BattingTeamNameFromTeam(ByVal Team As TeamEnum) As String
            Select Case Team
                Case TeamEnum.Home
                    Return TeamNameH
                Case TeamEnum.Visitor
                    Return TeamNameV
                Case Else
                    Throw New Exception("BattingTeamNameFromTeam: could not find team name.")
            End Select
        End Function

        ''' <summary>
        ''' Backing field for the cursor. Every write goes through the property so listeners hear
        ''' about it.
        ''' </summary>
        Private mCurrentBall As Ball
        Friend Property CurrentBall() As Ball
            Get
                Return mCurrentBall
            End Get
            Set(ByVal value As Ball)
                mCurrentBall = value
                RaiseEvent BallDataChanged()
            End Set
        End Property

        ''' <summary>
        ''' A second half-inning may be added only while the side batting first is at the crease.
        ''' With no current ball (fresh game) the answer is True.
        ''' </summary>
        Public Function AllowNextHalfInning() As Boolean
            If IsNothing(CurrentBall) Then
                Return True
            Else
                If CurrentBall.ParentOver.ParentHalfInning.BattingTeam = CurrentBall.ParentOver.ParentHalfInning.ParentInning.ParentGame.TeamBattingFirst Then
                    Return True
                Else
                    Return False
                End If
            End If
        End Function

        ''' <summary>
        ''' A new inning may start only once the side batting second is in. This stops AddInning
        ''' from opening a new inning while the first half is still in play.
        ''' </summary>
        Public Function AllowNextInning() As Boolean
            If IsNothing(CurrentBall) Then
                Return True
            Else
                If CurrentBall.ParentOver.ParentHalfInning.BattingTeam = CurrentBall.ParentOver.ParentHalfInning.ParentInning.ParentGame.TeamBattingSecond Then
                    Return True
                Else
                    Return False
                End If
            End If
        End Function

        ''' <summary>
        ''' Dereferences CurrentBall without a check, so it needs a current ball. NewGame guarantees
        ''' one after it returns.
        ''' </summary>
        Public Function BattingTeamName() As String
            Select Case CurrentBall.ParentOver.ParentHalfInning.BattingTeam
                Case TeamEnum.Home
                    Return TeamNameH
                Case TeamEnum.Visitor
                    Return TeamNameV
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>
        ''' Mirror of BattingTeamName: returns the opposite side's name for the current half-inning.
        ''' </summary>
        Public Function BowlingTeamName() As String
            Select Case CurrentBall.ParentOver.ParentHalfInning.BattingTeam
                Case TeamEnum.Home
                    Return TeamNameV
                Case TeamEnum.Visitor
                    Return TeamNameH
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>
        ''' Resets the model and screen, then opens the first inning, whose first half, over and
        ''' ball make a new CurrentBall.
        ''' </summary>
        Public Sub NewGame(ByVal TeamNameH As String, ByVal TeamNameV As String, ByVal RosterH As Roster, ByVal RosterV As Roster, ByVal TeamBattingFirst As TeamEnum, ByVal TossWonBy As TeamEnum)
            'reset underlying home game
            Innings.Clear()
            ' Must be cleared before AddInning runs, so that AllowNextInning sees no ball and
            ' returns True instead of consulting a ball from the old game. Setting it also raises
            ' BallDataChanged.
            CurrentBall = Nothing

            Me.TeamNameH = TeamNameH
            Me.TeamNameV = TeamNameV
            Me.RosterH = RosterH
            Me.RosterV = RosterV
            Me.TeamBattingFirst = TeamBattingFirst
            Me.TossWonBy = TossWonBy

            'reset screen
            frmController.txtTeamNameHome.Text = TeamNameH
            frmController.txtTeamNameVisitor.Text = TeamNameV

            ' Scores are reset to literal zeros here. Later values come from whatever handles the
            ' change events.
            frmController.txtScoreHome.Text = "0"
            frmController.txtScoreVisitor.Text = "0"

            'start first innings
            AddInning()

            ' Raises BallDataChanged once more, after the form fields above are set.
            BallDataChangedSub()
        End Sub

        Public Sub Initialize()
        End Sub

        ''' <summary>
        ''' Commits the current ball and advances the cursor. It marks the ball saved, records it in
        ''' the grid, and adds either the next ball or a new over. It then replaces any batsman
        ''' flagged as out.
        ''' </summary>
        Friend Sub NextBall()
            ' Takes effect only while the ball's saved state is still undecided; an already
            ' decided ball keeps its state.
            CurrentBall.SavedTransOnce = True 'this can only called once sucessfully
            CurrentBall.AddToGrid() 'save current score. 

            'check for next over/innings/halfinning
            If CurrentBall.BallNumber < 5 Then
                ' BallNumber is zero-based, so balls 0 to 4 get a sibling in the same over. Ball
                ' 5, the sixth, triggers AddOver, which starts a new over whose first ball becomes
                ' current.
                CurrentBall.ParentOver.AddBall()
            Else
                CurrentBall.ParentOver.ParentHalfInning.AddOver()
            End If

            ' Runs after the add so that clearing the entry control does not feed values back into
            ' the ball just saved.
            frmController.UcBall1.ClearValues() 'clear unsaved score. Must be after AddBall
            frmController.btnWicket.Enabled = True 'make sure wicket button is enabled

            'running into future: need to reaccess myGame.CurrentBall. Hence myGame.CurrentBall. any free variables will have changed reference

            'new batsman
            If modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrentWicketed Then
                'Batsman facing retires, load next batsmen
                modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent = modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.NextBatsman
            End If

            ' Checked after the facing batsman has been replaced. NextBatsman excludes whoever is
            ' now BatsmanCurrent, so if both are out the two get different players. Each setter
            ' also clears its own wicketed flag.
            If modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPreviousWicketed Then
                'Batsman facing retires, load next batsmen
                modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPrevious = modScoreboard.MyGame.CurrentBall.ParentOver.ParentHalfInning.NextBatsman
            End If
        End Sub

        ''' <summary>
        ''' Returns True when the caller may go ahead. That is the case when the current ball has no
        ''' points and no wickets, or when the user answers Yes to discarding them. No and Cancel
        ''' return False.
        ''' </summary>
        Friend Function DeleteUnsavedTrans(ByVal ButtonTextPressed As String) As Boolean
            ' BattingTeamPoints includes extras, so a ball with only a wide still counts as having
            ' unsaved data.
            If (CurrentBall.BattingTeamPoints > 0 Or CurrentBall.Wickets.Count > 0) Then
                ' DefaultButton2 makes No the default, so pressing Enter keeps the data.
                Select Case MsgBox("Do you want to " & ButtonTextPressed & " without saving the score and/or wickets?" & vbNewLine & vbNewLine & "To save click 'No', then click 'Ball Completed'", MsgBoxStyle.YesNoCancel + MsgBoxStyle.DefaultButton2) 'vbOKOnly //DefaultButton2 (No) is set as default. 'vbInformation
                    ' The Abort, Retry and Ignore branches below return nothing, so the function
                    ' falls back to Boolean's default of False.
                    Case DialogResult.Yes
                        'Yes pressed, do differnt options here
                        Return True
                    Case DialogResult.No
                        'No pressed
                        Return False
                    Case DialogResult.Cancel
                        'Cancel pressed
                        Return False
                    Case DialogResult.Abort
                        'Abort pressed
                    Case DialogResult.Retry
                        'Retry pressed
                    Case DialogResult.Ignore
                        'Ignore pressed
                End Select
            Else
                ' Nothing to lose, so no prompt is shown.
                Return True
            End If
        End Function

        ''' <summary>
        ''' Moves play to the second half of the current inning after the user confirms discarding
        ''' unsaved data.
        ''' </summary>
        Friend Sub SwitchBattingTeam()
            If DeleteUnsavedTrans("switch batting team") = False Then
                Exit Sub
            End If

            ' Marks the current ball NotSaved if it was undecided, so UseInCalc excludes it from
            ' TeamScores. The ball stays in its over.
            CurrentBall.SavedTransOnce = False 'you are undoing last ball
            frmController.UcBall1.ClearValues() 'clear the undo values
            ' Passing False means a half is added only when AllowNextHalfInning agrees. Otherwise
            ' AddInningHalf returns the current half and play stays where it is.
            CurrentBall.ParentOver.ParentHalfInning.ParentInning.AddInningHalf(False) 'switch batting team
        End Sub

        ''' <summary>
        ''' Same confirm, mark and clear sequence as SwitchBattingTeam, but AddInning only opens a
        ''' new inning when the side batting second is in.
        ''' </summary>
        Friend Sub NextInning()
            If DeleteUnsavedTrans("go to next inning") = False Then
                Exit Sub
            End If

            CurrentBall.SavedTransOnce = False 'you are undoing last ball
            frmController.UcBall1.ClearValues() 'clear the undo values
            AddInning()
        End Sub

        ''' <summary>
        ''' Derived from TeamBattingFirst, so the two sides can never both be "first".
        ''' </summary>
        Friend Function TeamBattingSecond() As TeamEnum
            If TeamBattingFirst = TeamEnum.Home Then
                Return TeamEnum.Visitor
            Else
                Return TeamEnum.Home

            End If
        End Function

        ''' <summary>
        ''' Per-side run totals returned together by TeamScores.
        ''' </summary>
        Public Structure TeamScoresStruct
            Public ScoreH As Long
            Public ScoreV As Long
        End Structure

        ''' <summary>
        ''' Recomputed on every read by walking the whole tree. Example: a home half with saved
        ''' balls worth 4 and 6 and an unsaved current ball worth 1 gives ScoreH 10.
        ''' </summary>
        Friend ReadOnly Property TeamScores() As TeamScoresStruct
            Get
                Dim ScoreH As Long = 0
                Dim ScoreV As Long = 0

                For Each Inning In Innings
                    For Each InningHalf In Inning.InningHalfs
                        For Each Over In InningHalf.Overs
                            For Each Ball In Over.Balls
                                ' Only balls that UseInCalc marks as saved count. The side is
                                ' taken from each ball's own half-inning, not from the current
                                ' ball.
                                If Ball.ParentOver.ParentHalfInning.BattingTeam = TeamEnum.Home And Ball.UseInCalc() Then
                                    ScoreH += Ball.BattingTeamPoints
                                ElseIf Ball.ParentOver.ParentHalfInning.BattingTeam = TeamEnum.Visitor And Ball.UseInCalc() Then
                                    ScoreV += Ball.BattingTeamPoints
                                End If
                            Next
                        Next
                    Next
                Next

                Return New TeamScoresStruct With {.ScoreH = ScoreH, .ScoreV = ScoreV}
            End Get
        End Property

        Public Event ScoresChanged()
        Public Event InningChanged()
        Public Event SwitchedBattingTeam()
        Public Event OverChanged()

        ''' <summary>
        ''' Fixed by NewGame and used to pick each half's batting side: the first half gets this
        ''' side, the second gets the other.
        ''' </summary>
        Public TeamBattingFirst As TeamEnum
        Public TossWonBy As TeamEnum
        ''' <summary>
        ''' InningNumber is one-based, so the inning at index i has InningNumber i + 1.
        ''' PreviousInning depends on this.
        ''' </summary>
        Public Innings As New List(Of Inning)

        ''' <summary>
        ''' Opens a new inning with its first half when allowed. Otherwise it returns the inning
        ''' holding the current ball, which requires a current ball to exist.
        ''' </summary>
        Friend Function AddInning() As Inning
            If AllowNextInning() Then
                Dim MyInning = New Inning(Me)
                ' One-based numbering keeps InningNumber - 1 equal to the list index used by
                ' PreviousInning.
                MyInning.InningNumber = Innings.Count + 1
                Innings.Add(MyInning)
                ' True forces the first half in regardless of AllowNextHalfInning, so a new inning
                ' always starts with a batting side.
                MyInning.AddInningHalf(True) 'first half of inning
                Return MyInning
            End If

            Return CurrentBall.ParentOver.ParentHalfInning.ParentInning
        End Function
    End Class

    ''' <summary>
    ''' One over of a half-inning. OverNumber is zero-based and equals the over's index in its
    ''' half's Overs list.
    ''' </summary>
    Public Class Over
        Friend ParentHalfInning As InningHalf
        Private mBattingTeamPoints As Long = 0
        Public OverNumber As Long = 0

        ''' <summary>
        ''' Balls are kept in order; each ball's BallNumber matches its index here, which
        ''' PreviousBall relies on when removing by number.
        ''' </summary>
        Public Balls As New List(Of Ball)
        Friend Sub BallDataChangedSub()
            ParentHalfInning.BallDataChangedSub()
        End Sub

        Public ReadOnly Property BattingTeamPoints()
            Get
                Return mBattingTeamPoints
            End Get
        End Property

        Public Sub New(ByVal InningHalf As InningHalf)
            ParentHalfInning = InningHalf
        End Sub

        ''' <summary>
        ''' Appends a ball, copies the half-inning's current batsman and bowler numbers onto it, and
        ''' makes it the game's current ball.
        ''' </summary>
        Public Function AddBall() As Ball
            Dim MyBall = New Ball(Me)
            ' Taken before Add, so the first ball is 0. NextBall's < 5 test therefore allows six
            ' balls per over.
            MyBall.BallNumber = Balls.Count
            Balls.Add(MyBall)

            'carry the current players onto the new ball
            If Not IsNothing(MyBall.ParentOver.ParentHalfInning.BatsmanCurrent) Then
                ' Left unset when no batsman is assigned yet, for example when the roster is
                ' empty.
                MyBall.BatsmanPlayerNumber = MyBall.ParentOver.ParentHalfInning.BatsmanCurrent.Number
            End If

            If Not IsNothing(MyBall.ParentOver.ParentHalfInning.BowlerCurrent) Then
                MyBall.BowlerPlayerNumber = MyBall.ParentOver.ParentHalfInning.BowlerCurrent.Number
            End If

            ' Goes through the CurrentBall setter, so BallDataChanged fires for the new ball.
            ParentHalfInning.ParentInning.ParentGame.CurrentBall = MyBall
            Return MyBall
        End Function

        ''' <summary>
        ''' Returns the over before this one and removes this over from its half-inning. When this
        ''' is the half's first over, the previous over comes from the previous half-inning, which
        ''' itself removes this half.
        ''' </summary>
        Public Function PreviousOver() As Over
            Dim MyPreviousOver As Over
            Dim CurrentOverNumber As Long = OverNumber

            If CurrentOverNumber > 0 Then
                ' OverNumber doubles as the list index, so the previous over sits at OverNumber -
                ' 1.
                MyPreviousOver = ParentHalfInning.Overs.Item(CurrentOverNumber - 1)
            Else
                ' PreviousHalfInning removes the current half from its inning as a side effect, so
                ' stepping back across a half boundary drops the whole half.
                Dim MyPreviousHalfInning As InningHalf = ParentHalfInning.PreviousHalfInning
                MyPreviousOver = MyPreviousHalfInning.Overs.Item(MyPreviousHalfInning.Overs.Count - 1)
            End If

            ' Removes this over by index. This is valid only while OverNumber still equals its
            ' position in Overs.
            ParentHalfInning.Overs.RemoveAt(CurrentOverNumber)
            BallDataChangedSub()
            Return MyPreviousOver
        End Function
    End Class

    ''' <summary>
    ''' One delivery. It keeps the run and extras counts, the wickets taken on it, the batsman and
    ''' bowler numbers, and whether it has been committed.
    ''' </summary>
    Public Class Ball
        Friend ParentOver As Over
        Private mBatsmanPlayerNumber As String
        Private mBowlerPlayerNumber As String
        Private mBattingTeamPoints As Long = 0
        ''' <summary>
        ''' Zero-based position within ParentOver.Balls.
        ''' </summary>
        Public BallNumber As Long = 0
        Private mScore6s As Long = 0
        Private mScore4s As Long = 0
        Private mScore1s As Long = 0
        Public mNoBalls As Long = 0
        Public mWides As Long = 0
        Public mLegByes As Long = 0
        Public mByes As Long = 0
        Public Wickets As New List(Of Wicket)
        ''' <summary>
        ''' Tri-state commit flag. It starts Unknown, is fixed once to Saved or NotSaved through
        ''' SavedTransOnce, and only SavedTransUndo returns it to Unknown.
        ''' </summary>
        Private Enum SavedTransEnum
            Unknown = 0
            Saved = 1
            NotSaved = -1
        End Enum
        Private mSavedTrans As SavedTransEnum = SavedTransEnum.Unknown
        Friend Sub BallDataChangedSub()
            ParentOver.BallDataChangedSub()
        End Sub

        Friend ReadOnly Property BattingTeamPoints() As Long
            Get
                Return mBattingTeamPoints
            End Get
        End Property

        Public Sub New(ByVal Over As Over)
            ParentOver = Over
        End Sub

        ''' <summary>
        ''' Runs from hits only: sixes times 6, fours times 4, plus singles. Extras are excluded.
        ''' </summary>
        Friend Function Score6s4s1s() As Long
            Score6s4s1s = (Score6s * 6) + (Score4s * 4) + Score1s
        End Function

        ''' <summary>
        ''' Ors the four Long counts bitwise, then converts to Boolean, so any non-zero extra gives
        ''' True. For example NoBalls 1 and Wides 2 give 3, which is True.
        ''' </summary>
        Friend Function Extras() As Boolean
            Extras = NoBalls Or Wides Or LegByes Or Byes
        End Function

        ''' <summary>
        ''' Only a ball marked Saved by NextBall counts. Unknown and NotSaved balls are left out of
        ''' TeamScores.
        ''' </summary>
        Friend Function UseInCalc() As Boolean
            If mSavedTrans = SavedTransEnum.Saved Then
                Return True
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Used after stepping back to a ball, so that NextBall can commit it again.
        ''' </summary>
        Friend Sub SavedTransUndo()
            mSavedTrans = SavedTransEnum.Unknown
        End Sub

        ''' <summary>
        ''' The getter reports whether the state has been decided. The setter only acts from
        ''' Unknown, which makes the first write win.
        ''' </summary>
        Friend Property SavedTransOnce() As Boolean
            Get
                If mSavedTrans = SavedTransEnum.Unknown Then
                    Return False 'should never be called
                Else
                    Return True
                End If
            End Get
            Set(ByVal value As Boolean)
                If mSavedTrans = SavedTransEnum.Unknown Then 'once set, cant change this
                    If value = True Then
                        mSavedTrans = SavedTransEnum.Saved
                    Else
                        mSavedTrans = SavedTransEnum.NotSaved
                    End If
                End If
            End Set
        End Property

        ''' <summary>
        ''' Writes the backing fields directly so points are recalculated and the change event
        ''' raised once, instead of once per property setter.
        ''' </summary>
        Friend Sub Scores(ByVal Score6s As Long, ByVal Score4s As Long, ByVal Score1s As Long, ByVal Wides As Long, ByVal NoBalls As Long, ByVal Byes As Long, ByVal LegByes As Long)
            mScore6s = Score6s
            mScore4s = Score4s
            mScore1s = Score1s

            mWides = Wides
            mNoBalls = NoBalls
            mByes = Byes
            mLegByes = LegByes

            RecalculatePoints()
        End Sub

        ''' <summary>
        ''' Uses the property setters, so each reset recalculates and raises a change. The final
        ''' call covers the whole reset again.
        ''' </summary>
        Public Sub ClearAllPoints()
            Score6s = 0
            Score4s = 0
            Score1s = 0

            Byes = 0
            LegByes = 0
            Wides = 0
            NoBalls = 0

            ' Runs after all counts are zero, giving BattingTeamPoints 0.
            RecalculatePoints()
        End Sub

        ''' <summary>
        ''' UndoLastEvent steps back past unsaved balls to the last saved one. ClearUnsavedTrans
        ''' steps back exactly one ball.
        ''' </summary>
        Public Enum UndoTypeEnum
            UndoLastEvent = 1
            ClearUnsavedTrans = 2

        End Enum

        ''' <summary>
        ''' Steps the game's cursor back and removes the ball it leaves. It then drops the last grid
        ''' row and loads the reached ball into the entry control. Example: balls 0 and 1 saved and
        ''' ball 2 current; UndoLastEvent moves to ball 1, removes ball 2, and stops because ball 1
        ''' is saved.
        ''' </summary>
        Public Sub PreviousBall(ByVal UndoType As UndoTypeEnum)
            Dim TimesLooped As Long

            ' Each pass moves one ball back. Crossing an over boundary goes through PreviousOver,
            ' which removes the emptied over and possibly its half-inning and inning.
            Do
                TimesLooped = 0 'some initialization
                ' The ball being left, captured before the cursor moves so it can be removed from
                ' its over afterwards.
                Dim MyPreviousBall = modScoreboard.MyGame.CurrentBall
                Dim BallNumber = modScoreboard.MyGame.CurrentBall.BallNumber
                ' BallNumber equals the list index, so the previous ball in the same over sits at
                ' BallNumber - 1.
                If BallNumber > 0 Then
                    'previous ball in same over
                    modScoreboard.MyGame.CurrentBall = modScoreboard.MyGame.CurrentBall.ParentOver.Balls(BallNumber - 1)
                Else
                    'first ball in over, goto last ball in previous over
                    Dim PreviousOver = modScoreboard.MyGame.CurrentBall.ParentOver.PreviousOver
                    ' After PreviousOver the cursor lands on the last ball of the prior over,
                    ' which has already been removed from its half.
                    modScoreboard.MyGame.CurrentBall = PreviousOver.Balls(PreviousOver.Balls.Count - 1)
                End If

                TimesLooped += 1
                ' Removes the left ball from its own over, even when that over has just been
                ' detached from its half.
                MyPreviousBall.ParentOver.Balls.RemoveAt(BallNumber)
            Loop While UndoType = UndoTypeEnum.UndoLastEvent And modScoreboard.MyGame.CurrentBall.UseInCalc() = False

            'remove bottom row of grid
            RecalculatePoints()
            'removing points etc takes 1 level, extra && extra-Points can mean undo more than 1 level 
            'prevent going into higher levels of lower inning halfs and overs when UseInCalc = false

            frmController.dgvTrans.Rows.RemoveAt(frmController.dgvTrans.Rows.Count - 1)

            'set current score on screen
            frmController.UcBall1.SetValuesFromBall(modScoreboard.MyGame.CurrentBall) 'need MyGame.CurrentBall here. if at current ball, this will merge conflicts points etc

            ' Resets the reached ball to Unknown so it no longer counts in TeamScores and can be
            ' committed again by NextBall.
            modScoreboard.MyGame.CurrentBall.SavedTransUndo()
            BallDataChangedSub()
        End Sub

        ''' <summary>
        ''' True only when every run and extras count is zero and the ball has no wickets.
        ''' </summary>
        Public Function Empty() As Boolean
            Empty = Score6s = 0 And Score4s = 0 And Score1s = 0 And Byes = 0 And LegByes = 0 And NoBalls = 0 And Wides = 0 And Wickets.Count = 0
        End Function

        Public Property BatsmanPlayerNumber() As String
            Get
                Return mBatsmanPlayerNumber
            End Get
            Set(ByVal value As String)
                mBatsmanPlayerNumber = value
            End Set
        End Property

        Public Property BowlerPlayerNumber() As String
            Get
                Return mBowlerPlayerNumber
            End Get
            Set(ByVal value As String)
                mBowlerPlayerNumber = value
            End Set
        End Property

        ''' <summary>
        ''' Creates a wicket linked back to this ball and stores it. Wickets are counted in the grid
        ''' and scanned by PlayerWicketed.
        ''' </summary>
        Public Function AddNewWicket() As Wicket
            Dim MyWicket = New Wicket(Me)
            Wickets.Add(MyWicket)
            Return MyWicket
        End Function

        ''' <summary>
        ''' Each count setter below recalculates BattingTeamPoints and raises BallDataChanged.
        ''' </summary>
        Public Property Score6s() As Long
            Get
                Return mScore6s
            End Get
            Set(ByVal value As Long)
                mScore6s = value
                RecalculatePoints()
            End Set
        End Property

        Public Property Score4s() As Long
            Get
                Return mScore4s
            End Get
            Set(ByVal value As Long)
                mScore4s = value
                RecalculatePoints()
            End Set
        End Property

        Public Property Score1s() As Long
            Get
                Return mScore1s
            End Get
            Set(ByVal value As Long)
                mScore1s = value
                RecalculatePoints()
            End Set
        End Property

        Public Property NoBalls() As Long
            Get
                Return mNoBalls
            End Get
            Set(ByVal value As Long)
                mNoBalls = value
                RecalculatePoints()
            End Set
        End Property

        Public Property Wides() As Long
            Get
                Return mWides
            End Get
            Set(ByVal value As Long)
                mWides = value
                RecalculatePoints()
            End Set
        End Property

        Public Property LegByes() As Long
            Get
                Return mLegByes
            End Get
            Set(ByVal value As Long)
                mLegByes = value
                RecalculatePoints()
            End Set
        End Property

        Public Property Byes() As Long
            Get
                Return mByes
            End Get
            Set(ByVal value As Long)
                mByes = value
                RecalculatePoints()
            End Set
        End Property

        Friend Sub RecalculatePoints()
            ' Example: 1 six, 2 fours, 3 singles and 1 wide give 6 + 8 + 3 + 1 = 18. Every extra
            ' counts one run per unit.
            mBattingTeamPoints = (mScore6s * 6) + (mScore4s * 4) + (mScore1s * 1) + mNoBalls + mWides + mLegByes + mByes
            BallDataChangedSub()
        End Sub

        ''' <summary>
        ''' Appends one transaction row for this ball to the controller grid and selects it.
        ''' PreviousBall removes rows from the bottom, so rows must be added in ball order.
        ''' </summary>
        Friend Sub AddToGrid()
            With frmController.dgvTrans
                Dim TransRowNumber As Long = .Rows.Add

                .Rows(TransRowNumber).Cells("Inning").Value = ParentOver.ParentHalfInning.ParentInning.InningNumber
                ' BattingTeamName reads the game's current ball rather than this ball. NextBall
                ' calls this before advancing, while this ball is still current.
                .Rows(TransRowNumber).Cells("BattingTeam").Value = ParentOver.ParentHalfInning.ParentInning.ParentGame.BattingTeamName

                .Rows(TransRowNumber).Cells("Over").Value = ParentOver.OverNumber
                .Rows(TransRowNumber).Cells("Ball").Value = BallNumber

                .Rows(TransRowNumber).Cells("Wickets").Value = Wickets.Count
                .Rows(TransRowNumber).Cells("Score").Value = BattingTeamPoints
                .Rows(TransRowNumber).Cells("Edit").Value = "Edit"

                ' Moving the current cell to the new row keeps the latest ball selected.
                .CurrentCell = .Rows(TransRowNumber).Cells(0)
            End With
        End Sub
    End Class

    Public Enum HowOutEnum
        Caught
        Bowled
        RunOut
        LegBeforeWicket
        CaughtBowled
        Stumped
    End Enum

    ''' <summary>
    ''' One dismissal on a ball. BatsmanOutPlayerNumber is compared with Player.Number to decide who
    ''' is out.
    ''' </summary>
    Public Class Wicket
        Friend ParentBall As Ball
        Public BatsmanOutPlayerNumber As String = ""
        Public HowOut As HowOutEnum
        Public FielderPlayerNumber As Long = 0

        Public Sub New(ByVal Ball As Ball)
            ParentBall = Ball
        End Sub
    End Class

    ''' <summary>
    ''' One inning holding up to two halves, one per batting side.
    ''' </summary>
    Public Class Inning
        Friend ParentGame As Game
        Public InningNumber As Long = 0
        Public InningHalfs As New List(Of InningHalf)

        Friend Sub BallDataChangedSub()
            ParentGame.BallDataChangedSub()
        End Sub

        Public Sub New(ByVal Game As Game)
            ParentGame = Game
        End Sub

        ''' <summary>
        ''' Adds the next half when forced or when AllowNextHalfInning allows it. The half gets its
        ''' batting side and opening batsmen, and its first over and ball are created. Otherwise the
        ''' half holding the current ball is returned.
        ''' </summary>
        Friend Function AddInningHalf(ByVal ForceNextHalfInning As Boolean) As InningHalf
            If ForceNextHalfInning Or ParentGame.AllowNextHalfInning() Then
                Dim MyInningHalf = New InningHalf(Me)
                ' One-based, so HalfInningNumber - 1 is the list index that PreviousHalfInning
                ' removes.
                MyInningHalf.HalfInningNumber = InningHalfs.Count + 1

                ' The first half bats TeamBattingFirst and any later half bats TeamBattingSecond.
                If InningHalfs.Count = 0 Then
                    MyInningHalf.BattingTeam = ParentGame.TeamBattingFirst
                Else
                    MyInningHalf.BattingTeam = ParentGame.TeamBattingSecond
                End If

                InningHalfs.Add(MyInningHalf)

                'initialize halfInning player variables
                Dim MyNonBattingWickets = MyInningHalf.BattingTeamNonWickets

                ' The new half has no overs yet, so no one is out and this is the whole batting
                ' roster. Player 0 faces and player 1 runs.
                If MyNonBattingWickets.PlayerCount >= 2 Then
                    MyInningHalf.BatsmanPrevious = MyNonBattingWickets.Player(1)
                    MyInningHalf.BatsmanCurrent = MyNonBattingWickets.Player(0)

                ElseIf MyNonBattingWickets.PlayerCount = 1 Then
                    MyInningHalf.BatsmanCurrent = MyNonBattingWickets.Player(0)
                    MyInningHalf.BatsmanPrevious = Nothing
                Else
                    MyInningHalf.BatsmanPrevious = Nothing
                    MyInningHalf.BatsmanCurrent = Nothing
                End If

                ' BowlerCurrent is set first because its setter copies the old current bowler into
                ' BowlerPrevious. Setting BowlerPrevious afterwards makes sure it ends up Nothing.
                MyInningHalf.BowlerCurrent = Nothing
                MyInningHalf.BowlerPrevious = Nothing

                ' Creates over 0 and its first ball, which becomes the game's current ball.
                MyInningHalf.AddOver()
                Return MyInningHalf
            Else
                ' Needs a current ball. NextInning and SwitchBattingTeam always have one.
                Return ParentGame.CurrentBall.ParentOver.ParentHalfInning
            End If
        End Function

        ''' <summary>
        ''' Finds the half a team batted in by matching the name against the game's team names. A
        ''' name matching neither leaves Team at its default, Home. InningHalfs(1) exists only after
        ''' the second half has been added.
        ''' </summary>
        Public Function InningByTeamName(ByVal BattingTeamName As String) As InningHalf
            Dim Team As TeamEnum
            If ParentGame.TeamNameH = BattingTeamName Then
                Team = TeamEnum.Home
            ElseIf ParentGame.TeamNameV = BattingTeamName Then
                Team = TeamEnum.Visitor
            End If

            Select Case Team
                Case ParentGame.TeamBattingFirst
                    Return InningHalfs(0)
                Case ParentGame.TeamBattingSecond
                    Return InningHalfs(1)
                Case Else
                    Throw New Exception("InningByTeamName: Could not find inning half.")
            End Select
        End Function

        ''' <summary>
        ''' Returns the inning before this one and removes this inning from the game. The first
        ''' inning has no predecessor and throws.
        ''' </summary>
        Public Function PreviousInning() As Inning
            Dim MyPreviousInning As Inning
            ' Because InningNumber is one-based, this value is both the previous inning's number
            ' and this inning's list index.
            Dim PreviousInningNumber As Long = InningNumber - 1

            If PreviousInningNumber > 0 Then
                MyPreviousInning = ParentGame.Innings.Item(PreviousInningNumber - 1)
            Else
                Throw New Exception("Previous Inning: could not locate previous inning.")
            End If

            ' Removes this inning, at index InningNumber - 1, not the previous one that is
            ' returned.
            ParentGame.Innings.RemoveAt(PreviousInningNumber)
            BallDataChangedSub()
            Return MyPreviousInning
        End Function
    End Class

    ''' <summary>
    ''' One side's batting turn. It holds its overs and the current and previous batsmen and
    ''' bowlers, and every change to them is mirrored onto the controller form.
    ''' </summary>
    Public Class InningHalf
        Friend ParentInning As Inning
        Friend HalfInningNumber As Long = 0
        Friend mBatsmanCurrent As Player
        Friend mBatsmanPrevious As Player
        Friend mBowlerCurrent As Player
        Friend mBowlerPrevious As Player

        ''' <summary>
        ''' Set elsewhere when a batsman is out. NextBall replaces a flagged batsman, and the
        ''' batsman setters clear the flag.
        ''' </summary>
        Friend mBatsmanCurrentWicketed As Boolean
        Friend mBatsmanPreviousWicketed As Boolean

        Friend Sub BallDataChangedSub()
            ParentInning.BallDataChangedSub()
        End Sub

        ''' <summary>
        ''' Keeps the facing batsman's out label on the form in step with the flag.
        ''' </summary>
        Friend Property BatsmanCurrentWicketed() As Boolean
            Get
                Return mBatsmanCurrentWicketed
            End Get
            Set(ByVal value As Boolean)
                mBatsmanCurrentWicketed = value

                Select Case mBatsmanCurrentWicketed
                    Case True
                        frmController.lblBatsmanFacingWicketed.Visible = True
                    Case False
                        frmController.lblBatsmanFacingWicketed.Visible = False
                End Select
            End Set
        End Property

        Friend Property BatsmanPreviousWicketed() As Boolean
            Get
                Return mBatsmanPreviousWicketed
            End Get
            Set(ByVal value As Boolean)
                mBatsmanPreviousWicketed = value

                Select Case mBatsmanPreviousWicketed
                    Case True
                        frmController.lblBatsmanRunningWicketed.Visible = True
                    Case False
                        frmController.lblBatsmanRunningWicketed.Visible = False
                End Select
            End Set
        End Property

        ''' <summary>
        ''' Setting the facing batsman updates the form and stamps the player's number onto the
        ''' game's current ball. The setter also clears the out flag and raises the change event.
        ''' </summary>
        Friend Property BatsmanCurrent() As Player
            Get
                Return mBatsmanCurrent
            End Get
            Set(ByVal value As Player)
                mBatsmanCurrent = value

                If Not IsNothing(mBatsmanCurrent) Then
                    frmController.txtBatsmanFacing.Text = mBatsmanCurrent.Name

                    ' Skipped when the game has no current ball yet.
                    If Not IsNothing(modScoreboard.MyGame.CurrentBall) Then
                        modScoreboard.MyGame.CurrentBall.BatsmanPlayerNumber = mBatsmanCurrent.Number
                    End If
                Else
                    frmController.txtBatsmanFacing.Text = "N/A"
                End If

                ' A newly assigned batsman is never out, so the flag resets here rather than at
                ' each caller.
                BatsmanCurrentWicketed = False 'stay in here so dont call constructors twice
                BallDataChangedSub()
            End Set
        End Property

        Friend Property BatsmanPrevious() As Player 'batsman running between wickets
            Get
                Return mBatsmanPrevious
            End Get
            Set(ByVal value As Player)
                mBatsmanPrevious = value

                If Not IsNothing(mBatsmanPrevious) Then
                    frmController.txtBatsmanRunning.Text = mBatsmanPrevious.Name
                Else
                    frmController.txtBatsmanRunning.Text = "N/A"
                End If

                BatsmanPreviousWicketed = False 'stay in here so dont call constructors twice
                BallDataChangedSub()
            End Set
        End Property

        Friend Property BowlerCurrent() As Player
            Get
                Return mBowlerCurrent
            End Get
            Set(ByVal value As Player)
                ' The outgoing current bowler becomes the previous bowler before the new one is
                ' stored.
                BowlerPrevious = mBowlerCurrent 'before iser sets a bowler current, set its value to previous
                mBowlerCurrent = value
                If Not IsNothing(mBowlerCurrent) Then
                    frmController.txtBowlerCurrent.Text = mBowlerCurrent.Name
                    If Not IsNothing(modScoreboard.MyGame.CurrentBall) Then
                        modScoreboard.MyGame.CurrentBall.BowlerPlayerNumber = mBowlerCurrent.Number
                    End If
                Else
                    frmController.txtBowlerCurrent.Text = "N/A"
                End If
                BallDataChangedSub()
            End Set
        End Property

        Friend Property BowlerPrevious() As Player
            Get
                Return mBowlerPrevious
            End Get
            Set(ByVal value As Player)
                mBowlerPrevious = value
                If Not IsNothing(mBowlerPrevious) Then
                    frmController.txtBowlerPrevious.Text = mBowlerPrevious.Name
                Else
                    frmController.txtBowlerPrevious.Text = "N/A"
                End If
                BallDataChangedSub()
            End Set
        End Property

        ''' <summary>
        ''' Picks the first roster player who is not out in this half and not currently batting, or
        ''' Nothing when none remain.
        ''' </summary>
        Public Function NextBatsman() As Player
            Dim MyWicketsAvailable = BattingTeamNonWicketsNotBatting()

            If MyWicketsAvailable.PlayerCount > 0 Then
                Return MyWicketsAvailable.Player(0)
            Else
                Return Nothing
            End If
        End Function

        Private mBattingTeamPoints As Long = 0
        Public Overs As New List(Of Over)
        Public BattingTeam As TeamEnum

        Public ReadOnly Property BattingTeamPoints()
            Get
                Return mBattingTeamPoints
            End Get
        End Property

        ''' <summary>
        ''' Builds a new Roster of the batting side's players with no wicket in this half's balls.
        ''' Wickets from other halves are not considered.
        ''' </summary>
        Friend Function BattingTeamNonWickets() As Roster
            Dim MyBattingRoster As Roster = New Roster()

            For Each PlayerFromRoster As Player In BattingTeamRoster()
                If Not PlayerWicketed(PlayerFromRoster) Then
                    MyBattingRoster.AddPlayer(PlayerFromRoster)
                End If
            Next

            Return MyBattingRoster
        End Function

        ''' <summary>
        ''' Dereferences both BatsmanCurrent and BatsmanPrevious, so both must be assigned when this
        ''' runs.
        ''' </summary>
        Friend Function BattingTeamNonWicketsNotBatting() As Roster
            Dim MyBattingRoster = BattingTeamNonWickets()

            For Each Player As Player In MyBattingRoster
                If Player.Number = BatsmanCurrent.Number Or Player.Number = BatsmanPrevious.Number Then
                    MyBattingRoster.RemovePlayer(Player.Number)
                End If
            Next

            Return MyBattingRoster
        End Function

        ''' <summary>
        ''' Scans every wicket of every ball in this half-inning only, returning True at the first
        ''' match on player number.
        ''' </summary>
        Private Function PlayerWicketed(ByVal Player As Player) As Boolean
            For Each Over In Overs
                For Each Ball In Over.Balls
                    For Each Wicket In Ball.Wickets
                        If Wicket.BatsmanOutPlayerNumber = Player.Number Then
                            Return True
                        End If
                    Next
                Next
            Next

            Return False
        End Function

        ''' <summary>
        ''' Home bats from RosterH and Visitor from RosterV. BowlingTeamRoster returns the opposite
        ''' roster.
        ''' </summary>
        Friend Function BattingTeamRoster() As Roster
            Select Case BattingTeam
                Case TeamEnum.Home
                    Return ParentInning.ParentGame.RosterH
                Case TeamEnum.Visitor
                    Return ParentInning.ParentGame.RosterV
                Case Else
                    Throw New Exception("BattingTeamRoster: No Batting Team")
            End Select
        End Function

        Friend Function BowlingTeamRoster() As Roster
            Select Case BattingTeam
                Case TeamEnum.Visitor
                    Return ParentInning.ParentGame.RosterH
                Case TeamEnum.Home
                    Return ParentInning.ParentGame.RosterV
                Case Else
                    Throw New Exception("BattingTeamRoster: No Batting Team")
            End Select
        End Function

        Public Sub New(ByVal Inning As Inning)
            ParentInning = Inning
        End Sub

        ''' <summary>
        ''' Appends an over and immediately its first ball, so every over has at least one ball and
        ''' the cursor moves to it.
        ''' </summary>
        Public Function AddOver() As Over
            Dim MyOver = New Over(Me)
            ' Zero-based and equal to the list index, which PreviousOver uses both to find the
            ' prior over and to remove this one.
            MyOver.OverNumber = Overs.Count
            Overs.Add(MyOver)

            'add first ball to over
            MyOver.AddBall()

            Return MyOver
        End Function

        ''' <summary>
        ''' Returns the previous half-inning and removes this one. For the first half it steps into
        ''' the previous inning, and that call removes the current inning from the game.
        ''' </summary>
        Public Function PreviousHalfInning() As InningHalf
            Dim PreviousInningHalf As InningHalf
            ' Since HalfInningNumber is one-based, this value is also this half's index in
            ' InningHalfs.
            Dim PreviousInningHalfNumber As Long = HalfInningNumber - 1

            If PreviousInningHalfNumber > 0 Then
                PreviousInningHalf = ParentInning.InningHalfs.Item(PreviousInningHalfNumber - 1)
            Else
                Dim MyPreviousInning As Inning = ParentInning.PreviousInning
                PreviousInningHalf = MyPreviousInning.InningHalfs.Item(MyPreviousInning.InningHalfs.Count - 1)
            End If

            ' Removes this half, not the returned one.
            ParentInning.InningHalfs.RemoveAt(PreviousInningHalfNumber)
            BallDataChangedSub()
            Return PreviousInningHalf
        End Function
    End Class

End Class
