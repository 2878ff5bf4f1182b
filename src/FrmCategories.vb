Imports DevComponents.DotNetBar
Public Class FrmCategories
    ''' <summary>
    ''' On load the form takes the main form's icon and fills the add tab with the next category
    ''' number. The add tab is ready before the user presses anything.
    ''' </summary>
    Private Sub Categories_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = frmMain.Icon
        ClearCategoryDataAndAutoNumber()
    End Sub
    ''' <summary>
    ''' Returning to the add tab recomputes the number, because rows may have been added or deleted
    ''' since the tab was last shown.
    ''' </summary>
    Private Sub SuperTabItem1_Click(sender As Object, e As EventArgs) Handles SuperTabItem1.Click
        Me.ClearCategoryDataAndAutoNumber()
    End Sub
    Private Sub btnExit_Click(sender As Object, e As EventArgs)
        Hide()
    End Sub

    Private Sub btnMinimuz_Click(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Puts one more than the highest Category_Number in the number box and empties the name box.
    ''' On an empty table MAX gives NULL, NULL+1 stays NULL, ToString gives an empty string, and the
    ''' next check turns that into 1. For numbers 1, 2 and 5 the result is 6, so gaps are not
    ''' reused. A query error is shown in a message box and leaves the number box empty.
    ''' </summary>
    Public Sub ClearCategoryDataAndAutoNumber()
        ' Cleared first so a failed query leaves an empty number instead of a stale one.
        txtCatNo.Text = ""
        Try
            txtCatNo.Text = DB.GetData("select max(Category_Number)+1 from Category").Rows(0).Item(0).ToString
            If txtCatNo.Text.Trim = "" Then txtCatNo.Text = "1"
            txtCatName.Text = ""
            ' Focus goes to the name box so the user can type the new name at once.
            txtCatName.Select()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub btnAddNewCat_Click(sender As Object, e As EventArgs) Handles btnAddNewCat.Click
        ClearCategoryDataAndAutoNumber()
    End Sub

    ''' <summary>
    ''' Validates both boxes, then inserts a row whose values follow the table's column order
    ''' (number, then name). On success it resets the tab for the next entry.
    ''' </summary>
    Private Sub btnAddCategory_Click(sender As Object, e As EventArgs) Handles btnAddCategory.Click
        ' An empty number means the auto-number step failed. The handler triggers BtnNewCat's
        ' click and stops instead of inserting.
        If txtCatNo.Text.Trim = "" Then
            MsgInformation("يفترض ضغط *جديد لبدء عملية جديدة من إضافة العناصر تم إصلاح الخطأ")
            BtnNewCat.PerformClick()
            Exit Sub
        End If
        If txtCatName.Text.Trim = "" Then
            MsgInformation("لا يمكنك ترك أسم التفريغ فارغ")
            txtCatName.Select()
            Exit Sub
        End If
        Try
            ' The number is read again just before the insert rather than trusted from the box. If
            ' the box shows 6 but a row 6 now exists, 7 is inserted and the box is updated to
            ' match.
            txtCatNo.Text = DB.GetData("select max(Category_Number)+1 from Category").Rows(0).Item(0).ToString
            If txtCatNo.Text.Trim = "" Then txtCatNo.Text = "1"
            ' Single quotes are removed from both values before they go into the SQL text, so a
            ' name typed as O'Neil is stored as ONeil.
            DB.Run("insert into Category values (" & txtCatNo.Text.Replace("'", "") & ", '" & txtCatName.Text.Replace("'", "") & "' )")
            MsgInformation("عملية ناجحة تم إضافة التصنيف")
            Me.ClearCategoryDataAndAutoNumber()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the edit tab. It refreshes the button state, reloads any selected category, refills
    ''' the picker with every category, clears its selection and empties both boxes. OpenButton runs
    ''' here before the boxes are cleared.
    ''' </summary>
    Private Sub ClearCatEdit()
        OpenButton()
        ShowCategoryEdit()
        CategorySearchToEdit.SetCategoryAll()
        CategorySearchToEdit.SetIndex(-1)
        txtEditCategoryNumber.Clear()
        txtEditCategoryName.Clear()

    End Sub

    Private Sub cbxCategory_SelectedValueChanged(sender As Object, e As EventArgs) Handles CategorySearchToEdit.SelectedValueChanged
        ShowCategoryEdit()
    End Sub
    ''' <summary>
    ''' Enables the edit button, with white text, only while a category number is loaded. With an
    ''' empty number it is disabled with black text, so no update can start without a row.
    ''' </summary>
    Private Sub OpenButton()
        If txtEditCategoryNumber.Text.Trim = "" Then
            btnEditCategory.Enabled = False
            btnEditCategory.ForeColor = Color.Black
        Else
            btnEditCategory.Enabled = True
            btnEditCategory.ForeColor = Color.White
        End If
        
    End Sub
    ''' <summary>
    ''' If the picker has a selection, loads that row and copies column 0 (number) and column 1
    ''' (name) into the edit boxes. With no selection the boxes are left as they are. A value with
    ''' no matching row makes Rows(0) throw, and the error is shown.
    ''' </summary>
    Private Sub ShowCategoryEdit()
        Try
            If CategorySearchToEdit.IsSelected Then
                Dim DT As DataTable = DB.GetData("select * from Category where Category_Number = " + CategorySearchToEdit.GetValue)
                txtEditCategoryNumber.Text = DT.Rows(0).Item(0).ToString
                txtEditCategoryName.Text = DT.Rows(0).Item(1).ToString
            End If
        Catch Ex As Exception
            MessageBox.Show(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The row is loaded before the button check, so the enabled state reflects the number just
    ''' loaded.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ShowCategoryEdit()
        OpenButton()
    End Sub
    Private Sub SuperTabItem2_Click(sender As Object, e As EventArgs) Handles SuperTabItem2.Click
        ClearCatEdit()
    End Sub
    Private Sub CategorySearchToEdit_Resize(sender As Object, e As EventArgs)
    End Sub
    Private Sub CategorySearchToEdit_SelectedValueChanged(sender As Object, e As EventArgs)
        ShowCategoryEdit()
    End Sub
    Private Sub txtCatNo_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Renames the category whose number is in the edit box; both boxes must be non-blank. After
    ''' success or an error the tab is reset. Finally then re-checks the button against the cleared
    ''' boxes, which leaves it disabled.
    ''' </summary>
    Private Sub btnEditCategory_Click(sender As Object, e As EventArgs) Handles btnEditCategory.Click
        Try
            If txtEditCategoryNumber.Text.Trim = "" Then
                MessageBox.Show("حدث خطأ يرجي اعادة المحاولة بعد إعادة تشغيل البرنامج وإذا استمر العطل تواصل مع المبرمج", "رسائل الاخطاء", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            If txtEditCategoryName.Text.Trim = "" Then
                MessageBox.Show("لا يمكنك ترك اسم التصنيف فارغا", "رسائل الاخطاء", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            ' Quotes are stripped from the name, while the number is placed into the SQL
            ' unchanged.
            DB.Run("Update Category Set Category_Name = '" & txtEditCategoryName.Text.Replace("'", "") & "' where Category_Number = " & txtEditCategoryNumber.Text)
            MessageBox.Show("تم تعديل التصنيف بنجاح", "رسائل الاعلامات", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            ClearCatEdit()
        Catch Ex As Exception
            MessageBox.Show(Ex.Message)
            ClearCatEdit()
        Finally
            OpenButton()
        End Try
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the search dialog closes. Only then are CatNo and CatName copied
    ''' into the edit boxes. Dispose is called because a form shown with ShowDialog is not disposed
    ''' when it closes.
    ''' </summary>
    Private Sub btnSeachCategoryToEdit_Click(sender As Object, e As EventArgs) Handles btnSeachCategoryToEdit.Click
        Dim Frm As New frmSearchNumber
        Frm.ShowDialog()
        Frm.Dispose()
        txtEditCategoryNumber.Text = CatNo
        txtEditCategoryName.Text = CatName
        OpenButton()
    End Sub
    Private Sub btnCatSearchShowAll_Click(sender As Object, e As EventArgs) Handles btnCatSearchShowAll.Click
        ' Binds the grid to every category row.
        dgvCatSearch.DataSource = DB.GetData("Select * from Category")
    End Sub

    Private Sub txtCatSearchByNameManual_TextChanged(sender As Object, e As EventArgs) Handles txtCatSearchByNameManual.TextChanged
        Try
            ' Runs on every keystroke and matches the typed text anywhere in the name. Here quotes
            ' are doubled rather than removed, so a quote in the text is matched literally.
            dgvCatSearch.DataSource = DB.GetData("Select * from Category where Category_Name like '%" & txtCatSearchByNameManual.Text.Replace("'", "''") & "%'")
        Catch Ex As Exception
            MessageBox.Show(Ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After the number dialog closes, the grid shows only rows whose number equals CatNo. With no
    ''' match the grid is empty.
    ''' </summary>
    Private Sub btnCatSearchByNum_Click(sender As Object, e As EventArgs) Handles btnCatSearchByNum.Click
        Dim Frm As New frmSearchNumber
        frm.ShowDialog()
        frm.Dispose()
        dgvCatSearch.DataSource = DB.GetData("Select * from Category Where Category_Number = " & CatNo.ToString)
    End Sub
    ''' <summary>
    ''' Shows in the grid the single row for the search picker's selected value. Nothing happens
    ''' when nothing is selected.
    ''' </summary>
    Private Sub ShowCategorySearch()
        Try
            If CategoryForSearch.IsSelected Then
                Dim DT As DataTable = DB.GetData("select * from Category where Category_Number = " + CategoryForSearch.GetValue)
                dgvCatSearch.DataSource = DT
            End If
        Catch Ex As Exception
            MessageBox.Show(Ex.Message)
        End Try
    End Sub

    Private Sub btnCatSearch_Click(sender As Object, e As EventArgs) Handles btnCatSearch.Click
        ShowCategorySearch()
    End Sub

    ''' <summary>
    ''' Resets the search tab. Clearing the text fires TextChanged, which runs a LIKE '%%' query
    ''' matching every row. The show-all click then binds all rows again.
    ''' </summary>
    Private Sub SuperTabItem3_Click(sender As Object, e As EventArgs) Handles SuperTabItem3.Click
        CategoryForSearch.SetCategoryAll()
        CategoryForSearch.SetIndex(-1)
        txtCatSearchByNameManual.Clear()
        btnCatSearchShowAll.PerformClick()
    End Sub
    ''' <summary>
    ''' Delete-tab counterpart of the edit dialog lookup: it copies CatNo and CatName after the
    ''' dialog closes, then refreshes the delete button.
    ''' </summary>
    Private Sub btnSearchByNumDelCat_Click(sender As Object, e As EventArgs) Handles btnSearchByNumDelCat.Click
        Dim frm As New frmSearchNumber
        frm.ShowDialog()
        frm.Dispose()
        txtCatNoDel.Text = CatNo
        txtCatNameDel.Text = CatName
        OpenButtonDelete()
    End Sub
    ''' <summary>
    ''' Enables the delete button, with white text, only while a number is loaded.
    ''' </summary>
    Private Sub OpenButtonDelete()
        If txtCatNoDel.Text.Trim = "" Then
            btnCategoryDelete.Enabled = False
            btnCategoryDelete.ForeColor = Color.Black
        Else
            btnCategoryDelete.Enabled = True
            btnCategoryDelete.ForeColor = Color.White
        End If

    End Sub
    ''' <summary>
    ''' Fills the delete boxes from the delete picker's selection, the same way ShowCategoryEdit
    ''' fills the edit boxes.
    ''' </summary>
    Private Sub ShowCategoryDelete()
        Try
            If CategoryForDelete.IsSelected Then
                Dim DT As DataTable = DB.GetData("select * from Category where Category_Number = " + CategoryForDelete.GetValue)
                txtCatNoDel.Text = DT.Rows(0).Item(0).ToString
                txtCatNameDel.Text = DT.Rows(0).Item(1).ToString
            End If
        Catch Ex As Exception
            MessageBox.Show(Ex.Message)
        End Try
    End Sub
    Private Sub btnSearchCategoryForDelete_Click(sender As Object, e As EventArgs) Handles btnSearchCategoryForDelete.Click
        ShowCategoryDelete()
        OpenButtonDelete()
    End Sub

    ''' <summary>
    ''' Resets the picker and boxes but leaves the delete button's state untouched.
    ''' </summary>
    Private Sub SuperTabItem4_Click(sender As Object, e As EventArgs) Handles SuperTabItem4.Click
        CategoryForDelete.SetCategoryAll()
        CategoryForDelete.SetIndex(-1)
        txtCatNoDel.Clear()
        txtCatNameDel.Clear()
    End Sub
    Private Sub ClearCatDelete()
        OpenButtonDelete()
        CategoryForDelete.SetCategoryAll()
        CategoryForDelete.SetIndex(-1)
        txtCatNoDel.Clear()
        txtCatNameDel.Clear()
    End Sub

    ''' <summary>
    ''' Both boxes must be filled, then a Yes/No prompt decides. Only Yes runs the delete and resets
    ''' the tab. No leaves everything unchanged, and Finally still re-checks the button.
    ''' </summary>
    Private Sub btnCategoryDelete_Click(sender As Object, e As EventArgs) Handles btnCategoryDelete.Click

        Try
            If txtCatNoDel.Text.Trim = "" Then
                MessageBox.Show("حدث خطأ يرجي اعادة المحاولة بعد إعادة تشغيل البرنامج وإذا استمر العطل تواصل مع المبرمج", "رسائل الاخطاء", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            ' The name is not trimmed here, so a name made only of spaces passes this check.
            If String.IsNullOrEmpty(txtCatNameDel.Text) Then
                MessageBox.Show("حدث خطأ يرجي اعادة المحاولة بعد إعادة تشغيل البرنامج وإذا استمر العطل تواصل مع المبرمج", "رسائل الاخطاء", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If
            Dim R As MsgBoxResult = MsgBox("هل متأكد من إتمام عملية الحذف؟", MsgBoxStyle.Question + MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "حذف التصنيف")
            If R = MsgBoxResult.Yes Then
                DB.Run("Delete from Category Where Category_Number =" & txtCatNoDel.Text)
                MessageBox.Show("تم حذف التصنيف بنجاح", "رسائل الاعلامات", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                ClearCatDelete()
            End If
        Catch Ex As Exception
            MessageBox.Show(Ex.Message)
            ClearCatDelete()
        Finally
            OpenButtonDelete()
        End Try
    End Sub
    ''' <summary>
    ''' Drag state for moving the window: whether a drag is active and the grab point inside the
    ''' panel.
    ''' </summary>
    Private MouseDown As Boolean = False
    Private LastLoc As Point

    ''' <summary>
    ''' Moves the window by how far the cursor has moved from the grab point. A form at (100,100)
    ''' with LastLoc (10,10) and the cursor at (15,12) moves to (105,102).
    ''' </summary>
    Private Sub pnlMain_MouseMove(sender As Object, e As MouseEventArgs)
        If MouseDown Then
            Dim X As Integer = Location.X - LastLoc.X + e.X
            Dim Y As Integer = Location.Y - LastLoc.Y + e.Y

            Location = New Point(X, Y)

        End If
    End Sub
    Private Sub panel140_Paint(sender As Object, e As PaintEventArgs) Handles panel140.Paint

    End Sub
End Class
