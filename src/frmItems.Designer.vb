<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmItems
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
        Me.dgvItems = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.tsNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.lblItemCode = New System.Windows.Forms.Label()
        Me.txtItemCode = New System.Windows.Forms.TextBox()
        Me.lblItemName = New System.Windows.Forms.Label()
        Me.txtItemName = New System.Windows.Forms.TextBox()
        Me.lblItemCategory = New System.Windows.Forms.Label()
        Me.cboCategory = New Store_Managment.Category()
        Me.lblItemPrice = New System.Windows.Forms.Label()
        Me.txtItemPrice = New System.Windows.Forms.TextBox()
        Me.pnlMain.SuspendLayout()
        Me.panel149.SuspendLayout()
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblProgramName.Location = New System.Drawing.Point(360, 4)
        Me.lblProgramName.Name = "lblProgramName"
        Me.lblProgramName.TabIndex = 7
        Me.lblProgramName.Text = "الاصناف"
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
        Me.panel149.Controls.Add(Me.dgvItems)
        Me.panel149.Controls.Add(Me.MenuStrip1)
        Me.panel149.Controls.Add(Me.Panel39)
        Me.panel149.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panel149.Name = "panel149"
        Me.panel149.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.panel149.TabIndex = 64
        '
        'dgvItems
        '
        Me.dgvItems.AllowUserToAddRows = False
        Me.dgvItems.AllowUserToDeleteRows = False
        Me.dgvItems.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvItems.BackgroundColor = System.Drawing.Color.Azure
        Me.dgvItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.dgvItems.Location = New System.Drawing.Point(10, 200)
        Me.dgvItems.Name = "dgvItems"
        Me.dgvItems.ReadOnly = True
        Me.dgvItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvItems.Size = New System.Drawing.Size(800, 270)
        Me.dgvItems.TabIndex = 85
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "Item_Code"
        Me.Column1.HeaderText = "كود الصنف"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "Item_Name"
        Me.Column2.HeaderText = "اسم الصنف"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "Category_Number"
        Me.Column3.HeaderText = "رقم التصنيف"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "Item_Price"
        Me.Column4.HeaderText = "السعر"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "Item_Quantity"
        Me.Column5.HeaderText = "الكمية في المخزن"
        Me.Column5.Name = "Column5"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsNew, Me.tsAdd, Me.tsEdit, Me.tsDelete})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.TabIndex = 84
        '
        'tsNew
        '
        Me.tsNew.Name = "tsNew"
        Me.tsNew.Text = "*صنف جديد"
        '
        'tsAdd
        '
        Me.tsAdd.Name = "tsAdd"
        Me.tsAdd.Text = "حفظ"
        '
        'tsEdit
        '
        Me.tsEdit.Enabled = False
        Me.tsEdit.Name = "tsEdit"
        Me.tsEdit.Text = "تعديل"
        '
        'tsDelete
        '
        Me.tsDelete.Enabled = False
        Me.tsDelete.Name = "tsDelete"
        Me.tsDelete.Text = "حذف"
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Panel39.Controls.Add(Me.lblItemCode)
        Me.Panel39.Controls.Add(Me.txtItemCode)
        Me.Panel39.Controls.Add(Me.lblItemName)
        Me.Panel39.Controls.Add(Me.txtItemName)
        Me.Panel39.Controls.Add(Me.lblItemCategory)
        Me.Panel39.Controls.Add(Me.cboCategory)
        Me.Panel39.Controls.Add(Me.lblItemPrice)
        Me.Panel39.Controls.Add(Me.txtItemPrice)
        Me.Panel39.Location = New System.Drawing.Point(10, 40)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(800, 150)
        Me.Panel39.TabIndex = 52
        '
        'lblItemCode
        '
        Me.lblItemCode.AutoSize = True
        Me.lblItemCode.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblItemCode.ForeColor = System.Drawing.Color.Cyan
        Me.lblItemCode.Location = New System.Drawing.Point(660, 15)
        Me.lblItemCode.Name = "lblItemCode"
        Me.lblItemCode.TabIndex = 56
        Me.lblItemCode.Text = "كود الصنف:"
        '
        'txtItemCode
        '
        Me.txtItemCode.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtItemCode.Location = New System.Drawing.Point(420, 10)
        Me.txtItemCode.Name = "txtItemCode"
        Me.txtItemCode.ReadOnly = True
        Me.txtItemCode.Size = New System.Drawing.Size(230, 40)
        Me.txtItemCode.TabIndex = 57
        '
        'lblItemName
        '
        Me.lblItemName.AutoSize = True
        Me.lblItemName.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblItemName.ForeColor = System.Drawing.Color.Cyan
        Me.lblItemName.Location = New System.Drawing.Point(270, 15)
        Me.lblItemName.Name = "lblItemName"
        Me.lblItemName.TabIndex = 52
        Me.lblItemName.Text = "اسم الصنف:"
        '
        'txtItemName
        '
        Me.txtItemName.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtItemName.Location = New System.Drawing.Point(20, 10)
        Me.txtItemName.Name = "txtItemName"
        Me.txtItemName.Size = New System.Drawing.Size(240, 40)
        Me.txtItemName.TabIndex = 51
        '
        'lblItemCategory
        '
        Me.lblItemCategory.AutoSize = True
        Me.lblItemCategory.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblItemCategory.ForeColor = System.Drawing.Color.Cyan
        Me.lblItemCategory.Location = New System.Drawing.Point(660, 85)
        Me.lblItemCategory.Name = "lblItemCategory"
        Me.lblItemCategory.TabIndex = 60
        Me.lblItemCategory.Text = "التصنيف:"
        '
        'cboCategory
        '
        Me.cboCategory.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.cboCategory.Location = New System.Drawing.Point(420, 82)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Size = New System.Drawing.Size(230, 34)
        Me.cboCategory.TabIndex = 58
        '
        'lblItemPrice
        '
        Me.lblItemPrice.AutoSize = True
        Me.lblItemPrice.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblItemPrice.ForeColor = System.Drawing.Color.Cyan
        Me.lblItemPrice.Location = New System.Drawing.Point(270, 85)
        Me.lblItemPrice.Name = "lblItemPrice"
        Me.lblItemPrice.TabIndex = 61
        Me.lblItemPrice.Text = "السعر:"
        '
        'txtItemPrice
        '
        Me.txtItemPrice.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtItemPrice.Location = New System.Drawing.Point(20, 80)
        Me.txtItemPrice.Name = "txtItemPrice"
        Me.txtItemPrice.Size = New System.Drawing.Size(240, 40)
        Me.txtItemPrice.TabIndex = 59
        '
        'frmItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 510)
        Me.Controls.Add(Me.panel149)
        Me.Controls.Add(Me.pnlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmItems"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الاصناف"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.panel149.ResumeLayout(False)
        Me.panel149.PerformLayout()
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).EndInit()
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
    Public WithEvents dgvItems As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents tsNew As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents tsAdd As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents tsEdit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents tsDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Private WithEvents lblItemCode As System.Windows.Forms.Label
    Public WithEvents txtItemCode As System.Windows.Forms.TextBox
    Private WithEvents lblItemName As System.Windows.Forms.Label
    Public WithEvents txtItemName As System.Windows.Forms.TextBox
    Private WithEvents lblItemCategory As System.Windows.Forms.Label
    Friend WithEvents cboCategory As Store_Managment.Category
    Private WithEvents lblItemPrice As System.Windows.Forms.Label
    Public WithEvents txtItemPrice As System.Windows.Forms.TextBox
End Class
