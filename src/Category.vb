''' <summary>
''' A drop-down of the categories: their names are shown, their numbers are the values.
''' </summary>
Public Class Category
    Inherits ComboBox

    Public Sub New()
        DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Public Sub SetCategoryAll()
        DisplayMember = "Category_Name"
        ValueMember = "Category_Number"
        DataSource = DB.GetData("select * from Category order by Category_Number")
    End Sub

    Public Sub SetIndex(index As Integer)
        SelectedIndex = index
    End Sub

    Public ReadOnly Property IsSelected As Boolean
        Get
            Return SelectedIndex >= 0
        End Get
    End Property

    Public Function GetValue() As String
        Return SelectedValue.ToString
    End Function
End Class
