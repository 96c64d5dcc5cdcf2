Partial Friend Class XMLClasses

    Public Class Player
        ' The number is the key that balls and wickets use to name a player.
        Public Number As String
        Public Name As String
    End Class

    ''' <summary>
    ''' A team sheet. The players are kept in batting order, so Player(0) goes in first. The file
    ''' is plain XML, one element a player: &lt;Roster&gt;&lt;Player Number="1" Name="A Smith" /&gt;&lt;/Roster&gt;.
    ''' </summary>
    Public Class Roster
        Public FileName As String
        Private mPlayers As New List(Of Player)

        ' New players go to the end of the batting order.
        Public Sub AddPlayer(ByVal Player As Player)
            mPlayers.Add(Player)
        End Sub

        ' A number not on the roster removes nothing.
        Public Sub RemovePlayer(ByVal Number As String)
            mPlayers.Remove(PlayerByNumber(Number))
        End Sub

        Public Function PlayerCount() As Integer
            Return mPlayers.Count
        End Function

        Public Function Player(ByVal Index As Integer) As Player
            Return mPlayers(Index)
        End Function

        Public Function PlayerByNumber(ByVal Number As String) As Player
            ' Find gives Nothing when no player has that number.
            Return mPlayers.Find(Function(P As Player) P.Number = Number)
        End Function

        ''' <summary>
        ''' For Each walks a copy of the list, so players can be removed from this roster inside
        ''' the loop.
        ''' </summary>
        Public Function GetEnumerator() As List(Of Player).Enumerator
            Return New List(Of Player)(mPlayers).GetEnumerator()
        End Function

        ''' <summary>
        ''' Replaces the players with those in the file. An empty name or a missing file leaves the
        ''' roster empty.
        ''' </summary>
        Public Sub LoadFromFile()
            mPlayers.Clear()
            If Not IO.File.Exists(FileName) Then Exit Sub

            For Each PlayerElement As XElement In XDocument.Load(FileName).Root.<Player>
                mPlayers.Add(New Player With {.Number = PlayerElement.@Number, .Name = PlayerElement.@Name})
            Next
        End Sub

        ' Writes the players in their current order, so a reordered batting order survives the
        ' next LoadFromFile.
        Public Sub SaveToFile()
            Dim Doc As XDocument = <?xml version="1.0" encoding="utf-8"?>
                                   <Roster>
                                       <%= mPlayers.ConvertAll(Function(P As Player) <Player Number=<%= P.Number %> Name=<%= P.Name %>/>) %>
                                   </Roster>
            Doc.Save(FileName)
        End Sub
    End Class

End Class
