' Stand-in for the maker's shared library, written from this program's callers.
Namespace LED

    ''' <summary>
    ''' How the digits of an LED control are formed.
    ''' </summary>
    Public Enum LEDTypeEnum
        Segments
    End Enum

    Friend Module LEDPainter

        ''' <summary>
        ''' Draws the control's Text centred in it as plain characters FontSize pixels high: digits
        ''' in the control's ForeColor, every other character (the separators) in SeparatorColor.
        ''' </summary>
        Friend Sub DrawLEDText(ByVal g As Graphics, ByVal Ctl As Control, ByVal FontSize As Integer, ByVal SeparatorColor As Color)
            Const Flags As TextFormatFlags = TextFormatFlags.NoPrefix Or TextFormatFlags.NoPadding
            Using DigitFont As New Font(FontFamily.GenericSansSerif, FontSize, FontStyle.Bold, GraphicsUnit.Pixel)
                Dim TextWidth As Integer = 0
                For Each Character As Char In Ctl.Text
                    TextWidth += TextRenderer.MeasureText(g, Character, DigitFont, Size.Empty, Flags).Width
                Next

                Dim X As Integer = (Ctl.ClientSize.Width - TextWidth) \ 2
                Dim Y As Integer = (Ctl.ClientSize.Height - DigitFont.Height) \ 2
                For Each Character As Char In Ctl.Text
                    Dim CharColor As Color = IIf(Char.IsDigit(Character), Ctl.ForeColor, SeparatorColor)
                    TextRenderer.DrawText(g, Character, DigitFont, New Point(X, Y), CharColor, Flags)
                    X += TextRenderer.MeasureText(g, Character, DigitFont, Size.Empty, Flags).Width
                Next
            End Using
        End Sub

    End Module

End Namespace
