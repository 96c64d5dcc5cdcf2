Imports System.Threading
Imports Microsoft.Win32

''' <summary>
''' Runs the program's own forms (the default instances) on one thread with a message loop, as
''' Windows Forms under Mono wants, and answers its modal dialogs the way a user would.
''' </summary>
Friend Module ProgramUnderTest
    Friend Const cAppName As String = "Cricket Scoreboard Pro"
    Private m_oHost As Form
    Private ReadOnly m_oAnswers As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Friend ReadOnly MessagesSeen As New List(Of String)
    Private m_oAnswerFailure As Exception

    Friend ReadOnly Property Forms As Cricket_Scoreboard_Pro.My.MyProject.MyForms
        Get
            Return Cricket_Scoreboard_Pro.My.MyProject.Forms
        End Get
    End Property

    Friend ReadOnly Property RosterFolder As String
        Get
            Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Rosters")
        End Get
    End Property

    ''' <summary>
    ''' Starts the UI thread once, with the program's saved settings cleared, and opens the
    ''' controller as the program does: load, splash, then the New Game prompt, which is
    ''' cancelled here.
    ''' </summary>
    Friend Sub StartProgram()
        If m_oHost IsNot Nothing Then Exit Sub
        Registry.CurrentUser.DeleteSubKeyTree("Software\" & cAppName, False)
        Dim Ready As New ManualResetEvent(False)
        Dim UiThread As New Thread(Sub()
                                       m_oHost = New Form With {.ShowInTaskbar = False}
                                       Dim Handle = m_oHost.Handle
                                       Dim Watcher As New Windows.Forms.Timer With {.Interval = 50}
                                       AddHandler Watcher.Tick, AddressOf AnswerOpenDialogs
                                       Watcher.Start()
                                       Ready.Set()
                                       Application.Run()
                                   End Sub)
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.IsBackground = True
        UiThread.Start()
        Ready.WaitOne()
        Answer(Of frmNewGame)(Sub(f) f.btnCancel.PerformClick())
        UI(Sub() Forms.frmController.Show())
        WaitFor(Function() m_oAnswers.Count = 0, 20)
    End Sub

    ''' <summary>
    ''' Runs the action on the UI thread; an assertion or exception in it fails the test.
    ''' </summary>
    Friend Sub UI(ByVal Action As Action)
        Dim Failure As Exception = Nothing
        m_oHost.Invoke(New MethodInvoker(Sub()
                                             Try
                                                 Action()
                                             Catch ex As Exception
                                                 Failure = ex
                                             End Try
                                         End Sub))
        If Failure Is Nothing Then Failure = m_oAnswerFailure
        m_oAnswerFailure = Nothing
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    Friend Function UI(Of T)(ByVal Func As Func(Of T)) As T
        Dim Result As T
        UI(Sub() Result = Func())
        Return Result
    End Function

    Friend Sub WaitFor(ByVal Condition As Func(Of Boolean), ByVal Seconds As Double)
        Dim Until As DateTime = Now.AddSeconds(Seconds)
        Do Until UI(Condition)
            If Now > Until Then Throw New TimeoutException("Condition not met in " & Seconds & " s")
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>
    ''' The next time a form of type T shows, the action answers it (on the UI thread).
    ''' </summary>
    Friend Sub Answer(Of T As Form)(ByVal Action As Action(Of T))
        SyncLock m_oAnswers
            m_oAnswers.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) TypeOf f Is T, Sub(f) Action(DirectCast(f, T))))
        End SyncLock
    End Sub

    ''' <summary>
    ''' The next message box is noted in MessagesSeen and answered with the given button.
    ''' </summary>
    Friend Sub AnswerMessage(ByVal Result As DialogResult)
        SyncLock m_oAnswers
            m_oAnswers.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(
                Function(f) f.GetType().Name = "MessageBoxForm",
                Sub(f)
                    ' Mono's message box draws its text itself and keeps it in a private field.
                    MessagesSeen.Add(String.Join(" ", From Field In f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) Where Field.FieldType Is GetType(String) Select Field.GetValue(f)))
                    f.DialogResult = Result
                End Sub))
        End SyncLock
    End Sub

    Private Sub AnswerOpenDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each OpenForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not OpenForm.Visible Then Continue For
            Dim Pending As KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)) = Nothing
            SyncLock m_oAnswers
                Pending = m_oAnswers.FirstOrDefault(Function(a) a.Key(OpenForm))
                If Pending.Key Is Nothing Then Continue For
                m_oAnswers.Remove(Pending)
            End SyncLock
            ' Run outside the timer's tick, which Mono does not raise again while a tick is running,
            ' so a dialog that this answer opens can be answered too.
            Dim Answering As Form = OpenForm
            m_oHost.BeginInvoke(New MethodInvoker(Sub()
                                                      Try
                                                          Pending.Value.Invoke(Answering)
                                                      Catch ex As Exception
                                                          ' A failed answer closes its dialog, so the test ends instead of hanging.
                                                          m_oAnswerFailure = ex
                                                          SyncLock m_oAnswers
                                                              m_oAnswers.Clear()
                                                          End SyncLock
                                                          Answering.Close()
                                                      End Try
                                                  End Sub))
        Next
    End Sub

    ''' <summary>
    ''' Chooses the bowling team's player at that place in the roster as bowler, through the
    ''' controller's Choose Bowler dialog.
    ''' </summary>
    Friend Sub ChooseBowler(ByVal Index As Integer)
        Answer(Of frmCurrentBowler)(Sub(f)
                                        f.lstPlayers.SelectedIndex = Index
                                        f.btnOK.PerformClick()
                                    End Sub)
        UI(Sub() Forms.frmController.btnSetBowler.PerformClick())
    End Sub

    ''' <summary>
    ''' Enters singles and wides in the ball entry and presses Ball Completed.
    ''' </summary>
    Friend Sub CompleteBall(ByVal Singles As Integer, Optional ByVal Wides As Integer = 0)
        UI(Sub()
               With Forms.frmController
                   .UcBall1.nud1s.Value = Singles
                   .UcBall1.nudWides.Value = Wides
                   .btnNextBall.PerformClick()
               End With
           End Sub)
    End Sub

    ''' <summary>
    ''' Presses a key in a control, as the keyboard would.
    ''' </summary>
    Friend Sub PressKey(ByVal Target As Control, ByVal Key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {New KeyEventArgs(Key)})
    End Sub

    Friend Function CurrentHalf() As InningHalf
        Return MyGame.CurrentBall.ParentOver.ParentHalfInning
    End Function

    ''' <summary>
    ''' Starts a new game from the sample rosters through the New Game dialog, as a user would.
    ''' </summary>
    Friend Sub NewGame(Optional ByVal BattingFirst As Integer = 0, Optional ByVal GameName As String = "", Optional ByVal HomeRoster As String = Nothing)
        StartProgram()
        Answer(Of frmNewGame)(Sub(f)
                                  f.tsGameName.Text = GameName
                                  f.rsRosterHome.RosterFile = If(HomeRoster, IO.Path.Combine(RosterFolder, "Home.xml"))
                                  f.rsRosterVisitor.RosterFile = IO.Path.Combine(RosterFolder, "Visitor.xml")
                                  f.lstBattingFirst.SelectedIndex = BattingFirst
                                  f.btnOk.PerformClick()
                              End Sub)
        UI(Sub() Forms.frmController.NewGameWithPrompt())
    End Sub
End Module
