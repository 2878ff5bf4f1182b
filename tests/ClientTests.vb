''' <summary>
''' Tests the client screen, opened through Button3. Each test first empties the Client table. The
''' tests check the proposed next code, saving with and without a name, loading a selected grid row
''' for edit and delete, the digits-only phone boxes, and that the exit button hides the screen.
''' </summary>
Public Class ClientTests
    Private Shared Function Clients() As DataTable
        Return DB.GetData("select * from Client order by Client_Code")
    End Function

    <Fact>
    Public Sub OpeningListsTheClientsAndProposesTheNextCode()
        Ui.Run(Sub()
                   Sql("delete from Client")
                   ' An empty table proposes code 1.
                   Assert.Equal("1", Find(Of TextBox)(OpenScreen("Button3"), "txtClientCode").Text)
                   Sql("insert into Client (Client_Code, Client_Name) values (5, 'أحمد')")
                   Dim screen As Form = OpenScreen("Button3")
                   ' With only code 5 stored, the next proposed code is 6.
                   Assert.Equal("6", Find(Of TextBox)(screen, "txtClientCode").Text)
                   Assert.Equal("أحمد", Find(Of DataGridView)(screen, "dgvClient").Rows(0).Cells(1).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveAddsAClientWithItsTypeAndPhonesButNotWithoutAName()
        Ui.Run(Sub()
                   Sql("delete from Client")
                   Dim screen As Form = OpenScreen("Button3")
                   ' The save command is the tsAdd entry of MenuStrip1, not a button.
                   Dim save As ToolStripMenuItem = DirectCast(Find(Of MenuStrip)(screen, "MenuStrip1").Items("tsAdd"), ToolStripMenuItem)
                   Assert.Equal({"من فضلك قم بإدخال اسم العميل"}, Answer(AddressOf save.PerformClick))
                   Assert.Equal(0, Clients.Rows.Count)
                   Find(Of TextBox)(screen, "txtClientName").Text = "شركة النور"
                   Find(Of RadioButton)(screen, "RdoClientCompany").Checked = True
                   Find(Of TextBox)(screen, "txtClientTelephone").Text = "0123"
                   Find(Of TextBox)(screen, "txtClientPhone2").Text = "0456"
                   Assert.Equal({"تم إضافة العميل بنجاح"}, Answer(AddressOf save.PerformClick))
                   ' Column order: code, name, address, type, telephone, fax, phone 1, phone 2.
                   ' The company radio button stores the type text, and boxes left empty are saved
                   ' as empty strings.
                   Assert.Equal({"1", "شركة النور", "", "شركة", "0123", "", "", "0456"}, Clients.Rows(0).ItemArray.Select(Function(v) v.ToString))
                   Assert.Equal("2", Find(Of TextBox)(screen, "txtClientCode").Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectedRowFillsTheFieldsForEditAndDelete()
        Ui.Run(Sub()
                   Sql("delete from Client")
                   Sql("insert into Client values (1, 'سعيد', 'القاهرة', 'فرد', '1', '2', '3', '4'), (2, 'شركة الأمل', 'سوهاج', 'شركة', '', '', '', '')")
                   Dim screen As Form = OpenScreen("Button3")
                   Dim menu As MenuStrip = Find(Of MenuStrip)(screen, "MenuStrip1")
                   Dim grid As DataGridView = Find(Of DataGridView)(screen, "dgvClient")
                   ' Selecting a grid row copies that client into the fields, the type radio
                   ' buttons included.
                   grid.Rows(1).Selected = True
                   Assert.Equal("شركة الأمل", Find(Of TextBox)(screen, "txtClientName").Text)
                   Assert.True(Find(Of RadioButton)(screen, "RdoClientCompany").Checked)
                   Find(Of TextBox)(screen, "txtClientAddress").Text = "أسيوط"
                   Assert.Equal({"تم عملية التعديل بنجاح"}, Answer(AddressOf menu.Items("tsEdit").PerformClick))
                   ' Row 1 is code 2, because Clients orders by code.
                   Assert.Equal("أسيوط", Clients.Rows(1).Item("Client_Address"))
                   grid.Rows(0).Selected = True
                   Assert.True(Find(Of RadioButton)(screen, "RdoClientPerson").Checked)
                   ' Answering No leaves both clients in place.
                   Answer(AddressOf menu.Items("tsDelete").PerformClick, DialogResult.No)
                   Assert.Equal(2, Clients.Rows.Count)
                   grid.Rows(0).Selected = True
                   Assert.Equal({"هل متأكد من استمرار عملية الحذف؟", "تم حذف العميل بنجاح"}, Answer(AddressOf menu.Items("tsDelete").PerformClick, DialogResult.Yes))
                   ' Only client 2 remains after the deletion confirmed with Yes.
                   Assert.Equal({2}, Clients.Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
               End Sub)
    End Sub

    <Fact>
    Public Sub PhoneBoxesTakeDigitsOnlyAndXHidesTheScreen()
        Ui.Run(Sub()
                   Dim screen As Form = OpenScreen("Button3")
                   For Each box In {"txtClientTelephone", "txtClientFax", "txtClientPhone1", "txtClientPhone2"}
                       Dim letter As New KeyPressEventArgs("a"c), digit As New KeyPressEventArgs("7"c)
                       ' The letter must be marked handled, which refuses it. The digit must be
                       ' let through.
                       Raise(Find(Of TextBox)(screen, box), "OnKeyPress", letter)
                       Raise(Find(Of TextBox)(screen, box), "OnKeyPress", digit)
                       Assert.True(letter.Handled And Not digit.Handled)
                   Next
                   Find(Of Button)(screen, "btnExit").PerformClick()
                   ' Exit hides the screen rather than closing it.
                   Assert.False(screen.Visible)
               End Sub)
    End Sub
End Class
