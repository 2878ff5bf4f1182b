<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogin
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
        Me.panel9 = New System.Windows.Forms.Panel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.txtpassword = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnLogin = New System.Windows.Forms.Button()
        Me.picwrong = New System.Windows.Forms.PictureBox()
        Me.picRight = New System.Windows.Forms.PictureBox()
        Me.lblConnState = New System.Windows.Forms.Label()
        Me.txtusername = New System.Windows.Forms.TextBox()
        Me.pictureBox5 = New System.Windows.Forms.PictureBox()
        Me.panel11 = New System.Windows.Forms.Panel()
        Me.pictureBox4 = New System.Windows.Forms.PictureBox()
        Me.pictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.lblusername = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblSecondName = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblMainName = New System.Windows.Forms.Label()
        Me.btnMinimuz = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.panel9.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picwrong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel11.SuspendLayout()
        CType(Me.pictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'panel9
        '
        Me.panel9.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.panel9.Controls.Add(Me.PictureBox6)
        Me.panel9.Controls.Add(Me.txtpassword)
        Me.panel9.Controls.Add(Me.Label2)
        Me.panel9.Controls.Add(Me.Label1)
        Me.panel9.Controls.Add(Me.CheckBox1)
        Me.panel9.Controls.Add(Me.PictureBox2)
        Me.panel9.Controls.Add(Me.btnLogin)
        Me.panel9.Controls.Add(Me.picwrong)
        Me.panel9.Controls.Add(Me.picRight)
        Me.panel9.Controls.Add(Me.lblConnState)
        Me.panel9.Controls.Add(Me.txtusername)
        Me.panel9.Controls.Add(Me.pictureBox5)
        Me.panel9.Controls.Add(Me.panel11)
        Me.panel9.Controls.Add(Me.PictureBox1)
        Me.panel9.Controls.Add(Me.lblSecondName)
        Me.panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel9.Location = New System.Drawing.Point(0, 0)
        Me.panel9.Name = "panel9"
        Me.panel9.Size = New System.Drawing.Size(1146, 456)
        Me.panel9.TabIndex = 62
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.check_connncet_button
        Me.PictureBox6.Location = New System.Drawing.Point(769, 376)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(184, 47)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 42
        Me.PictureBox6.TabStop = False
        '
        'txtpassword
        '
        Me.txtpassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpassword.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.txtpassword.ForeColor = System.Drawing.Color.DimGray
        Me.txtpassword.Location = New System.Drawing.Point(761, 244)
        Me.txtpassword.MaxLength = 20
        Me.txtpassword.MinimumSize = New System.Drawing.Size(4, 50)
        Me.txtpassword.Name = "txtpassword"
        Me.txtpassword.Size = New System.Drawing.Size(208, 50)
        Me.txtpassword.TabIndex = 31
        Me.txtpassword.Text = "ادخل كلمة المرور"
        Me.txtpassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(787, 284)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 16)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "__________________"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(788, 218)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 16)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "__________________"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(848, 306)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox1.TabIndex = 40
        Me.CheckBox1.Text = "عرض كلمة المرور"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Image = My.Resources.Resources.login_buttn
        Me.PictureBox2.Location = New System.Drawing.Point(769, 325)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(184, 45)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 39
        Me.PictureBox2.TabStop = False
        '
        'btnLogin
        '
        Me.btnLogin.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.btnLogin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLogin.FlatAppearance.BorderColor = System.Drawing.Color.MintCream
        Me.btnLogin.FlatAppearance.BorderSize = 0
        Me.btnLogin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnLogin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.btnLogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogin.ForeColor = System.Drawing.Color.Maroon
        Me.btnLogin.Location = New System.Drawing.Point(705, 468)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(10, 10)
        Me.btnLogin.TabIndex = 29
        Me.btnLogin.Text = "تسجيل الدخول"
        Me.btnLogin.UseVisualStyleBackColor = False
        '
        'picwrong
        '
        Me.picwrong.BackColor = System.Drawing.Color.Transparent
        Me.picwrong.Image = My.Resources.Resources.Wrong
        Me.picwrong.Location = New System.Drawing.Point(601, 288)
        Me.picwrong.Name = "picwrong"
        Me.picwrong.Size = New System.Drawing.Size(40, 40)
        Me.picwrong.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picwrong.TabIndex = 36
        Me.picwrong.TabStop = False
        Me.picwrong.Visible = False
        '
        'picRight
        '
        Me.picRight.BackColor = System.Drawing.SystemColors.ControlLight
        Me.picRight.Image = My.Resources.Resources.Right
        Me.picRight.Location = New System.Drawing.Point(601, 223)
        Me.picRight.Name = "picRight"
        Me.picRight.Size = New System.Drawing.Size(40, 40)
        Me.picRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRight.TabIndex = 35
        Me.picRight.TabStop = False
        Me.picRight.Visible = False
        '
        'lblConnState
        '
        Me.lblConnState.AutoSize = True
        Me.lblConnState.BackColor = System.Drawing.Color.Transparent
        Me.lblConnState.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnState.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblConnState.Location = New System.Drawing.Point(261, 363)
        Me.lblConnState.Name = "lblConnState"
        Me.lblConnState.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblConnState.Size = New System.Drawing.Size(0, 37)
        Me.lblConnState.TabIndex = 34
        '
        'txtusername
        '
        Me.txtusername.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtusername.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.txtusername.ForeColor = System.Drawing.Color.DimGray
        Me.txtusername.Location = New System.Drawing.Point(751, 189)
        Me.txtusername.MaxLength = 20
        Me.txtusername.MinimumSize = New System.Drawing.Size(4, 4)
        Me.txtusername.Name = "txtusername"
        Me.txtusername.Size = New System.Drawing.Size(218, 36)
        Me.txtusername.TabIndex = 30
        Me.txtusername.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pictureBox5
        '
        Me.pictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.pictureBox5.Image = My.Resources.Resources.UserAndPasswords
        Me.pictureBox5.Location = New System.Drawing.Point(323, 468)
        Me.pictureBox5.Name = "pictureBox5"
        Me.pictureBox5.Size = New System.Drawing.Size(10, 10)
        Me.pictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictureBox5.TabIndex = 21
        Me.pictureBox5.TabStop = False
        '
        'panel11
        '
        Me.panel11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.panel11.Controls.Add(Me.pictureBox4)
        Me.panel11.Controls.Add(Me.pictureBox3)
        Me.panel11.Controls.Add(Me.lblPassword)
        Me.panel11.Controls.Add(Me.lblusername)
        Me.panel11.Location = New System.Drawing.Point(-23, 411)
        Me.panel11.Name = "panel11"
        Me.panel11.Size = New System.Drawing.Size(10, 10)
        Me.panel11.TabIndex = 7
        '
        'pictureBox4
        '
        Me.pictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.pictureBox4.Image = My.Resources.Resources.Password
        Me.pictureBox4.Location = New System.Drawing.Point(1013, 85)
        Me.pictureBox4.Name = "pictureBox4"
        Me.pictureBox4.Size = New System.Drawing.Size(58, 43)
        Me.pictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictureBox4.TabIndex = 20
        Me.pictureBox4.TabStop = False
        '
        'pictureBox3
        '
        Me.pictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.pictureBox3.Image = My.Resources.Resources.user
        Me.pictureBox3.Location = New System.Drawing.Point(1013, 24)
        Me.pictureBox3.Name = "pictureBox3"
        Me.pictureBox3.Size = New System.Drawing.Size(58, 43)
        Me.pictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictureBox3.TabIndex = 19
        Me.pictureBox3.TabStop = False
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.BackColor = System.Drawing.Color.Maroon
        Me.lblPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblPassword.Location = New System.Drawing.Point(822, 85)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPassword.Size = New System.Drawing.Size(166, 37)
        Me.lblPassword.TabIndex = 15
        Me.lblPassword.Text = "كلمة المرور:"
        '
        'lblusername
        '
        Me.lblusername.AutoSize = True
        Me.lblusername.BackColor = System.Drawing.Color.Maroon
        Me.lblusername.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusername.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblusername.Location = New System.Drawing.Point(822, 24)
        Me.lblusername.Name = "lblusername"
        Me.lblusername.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblusername.Size = New System.Drawing.Size(176, 37)
        Me.lblusername.TabIndex = 13
        Me.lblusername.Text = "اسم المستخدم:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.f_login
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1146, 456)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 37
        Me.PictureBox1.TabStop = False
        '
        'lblSecondName
        '
        Me.lblSecondName.AutoSize = True
        Me.lblSecondName.BackColor = System.Drawing.Color.Maroon
        Me.lblSecondName.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondName.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblSecondName.Location = New System.Drawing.Point(466, 7)
        Me.lblSecondName.Name = "lblSecondName"
        Me.lblSecondName.Size = New System.Drawing.Size(229, 37)
        Me.lblSecondName.TabIndex = 8
        Me.lblSecondName.Text = "إدارة المخازن (7)"
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Gray
        Me.pnlMain.Controls.Add(Me.lblMainName)
        Me.pnlMain.Controls.Add(Me.btnMinimuz)
        Me.pnlMain.Controls.Add(Me.btnExit)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1146, 35)
        Me.pnlMain.TabIndex = 61
        '
        'lblMainName
        '
        Me.lblMainName.AutoSize = True
        Me.lblMainName.BackColor = System.Drawing.Color.Maroon
        Me.lblMainName.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainName.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblMainName.Location = New System.Drawing.Point(511, 5)
        Me.lblMainName.Name = "lblMainName"
        Me.lblMainName.Size = New System.Drawing.Size(125, 26)
        Me.lblMainName.TabIndex = 7
        Me.lblMainName.Text = "تسجيل الدخول"
        '
        'btnMinimuz
        '
        Me.btnMinimuz.BackColor = System.Drawing.Color.Black
        Me.btnMinimuz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMinimuz.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinimuz.ForeColor = System.Drawing.Color.Firebrick
        Me.btnMinimuz.Location = New System.Drawing.Point(1068, 2)
        Me.btnMinimuz.Name = "btnMinimuz"
        Me.btnMinimuz.Size = New System.Drawing.Size(36, 30)
        Me.btnMinimuz.TabIndex = 2
        Me.btnMinimuz.Text = "-"
        Me.btnMinimuz.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Black
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Maroon
        Me.btnExit.Location = New System.Drawing.Point(1108, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(36, 30)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "X"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'FrmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1146, 456)
        Me.Controls.Add(Me.panel9)
        Me.Controls.Add(Me.pnlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLogin"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تسجيل الدخول"
        Me.panel9.ResumeLayout(False)
        Me.panel9.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picwrong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel11.ResumeLayout(False)
        Me.panel11.PerformLayout()
        CType(Me.pictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents panel9 As Panel
    Private WithEvents pictureBox5 As PictureBox
    Public WithEvents lblSecondName As Label
    Friend WithEvents panel11 As Panel
    Private WithEvents pictureBox4 As PictureBox
    Private WithEvents pictureBox3 As PictureBox
    Private WithEvents lblPassword As Label
    Private WithEvents lblusername As Label
    Private WithEvents pnlMain As Panel
    Public WithEvents lblMainName As Label
    Private WithEvents btnMinimuz As Button
    Private WithEvents btnExit As Button
    Private WithEvents btnLogin As Button
    Friend WithEvents picwrong As PictureBox
    Friend WithEvents picRight As PictureBox
    Private WithEvents lblConnState As Label
    Private WithEvents txtusername As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents txtpassword As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox6 As PictureBox
End Class
