' Stand-in for the maker's shared library, written from this program's callers.
Namespace Common

    ''' <summary>
    ''' Plays a wave file over and over until stopped, and remembers whether it is doing so.
    ''' </summary>
    Public Class PlaySound

        Private m_Player As New System.Media.SoundPlayer
        Private m_IsLooping As Boolean

        ''' <summary>
        ''' The wave file to play.
        ''' </summary>
        Public Property SoundLocation() As String
            Get
                Return m_Player.SoundLocation
            End Get
            Set(ByVal value As String)
                m_Player.SoundLocation = value
            End Set
        End Property

        ''' <summary>
        ''' True from PlayLooping until StopPlaying.
        ''' </summary>
        Public ReadOnly Property IsLooping() As Boolean
            Get
                Return m_IsLooping
            End Get
        End Property

        ''' <summary>
        ''' Starts the sound playing over and over. A missing or unreadable file leaves it silent and
        ''' IsLooping False: the file is read here first, because the player would otherwise fail on
        ''' its own thread, where the failure ends the program.
        ''' </summary>
        Public Sub PlayLooping()
            Try
                m_Player.Load()
            Catch ex As Exception
                Exit Sub
            End Try
            m_Player.PlayLooping()
            m_IsLooping = True
        End Sub

        Public Sub StopPlaying()
            m_Player.Stop()
            m_IsLooping = False
        End Sub

    End Class

End Namespace
