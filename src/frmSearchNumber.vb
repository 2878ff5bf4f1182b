''' <summary>
''' A dialog that looks up a category by its number. On success it leaves the number and name in
''' Globals and closes; on failure it stays open for another try.
''' </summary>
Public Class frmSearchNumber
    ' A known category number sets CatNo and CatName and closes the dialog.
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim number As Integer
        ' The text is trimmed first. Empty or non-numeric text fails the parse and keeps the
        ' dialog open.
        If Not Integer.TryParse(txtNumber.Text.Trim, number) Then
            MsgInformation("من فضلك قم بإدخال رقم التصنيف")
            txtNumber.Select()
            Exit Sub
        End If
        Dim dt As DataTable = DB.GetData("select * from Category where Category_Number = @p0", number)
        If dt.Rows.Count = 0 Then
            MsgError("لا يوجد تصنيف بهذا الرقم")
            ' The text is selected so that the next number typed replaces the one that was not
            ' found.
            txtNumber.SelectAll()
            txtNumber.Select()
            Exit Sub
        End If
        CatNo = number
        ' The second column of Category holds the name.
        CatName = dt.Rows(0).Item(1).ToString
        Close()
    End Sub

    Private Sub frmSearchNumber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = frmMain.Icon
    End Sub
End Class
