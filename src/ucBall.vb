''' <summary>
''' Entry of one ball: a counter for each kind of run. Setting a property does not raise
''' ScoreChanged, so the designers can set the counts before any game exists; ClearValues,
''' SetValuesFromBall and every change made by the user raise it.
''' </summary>
Friend Class ucBall
    ''' <summary>
    ''' True only while a property setter writes its counter, so nud_ValueChanged can tell that
    ''' change from one the user makes and stay silent.
    ''' </summary>
    Private mSetting As Boolean = False

    Public Event ScoreChanged()
    ''' <summary>
    ''' Raised only by the 6 and 4 buttons, after the count has gone up, so the owner can complete
    ''' the ball at once.
    ''' </summary>
    Public Event Clicked6sOr4s()

    ''' <summary>
    ''' Each getter gives the counter's value as a Long, e.g. a counter showing 2 gives 2.
    ''' </summary>
    Public Property Score6s() As Long
        Get
            Return nud6s.Value
        End Get
        Set(ByVal value As Long)
            mSetting = True : nud6s.Value = value : mSetting = False
        End Set
    End Property

    Public Property Score4s() As Long
        Get
            Return nud4s.Value
        End Get
        Set(ByVal value As Long)
            mSetting = True : nud4s.Value = value : mSetting = False
        End Set
    End Property

    Public Property Score1s() As Long
        Get
            Return nud1s.Value
        End Get
        Set(ByVal value As Long)
            mSetting = True : nud1s.Value = value : mSetting = False
        End Set
    End Property

    Public Property Wides() As Long
        Get
            Return nudWides.Value
        End Get
        Set(ByVal value As Long)
            mSetting = True : nudWides.Value = value : mSetting = False
        End Set
    End Property

    Public Property NoBalls() As Long
        Get
            Return nudNoBalls.Value
        End Get
        Set(ByVal value As Long)
            mSetting = True : nudNoBalls.Value = value : mSetting = False
        End Set
    End Property

    Public Property Byes() As Long
        Get
            Return nudByes.Value
        End Get
        Set(ByVal value As Long)
            mSetting = True : nudByes.Value = value : mSetting = False
        End Set
    End Property

    Public Property LegByes() As Long
        Get
            Return nudLegByes.Value
        End Get
        Set(ByVal value As Long)
            mSetting = True : nudLegByes.Value = value : mSetting = False
        End Set
    End Property

    Friend Sub ClearValues()
        Score6s = 0 : Score4s = 0 : Score1s = 0
        Wides = 0 : NoBalls = 0 : Byes = 0 : LegByes = 0
        ' The setters above raise nothing, so clearing all seven counters gives this one
        ' ScoreChanged rather than seven.
        RaiseEvent ScoreChanged()
    End Sub

    Friend Sub SetValuesFromBall(ByVal Ball As XMLClasses.Ball)
        Score6s = Ball.Score6s : Score4s = Ball.Score4s : Score1s = Ball.Score1s
        Wides = Ball.Wides : NoBalls = Ball.NoBalls : Byes = Ball.Byes : LegByes = Ball.LegByes
        ' Likewise, the owner hears once, and only after every counter holds the ball's figures,
        ' never while the ball is half loaded.
        RaiseEvent ScoreChanged()
    End Sub

    Private Sub nud_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud6s.ValueChanged, nud4s.ValueChanged, nud1s.ValueChanged, nudWides.ValueChanged, nudNoBalls.ValueChanged, nudByes.ValueChanged, nudLegByes.ValueChanged
        ' Typing in a counter or using its arrows arrives here with mSetting False, so each such
        ' change is reported.
        If Not mSetting Then RaiseEvent ScoreChanged()
    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        ' Raising the count fires ScoreChanged through ValueChanged before the ball is completed.
        nud6s.Value += 1
        RaiseEvent Clicked6sOr4s()
    End Sub

    ''' <summary>
    ''' As with btn6, a count of 0 becomes 1, ScoreChanged fires from ValueChanged, then
    ''' Clicked6sOr4s is raised.
    ''' </summary>
    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        nud4s.Value += 1
        RaiseEvent Clicked6sOr4s()
    End Sub
End Class
