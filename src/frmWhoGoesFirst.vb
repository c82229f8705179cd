''' <summary>
''' Dialog that edits frmTicTacToe.whoGoesFirst; a selection only takes effect when Save is pressed,
''' and Save does not close the window.
''' </summary>
Public Class frmWhoGoesFirst

    '*****************************************************************************
    '*  Load Current Settings
    '*****************************************************************************

    Private Sub frmWhoGoesFirst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'set intially selected radio button with the current setting
        If frmTicTacToe.whoGoesFirst = "X" Then
            ' If whoGoesFirst is neither "X" nor "O", no button is checked, and Save and CloseForm
            ' then change and report nothing.
            rdoX.Checked = True

        ElseIf frmTicTacToe.whoGoesFirst = "O" Then
            rdoO.Checked = True
        End If
    End Sub


    '*****************************************************************************
    '*  Save button
    '*****************************************************************************

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        'set game common varibles
        If rdoX.Checked = True Then
            frmTicTacToe.whoGoesFirst = "X"

        ElseIf rdoO.Checked = True Then
            frmTicTacToe.whoGoesFirst = "O"
        End If

    End Sub


    '*****************************************************************************
    '*  Cancel button
    '*****************************************************************************

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    '*****************************************************************************
    '*  Close button
    '*****************************************************************************

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Only this button runs the unsaved-change check; no FormClosing handler exists, so the
        ' title bar close box skips it.
        If CloseForm() = True Then
            Me.Close()
        End If
    End Sub


    '*****************************************************************************
    '*  Close form function
    '*****************************************************************************
    '
    '   1) check to see if changes have been made
    '      a) create strings about the changes
    '      b) create string to show in message dialog box
    '   2) if soemthing has changed, ask user if they want to close without saving
    '   3) if Yes, return true to close form
    '      if No, return false
    '
    Private Function CloseForm() As Boolean
        Dim changesStr As String = ""
        Dim whoGoesFirstNew As String
        Dim whoGoesFirstCur As String = ""

        'default to first player selected is blank
        whoGoesFirstNew = ""

        '1. Check to see if any changes (ie. who goes first changes should happen here)
        If ((frmTicTacToe.whoGoesFirst = "X") And rdoO.Checked = True) Or ((frmTicTacToe.whoGoesFirst = "O") And rdoX.Checked = True) Then

            'a) create strings about the changes
            If rdoO.Checked = True Then
                ' The current text is the opposite of the new one, which holds because the test
                ' above only passes when the two differ.
                whoGoesFirstNew = "O will go first"
                whoGoesFirstCur = "X will go first"
            Else
                whoGoesFirstNew = "X will go first"
                whoGoesFirstCur = "O will go first"
            End If

            ' For current X with O checked, this adds "Current Setting: X will go first" and
            ' "Changed To: O will go first". The leading blank line separates it from the
            ' question.
            changesStr = changesStr & vbCrLf & vbCrLf & "Who Goes First: " & vbCrLf & "    Current Setting:  " & whoGoesFirstCur _
              & vbCrLf & "    Changed To:       " & whoGoesFirstNew

        End If

        '2) if something has changed, ask user if they want to close without saving
        If changesStr <> "" Then

            'if user selects Yes (close)
            If MessageBox.Show("The following changes were not saved." & vbCrLf & "Would you like to close this window without saving changes?" _
                & changesStr, "Math Tic-Tac-Toe", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                 MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                '3) if Yes, return true to close form
                Return (True)

                'if user selects No (don't close)
            Else

                '3) if No, return false 
                Return (False)
            End If

            'nothing has changed so remove this form
        Else
            ' This is also reached when whoGoesFirst is neither "X" nor "O".
            Return (True)
        End If

    End Function

End Class
