Friend Class frmRosterEdit
    Private mEditRoster As Roster
    ''' <summary>
    ''' The order being edited. The roster itself changes only on OK, so Cancel leaves it as it was.
    ''' </summary>
    Private mOrder As New List(Of Player)

    ''' <summary>
    ''' Setting the roster lists its players afresh, since the default instance is reused.
    ''' </summary>
    Friend Property EditRoster() As Roster
        Get
            Return mEditRoster
        End Get
        Set(ByVal value As Roster)
            mEditRoster = value
            mOrder.Clear()
            For Index As Integer = 0 To value.PlayerCount - 1
                mOrder.Add(value.Player(Index))
            Next
            ShowOrder(-1)
        End Set
    End Property

    Private Sub ShowOrder(ByVal SelectedIndex As Integer)
        lstPlayers.Items.Clear()
        For Each OrderPlayer As Player In mOrder
            lstPlayers.Items.Add(OrderPlayer.Number & " - " & OrderPlayer.Name)
        Next
        lstPlayers.SelectedIndex = SelectedIndex
    End Sub

    Private Sub MovePlayer(ByVal Offset As Integer)
        Dim Index As Integer = lstPlayers.SelectedIndex
        If Index = -1 OrElse Index + Offset < 0 OrElse Index + Offset >= mOrder.Count Then Exit Sub

        Dim Moved As Player = mOrder(Index)
        mOrder(Index) = mOrder(Index + Offset)
        mOrder(Index + Offset) = Moved
        ShowOrder(Index + Offset)
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        MovePlayer(-1)
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        MovePlayer(1)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Each player is taken out and added again at the end, so the roster ends in the new order.
        For Each OrderPlayer As Player In mOrder
            mEditRoster.RemovePlayer(OrderPlayer.Number)
            mEditRoster.AddPlayer(OrderPlayer)
        Next
        mEditRoster.SaveToFile()
    End Sub
End Class
