Public Class FrmLoading
    ' The program's main form: it fills its progress bar, then hides and hands on to the login
    ' window. It must stay open, because the program ends when its main form closes.
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ProgressBar1.Value = Math.Min(ProgressBar1.Value + 5, ProgressBar1.Maximum)
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            Me.Hide()
            FrmLogin.Show()
        End If
    End Sub

    Private Sub FrmLoading_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = frmMain.Icon
    End Sub
End Class
