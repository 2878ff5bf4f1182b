Public Class FrmCloseYesNo
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Starting at Opacity 0, five 200 ms ticks reach full opacity in about one second.
        Opacity = Opacity + 0.2
        If Opacity >= 1 Then
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' DB is closed first because End stops the program at once.
        DB.Close()
        End
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' The dialog result ends ShowDialog: under Mono, a dialog that is only hidden leaves the
        ' other windows disabled.
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub CloseYesNo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = frmMain.Icon
    End Sub
End Class
