''' <summary>
''' Shows FrmLoading and waits until it hides itself, leaving it undisposed, with a visible FrmLogin
''' open in its place.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub LoadingScreenHandsOnToTheLoginWindow()
        Ui.Run(Sub()
                   Dim loading As New FrmLoading
                   loading.Show()
                   Assert.True(loading.Visible)
                   WaitFor(Function() Not loading.Visible)
                   Assert.False(loading.IsDisposed)
                   Assert.NotNull(OpenForm("FrmLogin"))
               End Sub)
    End Sub
End Class
