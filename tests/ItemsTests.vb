''' <summary>
''' Tests the items screen, opened through btnItems. Each test empties Item and Category and inserts
''' its own categories. The tests check which fields a save requires, the next proposed code,
''' loading a selected row into the fields, editing it, and deleting it only after Yes. Menu finds
''' the add, edit and delete entries of MenuStrip1 by name.
''' </summary>
Public Class ItemsTests
    Private Shared Function Items() As DataTable
        Return DB.GetData("select * from Item order by Item_Code")
    End Function

    Private Shared Function Menu(screen As Form, item As String) As ToolStripItem
        Return Find(Of MenuStrip)(screen, "MenuStrip1").Items(item)
    End Function

    <Fact>
    Public Sub SaveNeedsANameAndACategoryAndProposesTheNextCode()
        Ui.Run(Sub()
                   Sql("delete from Item")
                   Sql("delete from Category")
                   ' Category number 4 shows that the saved value is the category's number, not
                   ' its place in the list.
                   Sql("insert into Category values (4, 'مشروبات')")
                   Dim screen As Form = OpenScreen("btnItems")
                   Assert.Equal("1", Find(Of TextBox)(screen, "txtItemCode").Text)
                   Dim save As ToolStripItem = Menu(screen, "tsAdd")
                   Assert.Equal({"من فضلك قم بإدخال اسم الصنف"}, Answer(AddressOf save.PerformClick))
                   Find(Of TextBox)(screen, "txtItemName").Text = "عصير"
                   Assert.Equal({"من فضلك قم باختيار تصنيف الصنف"}, Answer(AddressOf save.PerformClick))
                   ' Index 0 is the only category, number 4.
                   Find(Of ComboBox)(screen, "cboCategory").SelectedIndex = 0
                   Find(Of TextBox)(screen, "txtItemPrice").Text = "7.5"
                   Assert.Equal({"تم إضافة الصنف بنجاح"}, Answer(AddressOf save.PerformClick))
                   ' Code, name, category 4, price "7.50" with two decimals, and a starting
                   ' quantity of 0.
                   Assert.Equal({"1", "عصير", "4", "7.50", "0"}, Items.Rows(0).ItemArray.Select(Function(v) v.ToString))
                   Assert.Equal(1, Find(Of DataGridView)(screen, "dgvItems").Rows.Count)
                   Assert.Equal("2", Find(Of TextBox)(screen, "txtItemCode").Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectedRowIsEditedAndDeletedAfterYes()
        Ui.Run(Sub()
                   Sql("delete from Item")
                   Sql("delete from Category")
                   Sql("insert into Category values (1, 'مشروبات'), (2, 'حلويات')")
                   Sql("insert into Item values (1, 'عصير', 1, 7.5, 3), (2, 'كعك', 2, 2, 0)")
                   Dim screen As Form = OpenScreen("btnItems")
                   Dim grid As DataGridView = Find(Of DataGridView)(screen, "dgvItems")
                   grid.Rows(1).Selected = True
                   Assert.Equal("كعك", Find(Of TextBox)(screen, "txtItemName").Text)
                   ' Selecting the row for item 2 picks category 2 in the drop-down by value.
                   Assert.Equal(2, Find(Of ComboBox)(screen, "cboCategory").SelectedValue)
                   ' Once a row is selected, adding is disabled and edit and delete take over.
                   Assert.False(Menu(screen, "tsAdd").Enabled)
                   Find(Of ComboBox)(screen, "cboCategory").SelectedIndex = 0
                   Find(Of TextBox)(screen, "txtItemPrice").Text = "4"
                   Assert.Equal({"تم تعديل الصنف بنجاح"}, Answer(AddressOf Menu(screen, "tsEdit").PerformClick))
                   ' The edit changed the category to 1 and the price to 4.00, and left the
                   ' quantity in store at 0.
                   Assert.Equal({"2", "كعك", "1", "4.00", "0"}, Items.Rows(1).ItemArray.Select(Function(v) v.ToString))
                   grid.Rows(0).Selected = True
                   Answer(AddressOf Menu(screen, "tsDelete").PerformClick, DialogResult.No)
                   ' After No, both items are still there.
                   Assert.Equal(2, Items.Rows.Count)
                   grid.Rows(0).Selected = True
                   Assert.Equal({"هل متأكد من استمرار عملية الحذف؟", "تم حذف الصنف بنجاح"}, Answer(AddressOf Menu(screen, "tsDelete").PerformClick, DialogResult.Yes))
                   ' After Yes only item 2 is left.
                   Assert.Equal("2", Items.Rows.Cast(Of DataRow).Single().Item(0).ToString)
               End Sub)
    End Sub
End Class
