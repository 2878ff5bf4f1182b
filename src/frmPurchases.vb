''' <summary>
''' Records purchase invoices. ClearPurchase reloads the grid and the item list, proposes the next
''' invoice number and resets the date to today. Saving checks the item and quantity, writes the
''' invoice and then raises that item's quantity in store.
''' </summary>
Public Class frmPurchases
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Hide()
    End Sub

    Private Sub frmPurchases_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = frmMain.Icon
        ClearPurchase()
    End Sub

    Private Sub ClearPurchase()
        Me.dgvPurchases.DataSource = GetData("select * from Purchases")
        ' The next number is the highest plus one. On an empty table max() is NULL, its text is
        ' empty, and the following line uses "1".
        Me.txtInvoiceNumber.Text = GetData("select max(Invoice_Number)+1 from Purchases").Rows(0).Item(0).ToString
        If Me.txtInvoiceNumber.Text = "" Then Me.txtInvoiceNumber.Text = "1"
        Me.dtpInvoiceDate.Value = Date.Today
        Me.cboItem.DataSource = GetData("select Item_Code, Item_Name from Item")
        Me.cboItem.SelectedIndex = -1
        Me.txtQuantity.Clear()
        Me.txtPrice.Clear()
    End Sub

    Private Sub tsNew_Click(sender As Object, e As EventArgs) Handles tsNew.Click
        ClearPurchase()
    End Sub

    ' The invoice's quantity is added to the item's quantity in store.
    Private Sub tsAdd_Click(sender As Object, e As EventArgs) Handles tsAdd.Click
        Dim quantity As Integer
        If Me.cboItem.SelectedIndex < 0 Then
            MsgInformation("من فضلك قم باختيار الصنف")
            Me.cboItem.Select()
            Exit Sub
        End If
        ' Text that is not a whole number, such as "x", and a zero or negative quantity are both
        ' refused.
        If Not Integer.TryParse(Me.txtQuantity.Text, quantity) OrElse quantity <= 0 Then
            MsgInformation("من فضلك قم بإدخال كمية صحيحة")
            Me.txtQuantity.Select()
            Exit Sub
        End If
        ' Val makes a blank price 0. Only the date part of the picker's value is stored.
        Run("insert into Purchases values (@p0, @p1, @p2, @p3, @p4)", Me.txtInvoiceNumber.Text, Me.dtpInvoiceDate.Value.Date, Me.cboItem.SelectedValue, quantity, Val(Me.txtPrice.Text))
        ' With 3 in store, buying 5 leaves Item_Quantity at 8.
        Run("update Item set Item_Quantity = Item_Quantity + @p0 where Item_Code = @p1", quantity, Me.cboItem.SelectedValue)
        MsgInformation("تم حفظ فاتورة الشراء بنجاح")
        ClearPurchase()
    End Sub
End Class
