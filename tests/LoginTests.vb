''' <summary>
''' Checks the login window through the Ui helpers on the one UI thread. Each test takes the visible
''' FrmLogin, sets its text boxes and raises clicks, keys or mouse events, then reads the
''' message-box texts that Answer collected. Forms stay open from test to test, so a test may meet
''' windows that an earlier one left behind.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub RightUserAndPasswordOpenTheMainWindow()
        Ui.Run(Sub()
                   ' A successful login hides FrmLogin, and OpenForm only returns visible forms,
                   ' so LoginWindow then starts a fresh FrmLoading to get a new login window.
                   Dim window As Form = LoginWindow()
                   ' Earlier tests may have left main windows open, so the assertion after the
                   ' login checks for one more than this count, not for one.
                   Dim before As Integer = Application.OpenForms.Cast(Of Form).Count(Function(f) f.Name = "frmMain" AndAlso f.Visible)
                   ' An empty list means the login showed no message box.
                   Assert.Empty(LogIn("admin", "admin"))
                   Assert.Equal(before + 1, Application.OpenForms.Cast(Of Form).Count(Function(f) f.Name = "frmMain" AndAlso f.Visible))
                   Assert.False(window.Visible)
                   Assert.Equal("admin", UserNameLogin)
                   ' The password holds a quote and a backslash and is passed as a value, not
                   ' written into the SQL text; REPLACE overwrites any row left for this user by
                   ' an earlier run.
                   Sql("REPLACE INTO Login_Secure VALUES (@p0, @p1)", "clerk", "it's\")
                   ' The first login hid the window, so LogIn works on a new login window here.
                   Assert.Empty(LogIn("clerk", "it's\"))
                   ' UserNameLogin is overwritten by each successful login.
                   Assert.Equal("clerk", UserNameLogin)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachWrongEntryHasItsMessage()
        Ui.Run(Sub()
                   Dim window As Form = LoginWindow()
                   Dim user As TextBox = Find(Of TextBox)(window, "txtusername")
                   Dim password As TextBox = Find(Of TextBox)(window, "txtpassword")
                   ' Comparing with a one-element array also checks that exactly one message box
                   ' appeared.
                   Assert.Equal({"لا يمكنك ترك حقل اسم المستخدم فارغ"}, LogIn("", "admin"))
                   Assert.Equal({"من فضلك قم بإدخال كلمة المرور"}, LogIn("admin", ""))
                   Assert.Equal({"اسم المستخدم خطأ او غير موجود"}, LogIn("nobody", "admin"))
                   ' After an unknown user, both boxes are empty, since the joined text is empty.
                   Assert.Equal("", user.Text & password.Text)
                   ' A password that differs only in letter case is refused; the user name is kept
                   ' and only the password is cleared.
                   Assert.Equal({"من فضلك تأكد من كلمة المرور مرة أخري"}, LogIn("admin", "ADMIN"))
                   Assert.Equal("admin", user.Text)
                   Assert.Equal("", password.Text)
                   Assert.True(window.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub EnterInTheUserNameMovesOnAndEnterInThePasswordLogsIn()
        Ui.Run(Sub()
                   Dim window As Form = LoginWindow()
                   Dim user As TextBox = Find(Of TextBox)(window, "txtusername")
                   Dim password As TextBox = Find(Of TextBox)(window, "txtpassword")
                   user.Text = "admin"
                   ' Raise calls the protected OnKeyDown, as a real key press would.
                   Raise(user, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   Assert.Same(password, window.ActiveControl)
                   password.Text = "admin"
                   ' Answer catches any message box, and the empty list shows that Enter logged in
                   ' without one.
                   Assert.Empty(Answer(Sub() Raise(password, "OnKeyDown", New KeyEventArgs(Keys.Enter))))
                   Assert.False(window.Visible)
                   Assert.NotNull(OpenForm("frmMain"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ShowPasswordAndTheHint()
        Ui.Run(Sub()
                   Dim window As Form = LoginWindow()
                   Dim password As TextBox = Find(Of TextBox)(window, "txtpassword")
                   Dim show As CheckBox = Find(Of CheckBox)(window, "CheckBox1")
                   show.Checked = True
                   Assert.False(password.UseSystemPasswordChar)
                   show.Checked = False
                   Assert.True(password.UseSystemPasswordChar)
                   ' A left click on the box while it holds this hint text clears it; the
                   ' arguments are one click at point (5, 5).
                   password.Text = "ادخل كلمة المرور"
                   Raise(password, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   Assert.Equal("", password.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ConnectionCheckShowsGreenWhenOpenAndRedWhenNot()
        Ui.Run(Sub()
                   Dim window As Form = LoginWindow()
                   Dim check As PictureBox = Find(Of PictureBox)(window, "PictureBox6")
                   Dim right As PictureBox = Find(Of PictureBox)(window, "picRight")
                   Dim wrong As PictureBox = Find(Of PictureBox)(window, "picwrong")
                   ' With the working connection, clicking this image shows picRight and hides
                   ' picwrong.
                   Click(check)
                   Assert.True(right.Visible And Not wrong.Visible)
                   Dim working = DB.conn
                   ' Nothing is expected to listen on port 1, so opening this connection fails.
                   DB.conn = New MySqlConnector.MySqlConnection("Server=localhost;Port=1;Database=StoreManagment_Test")
                   Try
                       ' A failed open shows exactly one message box.
                       Assert.Single(Answer(AddressOf DB.Open))
                       Click(check)
                       Assert.True(wrong.Visible And Not right.Visible)
                   Finally
                       ' Restoring the working connection keeps the database usable for later
                       ' tests even when an assertion above fails.
                       DB.conn = working
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CloseButtonAsksAndOtherClosingIsRefused()
        Ui.Run(Sub()
                   Dim window As Form = LoginWindow()
                   Dim faded As Boolean
                   ' btnExit opens a modal dialog that is not a message box, so Answer hands it to
                   ' onDialog. The handler waits until the dialog has faded in to full opacity and
                   ' then cancels it.
                   Answer(Sub() Find(Of Button)(window, "btnExit").PerformClick(),
                          onDialog:=Sub(dialog)
                                        WaitFor(Function() dialog.Opacity >= 1)
                                        faded = True
                                        Find(Of Button)(dialog, "btnCancel").PerformClick()
                                    End Sub)
                   Assert.True(faded)
                   GC.Collect()
                   GC.WaitForPendingFinalizers()
                   ' Closing the window in any other way shows one message box and leaves the
                   ' window open.
                   Assert.Equal({"من الافضل أغلاق البرنامج من زر الأغلاق لتجنب حدوث مشاكل"}, Answer(AddressOf window.Close))
                   Assert.True(window.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub MinimizeAndDragTheWindow()
        Ui.Run(Sub()
                   Dim window As Form = LoginWindow()
                   Dim top As Panel = Find(Of Panel)(window, "pnlMain")
                   Dim x As Integer = window.Location.X
                   Raise(top, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0))
                   Raise(top, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 5, 0))
                   Raise(top, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 30, 5, 0))
                   ' The press is at x = 10 and the move at x = 30, so the window moves right by
                   ' 30 − 10 = 20.
                   Assert.Equal(x + 20, window.Location.X)
                   Find(Of Button)(window, "btnMinimuz").PerformClick()
                   ' WaitFor lets messages run, for up to ten seconds, until the window is
                   ' minimized.
                   WaitFor(Function() window.WindowState = FormWindowState.Minimized)
                   ' Restoring the normal state leaves the window as later tests expect it.
                   window.WindowState = FormWindowState.Normal
                   WaitFor(Function() window.WindowState = FormWindowState.Normal)
               End Sub)
    End Sub
End Class
