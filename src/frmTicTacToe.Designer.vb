<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTicTacToe
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnWhoGoesFirst = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnWhoGoesFirst
        '
        Me.btnWhoGoesFirst.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnWhoGoesFirst.Location = New System.Drawing.Point(31, 30)
        Me.btnWhoGoesFirst.Name = "btnWhoGoesFirst"
        Me.btnWhoGoesFirst.Size = New System.Drawing.Size(120, 40)
        Me.btnWhoGoesFirst.TabIndex = 0
        Me.btnWhoGoesFirst.Text = "Who Goes First"
        Me.btnWhoGoesFirst.UseVisualStyleBackColor = False
        '
        'frmTicTacToe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(303, 267)
        Me.Controls.Add(Me.btnWhoGoesFirst)
        Me.Name = "frmTicTacToe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Math Tic-Tac-Toe"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnWhoGoesFirst As System.Windows.Forms.Button
End Class
