' Stand-in for the maker's shared library, written from this program's callers.
Namespace LED

    ''' <summary>
    ''' A number shown as on a scoreboard's lit digits. This stand-in draws its Text as plain
    ''' characters FontSize pixels high in ForeColor on BackColor; the layout settings are kept
    ''' for the designer.
    ''' </summary>
    Public Class LEDNumber
        Inherits UserControl

        Public Property DigitType() As LEDTypeEnum
        Public Property FontSize() As Integer = 20
        Public Property MaxValue() As Long
        Public Property PaddingHoriz() As Integer
        Public Property PaddingVertical() As Integer
        Public Property Spacing() As Integer

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            DrawLEDText(e.Graphics, Me, FontSize, ForeColor)
        End Sub

    End Class

End Namespace
