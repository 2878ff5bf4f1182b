''' <summary>
''' Main window of a store management program, which loads one screen at a time into Panel1 and lets
''' the window be dragged by pnlMain. A press on pnlMain sets MouseDown and LastLoc, each move reads
''' them, and a release clears the flag. Buttons pass a form to switechpanel, which empties Panel1
''' before embedding that form. Picture boxes open a modal close dialog, minimise the window or show
''' an about box. While NoCloseProject is True, every close request from the window frame is refused
''' with a warning.
''' </summary>
Public Class frmMain

    Private Property Form As Control

    ''' <summary>
    ''' True only between a press and a release on pnlMain, so that moving the mouse without a
    ''' button held does not move the window.
    ''' </summary>
    Dim MouseDown As Boolean = False
    ''' <summary>
    ''' The press point in pnlMain coordinates, kept under the cursor for the whole drag.
    ''' </summary>
    Dim LastLoc As Point
    ''' <summary>
    ''' Copied into e.Cancel on every close request, so while it is True the window cannot be closed
    ''' through the normal close path.
    ''' </summary>
    Dim NoCloseProject As Boolean = True

    ''' <summary>
    ''' End stops the process at once without raising FormClosing, so NoCloseProject does not block
    ''' this way out.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs)
        End


    End Sub

    Private Sub lblProgramName_DoubleClick(sender As Object, e As EventArgs) Handles lblProgramName.DoubleClick
        ' txthid starts hidden with zero width. Double-clicking the label shows it at a fixed
        ' point, in front of Panel1 that covers that point, and gives it focus.
        txthid.Visible = True
        txthid.BringToFront()
        txthid.Location = New Point(985, 479)
        txthid.Size = New Size(100, 100)
        txthid.Select()

    End Sub

    Private Sub btnMinimuz_Click(sender As Object, e As EventArgs)
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub pnlMain_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlMain.MouseDown
        MouseDown = True
        pnlMain.Cursor = Cursors.NoMove2D
        LastLoc = e.Location
    End Sub

    Private Sub pnlMain_MouseUp(sender As Object, e As MouseEventArgs) Handles pnlMain.MouseUp
        MouseDown = False
        pnlMain.Cursor = Cursors.Default
    End Sub

    Private Sub pnlMain_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlMain.MouseMove
        ' The form moves by the distance from the grab point, keeping that point under the cursor.
        ' For example, with the form at (100,50) and a press at (20,10), a move to (25,12) puts
        ' the form at (105,52).
        If MouseDown Then Location = New Point(Me.Location.X - LastLoc.X + e.X, Me.Location.Y - LastLoc.Y + e.Y)
    End Sub

    Private Sub btnInfo_Click(sender As Object, e As EventArgs)
        ' The same about text is also in aboutToolStripMenuItem_Click, so a change must be made in
        ' both.
        MessageBox.Show("Tool name : Store Management." & Environment.NewLine & Environment.NewLine & "إدارة المخازن : أسم الأداة." & Environment.NewLine & Environment.NewLine & "Creator name : ( DORMEVO ) . " & Environment.NewLine & Environment.NewLine & "أسم المصمم : ( DORMEVO ) ." & Environment.NewLine & Environment.NewLine & "Ver 1.0.0" & Environment.NewLine & Environment.NewLine & "إصدار رقم : 1.0.0" & Environment.NewLine & Environment.NewLine & "The tool created by students of The Higher Institute for E-Commerce System, Lorvavio." & Environment.NewLine & Environment.NewLine & ".تم التصميم بواسطة طلاب المعهد العالى لنظم التجارة الإلكترونية بسوهاج" & Environment.NewLine & Environment.NewLine & "Copyright © 2021 All rights and intellectual property rights reserved to Group (7)." & Environment.NewLine & Environment.NewLine & ".(7) الاصدار الأول 2021 © جميع الحقوق والملكية الفكرية محفوظة للمجموعة رقم", "Store Management")
    End Sub

    Private Sub aboutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        MessageBox.Show("Tool name : Store Management." & Environment.NewLine & Environment.NewLine & "إدارة المخازن : أسم الأداة." & Environment.NewLine & Environment.NewLine & "Creator name : ( DORMEVO ) . " & Environment.NewLine & Environment.NewLine & "أسم المصمم : ( DORMEVO ) ." & Environment.NewLine & Environment.NewLine & "Ver 1.0.0" & Environment.NewLine & Environment.NewLine & "إصدار رقم : 1.0.0" & Environment.NewLine & Environment.NewLine & "The tool created by students of The Higher Institute for E-Commerce System, Lorvavio." & Environment.NewLine & Environment.NewLine & ".تم التصميم بواسطة طلاب المعهد العالى لنظم التجارة الإلكترونية بسوهاج" & Environment.NewLine & Environment.NewLine & "Copyright © 2021 All rights and intellectual property rights reserved to Group (7)." & Environment.NewLine & Environment.NewLine & ".(7) الاصدار الأول 2021 © جميع الحقوق والملكية الفكرية محفوظة للمجموعة رقم", "Store Management")

    End Sub

    Private Sub closeToolToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Creates a new dialog on each call, whereas PictureBox3_Click reuses the default
        ' instance.
        Dim j As New FrmCloseYesNo
        j.ShowDialog()
    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' Every close request is cancelled while NoCloseProject is True, and the Arabic warning
        ' below then asks the user to use the close button.
        e.Cancel = NoCloseProject

        If e.Cancel = True Then
            MessageBox.Show("من الافضل أغلاق البرنامج من زر الأغلاق لتجنب حدوث مشاكل", "معلومات الأمان", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If
    End Sub

    Private Sub الاصنافToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles btnCategories.Click
        ' Passes the default instance of FrmCategories, so that screen keeps its contents between
        ' visits.
        switechpanel(FrmCategories)
    End Sub

    Private Sub الاصنافToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        ' Opens a separate instance as its own modal window, apart from the default instance that
        ' btnItems_Click embeds in Panel1.
        Dim be As New frmItems

        be.ShowDialog()
    End Sub

    Private Sub btnCategories_Click(sender As Object, e As EventArgs)
        switechpanel(FrmCategories)
    End Sub

    Private Sub btnItems_Click(sender As Object, e As EventArgs) Handles btnItems.Click
        switechpanel(frmItems)
    End Sub

    Public Sub switechpanel(panel As Form)
        ' Clear detaches the previous screen without disposing of it, so a default instance can be
        ' embedded again later.
        Panel1.Controls.Clear()
        ' A form must stop being top-level before it can be added as a child control; adding a
        ' top-level form throws.
        panel.TopLevel = False
        ' Its top left corner is the panel's: Mono would otherwise centre it on the screen.
        panel.StartPosition = FormStartPosition.Manual
        Panel1.Controls.Add(panel)
        panel.Show()
    End Sub

    Private Sub PurchasesInvoice_Click(sender As Object, e As EventArgs) Handles btnPurchasesInvoice.Click
        switechpanel(frmPurchases)


    End Sub

    Private Sub SalesInvoice_Click(sender As Object, e As EventArgs) Handles btnSalesInvoice.Click
        switechpanel(frmSales)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        switechpanel(frmClient)
    End Sub

    Private Sub btnhome_Click(sender As Object, e As EventArgs) Handles btnhome.Click

        ' Home shows a new main window and disposes of this one rather than emptying Panel1. The
        ' screen in Panel1 is taken out first, so that it is not disposed with this window.
        Dim nam As New frmMain
        ' The new window starts with an empty Panel1 and with no drag in progress.
        nam.Show()
        Me.Hide()
        Panel1.Controls.Clear()
        Me.Dispose()


    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' Shows the default instance modally, so anything it kept from an earlier showing is still
        ' there.
        FrmCloseYesNo.ShowDialog()
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        WindowState = FormWindowState.Minimized

    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ' Shows a second about box whose program name and text differ from those in btnInfo_Click.
        MessageBox.Show("اسم البرنامج : G4_phone." & Environment.NewLine & Environment.NewLine & "برنامج ادارة مخازن لشركة موبيلات : وصف الأداة." & Environment.NewLine & Environment.NewLine & "Creator name : ( TALVARO.g2 ) . " & Environment.NewLine & Environment.NewLine & "أسم المصمم : (TALVARO.g2) ." & Environment.NewLine & Environment.NewLine & "The tool created by students of The Higher Institute for E-Commerce System, Lorvavio." & Environment.NewLine & Environment.NewLine & ".تم التصميم بواسطة طلاب المعهد العالى لنظم التجارة الإلكترونية بسوهاج" & Environment.NewLine & Environment.NewLine & "Copyright © 2021 All rights and intellectual property rights reserved to Group (TALVARO.g2)." & Environment.NewLine & Environment.NewLine & "إصدار رقم : 1.0.0" & Environment.NewLine & Environment.NewLine & ".( TALVARO.g2) الاصدار الأول 2020 © جميع الحقوق والملكية الفكرية محفوظة للمجموعة رقم", " G4_phone ")
    End Sub
End Class
