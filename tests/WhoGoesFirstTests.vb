Public Class WhoGoesFirstTests

    Public Sub New()
        'fresh default instances: whoGoesFirst starts as "X"
        My.Forms.frmTicTacToe = Nothing
        My.Forms.frmWhoGoesFirst = Nothing
    End Sub

    'Presses the main window's Who Goes First button; while the dialog is shown modally, a timer
    'runs one step a tick on the form on top (the dialog or its message box), then closes what is
    'still open so that a failing step can't hang the run.
    Private Shared Sub Drive(ParamArray steps() As Action(Of Form))
        Dim main = My.Forms.frmTicTacToe
        Dim pending As New Queue(Of Action(Of Form))(steps)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim top = Application.OpenForms(Application.OpenForms.Count - 1)
                If pending.Count = 0 Then
                    If top IsNot main Then top.Close()
                    Return
                End If
                'posted, so that the tick ends before a step's message box starts its own loop
                Dim nextStep = pending.Dequeue()
                top.BeginInvoke(Sub()
                                    Try
                                        nextStep(top)
                                    Catch ex As Exception
                                        failure = ex
                                        pending.Clear()
                                    End Try
                                End Sub)
            End Sub
        main.Show()
        timer.Start()
        main.btnWhoGoesFirst.PerformClick()
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub

    Private Shared Sub Answer(messageBox As Form, button As String)
        Assert.Equal("Math Tic-Tac-Toe", messageBox.Text)
        messageBox.Controls.OfType(Of Button)().Single(Function(b) b.Text = button).PerformClick()
    End Sub

    'the button opens the dialog with the current setting checked
    <Fact>
    Public Sub ButtonOpensDialogWithCurrentSetting()
        Dim checkedX = False
        Drive(Sub(dialog) checkedX = CType(dialog, frmWhoGoesFirst).rdoX.Checked)
        Assert.True(checkedX)
    End Sub

    'Save stores the choice and keeps the dialog open; reopening shows it
    <Fact>
    Public Sub SaveStoresChoiceAndKeepsDialogOpen()
        Dim openAfterSave = False
        Dim checkedO = False
        Drive(Sub(dialog)
                  Dim whoGoesFirst = CType(dialog, frmWhoGoesFirst)
                  whoGoesFirst.rdoO.Checked = True
                  whoGoesFirst.btnSave.PerformClick()
                  openAfterSave = whoGoesFirst.Visible
              End Sub,
              Sub(dialog) CType(dialog, frmWhoGoesFirst).btnClose.PerformClick())
        Assert.True(openAfterSave)
        Assert.Equal("O", My.Forms.frmTicTacToe.whoGoesFirst)
        Drive(Sub(dialog) checkedO = CType(dialog, frmWhoGoesFirst).rdoO.Checked)
        Assert.True(checkedO)
    End Sub

    'Close with an unsaved change asks first; No keeps the dialog, Yes drops the change
    <Fact>
    Public Sub CloseAsksBeforeDroppingUnsavedChange()
        Dim openAfterNo = False
        Dim closedAfterYes = False
        Drive(Sub(dialog)
                  Dim whoGoesFirst = CType(dialog, frmWhoGoesFirst)
                  whoGoesFirst.rdoO.Checked = True
                  whoGoesFirst.btnClose.PerformClick()
                  openAfterNo = whoGoesFirst.Visible
              End Sub,
              Sub(messageBox) Answer(messageBox, "No"),
              Sub(dialog)
                  CType(dialog, frmWhoGoesFirst).btnClose.PerformClick()
                  closedAfterYes = Not dialog.Visible
              End Sub,
              Sub(messageBox) Answer(messageBox, "Yes"))
        Assert.True(openAfterNo)
        Assert.True(closedAfterYes)
        Assert.Equal("X", My.Forms.frmTicTacToe.whoGoesFirst)
    End Sub

End Class
