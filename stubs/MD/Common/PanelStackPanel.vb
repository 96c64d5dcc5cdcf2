' Stand-in for the maker's shared library, written from this program's callers.
Namespace Common

    ''' <summary>
    ''' One panel of a PanelStack.
    ''' </summary>
    Public Class PanelStackPanel
        Inherits Panel

        ''' <summary>
        ''' The designers set this, so the control's own protected setting is made public here.
        ''' </summary>
        Public Shadows Property DoubleBuffered() As Boolean
            Get
                Return MyBase.DoubleBuffered
            End Get
            Set(ByVal value As Boolean)
                MyBase.DoubleBuffered = value
            End Set
        End Property

    End Class

End Namespace
