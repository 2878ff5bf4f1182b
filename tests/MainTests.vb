''' <summary>
''' Checks the main window, which MainWindow gets by logging in as admin when no frmMain is visible.
''' OpenScreen clicks a side button, disposes the screen it placed in Panel1 and clicks again, so
''' each test sees a newly made screen. The tests cover the home button, the power image and the
''' title images, and that closing the window other than by its button is refused.
''' </summary>
Public Class MainTests
    <Fact>
    Public Sub EachSideButtonShowsItsScreenAloneInThePanel()
        Ui.Run(Sub()
                   ' Each pair gives a side button and the name of the form it must show.
                   For Each screen In {("btnCategories", "FrmCategories"), ("btnItems", "frmItems"), ("btnPurchasesInvoice", "frmPurchases"), ("btnSalesInvoice", "frmSales"), ("Button3", "frmClient")}
                       ' OpenScreen fails unless Panel1 holds exactly one control, so each screen
                       ' replaces the one before it.
                       Dim shown As Form = OpenScreen(screen.Item1)
                       Assert.Equal(screen.Item2, shown.Name)
                       Assert.True(shown.Visible)
                       ' Point.Empty is (0, 0), the top-left of Panel1.
                       Assert.Equal(Drawing.Point.Empty, shown.Location)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub HomeOpensANewMainWindowAndDisposesOfThisOne()
        Ui.Run(Sub()
                   Dim screen As Form = OpenScreen("btnCategories")
                   Dim window As Form = MainWindow()
                   ' The home button disposes this main window and shows a new one.
                   Find(Of Button)(window, "btnhome").PerformClick()
                   Assert.True(window.IsDisposed)
                   Dim home As Form = OpenForm("frmMain")
                   Assert.NotSame(window, home)
                   DirectCast(home.Controls("Panel2").Controls("btnCategories"), Button).PerformClick()
                   ' The new main window's button puts the same screen object back in Panel1, so
                   ' that screen outlives the window that first showed it.
                   Assert.Same(screen, home.Controls("Panel1").Controls(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub PowerImageAsksBeforeClosingTheProgram()
        Ui.Run(Sub()
                   Dim window As Form = MainWindow()
                   Dim asked As String = Nothing
                   ' Clicking PictureBox3 opens FrmCloseYesNo; cancelling it leaves the window
                   ' visible and enabled.
                   Answer(Sub() Click(Find(Of PictureBox)(window, "PictureBox3")),
                          onDialog:=Sub(dialog)
                                        asked = dialog.Name
                                        Find(Of Button)(dialog, "btnCancel").PerformClick()
                                    End Sub)
                   Assert.Equal("FrmCloseYesNo", asked)
                   Assert.True(window.Visible And window.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub TitleImagesLabelAndClosing()
        Ui.Run(Sub()
                   ' This click replaces the main window, so the test works on a new one.
                   Find(Of Button)(MainWindow(), "btnhome").PerformClick()
                   Dim window As Form = MainWindow()
                   ' Single fails unless the image shows exactly one message box, whose text must
                   ' contain G4_phone.
                   Assert.Contains("G4_phone", Answer(Sub() Click(Find(Of PictureBox)(window, "PictureBox5"))).Single())
                   Dim hidden As TextBox = Find(Of TextBox)(window, "txthid")
                   Raise(Find(Of Label)(window, "lblProgramName"), "OnDoubleClick", EventArgs.Empty)
                   Assert.True(hidden.Visible)
                   ' Double-clicking the label shows txthid and brings it to the front, which is
                   ' child index 0.
                   Assert.Equal(0, window.Controls.GetChildIndex(hidden))
                   Assert.Equal({"من الافضل أغلاق البرنامج من زر الأغلاق لتجنب حدوث مشاكل"}, Answer(AddressOf window.Close))
                   Assert.True(window.Visible)
                   ' Clicking PictureBox4 minimizes the window; it is then restored for later
                   ' tests.
                   Click(Find(Of PictureBox)(window, "PictureBox4"))
                   WaitFor(Function() window.WindowState = FormWindowState.Minimized)
                   window.WindowState = FormWindowState.Normal
                   WaitFor(Function() window.WindowState = FormWindowState.Normal)
               End Sub)
    End Sub
End Class
