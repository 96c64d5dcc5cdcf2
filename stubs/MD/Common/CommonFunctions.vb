' Stand-in for the maker's shared library, written from this program's callers.
Imports Microsoft.VisualBasic.PowerPacks

Namespace Common

    Public Class CommonFunctions

        ''' <summary>
        ''' Scales the oval and line shapes of a shape container the way a form scales its controls,
        ''' for a form's ScaleControl override. Only the parts named in Specified are scaled: X and
        ''' Width by Factor.Width, Y and Height by Factor.Height.
        ''' </summary>
        Public Shared Sub ScaleShapes(ByVal Container As ShapeContainer, ByVal Factor As SizeF, ByVal Specified As BoundsSpecified)
            Dim DoX As Boolean = (Specified And BoundsSpecified.X) <> 0
            Dim DoY As Boolean = (Specified And BoundsSpecified.Y) <> 0
            Dim DoWidth As Boolean = (Specified And BoundsSpecified.Width) <> 0
            Dim DoHeight As Boolean = (Specified And BoundsSpecified.Height) <> 0

            For Each Item As Shape In Container.Shapes
                If TypeOf Item Is OvalShape Then
                    With CType(Item, OvalShape)
                        .Location = New Point(ScaleValue(.Location.X, Factor.Width, DoX), ScaleValue(.Location.Y, Factor.Height, DoY))
                        .Size = New Size(ScaleValue(.Size.Width, Factor.Width, DoWidth), ScaleValue(.Size.Height, Factor.Height, DoHeight))
                    End With
                ElseIf TypeOf Item Is LineShape Then
                    With CType(Item, LineShape)
                        .X1 = ScaleValue(.X1, Factor.Width, DoX)
                        .X2 = ScaleValue(.X2, Factor.Width, DoX)
                        .Y1 = ScaleValue(.Y1, Factor.Height, DoY)
                        .Y2 = ScaleValue(.Y2, Factor.Height, DoY)
                    End With
                End If
            Next
        End Sub

        Private Shared Function ScaleValue(ByVal Value As Integer, ByVal Factor As Single, ByVal DoScale As Boolean) As Integer
            If DoScale Then Return CInt(Value * Factor)
            Return Value
        End Function

        ''' <summary>
        ''' The time of day on a 12-hour clock as a sign shows it: the hour right-aligned in two
        ''' places, then the minutes, e.g. " 2:05" or "12:30".
        ''' </summary>
        Public Shared Function GetCurrentTimeForLed() As String
            Dim Time As Date = Now
            Dim Hour As Integer = Time.Hour Mod 12
            If Hour = 0 Then Hour = 12
            Return Hour.ToString().PadLeft(2) & ":" & Time.Minute.ToString("00")
        End Function

    End Class

End Namespace
