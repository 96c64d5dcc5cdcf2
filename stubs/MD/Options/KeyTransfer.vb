' Stand-in for the maker's shared options library, written from this program's callers.
Namespace Options

    ''' <summary>
    ''' Binds KeySelect boxes to key options of a store. A key the user picks is written to the
    ''' store at once, unless the store disallows it or another bound box already holds it; then a
    ''' message says why and the box keeps its old key.
    ''' </summary>
    Public Class KeyTransfer

        Private m_Store As OptionStore
        Private m_Selects As New Dictionary(Of KeySelect, String)
        Private m_Prefix As String = ""

        Public Sub New(ByVal Store As OptionStore)
            m_Store = Store
        End Sub

        Public Sub AddKeySelect(ByVal Selector As KeySelect, ByVal OptionName As String)
            m_Selects(Selector) = OptionName
            AddHandler Selector.KeyChanging, AddressOf Selector_KeyChanging
        End Sub

        ''' <summary>
        ''' Shows the store's keys in the bound boxes. Prefix goes before each option name.
        ''' </summary>
        Public Sub LoadFromStore(ByVal Prefix As String)
            m_Prefix = Prefix
            For Each Pair As KeyValuePair(Of KeySelect, String) In m_Selects
                Pair.Key.KeyCode = m_Store(Prefix & Pair.Value)
            Next
        End Sub

        ''' <summary>
        ''' Puts each bound option's default key back in the store and in its box.
        ''' </summary>
        Public Sub LoadFromDefaults(ByVal Prefix As String)
            m_Prefix = Prefix
            For Each Pair As KeyValuePair(Of KeySelect, String) In m_Selects
                m_Store(Prefix & Pair.Value) = m_Store.KeyDefault(Prefix & Pair.Value)
                Pair.Key.KeyCode = m_Store(Prefix & Pair.Value)
            Next
        End Sub

        Private Sub Selector_KeyChanging(ByVal sender As KeySelect, ByVal NewKey As Keys, ByRef Cancel As Boolean)
            If m_Store.KeyDisallowed(NewKey) Then
                MsgBox("The key " & NewKey.ToString() & " is reserved and can not be used.", MsgBoxStyle.Exclamation, "Key Not Allowed")
                Cancel = True
                Exit Sub
            End If
            For Each Other As KeySelect In m_Selects.Keys
                If Other IsNot sender AndAlso Other.KeyCode = NewKey Then
                    MsgBox("The key " & NewKey.ToString() & " is already used by " & Other.KeyName & ".", MsgBoxStyle.Exclamation, "Key In Use")
                    Cancel = True
                    Exit Sub
                End If
            Next
            m_Store(m_Prefix & m_Selects(sender)) = NewKey
        End Sub

    End Class

End Namespace
