''' <summary>
''' Drives the four tabs of the categories screen, reached from btnCategories: add, edit, search and
''' delete. Each test rebuilds Category with Reset, works the controls by name and checks both the
''' messages shown and the rows left in the table. SearchByNumber feeds numbers to the
''' search-by-number dialog, whose result the screen then shows.
''' </summary>
Public Class CategoriesTests
    ''' <summary>
    ''' Ordered by number, so Rows(1) is the category numbered 2.
    ''' </summary>
    Private Shared Function Categories() As DataTable
        Return DB.GetData("select * from Category order by Category_Number")
    End Function

    ''' <summary>Opens the categories screen and clicks the header of one of its tabs.</summary>
    Private Shared Function OpenTab(index As Integer) As Form
        Dim screen As Form = OpenScreen("btnCategories")
        ' The tab headers are buttons on the ToolStrip that the tab control holds, so clicking one
        ' picks a tab by position: 1 edit, 2 search, 3 delete.
        Find(Of Control)(screen, "SuperTabControl1").Controls.OfType(Of ToolStrip).Single().Items(index).PerformClick()
        Return screen
    End Function

    ''' <summary>Types each number in turn into the dialog that button opens; returns the messages.</summary>
    Private Shared Function SearchByNumber(button As Button, ParamArray numbers() As String) As List(Of String)
        Return Answer(AddressOf button.PerformClick,
                      onDialog:=Sub(dialog)
                                    ' A number that is rejected keeps the dialog open, so the next
                                    ' one is tried in the same dialog. For "", "9", "1" the first
                                    ' gives the enter-a-number message, the second gives
                                    ' not-found, and 1 is found and closes the dialog, so two
                                    ' messages come back.
                                    For Each number As String In numbers
                                        Find(Of TextBox)(dialog, "txtNumber").Text = number
                                        Find(Of Button)(dialog, "btnSearch").PerformClick()
                                    Next
                                End Sub)
    End Function

    ''' <summary>
    ''' Names get numbers 1, 2, 3 and so on in the order given. With no names the table is left
    ''' empty.
    ''' </summary>
    Private Shared Sub Reset(ParamArray names() As String)
        Sql("delete from Category")
        For i As Integer = 0 To names.Length - 1
            Sql("insert into Category values (@p0, @p1)", i + 1, names(i))
        Next
    End Sub

    <Fact>
    Public Sub AddTabSavesANamedCategoryAndProposesTheNextNumber()
        Ui.Run(Sub()
                   Reset()
                   Dim screen As Form = OpenScreen("btnCategories")
                   Dim number As TextBox = Find(Of TextBox)(screen, "txtCatNo")
                   Dim name As TextBox = Find(Of TextBox)(screen, "txtCatName")
                   Dim add As Button = Find(Of Button)(screen, "btnAddCategory")
                   ' An empty table makes the screen propose 1.
                   Assert.Equal("1", number.Text)
                   Assert.Equal({"لا يمكنك ترك أسم التفريغ فارغ"}, Answer(AddressOf add.PerformClick))
                   name.Text = "مشروبات"
                   Assert.Equal({"عملية ناجحة تم إضافة التصنيف"}, Answer(AddressOf add.PerformClick))
                   Assert.Equal({"1", "مشروبات"}, Categories.Rows(0).ItemArray.Select(Function(v) v.ToString))
                   Assert.Equal("2", number.Text)
                   name.Text = "حلويات"
                   ' The new command clears the name but keeps the proposed number, 2.
                   Find(Of Button)(screen, "btnAddNewCat").PerformClick()
                   Assert.Equal("", name.Text)
                   Assert.Equal("2", number.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditTabFindsACategoryAndSavesItsNewName()
        Ui.Run(Sub()
                   Reset("مشروبات", "حلويات")
                   Dim screen As Form = OpenTab(1)
                   Dim number As TextBox = Find(Of TextBox)(screen, "txtEditCategoryNumber")
                   Dim name As TextBox = Find(Of TextBox)(screen, "txtEditCategoryName")
                   Dim edit As Button = Find(Of Button)(screen, "btnEditCategory")
                   ' Edit stays disabled until a category has been looked up.
                   Assert.False(edit.Enabled)
                   ' The drop-down follows number order, so index 1 is category 2.
                   Find(Of ComboBox)(screen, "CategorySearchToEdit").SelectedIndex = 1
                   Find(Of Button)(screen, "btnSearch").PerformClick()
                   Assert.Equal("2 حلويات", number.Text & " " & name.Text)
                   Assert.True(edit.Enabled)
                   name.Text = ""
                   Assert.Equal({"لا يمكنك ترك اسم التصنيف فارغا"}, Answer(AddressOf edit.PerformClick))
                   name.Text = "معجنات"
                   Assert.Equal({"تم تعديل التصنيف بنجاح"}, Answer(AddressOf edit.PerformClick))
                   Assert.Equal("معجنات", Categories.Rows(1).Item(1))
                   Assert.False(edit.Enabled)
                   ' Only the first two numbers produce messages. Found categories show no
                   ' message, only the filled fields checked next.
                   Assert.Equal({"من فضلك قم بإدخال رقم التصنيف", "لا يوجد تصنيف بهذا الرقم"}, SearchByNumber(Find(Of Button)(screen, "btnSeachCategoryToEdit"), "", "9", "1"))
                   Assert.Equal("1 مشروبات", number.Text & " " & name.Text)
                   GC.Collect()
                   GC.WaitForPendingFinalizers()
                   Assert.True(edit.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchTabListsAllByNameByNumberAndByTheDropDown()
        Ui.Run(Sub()
                   Reset("مشروبات", "حلويات", "مشروبات غازية")
                   Dim screen As Form = OpenTab(2)
                   Dim grid As DataGridView = Find(Of DataGridView)(screen, "dgvCatSearch")
                   ' Reads the first grid column of each row as a category number.
                   Dim listed = Function() grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value))
                   Assert.Equal({1, 2, 3}, listed())
                   Find(Of TextBox)(screen, "txtCatSearchByNameManual").Text = "مشروبات"
                   ' Typing a name lists 1 and 3, the two categories whose names contain it.
                   Assert.Equal({1, 3}, listed())
                   SearchByNumber(Find(Of Button)(screen, "btnCatSearchByNum"), "2")
                   Assert.Equal({2}, listed())
                   ' Index 2 is category 3, the third by number.
                   Find(Of ComboBox)(screen, "CategoryForSearch").SelectedIndex = 2
                   Find(Of Button)(screen, "btnCatSearch").PerformClick()
                   Assert.Equal({3}, listed())
                   Find(Of Button)(screen, "btnCatSearchShowAll").PerformClick()
                   Assert.Equal({1, 2, 3}, listed())
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteTabRemovesTheChosenCategoryAfterYes()
        Ui.Run(Sub()
                   Reset("مشروبات", "حلويات")
                   Dim screen As Form = OpenTab(3)
                   Dim delete As Button = Find(Of Button)(screen, "btnCategoryDelete")
                   Assert.False(delete.Enabled)
                   Find(Of ComboBox)(screen, "CategoryForDelete").SelectedIndex = 0
                   Find(Of Button)(screen, "btnSearchCategoryForDelete").PerformClick()
                   Assert.Equal("مشروبات", Find(Of TextBox)(screen, "txtCatNameDel").Text)
                   ' Answering No keeps both rows; Yes then deletes and confirms.
                   Assert.Equal({"هل متأكد من إتمام عملية الحذف؟"}, Answer(AddressOf delete.PerformClick, DialogResult.No))
                   Assert.Equal(2, Categories.Rows.Count)
                   Assert.Equal({"هل متأكد من إتمام عملية الحذف؟", "تم حذف التصنيف بنجاح"}, Answer(AddressOf delete.PerformClick, DialogResult.Yes))
                   ' Only category 2 is left.
                   Assert.Equal("2", Categories.Rows.Cast(Of DataRow).Single().Item(0).ToString)
                   SearchByNumber(Find(Of Button)(screen, "btnSearchByNumDelCat"), "2")
                   Assert.Equal("حلويات", Find(Of TextBox)(screen, "txtCatNameDel").Text)
                   Assert.True(delete.Enabled)
               End Sub)
    End Sub
End Class
