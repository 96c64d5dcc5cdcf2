' Stand-in for the maker's shared options library, written from this program's callers.
Namespace Options

    ''' <summary>
    ''' Binds ColorSelect controls to colour options of a store. A colour the user picks is
    ''' written to the store at once.
    ''' </summary>
    Public Class ColorTransfer

        Private m_Store As OptionStore
        Private m_Selects As New Dictionary(Of ColorSelect, String)
        Private m_Prefix As String = ""

        Public Sub New(ByVal Store As OptionStore)
            m_Store = Store
        End Sub

        Public Sub AddColorSelect(ByVal Selector As ColorSelect, ByVal OptionName As String)
            m_Selects(Selector) = OptionName
            AddHandler Selector.ColorChanged, AddressOf Selector_ColorChanged
        End Sub

        ''' <summary>
        ''' Shows the store's colours in the bound controls. Prefix goes before each option name.
        ''' </summary>
        Public Sub LoadFromStore(ByVal Prefix As String)
            m_Prefix = Prefix
            For Each Pair As KeyValuePair(Of ColorSelect, String) In m_Selects
                Pair.Key.SelectedColor = m_Store.Color(Prefix & Pair.Value)
            Next
        End Sub

        ''' <summary>
        ''' Puts each bound option's default colour back in the store and in its control.
        ''' </summary>
        Public Sub LoadFromDefaults(ByVal Prefix As String)
            m_Prefix = Prefix
            For Each Pair As KeyValuePair(Of ColorSelect, String) In m_Selects
                m_Store.Color(Prefix & Pair.Value) = m_Store.ColorDefault(Prefix & Pair.Value)
                Pair.Key.SelectedColor = m_Store.Color(Prefix & Pair.Value)
            Next
        End Sub

        Private Sub Selector_ColorChanged(ByVal sender As ColorSelect, ByVal NewColor As System.Drawing.Color)
            m_Store.Color(m_Prefix & m_Selects(sender)) = NewColor
        End Sub

    End Class

End Namespace
