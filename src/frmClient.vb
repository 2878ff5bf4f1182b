''' <summary>
''' Edits the Client table through a borderless form. A grid lists every row, and the text boxes
''' below it hold one record. Picking a grid row copies its cells into the boxes and enables Edit
''' and Delete. New, Add, Edit and Delete each reload the grid, clear its selection and call
''' ClearClient, which suggests the next code and re-enables only Add. The form is moved by dragging
''' pnlMain, and the phone, fax and telephone boxes accept only digits.
''' </summary>
Public Class frmClient
    ''' <summary>
    ''' True only between a mouse press and release on pnlMain. MouseMove checks it so that plain
    ''' hovering does not move the form.
    ''' </summary>
    Dim MouseDown As Boolean = False
    ''' <summary>
    ''' The press point relative to pnlMain. The panel moves along with the form, so this point
    ''' stays valid for the whole drag.
    ''' </summary>
    Dim LastLoc As Point
    Private Sub pnlMain_MouseUp(sender As Object, e As MouseEventArgs) Handles pnlMain.MouseUp
        MouseDown = False
        pnlMain.Cursor = Cursors.Default
    End Sub
    Private Sub pnlMain_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlMain.MouseDown
        MouseDown = True
        pnlMain.Cursor = Cursors.NoMove2D
        LastLoc = e.Location
    End Sub
    Private Sub pnlMain_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlMain.MouseMove
        If MouseDown Then
            ' Shifts the form by how far the cursor moved from the press point. For example, a
            ' form at (100,100) pressed at (10,10) with the cursor now at (15,12) moves to
            ' (105,102).
            Me.Location = New Point(Me.Location.X - LastLoc.X + e.X, Me.Location.Y - LastLoc.Y + e.Y)
        End If
    End Sub
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Hides the form instead of closing it, so the instance and its field values are kept.
        Me.Hide()
    End Sub
    Private Sub btnMinimuz_Click(sender As Object, e As EventArgs) Handles btnMinimuz.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub frmClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = frmMain.Icon
        ' Binding the data raises SelectionChanged, which enables Edit and Delete. ClearSelection
        ' and then ClearClient must follow so that only Add is enabled afterwards.
        dgvClient.DataSource = GetData("Select * from Client")
        dgvClient.ClearSelection()
        ClearClient()
    End Sub
    Private Sub txtClientTelephone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtClientTelephone.KeyPress, txtClientPhone1.KeyPress, txtClientFax.KeyPress, txtClientPhone2.KeyPress
        ' Control characters such as Backspace still pass. Char.IsDigit accepts any Unicode
        ' decimal digit, not only 0 to 9.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Function SqlText(value As String) As String
        ' Doubles each single quote so the text stays inside a quoted SQL literal. For example,
        ' O'Neil becomes O''Neil.
        Return value.Replace("'", "''")
    End Function
    Private Sub ClearClient()
        ' Proposes the highest existing code plus one, so codes 1, 2 and 5 give 6. On an empty
        ' table the maximum is NULL and its text is empty, which the next check turns into 1.
        Me.txtClientCode.Text = GetData("select max(Client_Code)+1 from Client").Rows(0).Item(0).ToString
        If Me.txtClientCode.Text.Trim = "" Then
            Me.txtClientCode.Text = "1"
        End If
        Me.txtClientName.Clear()
        Me.txtClientAddress.Clear()
        Me.RdoClientPerson.Checked = True
        Me.txtClientTelephone.Text = ""
        Me.txtClientFax.Text = ""
        Me.txtClientPhone1.Text = ""
        Me.txtClientPhone2.Text = ""
        Me.txtClientName.Select()
        Me.tsAdd.Enabled = True
        Me.tsDelete.Enabled = False
        Me.tsEdit.Enabled = False
    End Sub
    ''' <summary>
    ''' This also fires when the selection is cleared. Callers therefore run ClearClient afterwards
    ''' to reset the buttons.
    ''' </summary>
    Private Sub dgvClient_SelectionChanged(sender As Object, e As EventArgs) Handles dgvClient.SelectionChanged
        Me.tsAdd.Enabled = False
        Me.tsEdit.Enabled = True
        Me.tsDelete.Enabled = True
        If Me.dgvClient.SelectedRows.Count > 0 Then
            ' Reads cells by position 0 to 7, which assumes the grid columns are in the same order
            ' as the table columns.
            Me.txtClientCode.Text = Me.dgvClient.SelectedRows(0).Cells(0).Value.ToString
            Me.txtClientName.Text = Me.dgvClient.SelectedRows(0).Cells(1).Value.ToString
            Me.txtClientAddress.Text = Me.dgvClient.SelectedRows(0).Cells(2).Value.ToString
            ' Only the exact person label checks the person button, so any other stored value
            ' shows as a company.
            If Me.dgvClient.SelectedRows(0).Cells(3).Value.ToString = "فرد" Then
                Me.RdoClientPerson.Checked = True
            Else
                Me.RdoClientCompany.Checked = True
            End If
            Me.txtClientTelephone.Text = Me.dgvClient.SelectedRows(0).Cells(4).Value.ToString
            Me.txtClientFax.Text = Me.dgvClient.SelectedRows(0).Cells(5).Value.ToString
            Me.txtClientPhone1.Text = Me.dgvClient.SelectedRows(0).Cells(6).Value.ToString
            Me.txtClientPhone2.Text = Me.dgvClient.SelectedRows(0).Cells(7).Value.ToString
        End If
    End Sub
    Private Sub tsNew_Click(sender As Object, e As EventArgs) Handles tsNew.Click
        Me.dgvClient.ClearSelection()
        ClearClient()
    End Sub
    Private Sub tsAdd_Click(sender As Object, e As EventArgs) Handles tsAdd.Click
        If Me.txtClientCode.Text = "" Then
            MsgError("حدث خطأ ما سيتم إصلاحة وإذا استمر العطل من فضلك تواصل مع المبرمج")
            ' Starts a new record, which recomputes the code before the user tries again.
            tsNew.PerformClick()
            Exit Sub
        End If
        If Me.txtClientName.Text = "" Then
            MsgInformation("من فضلك قم بإدخال اسم العميل")
            Me.txtClientName.Select()
            Exit Sub
        End If
        Dim ClientType As String = ""
        If Me.RdoClientPerson.Checked Then
            ClientType = "فرد"
        Else
            ClientType = "شركة"
        End If
        ' Values are positional and must follow the table's column order. The code is inserted
        ' without quotes, as a number.
        Run("Insert Into Client Values(" & Me.txtClientCode.Text & ",'" & SqlText(Me.txtClientName.Text) & "','" & SqlText(Me.txtClientAddress.Text) & "','" & ClientType & "','" & SqlText(Me.txtClientTelephone.Text) & "','" & SqlText(Me.txtClientFax.Text) & "','" & SqlText(Me.txtClientPhone1.Text) & "','" & SqlText(Me.txtClientPhone2.Text) & "')")
        MsgInformation("تم إضافة العميل بنجاح")
        Me.dgvClient.DataSource = GetData("Select * from Client")
        Me.dgvClient.ClearSelection()
        ClearClient()
    End Sub
    Private Sub tsEdit_Click(sender As Object, e As EventArgs) Handles tsEdit.Click
        If Me.txtClientCode.Text = "" Then
            MsgError("حدث خطأ ما سيتم إصلاحة وإذا استمر العطل من فضلك تواصل مع المبرمج")
            tsNew.PerformClick()
            Exit Sub
        End If
        If Me.txtClientName.Text = "" Then
            MsgInformation("من فضلك قم بإدخال اسم العميل")
            Me.txtClientName.Select()
            Exit Sub
        End If
        Dim ClientType As String = ""
        If Me.RdoClientPerson.Checked Then
            ClientType = "فرد"
        Else
            ClientType = "شركة"
        End If
        ' The row is found by the code in txtClientCode, which this statement never changes, so
        ' only the other fields are updated.
        Run("Update Client Set Client_Name = '" & SqlText(Me.txtClientName.Text) & "' , Client_Address = '" & SqlText(Me.txtClientAddress.Text) & "' , Client_Type = '" & ClientType & "' , Client_Telephone = '" & SqlText(Me.txtClientTelephone.Text) & "' , Client_Fax = '" & SqlText(Me.txtClientFax.Text) & "' , Client_Phone1 = '" & SqlText(Me.txtClientPhone1.Text) & "' , Client_Phone2 = '" & SqlText(Me.txtClientPhone2.Text) & "' where Client_Code = " & Me.txtClientCode.Text)
        MsgInformation("تم عملية التعديل بنجاح")
        Me.dgvClient.DataSource = GetData("Select * from Client")
        Me.dgvClient.ClearSelection()
        ClearClient()
    End Sub
    Private Sub tsDelete_Click(sender As Object, e As EventArgs) Handles tsDelete.Click
        Try
            Dim no As DialogResult
            ' Button2 makes No the default choice, and RtlReading lays the dialog out right to
            ' left.
            no = MessageBox.Show("هل متأكد من استمرار عملية الحذف؟", "حذف العميل", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            If no = Windows.Forms.DialogResult.Yes Then
                Run("Delete from Client Where Client_Code=" & Me.txtClientCode.Text)
                MsgInformation("تم حذف العميل بنجاح")
                Me.dgvClient.DataSource = GetData("Select * from Client")
                ' ClearClient runs before ClearSelection here. The buttons are therefore set again
                ' explicitly after the grid's SelectionChanged has fired.
                ClearClient()
                Me.dgvClient.ClearSelection()
                Me.tsAdd.Enabled = True
                Me.tsDelete.Enabled = False
                Me.tsEdit.Enabled = False
            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' Any exception from the delete or the reload is shown as a message, and the form
            ' stays as it was.
            MsgError(ex.Message)
        End Try
    End Sub
End Class
