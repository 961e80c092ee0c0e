Public Class ChoosePlayers

    Private Sub ChoosePlayers_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Each time the box opens it shows the players' current aliases.
        If Visible Then
            txt_player1.Text = PlayerSequence(0).myAlias
            txt_player2.Text = PlayerSequence(1).myAlias
        End If
    End Sub

    Private Sub btn_ok_Click(sender As Object, e As EventArgs) Handles btn_ok.Click
        If Trim(txt_player1.Text) = "" Or Trim(txt_player2.Text) = "" Then
            MsgBox("Please enter a name for each player.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Zohn Ahl says:")
            Exit Sub
        End If
        PlayerSequence(0).myAlias = Trim(txt_player1.Text)
        PlayerSequence(1).myAlias = Trim(txt_player2.Text)
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ChoosePlayers_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel and the title bar's close button both count as Cancel.
        CancelWasPressed = Me.DialogResult <> DialogResult.OK
    End Sub
End Class
