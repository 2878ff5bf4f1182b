''' <summary>
''' Records sale invoices for a client and an item. ClearSale reloads the grid and both lists,
''' proposes the next invoice number and sets today's date. Saving checks the client, the item and a
''' positive whole quantity, and then compares the quantity with the stock read fresh from Item.
''' Only when the stock covers it does it write the invoice and lower the stock.
''' </summary>
Public Class frmSales
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Hide()
    End Sub

    Private Sub frmSales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = frmMain.Icon
        ClearSale()
    End Sub

    Private Sub ClearSale()
        Me.dgvSales.DataSource = GetData("select * from Sales")
        ' The highest invoice number plus one. An empty Sales table gives NULL, whose text is
        ' empty, so the next line proposes "1".
        Me.txtInvoiceNumber.Text = GetData("select max(Invoice_Number)+1 from Sales").Rows(0).Item(0).ToString
        If Me.txtInvoiceNumber.Text = "" Then Me.txtInvoiceNumber.Text = "1"
        Me.dtpInvoiceDate.Value = Date.Today
        Me.cboClient.DataSource = GetData("select Client_Code, Client_Name from Client")
        Me.cboClient.SelectedIndex = -1
        Me.cboItem.DataSource = GetData("select Item_Code, Item_Name from Item")
        Me.cboItem.SelectedIndex = -1
        Me.txtQuantity.Clear()
        Me.txtPrice.Clear()
    End Sub

    Private Sub tsNew_Click(sender As Object, e As EventArgs) Handles tsNew.Click
        ClearSale()
    End Sub

    ' The invoice's quantity is taken from the item's quantity in store, which it may not exceed.
    Private Sub tsAdd_Click(sender As Object, e As EventArgs) Handles tsAdd.Click
        Dim quantity As Integer
        If Me.cboClient.SelectedIndex < 0 Then
            MsgInformation("من فضلك قم باختيار العميل")
            Me.cboClient.Select()
            Exit Sub
        End If
        If Me.cboItem.SelectedIndex < 0 Then
            MsgInformation("من فضلك قم باختيار الصنف")
            Me.cboItem.Select()
            Exit Sub
        End If
        If Not Integer.TryParse(Me.txtQuantity.Text, quantity) OrElse quantity <= 0 Then
            MsgInformation("من فضلك قم بإدخال كمية صحيحة")
            Me.txtQuantity.Select()
            Exit Sub
        End If
        ' The stock is read at save time rather than when the form loads, so purchases saved in
        ' between are counted.
        Dim inStore As Integer = GetData("select Item_Quantity from Item where Item_Code = @p0", Me.cboItem.SelectedValue).Rows(0).Item(0)
        ' With 3 in store, a quantity of 4 is refused and names the 3. A quantity of 3 passes and
        ' leaves 0.
        If quantity > inStore Then
            MsgError("الكمية أكبر من الكمية الموجودة في المخزن: " & inStore)
            Me.txtQuantity.Select()
            Exit Sub
        End If
        ' A blank price goes in as 0 through Val.
        Run("insert into Sales values (@p0, @p1, @p2, @p3, @p4, @p5)", Me.txtInvoiceNumber.Text, Me.dtpInvoiceDate.Value.Date, Me.cboClient.SelectedValue, Me.cboItem.SelectedValue, quantity, Val(Me.txtPrice.Text))
        Run("update Item set Item_Quantity = Item_Quantity - @p0 where Item_Code = @p1", quantity, Me.cboItem.SelectedValue)
        MsgInformation("تم حفظ فاتورة البيع بنجاح")
        ClearSale()
    End Sub
End Class
