' Stand-in for the maker's shared library, written from this program's callers.
Namespace MessageDisplay

    ''' <summary>
    ''' Scrolls messages across its width, one after another, each in its own colour. Every
    ''' SpeedDelay milliseconds the messages move SpeedDistance pixels. A message waits in the
    ''' pending queue until the one before it is MessageSpacing font heights clear of the right
    ''' edge, then enters there; it leaves when it has passed the left edge.
    ''' </summary>
    Public Class TextScroll
        Inherits Control

        Public Enum ScrollDirectionEnum
            Left
        End Enum

        ''' <summary>
        ''' Raised when the last message has scrolled off and none is pending.
        ''' </summary>
        Public Event ScrollComplete(ByVal sender As Object)

        Private Class Message
            Friend Text As String
            Friend TextColor As Color
            Friend X As Integer
            Friend Width As Integer
        End Class

        Private Const cTextFlags As TextFormatFlags = TextFormatFlags.NoPrefix

        Private m_Visible As New List(Of Message)
        Private m_Pending As New Queue(Of Message)
        Private WithEvents m_Timer As New System.Windows.Forms.Timer
        Private m_Running As Boolean

        Public Property SpeedDistance() As Long = 1
        Public Property MessageSpacing() As Long = 2
        Public Property ScrollDirection() As ScrollDirectionEnum

        Public Sub New()
            DoubleBuffered = True
        End Sub

        ''' <summary>
        ''' Milliseconds between steps.
        ''' </summary>
        Public Property SpeedDelay() As Long
            Get
                Return m_Timer.Interval
            End Get
            Set(ByVal value As Long)
                m_Timer.Interval = CInt(value)
            End Set
        End Property

        ''' <summary>
        ''' Whether the messages move. Turning it off holds them where they are.
        ''' </summary>
        Public Property Running() As Boolean
            Get
                Return m_Running
            End Get
            Set(ByVal value As Boolean)
                m_Running = value
                UpdateTimer()
            End Set
        End Property

        ''' <summary>
        ''' Adds a message to scroll across once, after any already showing or waiting.
        ''' </summary>
        Public Sub ScrollOnce(ByVal Text As String, ByVal TextColor As Color)
            m_Pending.Enqueue(New Message With {.Text = Text, .TextColor = TextColor})
            StartPending()
            UpdateTimer()
        End Sub

        ''' <summary>
        ''' Removes the messages on show. Waiting messages stay queued.
        ''' </summary>
        Public Sub ClearMessagesVisible()
            m_Visible.Clear()
            UpdateTimer()
            Invalidate()
        End Sub

        ''' <summary>
        ''' Removes the waiting messages.
        ''' </summary>
        Public Sub ClearMessagesPending()
            m_Pending.Clear()
            UpdateTimer()
        End Sub

        Private Sub StartPending()
            If m_Pending.Count = 0 Then Exit Sub

            Dim Start As Integer = ClientSize.Width
            If m_Visible.Count > 0 Then
                Dim Last As Message = m_Visible(m_Visible.Count - 1)
                Start = Last.X + Last.Width + CInt(MessageSpacing) * Font.Height
                If Start > ClientSize.Width Then Exit Sub
            End If

            Dim Entering As Message = m_Pending.Dequeue()
            Entering.X = Start
            Entering.Width = TextRenderer.MeasureText(Entering.Text, Font, Size.Empty, cTextFlags).Width
            m_Visible.Add(Entering)
        End Sub

        Private Sub UpdateTimer()
            m_Timer.Enabled = m_Running AndAlso (m_Visible.Count > 0 OrElse m_Pending.Count > 0)
        End Sub

        Private Sub m_Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_Timer.Tick
            For Each Item As Message In m_Visible
                Item.X -= CInt(SpeedDistance)
            Next
            Dim Finished As Boolean = m_Visible.RemoveAll(Function(Item As Message) Item.X + Item.Width < 0) > 0
            StartPending()
            UpdateTimer()
            Invalidate()

            ' Raised last, because the handlers clear and hide this control.
            If Finished AndAlso m_Visible.Count = 0 AndAlso m_Pending.Count = 0 Then RaiseEvent ScrollComplete(Me)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim Y As Integer = (ClientSize.Height - Font.Height) \ 2
            For Each Item As Message In m_Visible
                TextRenderer.DrawText(e.Graphics, Item.Text, Font, New Point(Item.X, Y), Item.TextColor, cTextFlags)
            Next
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then m_Timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
