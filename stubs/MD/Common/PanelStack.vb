' Stand-in for the maker's shared library, written from this program's callers.
Namespace Common

    ''' <summary>
    ''' A stack of panels laid on top of each other, of which only CurrentPanel shows. The panels
    ''' are added to Controls and listed in Panels; each fills the stack by its own Dock setting.
    ''' </summary>
    Public Class PanelStack
        Inherits Panel

        ''' <summary>
        ''' Raised before the switch, so CurrentPanel still gives PreviousPanel while it runs.
        ''' </summary>
        Public Event CurrentPanelChanging(ByVal PreviousPanel As PanelStackPanel, ByVal NewPanel As PanelStackPanel)

        Private m_Panels As PanelStackPanel() = {}
        Private m_CurrentPanel As PanelStackPanel

        Public Property Panels() As PanelStackPanel()
            Get
                Return m_Panels
            End Get
            Set(ByVal value As PanelStackPanel())
                m_Panels = value
                ShowCurrentPanel()
            End Set
        End Property

        ''' <summary>
        ''' The panel on show. Every set raises CurrentPanelChanging, the panel already on show
        ''' too, so that its owner can refresh what the panel shows.
        ''' </summary>
        Public Property CurrentPanel() As PanelStackPanel
            Get
                Return m_CurrentPanel
            End Get
            Set(ByVal value As PanelStackPanel)
                RaiseEvent CurrentPanelChanging(m_CurrentPanel, value)
                m_CurrentPanel = value
                ShowCurrentPanel()
            End Set
        End Property

        Private Sub ShowCurrentPanel()
            For Each Item As PanelStackPanel In m_Panels
                Item.Visible = (Item Is m_CurrentPanel)
            Next
        End Sub

    End Class

End Namespace
