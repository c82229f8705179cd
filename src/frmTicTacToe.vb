''' <summary>
''' Main window; holds the game setting whoGoesFirst that frmWhoGoesFirst edits.
''' </summary>
Public Class frmTicTacToe

    'player who goes first, "X" or "O"
    Public whoGoesFirst As String = "X"


    '*****************************************************************************
    '*  Who Goes First button
    '*****************************************************************************

    Private Sub btnWhoGoesFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWhoGoesFirst.Click

        frmWhoGoesFirst.ShowDialog()
    End Sub

End Class
