''' <summary>
''' Tests the purchase and sale invoice screens against one item and one client. Reset clears both
''' invoice tables, then Item and Client, and adds item 1 with 3 in store and client 1. Save clicks
''' the tsAdd menu entry and returns the messages shown. Quantity reads item 1's stock so each test
''' can check what an invoice added or removed.
''' </summary>
Public Class InvoiceTests
    Private Shared Function Quantity() As Integer
        Return CInt(DB.GetData("select Item_Quantity from Item where Item_Code = 1").Rows(0).Item(0))
    End Function

    Private Shared Function Save(screen As Form) As List(Of String)
        Return Answer(AddressOf Find(Of MenuStrip)(screen, "MenuStrip1").Items("tsAdd").PerformClick)
    End Function

    Private Shared Sub Reset()
        Sql("delete from Purchases")
        Sql("delete from Sales")
        Sql("delete from Item")
        Sql("delete from Client")
        ' Item row: code 1, name, category 1, price 7.5, quantity in store 3.
        Sql("insert into Item values (1, 'عصير', 1, 7.5, 3)")
        Sql("insert into Client (Client_Code, Client_Name) values (1, 'سعيد')")
    End Sub

    <Fact>
    Public Sub PurchaseIsRecordedAndAddsItsQuantityToTheItem()
        Ui.Run(Sub()
                   Reset()
                   Dim screen As Form = OpenScreen("btnPurchasesInvoice")
                   Assert.Equal("1", Find(Of TextBox)(screen, "txtInvoiceNumber").Text)
                   Assert.Equal({"من فضلك قم باختيار الصنف"}, Save(screen))
                   Find(Of ComboBox)(screen, "cboItem").SelectedIndex = 0
                   Find(Of TextBox)(screen, "txtQuantity").Text = "0"
                   ' Zero is refused, like text that is not a number.
                   Assert.Equal({"من فضلك قم بإدخال كمية صحيحة"}, Save(screen))
                   Find(Of TextBox)(screen, "txtQuantity").Text = "5"
                   Find(Of TextBox)(screen, "txtPrice").Text = "6"
                   Assert.Equal({"تم حفظ فاتورة الشراء بنجاح"}, Save(screen))
                   Dim invoice As DataRow = DB.GetData("select * from Purchases").Rows.Cast(Of DataRow).Single()
                   ' The invoice row holds number, date, item, quantity and price. The price "6"
                   ' comes back as "6.00", and the date as today's date in the current culture's
                   ' text.
                   Assert.Equal({"1", Date.Today.ToString, "1", "5", "6.00"}, invoice.ItemArray.Select(Function(v) v.ToString))
                   ' 3 in store plus 5 bought gives 8.
                   Assert.Equal(8, Quantity())
                   Assert.Equal(1, Find(Of DataGridView)(screen, "dgvPurchases").Rows.Count)
                   Assert.Equal("2", Find(Of TextBox)(screen, "txtInvoiceNumber").Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaleIsRecordedAndTakesItsQuantityButNeverMoreThanTheStore()
        Ui.Run(Sub()
                   Reset()
                   Dim screen As Form = OpenScreen("btnSalesInvoice")
                   Assert.Equal({"من فضلك قم باختيار العميل"}, Save(screen))
                   Find(Of ComboBox)(screen, "cboClient").SelectedIndex = 0
                   Assert.Equal({"من فضلك قم باختيار الصنف"}, Save(screen))
                   Find(Of ComboBox)(screen, "cboItem").SelectedIndex = 0
                   Find(Of TextBox)(screen, "txtQuantity").Text = "x"
                   Assert.Equal({"من فضلك قم بإدخال كمية صحيحة"}, Save(screen))
                   Find(Of TextBox)(screen, "txtQuantity").Text = "4"
                   ' 4 is more than the 3 in store, so the save is refused with the stock in the
                   ' message, and no sale row is written.
                   Assert.Equal({"الكمية أكبر من الكمية الموجودة في المخزن: 3"}, Save(screen))
                   Assert.Equal(0, DB.GetData("select * from Sales").Rows.Count)
                   Find(Of TextBox)(screen, "txtQuantity").Text = "3"
                   Assert.Equal({"تم حفظ فاتورة البيع بنجاح"}, Save(screen))
                   Dim invoice As DataRow = DB.GetData("select * from Sales").Rows.Cast(Of DataRow).Single()
                   ' The price box was left blank, so Val stored 0, read back as "0.00".
                   Assert.Equal({"1", Date.Today.ToString, "1", "1", "3", "0.00"}, invoice.ItemArray.Select(Function(v) v.ToString))
                   ' 3 in store minus 3 sold leaves 0.
                   Assert.Equal(0, Quantity())
                   Assert.Equal(1, Find(Of DataGridView)(screen, "dgvSales").Rows.Count)
               End Sub)
    End Sub
End Class
