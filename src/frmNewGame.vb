''' <summary>
''' Collects the settings for a new match (game name, team names, logos, roster files, toss winner
''' and batting order) in a private working copy of the shared options, and applies them only when
''' the dialog closes with OK. On load, the copy is filled from SBOptions and its values are pushed
''' into the controls. Each control's change handler then writes back into the copy, and changes to
''' a name or roster rebuild the toss and batting lists. btnOk validates the input before closing,
''' and the FormClosed handler copies the options back, saves them, starts the game, refreshes the
''' controller and disposes the form.
''' </summary>
Class frmNewGame

    Private m_oNewGameOptions As New GALRARIX.Options.OptionStore
    Private m_oRosterHome As New Roster
    Private m_oRosterVisitor As New Roster
    Private TeamNameHome As String
    Private TeamNameVisitor As String

    Private Sub frmNewGame_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim ToBatFirst As TeamEnum
        Dim TossWonBy As TeamEnum

        ' Cancel, or closing any other way, skips this block and leaves SBOptions unchanged,
        ' because all edits went only into m_oNewGameOptions.
        If DialogResult = DialogResult.OK Then

            SBOptions.Copy(m_oNewGameOptions)
            SBOptions.SaveToRegistry("Cricket Scoreboard Pro")

            ' Index 0 is home and 1 is visitor, matching the order in which UpdateTossAndBatting
            ' adds the items; btnOk has already rejected index -1.
            Select Case lstBattingFirst.SelectedIndex
                Case 0
                    ToBatFirst = TeamEnum.Home
                Case 1
                    ToBatFirst = TeamEnum.Visitor
            End Select

            Select Case lstTossWonBy.SelectedIndex
                Case 0
                    TossWonBy = TeamEnum.Home
                Case 1
                    TossWonBy = TeamEnum.Visitor
            End Select

            ' Runs after SBOptions has been overwritten, so the scoreboard picks up the values
            ' just chosen.
            frmScoreboard.ApplyOptions()
            MyGame.NewGame(TeamNameHome, TeamNameVisitor, RosterHome, RosterVisitor, ToBatFirst, TossWonBy)
            MyGame.Initialize()

            ' Empties the controller's transaction grid so rows from the previous game do not
            ' carry over.
            frmController.dgvTrans.Rows.Clear()

        End If

        ' Runs on both the OK and Cancel paths.
        frmController.UpdateControls()

        Me.Dispose()

    End Sub

    Private Sub frmNewGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The copy is taken first because setting the text boxes below raises their TextChanged
        ' handlers, which write the same values back into the copy and rebuild the toss lists.
        m_oNewGameOptions.Copy(SBOptions)
        tsGameName.Text = m_oNewGameOptions.Text("GameName")
        tsTeamNameHome.Text = m_oNewGameOptions.Text("TeamNameHome")
        tsTeamNameVisitor.Text = m_oNewGameOptions.Text("TeamNameVisitor")
        psTeamLogoHome.Picture = m_oNewGameOptions.Picture("TeamLogoHome")
        psTeamLogoVisitor.Picture = m_oNewGameOptions.Picture("TeamLogoVisitor")

        rsRosterHome.RosterFile = m_oNewGameOptions.Text("RosterFileHome")
        rsRosterVisitor.RosterFile = m_oNewGameOptions.Text("RosterFileVisitor")

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' Checks run in order and stop at the first failure, focusing the control that needs
        ' attention, so the form stays open.
        If Not My.Computer.FileSystem.FileExists(rsRosterHome.RosterFile) Then
            MsgBox("Please choose a home roster.")
            rsRosterHome.Focus()
            Exit Sub
        End If

        If Not My.Computer.FileSystem.FileExists(rsRosterVisitor.RosterFile) Then
            MsgBox("Please choose a visitor roster.")
            rsRosterVisitor.Focus()
            Exit Sub
        End If

        If lstTossWonBy.SelectedIndex = -1 Then
            MsgBox("Please choose team that won the toss.")
            lstTossWonBy.Focus()
            Exit Sub
        End If

        If lstBattingFirst.SelectedIndex = -1 Then
            MsgBox("Please choose team to bat first.")
            lstBattingFirst.Focus()
            Exit Sub
        End If

        ' Close raises FormClosed, where the OK result triggers the commit.
        DialogResult = DialogResult.OK
        Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()

    End Sub

    Private Sub psTeamLogoHome_PictureChanged(ByRef sender As GALRARIX.Options.PictureSelect, ByVal NewPicture As String) Handles psTeamLogoHome.PictureChanged

        ' Stores the control's current Picture rather than the NewPicture argument.
        m_oNewGameOptions.Picture("TeamLogoHome") = psTeamLogoHome.Picture

    End Sub

    Private Sub psTeamLogoVisitor_PictureChanged(ByRef sender As GALRARIX.Options.PictureSelect, ByVal NewPicture As String) Handles psTeamLogoVisitor.PictureChanged

        m_oNewGameOptions.Picture("TeamLogoVisitor") = psTeamLogoVisitor.Picture

    End Sub

    Private Sub tsGameName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsGameName.TextChanged
        m_oNewGameOptions.Text("GameName") = tsGameName.Text
    End Sub

    Private Sub tsTeamNameHome_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsTeamNameHome.TextChanged
        m_oNewGameOptions.Text("TeamNameHome") = tsTeamNameHome.Text
        Call UpdateTossAndBatting()
    End Sub

    Private Sub tsTeamNameVisitor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsTeamNameVisitor.TextChanged
        m_oNewGameOptions.Text("TeamNameVisitor") = tsTeamNameVisitor.Text
        Call UpdateTossAndBatting()
    End Sub

    Private Sub tsGameName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tsGameName.KeyPress
        ' Discards typed backslash, slash, colon, asterisk, question mark, angle brackets, pipe
        ' and double quote, the characters Windows disallows in file names.
        If "\/:*?<>|""".Contains(e.KeyChar) = True Then e.Handled = True
    End Sub

    Private Sub rsRosterHome_FileChanged(ByRef FileName As String) Handles rsRosterHome.FileChanged
        m_oNewGameOptions.Text("RosterFileHome") = FileName
        Call UpdateTossAndBatting()
    End Sub

    Private Sub rsRosterVisitor_FileChanged(ByRef FileName As String) Handles rsRosterVisitor.FileChanged
        m_oNewGameOptions.Text("RosterFileVisitor") = FileName
        Call UpdateTossAndBatting()
    End Sub

    Private Sub UpdateTossAndBatting()

        Dim TeamStringHome As String
        Dim TeamStringVisitor As String

        ' Clearing on every call drops any earlier choice, so after a name or roster change the
        ' user must pick the team batting first again.
        lstTossWonBy.Items.Clear()
        lstBattingFirst.Items.Clear()

        ' Only Nothing is excluded here; an empty or missing path still fills the lists, and btnOk
        ' checks that the file exists.
        If Not IsNothing(rsRosterHome.RosterFile) And Not IsNothing(rsRosterVisitor.RosterFile) Then

            ' These cached names are what NewGame receives, so they hold the text as of the last
            ' rebuild.
            TeamNameHome = tsTeamNameHome.Text
            TeamNameVisitor = tsTeamNameVisitor.Text

            TeamStringHome = "Home Team (" & TeamNameHome & ")"
            TeamStringVisitor = "Visitor Team (" & TeamNameVisitor & ")"

            lstTossWonBy.Items.Add(TeamStringHome)
            lstTossWonBy.Items.Add(TeamStringVisitor)

            lstBattingFirst.Items.Add(TeamStringHome)
            lstBattingFirst.Items.Add(TeamStringVisitor)

            ' Defaults the toss to the home team; batting first is left at -1, which btnOk rejects
            ' until a choice is made.
            lstTossWonBy.SelectedIndex = 0

        End If

    End Sub

    Protected Overrides Sub ScaleControl(ByVal factor As System.Drawing.SizeF, ByVal specified As System.Windows.Forms.BoundsSpecified)
        ' Shapes in ShapeContainer1 are scaled with the same factor and bounds as the form's
        ' controls.
        GALRARIX.Common.CommonFunctions.ScaleShapes(ShapeContainer1, factor, specified)
        MyBase.ScaleControl(factor, specified)
    End Sub

    Private Sub frmNewGame_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' Selects the home team as toss winner again when the form first appears.
        lstTossWonBy.SelectedIndex = 0

    End Sub

End Class
