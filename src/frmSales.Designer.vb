<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSales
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
        Me.lblProgramName = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.panel149 = New System.Windows.Forms.Panel()
        Me.dgvSales = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.tsNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.lblInvoiceNumber = New System.Windows.Forms.Label()
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.lblInvoiceDate = New System.Windows.Forms.Label()
        Me.dtpInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.lblItem = New System.Windows.Forms.Label()
        Me.cboItem = New System.Windows.Forms.ComboBox()
        Me.lblQuantity = New System.Windows.Forms.Label()
        Me.txtQuantity = New System.Windows.Forms.TextBox()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.lblClient = New System.Windows.Forms.Label()
        Me.cboClient = New System.Windows.Forms.ComboBox()
        Me.pnlMain.SuspendLayout()
        Me.panel149.SuspendLayout()
        CType(Me.dgvSales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Gray
        Me.pnlMain.Controls.Add(Me.lblProgramName)
        Me.pnlMain.Controls.Add(Me.btnExit)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(820, 35)
        Me.pnlMain.TabIndex = 63
        '
        'lblProgramName
        '
        Me.lblProgramName.AutoSize = True
        Me.lblProgramName.BackColor = System.Drawing.Color.Maroon
        Me.lblProgramName.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgramName.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblProgramName.Location = New System.Drawing.Point(340, 4)
        Me.lblProgramName.Name = "lblProgramName"
        Me.lblProgramName.TabIndex = 7
        Me.lblProgramName.Text = "فاتورة بيع"
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Black
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Maroon
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(36, 35)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "X"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'panel149
        '
        Me.panel149.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.panel149.Controls.Add(Me.dgvSales)
        Me.panel149.Controls.Add(Me.MenuStrip1)
        Me.panel149.Controls.Add(Me.Panel39)
        Me.panel149.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel149.Name = "panel149"
        Me.panel149.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.panel149.TabIndex = 64
        '
        'dgvSales
        '
        Me.dgvSales.AllowUserToAddRows = False
        Me.dgvSales.AllowUserToDeleteRows = False
        Me.dgvSales.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSales.BackgroundColor = System.Drawing.Color.Azure
        Me.dgvSales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSales.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.dgvSales.Location = New System.Drawing.Point(10, 250)
        Me.dgvSales.Name = "dgvSales"
        Me.dgvSales.ReadOnly = True
        Me.dgvSales.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSales.Size = New System.Drawing.Size(800, 220)
        Me.dgvSales.TabIndex = 85
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "Invoice_Number"
        Me.Column1.HeaderText = "رقم الفاتورة"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "Invoice_Date"
        Me.Column2.HeaderText = "التاريخ"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "Client_Code"
        Me.Column3.HeaderText = "كود العميل"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "Item_Code"
        Me.Column4.HeaderText = "كود الصنف"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "Quantity"
        Me.Column5.HeaderText = "الكمية"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "Price"
        Me.Column6.HeaderText = "السعر"
        Me.Column6.Name = "Column6"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsNew, Me.tsAdd})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.TabIndex = 84
        '
        'tsNew
        '
        Me.tsNew.Name = "tsNew"
        Me.tsNew.Text = "*فاتورة جديدة"
        '
        'tsAdd
        '
        Me.tsAdd.Name = "tsAdd"
        Me.tsAdd.Text = "حفظ"
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Panel39.Controls.Add(Me.lblInvoiceNumber)
        Me.Panel39.Controls.Add(Me.txtInvoiceNumber)
        Me.Panel39.Controls.Add(Me.lblInvoiceDate)
        Me.Panel39.Controls.Add(Me.dtpInvoiceDate)
        Me.Panel39.Controls.Add(Me.lblItem)
        Me.Panel39.Controls.Add(Me.cboItem)
        Me.Panel39.Controls.Add(Me.lblQuantity)
        Me.Panel39.Controls.Add(Me.txtQuantity)
        Me.Panel39.Controls.Add(Me.lblPrice)
        Me.Panel39.Controls.Add(Me.txtPrice)
        Me.Panel39.Controls.Add(Me.lblClient)
        Me.Panel39.Controls.Add(Me.cboClient)
        Me.Panel39.Location = New System.Drawing.Point(10, 40)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(800, 200)
        Me.Panel39.TabIndex = 52
        '
        'lblInvoiceNumber
        '
        Me.lblInvoiceNumber.AutoSize = True
        Me.lblInvoiceNumber.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvoiceNumber.ForeColor = System.Drawing.Color.Cyan
        Me.lblInvoiceNumber.Location = New System.Drawing.Point(660, 15)
        Me.lblInvoiceNumber.Name = "lblInvoiceNumber"
        Me.lblInvoiceNumber.TabIndex = 56
        Me.lblInvoiceNumber.Text = "رقم الفاتورة:"
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(420, 10)
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.ReadOnly = True
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(230, 40)
        Me.txtInvoiceNumber.TabIndex = 57
        '
        'lblInvoiceDate
        '
        Me.lblInvoiceDate.AutoSize = True
        Me.lblInvoiceDate.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvoiceDate.ForeColor = System.Drawing.Color.Cyan
        Me.lblInvoiceDate.Location = New System.Drawing.Point(270, 15)
        Me.lblInvoiceDate.Name = "lblInvoiceDate"
        Me.lblInvoiceDate.TabIndex = 52
        Me.lblInvoiceDate.Text = "التاريخ:"
        '
        'dtpInvoiceDate
        '
        Me.dtpInvoiceDate.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.dtpInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpInvoiceDate.Location = New System.Drawing.Point(20, 12)
        Me.dtpInvoiceDate.Name = "dtpInvoiceDate"
        Me.dtpInvoiceDate.Size = New System.Drawing.Size(240, 34)
        Me.dtpInvoiceDate.TabIndex = 51
        '
        'lblItem
        '
        Me.lblItem.AutoSize = True
        Me.lblItem.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblItem.ForeColor = System.Drawing.Color.Cyan
        Me.lblItem.Location = New System.Drawing.Point(660, 75)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.TabIndex = 60
        Me.lblItem.Text = "الصنف:"
        '
        'cboItem
        '
        Me.cboItem.DisplayMember = "Item_Name"
        Me.cboItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboItem.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.cboItem.Location = New System.Drawing.Point(420, 72)
        Me.cboItem.Name = "cboItem"
        Me.cboItem.Size = New System.Drawing.Size(230, 34)
        Me.cboItem.TabIndex = 58
        Me.cboItem.ValueMember = "Item_Code"
        '
        'lblQuantity
        '
        Me.lblQuantity.AutoSize = True
        Me.lblQuantity.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuantity.ForeColor = System.Drawing.Color.Cyan
        Me.lblQuantity.Location = New System.Drawing.Point(270, 75)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.TabIndex = 61
        Me.lblQuantity.Text = "الكمية:"
        '
        'txtQuantity
        '
        Me.txtQuantity.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtQuantity.Location = New System.Drawing.Point(20, 70)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(240, 40)
        Me.txtQuantity.TabIndex = 59
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblPrice.ForeColor = System.Drawing.Color.Cyan
        Me.lblPrice.Location = New System.Drawing.Point(660, 135)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.TabIndex = 62
        Me.lblPrice.Text = "السعر:"
        '
        'txtPrice
        '
        Me.txtPrice.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtPrice.Location = New System.Drawing.Point(420, 130)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(230, 40)
        Me.txtPrice.TabIndex = 60
        '
        'lblClient
        '
        Me.lblClient.AutoSize = True
        Me.lblClient.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblClient.ForeColor = System.Drawing.Color.Cyan
        Me.lblClient.Location = New System.Drawing.Point(270, 135)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.TabIndex = 63
        Me.lblClient.Text = "العميل:"
        '
        'cboClient
        '
        Me.cboClient.DisplayMember = "Client_Name"
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.cboClient.Location = New System.Drawing.Point(20, 132)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(240, 34)
        Me.cboClient.TabIndex = 61
        Me.cboClient.ValueMember = "Client_Code"
        '
        'frmSales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 510)
        Me.Controls.Add(Me.panel149)
        Me.Controls.Add(Me.pnlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSales"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "فاتورة بيع"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.panel149.ResumeLayout(False)
        Me.panel149.PerformLayout()
        CType(Me.dgvSales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents pnlMain As System.Windows.Forms.Panel
    Public WithEvents lblProgramName As System.Windows.Forms.Label
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents panel149 As System.Windows.Forms.Panel
    Public WithEvents dgvSales As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents tsNew As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents tsAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Private WithEvents lblInvoiceNumber As System.Windows.Forms.Label
    Public WithEvents txtInvoiceNumber As System.Windows.Forms.TextBox
    Private WithEvents lblInvoiceDate As System.Windows.Forms.Label
    Public WithEvents dtpInvoiceDate As System.Windows.Forms.DateTimePicker
    Private WithEvents lblItem As System.Windows.Forms.Label
    Public WithEvents cboItem As System.Windows.Forms.ComboBox
    Private WithEvents lblQuantity As System.Windows.Forms.Label
    Public WithEvents txtQuantity As System.Windows.Forms.TextBox
    Private WithEvents lblPrice As System.Windows.Forms.Label
    Public WithEvents txtPrice As System.Windows.Forms.TextBox
    Private WithEvents lblClient As System.Windows.Forms.Label
    Public WithEvents cboClient As System.Windows.Forms.ComboBox
End Class
