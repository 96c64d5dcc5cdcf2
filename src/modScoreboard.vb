Module modScoreboard
    ' Option names, as registered in frmController_Load.
    Friend Const cOption_FormBackground As String = "FormBackground"
    Friend Const cOption_Text As String = "Text"
    Friend Const cOption_Overs As String = "Overs"
    Friend Const cOption_TimeOfDay As String = "TimeOfDay"
    Friend Const cOption_FacingBatsman As String = "FacingBatsman"
    Friend Const cOption_CurrentBowler As String = "CurrentBowler"
    Friend Const cOption_ScrollingTextForeColor As String = "ScrollingTextForeColor"
    Friend Const cOption_ScrollingTextBackColor As String = "ScrollingTextBackColor"

    Friend MyGame As New XMLClasses.Game
    Friend SBOptions As New MD.Options.OptionStore

    ' Loaded from the roster files named in the options each time ApplyOptions runs.
    Friend RosterHome As New XMLClasses.Roster
    Friend RosterVisitor As New XMLClasses.Roster

    ''' <summary>
    ''' Legal balls as overs and balls, six to the over: 14 balls give 2.2.
    ''' </summary>
    Friend Function BallsToOvers(ByVal Balls As Long) As Double
        Return (Balls \ 6) + (Balls Mod 6) / 10
    End Function

    ''' <summary>
    ''' The completed overs of an overs-and-balls figure: 2.2 gives 2.
    ''' </summary>
    Friend Function OversToWholeOvers(ByVal Overs As Double) As Long
        Return Int(Overs)
    End Function

    ''' <summary>
    ''' The scrolling text font from the options (name, and style stored as a FontStyle number) at
    ''' the given size.
    ''' </summary>
    Friend Function TextScrollFontFromOptionStore(ByVal Store As MD.Options.OptionStore, ByVal Size As Single) As Font
        Return New Font(Store.Text("ScrollingTextFontName"), Size, CType(CInt(Store.Text("ScrollingTextFontStyle")), FontStyle))
    End Function

    ' The option holds a CheckState number, "1" when checked.
    Friend Function SaveWindowState() As Boolean
        Return SBOptions.Text("SaveWindowState") = CStr(CInt(CheckState.Checked))
    End Function

    Friend Function GetDisplayScreen() As DisplayScreenEnum
        Return GetDisplayScreenFromValue(SBOptions.Text("DisplayScreen"))
    End Function

    ''' <summary>
    ''' "0" and "1" are the values frmOptions.UpdateDisplayScreen writes; anything else is None.
    ''' </summary>
    Friend Function GetDisplayScreenFromValue(ByVal Value As String) As DisplayScreenEnum
        Select Case Value
            Case CStr(DisplayScreenEnum.SmallLandscape)
                Return DisplayScreenEnum.SmallLandscape
            Case CStr(DisplayScreenEnum.SmallPortrait)
                Return DisplayScreenEnum.SmallPortrait
            Case Else
                Return DisplayScreenEnum.None
        End Select
    End Function

    ''' <summary>
    ''' Sets the named property on every control of the given type inside the container, at any
    ''' depth.
    ''' </summary>
    Friend Sub SetProperty(ByVal Container As Control, ByVal ControlType As Type, ByVal PropertyName As String, ByVal Value As Object)
        For Each Child As Control In Container.Controls
            If ControlType.IsInstanceOfType(Child) Then
                ControlType.GetProperty(PropertyName).SetValue(Child, Value, Nothing)
            End If
            SetProperty(Child, ControlType, PropertyName, Value)
        Next
    End Sub
End Module
