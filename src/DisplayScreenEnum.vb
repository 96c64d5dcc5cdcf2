Partial Friend Class frmScoreboard
    ''' <summary>
    ''' The small screen in use. The numbers are what the DisplayScreen option stores; None is the
    ''' default, so no small screen shows until one is picked in Options.
    ''' </summary>
    Friend Enum DisplayScreenEnum
        None = -1
        SmallLandscape = 0
        SmallPortrait = 1
    End Enum
End Class
