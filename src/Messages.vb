''' <summary>
''' Shows a right-to-left message box with one OK button: an error with the error icon, or a notice
''' with the information icon, each under its own fixed title.
''' </summary>
Module Messages
    Public Sub MsgError(text As String)
        MessageBox.Show(text, "رسائل الاخطاء", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
    End Sub

    Public Sub MsgInformation(text As String)
        MessageBox.Show(text, "رسائل الاعلامات", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
    End Sub
End Module
