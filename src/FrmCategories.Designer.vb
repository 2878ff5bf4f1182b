Imports DevComponents.DotNetBar
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCategories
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
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.panel140 = New System.Windows.Forms.Panel()
        Me.btnAddCategory = New System.Windows.Forms.Button()
        Me.btnAddNewCat = New System.Windows.Forms.Button()
        Me.BtnAddCat = New System.Windows.Forms.Button()
        Me.LblCatNo = New System.Windows.Forms.Label()
        Me.LblCatName = New System.Windows.Forms.Label()
        Me.BtnNewCat = New System.Windows.Forms.Button()
        Me.txtCatName = New System.Windows.Forms.TextBox()
        Me.txtCatNo = New System.Windows.Forms.TextBox()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.CategorySearchToEdit = New Store_Managment.Category()
        Me.btnEditCategory = New System.Windows.Forms.Button()
        Me.btnSeachCategoryToEdit = New System.Windows.Forms.Button()
        Me.lblSearchtoEditCategory = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtEditCategoryName = New System.Windows.Forms.TextBox()
        Me.txtEditCategoryNumber = New System.Windows.Forms.TextBox()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnSearchCategoryForDelete = New System.Windows.Forms.Button()
        Me.CategoryForDelete = New Store_Managment.Category()
        Me.btnCategoryDelete = New System.Windows.Forms.Button()
        Me.btnSearchByNumDelCat = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.txtCatNameDel = New System.Windows.Forms.TextBox()
        Me.txtCatNoDel = New System.Windows.Forms.TextBox()
        Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.btnCatSearch = New System.Windows.Forms.Button()
        Me.btnCatSearchShowAll = New System.Windows.Forms.Button()
        Me.lblcatsearchbynamemanual = New System.Windows.Forms.Label()
        Me.txtCatSearchByNameManual = New System.Windows.Forms.TextBox()
        Me.btnCatSearchByNum = New System.Windows.Forms.Button()
        Me.lblcatsearchselect = New System.Windows.Forms.Label()
        Me.dgvCatSearch = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryForSearch = New Store_Managment.Category()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.panel140.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        CType(Me.dgvCatSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SuperTabControl1
        '
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.CloseBox, Me.SuperTabControl1.ControlBox.MenuBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(808, 427)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl1.TabIndex = 63
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem3, Me.SuperTabItem4})
        Me.SuperTabControl1.TabStyle = CType(4, DevComponents.DotNetBar.eSuperTabStyle)
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.panel140)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 54)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(808, 373)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'panel140
        '
        Me.panel140.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.panel140.Controls.Add(Me.btnAddCategory)
        Me.panel140.Controls.Add(Me.btnAddNewCat)
        Me.panel140.Controls.Add(Me.BtnAddCat)
        Me.panel140.Controls.Add(Me.LblCatNo)
        Me.panel140.Controls.Add(Me.LblCatName)
        Me.panel140.Controls.Add(Me.BtnNewCat)
        Me.panel140.Controls.Add(Me.txtCatName)
        Me.panel140.Controls.Add(Me.txtCatNo)
        Me.panel140.Dock = System.Windows.Forms.DockStyle.Right
        Me.panel140.Location = New System.Drawing.Point(-81, 0)
        Me.panel140.Name = "panel140"
        Me.panel140.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.panel140.Size = New System.Drawing.Size(889, 373)
        Me.panel140.TabIndex = 14
        '
        'btnAddCategory
        '
        Me.btnAddCategory.BackColor = System.Drawing.Color.Maroon
        Me.btnAddCategory.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAddCategory.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnAddCategory.ForeColor = System.Drawing.Color.Honeydew
        Me.btnAddCategory.Location = New System.Drawing.Point(239, 274)
        Me.btnAddCategory.Name = "btnAddCategory"
        Me.btnAddCategory.Size = New System.Drawing.Size(185, 44)
        Me.btnAddCategory.TabIndex = 10
        Me.btnAddCategory.Text = "اضافة التصنيف"
        Me.btnAddCategory.UseVisualStyleBackColor = False
        '
        'btnAddNewCat
        '
        Me.btnAddNewCat.BackColor = System.Drawing.Color.Maroon
        Me.btnAddNewCat.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAddNewCat.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnAddNewCat.ForeColor = System.Drawing.Color.Honeydew
        Me.btnAddNewCat.Location = New System.Drawing.Point(464, 274)
        Me.btnAddNewCat.Name = "btnAddNewCat"
        Me.btnAddNewCat.Size = New System.Drawing.Size(185, 44)
        Me.btnAddNewCat.TabIndex = 11
        Me.btnAddNewCat.Text = "*تصنيف جديد"
        Me.btnAddNewCat.UseVisualStyleBackColor = False
        '
        'BtnAddCat
        '
        Me.BtnAddCat.BackColor = System.Drawing.Color.Maroon
        Me.BtnAddCat.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnAddCat.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.BtnAddCat.ForeColor = System.Drawing.Color.Honeydew
        Me.BtnAddCat.Location = New System.Drawing.Point(170, 465)
        Me.BtnAddCat.Name = "BtnAddCat"
        Me.BtnAddCat.Size = New System.Drawing.Size(185, 44)
        Me.BtnAddCat.TabIndex = 2
        Me.BtnAddCat.Text = "اضافة التصنيف"
        Me.BtnAddCat.UseVisualStyleBackColor = False
        '
        'LblCatNo
        '
        Me.LblCatNo.AutoSize = True
        Me.LblCatNo.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LblCatNo.ForeColor = System.Drawing.Color.Cyan
        Me.LblCatNo.Location = New System.Drawing.Point(654, 74)
        Me.LblCatNo.Name = "LblCatNo"
        Me.LblCatNo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblCatNo.Size = New System.Drawing.Size(157, 27)
        Me.LblCatNo.TabIndex = 8
        Me.LblCatNo.Text = "رقم التصنيف :"
        '
        'LblCatName
        '
        Me.LblCatName.AutoSize = True
        Me.LblCatName.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LblCatName.ForeColor = System.Drawing.Color.Cyan
        Me.LblCatName.Location = New System.Drawing.Point(654, 180)
        Me.LblCatName.Name = "LblCatName"
        Me.LblCatName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblCatName.Size = New System.Drawing.Size(166, 27)
        Me.LblCatName.TabIndex = 4
        Me.LblCatName.Text = "إسم التصنيف :"
        '
        'BtnNewCat
        '
        Me.BtnNewCat.BackColor = System.Drawing.Color.Maroon
        Me.BtnNewCat.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnNewCat.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.BtnNewCat.ForeColor = System.Drawing.Color.Honeydew
        Me.BtnNewCat.Location = New System.Drawing.Point(395, 465)
        Me.BtnNewCat.Name = "BtnNewCat"
        Me.BtnNewCat.Size = New System.Drawing.Size(185, 44)
        Me.BtnNewCat.TabIndex = 3
        Me.BtnNewCat.Text = "*تصنيف جديد"
        Me.BtnNewCat.UseVisualStyleBackColor = False
        '
        'txtCatName
        '
        Me.txtCatName.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtCatName.Location = New System.Drawing.Point(152, 177)
        Me.txtCatName.Name = "txtCatName"
        Me.txtCatName.Size = New System.Drawing.Size(490, 40)
        Me.txtCatName.TabIndex = 0
        '
        'txtCatNo
        '
        Me.txtCatNo.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtCatNo.Location = New System.Drawing.Point(158, 74)
        Me.txtCatNo.Name = "txtCatNo"
        Me.txtCatNo.ReadOnly = True
        Me.txtCatNo.Size = New System.Drawing.Size(490, 40)
        Me.txtCatNo.TabIndex = 9
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Image = My.Resources.Resources.BasicTypesAdd
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "إضافة تصنيف"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.Panel1)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 54)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(808, 373)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnSearch)
        Me.Panel1.Controls.Add(Me.CategorySearchToEdit)
        Me.Panel1.Controls.Add(Me.btnEditCategory)
        Me.Panel1.Controls.Add(Me.btnSeachCategoryToEdit)
        Me.Panel1.Controls.Add(Me.lblSearchtoEditCategory)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.txtEditCategoryName)
        Me.Panel1.Controls.Add(Me.txtEditCategoryNumber)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(-81, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel1.Size = New System.Drawing.Size(889, 373)
        Me.Panel1.TabIndex = 15
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.Maroon
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSearch.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnSearch.ForeColor = System.Drawing.Color.Aqua
        Me.btnSearch.Location = New System.Drawing.Point(240, 62)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(115, 36)
        Me.btnSearch.TabIndex = 19
        Me.btnSearch.Text = "بحث"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'CategorySearchToEdit
        '
        Me.CategorySearchToEdit.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.CategorySearchToEdit.Location = New System.Drawing.Point(363, 67)
        Me.CategorySearchToEdit.Margin = New System.Windows.Forms.Padding(5)
        Me.CategorySearchToEdit.Name = "CategorySearchToEdit"
        Me.CategorySearchToEdit.Size = New System.Drawing.Size(282, 31)
        Me.CategorySearchToEdit.TabIndex = 18
        '
        'btnEditCategory
        '
        Me.btnEditCategory.BackColor = System.Drawing.Color.Maroon
        Me.btnEditCategory.Enabled = False
        Me.btnEditCategory.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnEditCategory.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnEditCategory.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnEditCategory.Location = New System.Drawing.Point(142, 285)
        Me.btnEditCategory.Name = "btnEditCategory"
        Me.btnEditCategory.Size = New System.Drawing.Size(554, 44)
        Me.btnEditCategory.TabIndex = 17
        Me.btnEditCategory.Text = "تعديل التصنيف"
        Me.btnEditCategory.UseVisualStyleBackColor = False
        '
        'btnSeachCategoryToEdit
        '
        Me.btnSeachCategoryToEdit.BackColor = System.Drawing.Color.Maroon
        Me.btnSeachCategoryToEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSeachCategoryToEdit.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnSeachCategoryToEdit.ForeColor = System.Drawing.Color.Aqua
        Me.btnSeachCategoryToEdit.Location = New System.Drawing.Point(152, 8)
        Me.btnSeachCategoryToEdit.Name = "btnSeachCategoryToEdit"
        Me.btnSeachCategoryToEdit.Size = New System.Drawing.Size(488, 44)
        Me.btnSeachCategoryToEdit.TabIndex = 15
        Me.btnSeachCategoryToEdit.Text = "بحث عن طريق رقم التصنيف"
        Me.btnSeachCategoryToEdit.UseVisualStyleBackColor = False
        '
        'lblSearchtoEditCategory
        '
        Me.lblSearchtoEditCategory.AutoSize = True
        Me.lblSearchtoEditCategory.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblSearchtoEditCategory.ForeColor = System.Drawing.Color.Cyan
        Me.lblSearchtoEditCategory.Location = New System.Drawing.Point(661, 71)
        Me.lblSearchtoEditCategory.Name = "lblSearchtoEditCategory"
        Me.lblSearchtoEditCategory.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSearchtoEditCategory.Size = New System.Drawing.Size(149, 27)
        Me.lblSearchtoEditCategory.TabIndex = 14
        Me.lblSearchtoEditCategory.Text = "إختر التصنيف"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Maroon
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.ForeColor = System.Drawing.Color.Honeydew
        Me.Button3.Location = New System.Drawing.Point(170, 465)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(185, 44)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "اضافة التصنيف"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Cyan
        Me.Label1.Location = New System.Drawing.Point(657, 133)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(157, 27)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "رقم التصنيف :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Cyan
        Me.Label2.Location = New System.Drawing.Point(654, 205)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(166, 27)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "إسم التصنيف :"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Maroon
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.ForeColor = System.Drawing.Color.Honeydew
        Me.Button4.Location = New System.Drawing.Point(395, 465)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(185, 44)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "*تصنيف جديد"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'txtEditCategoryName
        '
        Me.txtEditCategoryName.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtEditCategoryName.Location = New System.Drawing.Point(152, 202)
        Me.txtEditCategoryName.Name = "txtEditCategoryName"
        Me.txtEditCategoryName.Size = New System.Drawing.Size(490, 40)
        Me.txtEditCategoryName.TabIndex = 0
        '
        'txtEditCategoryNumber
        '
        Me.txtEditCategoryNumber.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtEditCategoryNumber.Location = New System.Drawing.Point(152, 127)
        Me.txtEditCategoryNumber.Name = "txtEditCategoryNumber"
        Me.txtEditCategoryNumber.ReadOnly = True
        Me.txtEditCategoryNumber.Size = New System.Drawing.Size(493, 40)
        Me.txtEditCategoryNumber.TabIndex = 9
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Image = My.Resources.Resources.BasicTypesEdit
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "تعديل تصنيف"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.Controls.Add(Me.Panel2)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(0, 54)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(808, 373)
        Me.SuperTabControlPanel4.TabIndex = 0
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btnSearchCategoryForDelete)
        Me.Panel2.Controls.Add(Me.CategoryForDelete)
        Me.Panel2.Controls.Add(Me.btnCategoryDelete)
        Me.Panel2.Controls.Add(Me.btnSearchByNumDelCat)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.txtCatNameDel)
        Me.Panel2.Controls.Add(Me.txtCatNoDel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(-81, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel2.Size = New System.Drawing.Size(889, 373)
        Me.Panel2.TabIndex = 16
        '
        'btnSearchCategoryForDelete
        '
        Me.btnSearchCategoryForDelete.BackColor = System.Drawing.Color.Maroon
        Me.btnSearchCategoryForDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSearchCategoryForDelete.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnSearchCategoryForDelete.ForeColor = System.Drawing.Color.Aqua
        Me.btnSearchCategoryForDelete.Location = New System.Drawing.Point(240, 62)
        Me.btnSearchCategoryForDelete.Name = "btnSearchCategoryForDelete"
        Me.btnSearchCategoryForDelete.Size = New System.Drawing.Size(115, 36)
        Me.btnSearchCategoryForDelete.TabIndex = 19
        Me.btnSearchCategoryForDelete.Text = "بحث"
        Me.btnSearchCategoryForDelete.UseVisualStyleBackColor = False
        '
        'CategoryForDelete
        '
        Me.CategoryForDelete.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.CategoryForDelete.Location = New System.Drawing.Point(363, 67)
        Me.CategoryForDelete.Margin = New System.Windows.Forms.Padding(5)
        Me.CategoryForDelete.Name = "CategoryForDelete"
        Me.CategoryForDelete.Size = New System.Drawing.Size(282, 31)
        Me.CategoryForDelete.TabIndex = 18
        '
        'btnCategoryDelete
        '
        Me.btnCategoryDelete.BackColor = System.Drawing.Color.Maroon
        Me.btnCategoryDelete.Enabled = False
        Me.btnCategoryDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCategoryDelete.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnCategoryDelete.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnCategoryDelete.Location = New System.Drawing.Point(142, 285)
        Me.btnCategoryDelete.Name = "btnCategoryDelete"
        Me.btnCategoryDelete.Size = New System.Drawing.Size(554, 44)
        Me.btnCategoryDelete.TabIndex = 17
        Me.btnCategoryDelete.Text = "حذف التصنيف"
        Me.btnCategoryDelete.UseVisualStyleBackColor = False
        '
        'btnSearchByNumDelCat
        '
        Me.btnSearchByNumDelCat.BackColor = System.Drawing.Color.Maroon
        Me.btnSearchByNumDelCat.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSearchByNumDelCat.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnSearchByNumDelCat.ForeColor = System.Drawing.Color.Aqua
        Me.btnSearchByNumDelCat.Location = New System.Drawing.Point(152, 8)
        Me.btnSearchByNumDelCat.Name = "btnSearchByNumDelCat"
        Me.btnSearchByNumDelCat.Size = New System.Drawing.Size(488, 44)
        Me.btnSearchByNumDelCat.TabIndex = 15
        Me.btnSearchByNumDelCat.Text = "بحث عن طريق رقم التصنيف"
        Me.btnSearchByNumDelCat.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Cyan
        Me.Label3.Location = New System.Drawing.Point(661, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(149, 27)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "إختر التصنيف"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Maroon
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Button6.ForeColor = System.Drawing.Color.Honeydew
        Me.Button6.Location = New System.Drawing.Point(170, 465)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(185, 44)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "اضافة التصنيف"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Cyan
        Me.Label4.Location = New System.Drawing.Point(657, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(157, 27)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "رقم التصنيف :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Cyan
        Me.Label5.Location = New System.Drawing.Point(654, 205)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(166, 27)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "إسم التصنيف :"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Maroon
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Button7.ForeColor = System.Drawing.Color.Honeydew
        Me.Button7.Location = New System.Drawing.Point(395, 465)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(185, 44)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "*تصنيف جديد"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'txtCatNameDel
        '
        Me.txtCatNameDel.Enabled = False
        Me.txtCatNameDel.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtCatNameDel.Location = New System.Drawing.Point(152, 202)
        Me.txtCatNameDel.Name = "txtCatNameDel"
        Me.txtCatNameDel.Size = New System.Drawing.Size(490, 40)
        Me.txtCatNameDel.TabIndex = 0
        '
        'txtCatNoDel
        '
        Me.txtCatNoDel.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtCatNoDel.Location = New System.Drawing.Point(152, 127)
        Me.txtCatNoDel.Name = "txtCatNoDel"
        Me.txtCatNoDel.ReadOnly = True
        Me.txtCatNoDel.Size = New System.Drawing.Size(493, 40)
        Me.txtCatNoDel.TabIndex = 9
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.Image = My.Resources.Resources.BasicTypesDelete
        Me.SuperTabItem4.Name = "SuperTabItem4"
        Me.SuperTabItem4.Text = "حذف تصنيف"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.CanvasColor = System.Drawing.Color.Yellow
        Me.SuperTabControlPanel3.ColorSchemeStyle = CType(6, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.SuperTabControlPanel3.Controls.Add(Me.btnCatSearch)
        Me.SuperTabControlPanel3.Controls.Add(Me.btnCatSearchShowAll)
        Me.SuperTabControlPanel3.Controls.Add(Me.lblcatsearchbynamemanual)
        Me.SuperTabControlPanel3.Controls.Add(Me.txtCatSearchByNameManual)
        Me.SuperTabControlPanel3.Controls.Add(Me.btnCatSearchByNum)
        Me.SuperTabControlPanel3.Controls.Add(Me.lblcatsearchselect)
        Me.SuperTabControlPanel3.Controls.Add(Me.dgvCatSearch)
        Me.SuperTabControlPanel3.Controls.Add(Me.CategoryForSearch)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 54)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(808, 373)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'btnCatSearch
        '
        Me.btnCatSearch.BackColor = System.Drawing.Color.Maroon
        Me.btnCatSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCatSearch.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnCatSearch.ForeColor = System.Drawing.Color.Aqua
        Me.btnCatSearch.Location = New System.Drawing.Point(430, 4)
        Me.btnCatSearch.Name = "btnCatSearch"
        Me.btnCatSearch.Size = New System.Drawing.Size(67, 34)
        Me.btnCatSearch.TabIndex = 25
        Me.btnCatSearch.Text = "بحث"
        Me.btnCatSearch.UseVisualStyleBackColor = False
        '
        'btnCatSearchShowAll
        '
        Me.btnCatSearchShowAll.BackColor = System.Drawing.Color.Maroon
        Me.btnCatSearchShowAll.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCatSearchShowAll.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnCatSearchShowAll.ForeColor = System.Drawing.Color.Aqua
        Me.btnCatSearchShowAll.Location = New System.Drawing.Point(5, 44)
        Me.btnCatSearchShowAll.Name = "btnCatSearchShowAll"
        Me.btnCatSearchShowAll.Size = New System.Drawing.Size(455, 34)
        Me.btnCatSearchShowAll.TabIndex = 24
        Me.btnCatSearchShowAll.Text = "عرض الكل"
        Me.btnCatSearchShowAll.UseVisualStyleBackColor = False
        '
        'lblcatsearchbynamemanual
        '
        Me.lblcatsearchbynamemanual.AutoSize = True
        Me.lblcatsearchbynamemanual.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblcatsearchbynamemanual.ForeColor = System.Drawing.Color.Cyan
        Me.lblcatsearchbynamemanual.Location = New System.Drawing.Point(219, 9)
        Me.lblcatsearchbynamemanual.Name = "lblcatsearchbynamemanual"
        Me.lblcatsearchbynamemanual.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblcatsearchbynamemanual.Size = New System.Drawing.Size(211, 27)
        Me.lblcatsearchbynamemanual.TabIndex = 23
        Me.lblcatsearchbynamemanual.Text = "بحث يدوي بالإسم :"
        '
        'txtCatSearchByNameManual
        '
        Me.txtCatSearchByNameManual.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtCatSearchByNameManual.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtCatSearchByNameManual.Location = New System.Drawing.Point(4, 4)
        Me.txtCatSearchByNameManual.Name = "txtCatSearchByNameManual"
        Me.txtCatSearchByNameManual.Size = New System.Drawing.Size(211, 40)
        Me.txtCatSearchByNameManual.TabIndex = 22
        '
        'btnCatSearchByNum
        '
        Me.btnCatSearchByNum.BackColor = System.Drawing.Color.Maroon
        Me.btnCatSearchByNum.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCatSearchByNum.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnCatSearchByNum.ForeColor = System.Drawing.Color.Aqua
        Me.btnCatSearchByNum.Location = New System.Drawing.Point(498, 39)
        Me.btnCatSearchByNum.Name = "btnCatSearchByNum"
        Me.btnCatSearchByNum.Size = New System.Drawing.Size(302, 37)
        Me.btnCatSearchByNum.TabIndex = 19
        Me.btnCatSearchByNum.Text = "بحث عن طريق رقم التصنيف"
        Me.btnCatSearchByNum.UseVisualStyleBackColor = False
        '
        'lblcatsearchselect
        '
        Me.lblcatsearchselect.AutoSize = True
        Me.lblcatsearchselect.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblcatsearchselect.ForeColor = System.Drawing.Color.Cyan
        Me.lblcatsearchselect.Location = New System.Drawing.Point(656, 3)
        Me.lblcatsearchselect.Name = "lblcatsearchselect"
        Me.lblcatsearchselect.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblcatsearchselect.Size = New System.Drawing.Size(149, 27)
        Me.lblcatsearchselect.TabIndex = 18
        Me.lblcatsearchselect.Text = "إختر التصنيف"
        '
        'dgvCatSearch
        '
        Me.dgvCatSearch.AllowUserToAddRows = False
        Me.dgvCatSearch.AllowUserToDeleteRows = False
        Me.dgvCatSearch.AllowUserToOrderColumns = True
        Me.dgvCatSearch.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvCatSearch.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvCatSearch.BackgroundColor = System.Drawing.Color.BurlyWood
        Me.dgvCatSearch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCatSearch.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.dgvCatSearch.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvCatSearch.GridColor = System.Drawing.SystemColors.ControlLight
        Me.dgvCatSearch.Location = New System.Drawing.Point(0, 115)
        Me.dgvCatSearch.Name = "dgvCatSearch"
        Me.dgvCatSearch.Size = New System.Drawing.Size(808, 258)
        Me.dgvCatSearch.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "Category_Number"
        Me.Column1.HeaderText = "رقم التصنيف"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 87
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "Category_Name"
        Me.Column2.HeaderText = "اسم التصنيف"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 88
        '
        'CategoryForSearch
        '
        Me.CategoryForSearch.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.CategoryForSearch.Location = New System.Drawing.Point(498, 4)
        Me.CategoryForSearch.Margin = New System.Windows.Forms.Padding(5)
        Me.CategoryForSearch.Name = "CategoryForSearch"
        Me.CategoryForSearch.Size = New System.Drawing.Size(153, 31)
        Me.CategoryForSearch.TabIndex = 20
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Image = My.Resources.Resources.BasicTypesSearch1
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Text = "بحث عن تصنيف"
        '
        'FrmCategories
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 427)
        Me.Controls.Add(Me.SuperTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmCategories"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "التصنيفات"
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.panel140.ResumeLayout(False)
        Me.panel140.PerformLayout()
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.SuperTabControlPanel3.PerformLayout()
        CType(Me.dgvCatSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents panel140 As System.Windows.Forms.Panel
    Private WithEvents BtnAddCat As System.Windows.Forms.Button
    Private WithEvents LblCatNo As System.Windows.Forms.Label
    Private WithEvents LblCatName As System.Windows.Forms.Label
    Private WithEvents BtnNewCat As System.Windows.Forms.Button
    Public WithEvents txtCatName As System.Windows.Forms.TextBox
    Public WithEvents txtCatNo As System.Windows.Forms.TextBox
    Friend WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel4 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem4 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel3 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem3 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Public WithEvents btnAddCategory As System.Windows.Forms.Button
    Public WithEvents btnAddNewCat As System.Windows.Forms.Button
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents Button3 As System.Windows.Forms.Button
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents txtEditCategoryName As System.Windows.Forms.TextBox
    Public WithEvents txtEditCategoryNumber As System.Windows.Forms.TextBox
    Private WithEvents btnEditCategory As System.Windows.Forms.Button
    Private WithEvents btnSeachCategoryToEdit As System.Windows.Forms.Button
    Private WithEvents lblSearchtoEditCategory As System.Windows.Forms.Label
    Friend WithEvents CategorySearchToEdit As Store_Managment.Category
    Private WithEvents btnSearch As System.Windows.Forms.Button
    Private WithEvents btnCatSearchShowAll As System.Windows.Forms.Button
    Private WithEvents lblcatsearchbynamemanual As System.Windows.Forms.Label
    Public WithEvents txtCatSearchByNameManual As System.Windows.Forms.TextBox
    Friend WithEvents CategoryForSearch As Store_Managment.Category
    Private WithEvents btnCatSearchByNum As System.Windows.Forms.Button
    Private WithEvents lblcatsearchselect As System.Windows.Forms.Label
    Friend WithEvents dgvCatSearch As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents btnCatSearch As System.Windows.Forms.Button
    Private WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents btnSearchCategoryForDelete As System.Windows.Forms.Button
    Friend WithEvents CategoryForDelete As Store_Managment.Category
    Private WithEvents btnCategoryDelete As System.Windows.Forms.Button
    Private WithEvents btnSearchByNumDelCat As System.Windows.Forms.Button
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents Button6 As System.Windows.Forms.Button
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Button7 As System.Windows.Forms.Button
    Public WithEvents txtCatNameDel As System.Windows.Forms.TextBox
    Public WithEvents txtCatNoDel As System.Windows.Forms.TextBox
End Class
