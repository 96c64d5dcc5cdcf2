' Stand-in for the PowerPoint slide show parts. PowerPoint is a host program that is not to be had
' here: these keep the path and state they are given and answer truly that PowerPoint is not
' installed, so no slide show ever starts.

Namespace Common

    ''' <summary>
    ''' Watches a slide show and tells its form when the slides start showing and hiding.
    ''' </summary>
    Public Class PowerPointSlides

        Public Event HideStart()
        Public Event ShowStart()

        Public Property SlideShowPath As String

        Public Shared Function IsPowerPointInstalled() As Boolean
            Return False
        End Function

    End Class

    ''' <summary>
    ''' The area of a scoreboard form where the slide show runs.
    ''' </summary>
    Public Class PowerPointShow
        Inherits Control

        Private m_SlideShowPath As String

        Public Property Running As Boolean

        ''' <summary>
        ''' Without PowerPoint there is no show to reload.
        ''' </summary>
        Public Sub ReloadAsync()
        End Sub

        Public Sub SetSlideShowPathAsync(ByVal path As String)
            m_SlideShowPath = path
        End Sub

        ''' <summary>
        ''' Without PowerPoint nothing runs, so the show is simply marked stopped.
        ''' </summary>
        Public Sub QuitPowerPoint()
            Running = False
        End Sub

    End Class

End Namespace
