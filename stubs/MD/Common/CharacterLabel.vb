' Stand-in for the maker's shared library, written from this program's callers.
Namespace Common

    ''' <summary>
    ''' A label given its whole text in TextFull, which shows as many of its leading characters as
    ''' fit on one line of the label's width. The cut is redone when the size or font changes.
    ''' </summary>
    Public Class CharacterLabel
        Inherits Label

        Private m_TextFull As String = ""

        Public Property TextFull() As String
            Get
                Return m_TextFull
            End Get
            Set(ByVal value As String)
                m_TextFull = value
                FitText()
            End Set
        End Property

        Private Sub FitText()
            Dim Length As Integer = m_TextFull.Length
            Do While Length > 0 AndAlso TextRenderer.MeasureText(m_TextFull.Substring(0, Length), Font, Size.Empty, TextFormatFlags.NoPrefix).Width > ClientSize.Width
                Length -= 1
            Loop
            Text = m_TextFull.Substring(0, Length)
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            FitText()
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            FitText()
        End Sub

    End Class

End Namespace
