''' <summary>
''' Adds, edits and deletes rows of the Item table. The grid lists every item. Picking a row copies
''' it into the fields and swaps the enabled menu entries from add to edit and delete. Each save,
''' and the new command, runs ClearItem, which reloads the grid and the category list, blanks the
''' fields and proposes the next free code. The row's code stays in txtItemCode, and that text is
''' what edit and delete use as the key.
''' </summary>
Public Class frmItems
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Hide()
    End Sub

    Private Sub frmItems_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = frmMain.Icon
        ClearItem()
    End Sub

    Private Sub ClearItem()
        ' Binding the grid can raise SelectionChanged and copy a row into the fields. That is why
        ' the clearing below comes after the bind and overwrites whatever the handler wrote.
        Me.dgvItems.DataSource = GetData("select * from Item")
        Me.dgvItems.ClearSelection()
        ' The proposed code is the highest code plus one: codes 1 and 2 give "3". On an empty
        ' table max() yields NULL, whose text is empty, so the next line falls back to "1".
        Me.txtItemCode.Text = GetData("select max(Item_Code)+1 from Item").Rows(0).Item(0).ToString
        If Me.txtItemCode.Text = "" Then Me.txtItemCode.Text = "1"
        Me.txtItemName.Clear()
        Me.txtItemPrice.Clear()
        Me.cboCategory.SetCategoryAll()
        ' No category is left chosen, so ItemIsComplete makes the user pick one for each new item.
        Me.cboCategory.SetIndex(-1)
        Me.txtItemName.Select()
        Me.tsAdd.Enabled = True
        Me.tsEdit.Enabled = False
        Me.tsDelete.Enabled = False
    End Sub

    Private Sub dgvItems_SelectionChanged(sender As Object, e As EventArgs) Handles dgvItems.SelectionChanged
        If Me.dgvItems.SelectedRows.Count = 0 Then Exit Sub
        Dim row As DataGridViewRow = Me.dgvItems.SelectedRows(0)
        ' Cells are read by position and follow the Item table's column order from "select *":
        ' code, name, category number, price.
        Me.txtItemCode.Text = row.Cells(0).Value.ToString
        Me.txtItemName.Text = row.Cells(1).Value.ToString
        ' Setting SelectedValue to the category number selects the drop-down entry that has that
        ' number.
        Me.cboCategory.SelectedValue = row.Cells(2).Value
        Me.txtItemPrice.Text = row.Cells(3).Value.ToString
        Me.tsAdd.Enabled = False
        Me.tsEdit.Enabled = True
        Me.tsDelete.Enabled = True
    End Sub

    ' An item needs its name and its category.
    Private Function ItemIsComplete() As Boolean
        If Me.txtItemName.Text.Trim = "" Then
            MsgInformation("من فضلك قم بإدخال اسم الصنف")
            Me.txtItemName.Select()
            Return False
        End If
        If Not Me.cboCategory.IsSelected Then
            MsgInformation("من فضلك قم باختيار تصنيف الصنف")
            Me.cboCategory.Select()
            Return False
        End If
        Return True
    End Function

    Private Sub tsNew_Click(sender As Object, e As EventArgs) Handles tsNew.Click
        ClearItem()
    End Sub

    Private Sub tsAdd_Click(sender As Object, e As EventArgs) Handles tsAdd.Click
        If Not ItemIsComplete() Then Exit Sub
        ' The fifth column, the quantity in store, starts at 0; only purchase and sale invoices
        ' change it. Val turns a price such as "7.5" into 7.5, and a blank price into 0.
        Run("insert into Item values (@p0, @p1, @p2, @p3, 0)", Me.txtItemCode.Text, Me.txtItemName.Text, Me.cboCategory.GetValue, Val(Me.txtItemPrice.Text))
        MsgInformation("تم إضافة الصنف بنجاح")
        ClearItem()
    End Sub

    Private Sub tsEdit_Click(sender As Object, e As EventArgs) Handles tsEdit.Click
        If Not ItemIsComplete() Then Exit Sub
        ' The edit leaves the quantity in store as it is, and it finds the row by the code that
        ' the selected grid row put into txtItemCode.
        Run("update Item set Item_Name = @p0, Category_Number = @p1, Item_Price = @p2 where Item_Code = @p3", Me.txtItemName.Text, Me.cboCategory.GetValue, Val(Me.txtItemPrice.Text), Me.txtItemCode.Text)
        MsgInformation("تم تعديل الصنف بنجاح")
        ClearItem()
    End Sub

    Private Sub tsDelete_Click(sender As Object, e As EventArgs) Handles tsDelete.Click
        If MessageBox.Show("هل متأكد من استمرار عملية الحذف؟", "حذف الصنف", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading) = DialogResult.Yes Then
            Run("delete from Item where Item_Code = @p0", Me.txtItemCode.Text)
            MsgInformation("تم حذف الصنف بنجاح")
            ClearItem()
        End If
    End Sub
End Class
