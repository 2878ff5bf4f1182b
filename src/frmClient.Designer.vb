<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClient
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
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblProgramName = New System.Windows.Forms.Label()
        Me.btnMinimuz = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.panel149 = New System.Windows.Forms.Panel()
        Me.dgvClient = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.tsNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.lblClientPhone2 = New System.Windows.Forms.Label()
        Me.txtClientPhone2 = New System.Windows.Forms.TextBox()
        Me.txtClientFax = New System.Windows.Forms.TextBox()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RdoClientCompany = New System.Windows.Forms.RadioButton()
        Me.RdoClientPerson = New System.Windows.Forms.RadioButton()
        Me.lblClientAddress = New System.Windows.Forms.Label()
        Me.txtClientAddress = New System.Windows.Forms.TextBox()
        Me.lblClientType = New System.Windows.Forms.Label()
        Me.lblClientTelephone = New System.Windows.Forms.Label()
        Me.txtClientTelephone = New System.Windows.Forms.TextBox()
        Me.lblClientPhone1 = New System.Windows.Forms.Label()
        Me.txtClientPhone1 = New System.Windows.Forms.TextBox()
        Me.lblClientFax = New System.Windows.Forms.Label()
        Me.lblClientCode = New System.Windows.Forms.Label()
        Me.lblClientName = New System.Windows.Forms.Label()
        Me.txtClientName = New System.Windows.Forms.TextBox()
        Me.txtClientCode = New System.Windows.Forms.TextBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel149.SuspendLayout()
        CType(Me.dgvClient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Gray
        Me.pnlMain.Controls.Add(Me.pictureBox1)
        Me.pnlMain.Controls.Add(Me.lblProgramName)
        Me.pnlMain.Controls.Add(Me.btnMinimuz)
        Me.pnlMain.Controls.Add(Me.btnExit)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1210, 35)
        Me.pnlMain.TabIndex = 63
        '
        'pictureBox1
        '
        Me.pictureBox1.BackColor = System.Drawing.Color.White
        Me.pictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.pictureBox1.ErrorImage = Nothing
        Me.pictureBox1.Image = My.Resources.Resources.StoreManagement
        Me.pictureBox1.InitialImage = Nothing
        Me.pictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(40, 35)
        Me.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictureBox1.TabIndex = 8
        Me.pictureBox1.TabStop = False
        '
        'lblProgramName
        '
        Me.lblProgramName.AutoSize = True
        Me.lblProgramName.BackColor = System.Drawing.Color.Maroon
        Me.lblProgramName.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgramName.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblProgramName.Location = New System.Drawing.Point(546, 4)
        Me.lblProgramName.Name = "lblProgramName"
        Me.lblProgramName.Size = New System.Drawing.Size(122, 26)
        Me.lblProgramName.TabIndex = 7
        Me.lblProgramName.Text = "بيانات العملاء"
        '
        'btnMinimuz
        '
        Me.btnMinimuz.BackColor = System.Drawing.Color.Black
        Me.btnMinimuz.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMinimuz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMinimuz.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinimuz.ForeColor = System.Drawing.Color.Maroon
        Me.btnMinimuz.Location = New System.Drawing.Point(1138, 0)
        Me.btnMinimuz.Name = "btnMinimuz"
        Me.btnMinimuz.Size = New System.Drawing.Size(36, 35)
        Me.btnMinimuz.TabIndex = 2
        Me.btnMinimuz.Text = "-"
        Me.btnMinimuz.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Black
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Maroon
        Me.btnExit.Location = New System.Drawing.Point(1174, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(36, 35)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "X"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'panel149
        '
        Me.panel149.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.panel149.Controls.Add(Me.dgvClient)
        Me.panel149.Controls.Add(Me.MenuStrip1)
        Me.panel149.Controls.Add(Me.Panel39)
        Me.panel149.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel149.Location = New System.Drawing.Point(0, 35)
        Me.panel149.Name = "panel149"
        Me.panel149.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.panel149.Size = New System.Drawing.Size(1210, 623)
        Me.panel149.TabIndex = 64
        '
        'dgvClient
        '
        Me.dgvClient.AllowUserToAddRows = False
        Me.dgvClient.AllowUserToDeleteRows = False
        Me.dgvClient.AllowUserToResizeColumns = False
        Me.dgvClient.AllowUserToResizeRows = False
        Me.dgvClient.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvClient.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvClient.BackgroundColor = System.Drawing.Color.Azure
        Me.dgvClient.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvClient.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvClient.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.dgvClient.GridColor = System.Drawing.SystemColors.ControlLight
        Me.dgvClient.Location = New System.Drawing.Point(55, 339)
        Me.dgvClient.Name = "dgvClient"
        Me.dgvClient.ReadOnly = True
        Me.dgvClient.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvClient.Size = New System.Drawing.Size(1100, 274)
        Me.dgvClient.TabIndex = 85
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "Client_Code"
        Me.Column1.HeaderText = "كود العميل"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 81
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "Client_Name"
        Me.Column2.HeaderText = "السم العميل"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 92
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "Client_Address"
        Me.Column3.HeaderText = "عنوان العميل"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 92
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "Client_Type"
        Me.Column4.HeaderText = "نوع العميل"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 81
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "Client_Telephone"
        Me.Column5.HeaderText = "الهاتف المنزلي"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 99
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "Client_Fax"
        Me.Column6.HeaderText = "فاكس العميل"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 93
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "Client_Phone1"
        Me.Column7.HeaderText = "هاتف شخصي"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 97
        '
        'Column8
        '
        Me.Column8.DataPropertyName = "Client_Phone2"
        Me.Column8.HeaderText = "هاتف اخر"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 74
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsNew, Me.tsAdd, Me.tsEdit, Me.tsDelete})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1210, 48)
        Me.MenuStrip1.TabIndex = 84
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'tsNew
        '
        Me.tsNew.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.tsNew.Name = "tsNew"
        Me.tsNew.Size = New System.Drawing.Size(88, 44)
        Me.tsNew.Text = "*عميل جديد"
        '
        'tsAdd
        '
        Me.tsAdd.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.tsAdd.Image = My.Resources.Resources.BasicCustomersAdd
        Me.tsAdd.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.tsAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsAdd.Name = "tsAdd"
        Me.tsAdd.Size = New System.Drawing.Size(88, 44)
        Me.tsAdd.Text = "حفظ"
        '
        'tsEdit
        '
        Me.tsEdit.Enabled = False
        Me.tsEdit.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.tsEdit.Image = My.Resources.Resources.BasicCustomersEdit
        Me.tsEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tsEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsEdit.Name = "tsEdit"
        Me.tsEdit.Size = New System.Drawing.Size(95, 44)
        Me.tsEdit.Text = "تعديل"
        '
        'tsDelete
        '
        Me.tsDelete.Enabled = False
        Me.tsDelete.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.tsDelete.Image = My.Resources.Resources.BasicCustomersDelete
        Me.tsDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tsDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsDelete.Name = "tsDelete"
        Me.tsDelete.Size = New System.Drawing.Size(90, 44)
        Me.tsDelete.Text = "حذف"
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Panel39.Controls.Add(Me.lblClientPhone2)
        Me.Panel39.Controls.Add(Me.txtClientPhone2)
        Me.Panel39.Controls.Add(Me.txtClientFax)
        Me.Panel39.Controls.Add(Me.PanelEx1)
        Me.Panel39.Controls.Add(Me.Panel1)
        Me.Panel39.Controls.Add(Me.lblClientAddress)
        Me.Panel39.Controls.Add(Me.txtClientAddress)
        Me.Panel39.Controls.Add(Me.lblClientType)
        Me.Panel39.Controls.Add(Me.lblClientTelephone)
        Me.Panel39.Controls.Add(Me.txtClientTelephone)
        Me.Panel39.Controls.Add(Me.lblClientPhone1)
        Me.Panel39.Controls.Add(Me.txtClientPhone1)
        Me.Panel39.Controls.Add(Me.lblClientFax)
        Me.Panel39.Controls.Add(Me.lblClientCode)
        Me.Panel39.Controls.Add(Me.lblClientName)
        Me.Panel39.Controls.Add(Me.txtClientName)
        Me.Panel39.Controls.Add(Me.txtClientCode)
        Me.Panel39.Location = New System.Drawing.Point(55, 66)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(1137, 276)
        Me.Panel39.TabIndex = 52
        '
        'lblClientPhone2
        '
        Me.lblClientPhone2.AutoSize = True
        Me.lblClientPhone2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblClientPhone2.ForeColor = System.Drawing.Color.Cyan
        Me.lblClientPhone2.Location = New System.Drawing.Point(400, 220)
        Me.lblClientPhone2.Name = "lblClientPhone2"
        Me.lblClientPhone2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblClientPhone2.Size = New System.Drawing.Size(117, 27)
        Me.lblClientPhone2.TabIndex = 77
        Me.lblClientPhone2.Text = "هاتف اخر:"
        '
        'txtClientPhone2
        '
        Me.txtClientPhone2.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtClientPhone2.Location = New System.Drawing.Point(14, 220)
        Me.txtClientPhone2.Name = "txtClientPhone2"
        Me.txtClientPhone2.Size = New System.Drawing.Size(371, 40)
        Me.txtClientPhone2.TabIndex = 76
        '
        'txtClientFax
        '
        Me.txtClientFax.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtClientFax.Location = New System.Drawing.Point(14, 150)
        Me.txtClientFax.Name = "txtClientFax"
        Me.txtClientFax.Size = New System.Drawing.Size(371, 40)
        Me.txtClientFax.TabIndex = 75
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Window
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(229, 75)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(8, 33)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 71
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.Controls.Add(Me.RdoClientCompany)
        Me.Panel1.Controls.Add(Me.RdoClientPerson)
        Me.Panel1.Location = New System.Drawing.Point(134, 75)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(172, 35)
        Me.Panel1.TabIndex = 70
        '
        'RdoClientCompany
        '
        Me.RdoClientCompany.AutoSize = True
        Me.RdoClientCompany.BackColor = System.Drawing.SystemColors.Window
        Me.RdoClientCompany.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.RdoClientCompany.Location = New System.Drawing.Point(2, 2)
        Me.RdoClientCompany.Name = "RdoClientCompany"
        Me.RdoClientCompany.Size = New System.Drawing.Size(92, 31)
        Me.RdoClientCompany.TabIndex = 1
        Me.RdoClientCompany.Text = "شركة"
        Me.RdoClientCompany.UseVisualStyleBackColor = False
        '
        'RdoClientPerson
        '
        Me.RdoClientPerson.AutoSize = True
        Me.RdoClientPerson.BackColor = System.Drawing.SystemColors.Window
        Me.RdoClientPerson.Checked = True
        Me.RdoClientPerson.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.RdoClientPerson.Location = New System.Drawing.Point(104, 2)
        Me.RdoClientPerson.Name = "RdoClientPerson"
        Me.RdoClientPerson.Size = New System.Drawing.Size(65, 31)
        Me.RdoClientPerson.TabIndex = 0
        Me.RdoClientPerson.TabStop = True
        Me.RdoClientPerson.Text = "فرد"
        Me.RdoClientPerson.UseVisualStyleBackColor = False
        '
        'lblClientAddress
        '
        Me.lblClientAddress.AutoSize = True
        Me.lblClientAddress.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblClientAddress.ForeColor = System.Drawing.Color.Cyan
        Me.lblClientAddress.Location = New System.Drawing.Point(939, 75)
        Me.lblClientAddress.Name = "lblClientAddress"
        Me.lblClientAddress.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblClientAddress.Size = New System.Drawing.Size(156, 27)
        Me.lblClientAddress.TabIndex = 69
        Me.lblClientAddress.Text = "عنوان العميل:"
        '
        'txtClientAddress
        '
        Me.txtClientAddress.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtClientAddress.Location = New System.Drawing.Point(559, 75)
        Me.txtClientAddress.Name = "txtClientAddress"
        Me.txtClientAddress.Size = New System.Drawing.Size(371, 40)
        Me.txtClientAddress.TabIndex = 68
        '
        'lblClientType
        '
        Me.lblClientType.AutoSize = True
        Me.lblClientType.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblClientType.ForeColor = System.Drawing.Color.Cyan
        Me.lblClientType.Location = New System.Drawing.Point(394, 75)
        Me.lblClientType.Name = "lblClientType"
        Me.lblClientType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblClientType.Size = New System.Drawing.Size(131, 27)
        Me.lblClientType.TabIndex = 66
        Me.lblClientType.Text = "نوع العميل:"
        '
        'lblClientTelephone
        '
        Me.lblClientTelephone.AutoSize = True
        Me.lblClientTelephone.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblClientTelephone.ForeColor = System.Drawing.Color.Cyan
        Me.lblClientTelephone.Location = New System.Drawing.Point(939, 150)
        Me.lblClientTelephone.Name = "lblClientTelephone"
        Me.lblClientTelephone.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblClientTelephone.Size = New System.Drawing.Size(176, 27)
        Me.lblClientTelephone.TabIndex = 63
        Me.lblClientTelephone.Text = "الهاتف المنزلي:"
        '
        'txtClientTelephone
        '
        Me.txtClientTelephone.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtClientTelephone.Location = New System.Drawing.Point(559, 150)
        Me.txtClientTelephone.Name = "txtClientTelephone"
        Me.txtClientTelephone.Size = New System.Drawing.Size(371, 40)
        Me.txtClientTelephone.TabIndex = 62
        '
        'lblClientPhone1
        '
        Me.lblClientPhone1.AutoSize = True
        Me.lblClientPhone1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblClientPhone1.ForeColor = System.Drawing.Color.Cyan
        Me.lblClientPhone1.Location = New System.Drawing.Point(945, 220)
        Me.lblClientPhone1.Name = "lblClientPhone1"
        Me.lblClientPhone1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblClientPhone1.Size = New System.Drawing.Size(170, 27)
        Me.lblClientPhone1.TabIndex = 61
        Me.lblClientPhone1.Text = "هاتف شخصي:"
        '
        'txtClientPhone1
        '
        Me.txtClientPhone1.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtClientPhone1.Location = New System.Drawing.Point(559, 220)
        Me.txtClientPhone1.Name = "txtClientPhone1"
        Me.txtClientPhone1.Size = New System.Drawing.Size(371, 40)
        Me.txtClientPhone1.TabIndex = 54
        '
        'lblClientFax
        '
        Me.lblClientFax.AutoSize = True
        Me.lblClientFax.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblClientFax.ForeColor = System.Drawing.Color.Cyan
        Me.lblClientFax.Location = New System.Drawing.Point(396, 150)
        Me.lblClientFax.Name = "lblClientFax"
        Me.lblClientFax.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblClientFax.Size = New System.Drawing.Size(144, 27)
        Me.lblClientFax.TabIndex = 60
        Me.lblClientFax.Text = "رقم الفاكس:"
        '
        'lblClientCode
        '
        Me.lblClientCode.AutoSize = True
        Me.lblClientCode.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblClientCode.ForeColor = System.Drawing.Color.Cyan
        Me.lblClientCode.Location = New System.Drawing.Point(945, 9)
        Me.lblClientCode.Name = "lblClientCode"
        Me.lblClientCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblClientCode.Size = New System.Drawing.Size(132, 27)
        Me.lblClientCode.TabIndex = 56
        Me.lblClientCode.Text = "كود العميل:"
        '
        'lblClientName
        '
        Me.lblClientName.AutoSize = True
        Me.lblClientName.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblClientName.ForeColor = System.Drawing.Color.Cyan
        Me.lblClientName.Location = New System.Drawing.Point(394, 9)
        Me.lblClientName.Name = "lblClientName"
        Me.lblClientName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblClientName.Size = New System.Drawing.Size(149, 27)
        Me.lblClientName.TabIndex = 52
        Me.lblClientName.Text = "اسم العميل :"
        '
        'txtClientName
        '
        Me.txtClientName.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtClientName.Location = New System.Drawing.Point(14, 9)
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.Size = New System.Drawing.Size(371, 40)
        Me.txtClientName.TabIndex = 51
        '
        'txtClientCode
        '
        Me.txtClientCode.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtClientCode.Location = New System.Drawing.Point(559, 3)
        Me.txtClientCode.Name = "txtClientCode"
        Me.txtClientCode.ReadOnly = True
        Me.txtClientCode.Size = New System.Drawing.Size(371, 40)
        Me.txtClientCode.TabIndex = 57
        '
        'frmClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1210, 658)
        Me.Controls.Add(Me.panel149)
        Me.Controls.Add(Me.pnlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClient"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بيانات العملاء"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel149.ResumeLayout(False)
        Me.panel149.PerformLayout()
        CType(Me.dgvClient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents pnlMain As System.Windows.Forms.Panel
    Public WithEvents lblProgramName As System.Windows.Forms.Label
    Private WithEvents btnMinimuz As System.Windows.Forms.Button
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents panel149 As System.Windows.Forms.Panel
    Public WithEvents dgvClient As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents tsNew As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents tsAdd As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents tsEdit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents tsDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Private WithEvents lblClientType As System.Windows.Forms.Label
    Private WithEvents lblClientTelephone As System.Windows.Forms.Label
    Public WithEvents txtClientTelephone As System.Windows.Forms.TextBox
    Private WithEvents lblClientPhone1 As System.Windows.Forms.Label
    Public WithEvents txtClientPhone1 As System.Windows.Forms.TextBox
    Private WithEvents lblClientFax As System.Windows.Forms.Label
    Private WithEvents lblClientCode As System.Windows.Forms.Label
    Private WithEvents lblClientName As System.Windows.Forms.Label
    Public WithEvents txtClientName As System.Windows.Forms.TextBox
    Public WithEvents txtClientCode As System.Windows.Forms.TextBox
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RdoClientCompany As System.Windows.Forms.RadioButton
    Friend WithEvents RdoClientPerson As System.Windows.Forms.RadioButton
    Private WithEvents lblClientAddress As System.Windows.Forms.Label
    Public WithEvents txtClientAddress As System.Windows.Forms.TextBox
    Public WithEvents txtClientFax As System.Windows.Forms.TextBox
    Private WithEvents lblClientPhone2 As System.Windows.Forms.Label
    Public WithEvents txtClientPhone2 As System.Windows.Forms.TextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents pictureBox1 As System.Windows.Forms.PictureBox
End Class
