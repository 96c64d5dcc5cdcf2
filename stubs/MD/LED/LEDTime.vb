' Stand-in for the maker's shared library, written from this program's callers.
Namespace LED

    ''' <summary>
    ''' A time such as "1:23.45" shown as on a scoreboard's lit digits. This stand-in draws its
    ''' Text as plain characters FontSize pixels high: digits in ForeColor and the separators in
    ''' SeparatorColor, or not at all when ShowSeparators is off. The layout settings are kept for
    ''' the designer.
    ''' </summary>
    Public Class LEDTime
        Inherits UserControl

        ''' <summary>
        ''' How Text is read.
        ''' </summary>
        Public Enum TextModeEnum
            Interpreted
        End Enum

        Private m_SeparatorColor As Color = Color.White
        Private m_ShowSeparators As Boolean = True

        Public Property DigitType() As LEDTypeEnum
        Public Property FontSize() As Integer = 20
        Public Property PaddingHoriz() As Integer
        Public Property PaddingSeparator() As Integer
        Public Property PaddingVertical() As Integer
        Public Property Parts() As Long()
        Public Property Spacing() As Integer
        Public Property TextMode() As TextModeEnum

        Public Property SeparatorColor() As Color
            Get
                Return m_SeparatorColor
            End Get
            Set(ByVal value As Color)
                m_SeparatorColor = value
                Invalidate()
            End Set
        End Property

        Public Property ShowSeparators() As Boolean
            Get
                Return m_ShowSeparators
            End Get
            Set(ByVal value As Boolean)
                m_ShowSeparators = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Hidden separators are drawn in the background colour so the digits keep their places.
            DrawLEDText(e.Graphics, Me, FontSize, IIf(m_ShowSeparators, m_SeparatorColor, BackColor))
        End Sub

    End Class

End Namespace
