Module Globals
    ' The user who logged in (set by FrmLogin).
    Public UserNameLogin As String = ""
    ' The category that frmSearchNumber found, read by FrmCategories.
    Public CatNo As Integer
    Public CatName As String = ""
End Module
