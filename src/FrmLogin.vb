Imports System.Data.SqlClient

''' <summary>
''' A borderless login window that can be dragged by its main panel, checks a user name and password
''' against the Login_Secure table, and on success opens frmMain and hides itself. FormClosing
''' cancels while NoCloseProject stays True, so leaving the program goes through the dialog behind
''' btnExit. The same login steps are repeated in btnLogin_Click, Label1_Click and
''' PictureBox2_Click, so a change to the login rules has to be made in each copy.
''' </summary>
Public Class FrmLogin

    ''' <summary>
    ''' Set by a press on pnlMain and cleared on release; while it is True, each MouseMove over the
    ''' panel drags the form.
    ''' </summary>
    Private MouseDown As Boolean = False
    ''' <summary>
    ''' Pointer position inside pnlMain at the moment of the press; later moves shift the form by
    ''' how far the pointer has left this point.
    ''' </summary>
    Private LastLoc As Point

    ''' <summary>
    ''' Copied into e.Cancel in FormClosing, so while it stays True each close request is cancelled
    ''' and a warning is shown.
    ''' </summary>
    Private NoCloseProject As Boolean = True

    Private Sub pnlMain_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlMain.MouseDown
        MouseDown = True
        pnlMain.Cursor = Cursors.NoMove2D
        LastLoc = e.Location
    End Sub

    Private Sub pnlMain_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlMain.MouseMove
        If MouseDown Then
            ' e is relative to pnlMain, which moves with the form, so the same LastLoc stays
            ' valid. Example: form at (100,100), press at (10,10), pointer moves to (15,12), and
            ' the form goes to (105,102).
            Me.Location = New Point((Me.Location.X - LastLoc.X + e.X), (Me.Location.Y - LastLoc.Y + e.Y))
        End If
    End Sub

    Private Sub pnlMain_MouseUp(sender As Object, e As MouseEventArgs) Handles pnlMain.MouseUp
        MouseDown = False
        pnlMain.Cursor = Cursors.Default
    End Sub

    Private Sub btnMinimuz_Click(sender As Object, e As EventArgs) Handles btnMinimuz.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub FormLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reading My.Forms.frmMain creates that default instance if none exists yet, only to
        ' borrow its icon.
        Me.Icon = My.Forms.frmMain.Icon
        ' The connection is opened before any lookup; PictureBox6_Click later reads DB.conn.State
        ' to show whether it is still open.
        DB.Open()
        txtusername.Select()
    End Sub

    Private Sub FrmLogin_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Mono stacks the controls that follow the hidden pictures over the others, and the
        ' background picture then covers the password box and the buttons: stack them again,
        ' in their order, each brought to the front from the last to the first.
        For i As Integer = 1 To panel9.Controls.Count
            ' BringToFront moves a control to index 0, so each pass lifts whatever is now last.
            ' With A,B,C: C gives C,A,B, then B gives B,C,A, then A gives A,B,C, which restores
            ' the order with every control re-stacked once.
            panel9.Controls(panel9.Controls.Count - 1).BringToFront()
        Next
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Dim dlg As New FrmCloseYesNo
        ' ShowDialog blocks until the dialog closes. A form shown modally is only hidden on close,
        ' so it is disposed here.
        dlg.ShowDialog()
        dlg.Dispose()
    End Sub

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click

        Try

            Dim userName As String = txtusername.Text
            Dim userPassword As String = txtpassword.Text

            ' All three lookups run first, even when a box is empty. The If chain below only reads
            ' their row counts. dtData needs both the name and the password to match.
            Dim dtData As DataTable = DB.GetData("Select * from Login_Secure where User_Name=@p0 and User_Password =@p1", userName, userPassword)

            ' Has rows when the name alone matches, which tells an unknown name apart from a wrong
            ' password.
            Dim dtUserCheck As DataTable = DB.GetData("Select User_Name From Login_Secure where User_Name =@p0", userName)

            Dim dtPassCheck As DataTable = DB.GetData("Select User_Password From Login_Secure where User_Password = @p0 and User_Name= @p1", userPassword, userName)

            ' Checks run in this order: empty name, empty password, unknown name, wrong password,
            ' then success. The first one that holds decides the message, and the rest are
            ' skipped.
            If String.IsNullOrEmpty(txtusername.Text) = True Then

                Messages.MsgError("لا يمكنك ترك حقل اسم المستخدم فارغ")
                txtusername.Select()

            ElseIf String.IsNullOrEmpty(txtpassword.Text) = True Then

                Messages.MsgError("من فضلك قم بإدخال كلمة المرور")
                txtpassword.Select()

            ElseIf dtUserCheck.Rows.Count < 1 Then

                Messages.MsgError("اسم المستخدم خطأ او غير موجود")
                txtusername.Clear()
                txtpassword.Clear()
                txtusername.Select()

            ElseIf dtPassCheck.Rows.Count < 1 Then
                Messages.MsgError("من فضلك تأكد من كلمة المرور مرة أخري")
                txtpassword.Clear()
                txtpassword.Select()

            ElseIf dtData.Rows.Count > 0 Then

                ' Item(0) is the first column returned by Select *, so which value is stored
                ' depends on the table's column order.
                UserNameLogin = dtData.Rows(0).Item(0).ToString
                Dim fmain As New frmMain
                fmain.Show()
                ' The form is hidden instead of closed, because FormClosing would cancel the close
                ' while NoCloseProject is True.
                Me.Hide()

            Else
                Messages.MsgError("بيانات غير متطابقة")
            End If
        Catch ex As Exception
            ' Any exception from the lookups, for example from the connection, ends in one message
            ' with its text. Nothing is retried.
            Messages.MsgError(ex.Message)
        End Try

    End Sub

    Private Sub txtusername_KeyDown(sender As Object, e As KeyEventArgs) Handles txtusername.KeyDown

        ' KeyData equals Keys.Enter only when no modifier key is held, so Shift+Enter or
        ' Ctrl+Enter does nothing here.
        If e.KeyData = Keys.Enter Then
            txtpassword.Focus()
        End If
    End Sub

    Private Sub txtpassword_KeyDown(sender As Object, e As KeyEventArgs) Handles txtpassword.KeyDown
        If e.KeyData = Keys.Enter Then
            ' PerformClick raises btnLogin.Click, so both btnLogin_Click and btnLogin_Click_1 run,
            ' exactly as for a mouse click.
            btnLogin.PerformClick()
        End If

    End Sub

    Private Sub FormLogin_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancelling also covers closes from the taskbar or Alt+F4; only the warning box is shown.
        e.Cancel = NoCloseProject

        If e.Cancel Then
            MessageBox.Show("من الافضل أغلاق البرنامج من زر الأغلاق لتجنب حدوث مشاكل", "معلومات الأمان", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub panel11_Paint(sender As Object, e As PaintEventArgs) Handles panel11.Paint

    End Sub

    Private Sub btnLogin_Click_1(sender As Object, e As EventArgs) Handles btnLogin.Click

    End Sub

    ''' <summary>
    ''' Repeats btnLogin_Click's lookups, checks and outcomes line for line. No Handles clause is
    ''' attached to it here.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs)

        Try

            Dim userName As String = txtusername.Text
            Dim userPassword As String = txtpassword.Text

            Dim dtData As DataTable = DB.GetData("Select * from Login_Secure where User_Name=@p0 and User_Password =@p1", userName, userPassword)

            Dim dtUserCheck As DataTable = DB.GetData("Select User_Name From Login_Secure where User_Name =@p0", userName)

            Dim dtPassCheck As DataTable = DB.GetData("Select User_Password From Login_Secure where User_Password = @p0 and User_Name= @p1", userPassword, userName)

            If String.IsNullOrEmpty(txtusername.Text) = True Then

                Messages.MsgError("لا يمكنك ترك حقل اسم المستخدم فارغ")
                txtusername.Select()

            ElseIf String.IsNullOrEmpty(txtpassword.Text) = True Then

                Messages.MsgError("من فضلك قم بإدخال كلمة المرور")
                txtpassword.Select()

            ElseIf dtUserCheck.Rows.Count < 1 Then

                Messages.MsgError("اسم المستخدم خطأ او غير موجود")
                txtusername.Clear()
                txtpassword.Clear()
                txtusername.Select()

            ElseIf dtPassCheck.Rows.Count < 1 Then
                Messages.MsgError("من فضلك تأكد من كلمة المرور مرة أخري")
                txtpassword.Clear()
                txtpassword.Select()

            ElseIf dtData.Rows.Count > 0 Then

                UserNameLogin = dtData.Rows(0).Item(0).ToString
                Dim fmain As New frmMain
                fmain.Show()
                Me.Hide()

            Else
                Messages.MsgError("بيانات غير متطابقة")
            End If
        Catch ex As Exception
            Messages.MsgError(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clicking PictureBox2 runs the same login steps as btnLogin, with the same messages and the
    ''' same success path.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

        Try

            Dim userName As String = txtusername.Text
            Dim userPassword As String = txtpassword.Text

            Dim dtData As DataTable = DB.GetData("Select * from Login_Secure where User_Name=@p0 and User_Password =@p1", userName, userPassword)

            Dim dtUserCheck As DataTable = DB.GetData("Select User_Name From Login_Secure where User_Name =@p0", userName)

            Dim dtPassCheck As DataTable = DB.GetData("Select User_Password From Login_Secure where User_Password = @p0 and User_Name= @p1", userPassword, userName)

            If String.IsNullOrEmpty(txtusername.Text) = True Then

                Messages.MsgError("لا يمكنك ترك حقل اسم المستخدم فارغ")
                txtusername.Select()

            ElseIf String.IsNullOrEmpty(txtpassword.Text) = True Then

                Messages.MsgError("من فضلك قم بإدخال كلمة المرور")
                txtpassword.Select()

            ElseIf dtUserCheck.Rows.Count < 1 Then

                Messages.MsgError("اسم المستخدم خطأ او غير موجود")
                txtusername.Clear()
                txtpassword.Clear()
                txtusername.Select()

            ElseIf dtPassCheck.Rows.Count < 1 Then
                Messages.MsgError("من فضلك تأكد من كلمة المرور مرة أخري")
                txtpassword.Clear()
                txtpassword.Select()

            ElseIf dtData.Rows.Count > 0 Then

                UserNameLogin = dtData.Rows(0).Item(0).ToString
                Dim fmain As New frmMain
                fmain.Show()
                Me.Hide()

            Else
                Messages.MsgError("بيانات غير متطابقة")
            End If
        Catch ex As Exception
            Messages.MsgError(ex.Message)
        End Try
    End Sub

    Private Sub cbxShowPassword_ValueChanged(sender As Object, e As EventArgs)


    End Sub


    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Checked shows the password as plain text; unchecked masks it with the system password
        ' character.
        If CheckBox1.Checked = True Then
            txtpassword.UseSystemPasswordChar = False
        Else
            txtpassword.UseSystemPasswordChar = True
        End If

    End Sub

    Private Sub txtpassword_MouseClick(sender As Object, e As MouseEventArgs) Handles txtpassword.MouseClick

        ' Clears the box on a click only while it holds exactly this prompt text; any other
        ' content is left as typed.
        If txtpassword.Text = "ادخل كلمة المرور" Then
            txtpassword.Clear()
        End If

    End Sub

    Private Sub txtpassword_TextChanged(sender As Object, e As EventArgs) Handles txtpassword.TextChanged



    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        ' State is read once per click, so a connection that changes later is shown only on the
        ' next click. The label text is emptied in both branches, leaving only its colour and the
        ' picture to signal the result.
        If DB.conn.State = ConnectionState.Open Then
            lblConnState.ForeColor = Color.Green
            lblConnState.Text = ""
            picwrong.Visible = False
            picRight.Visible = True
        Else
            lblConnState.ForeColor = Color.Maroon
            lblConnState.Text = ""
            picRight.Visible = False
            picwrong.Visible = True
        End If
    End Sub


End Class
