Public Class StartTests

    'the built program starts under Mono and its main window keeps it running
    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim program = Process.Start("mono", """" & GetType(frmTicTacToe).Assembly.Location & """")
        Try
            Assert.False(program.WaitForExit(5000), "the program ended at start")
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

End Class
