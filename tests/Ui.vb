Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the program's forms on one UI thread, as the program runs them, and answers the message
''' boxes and dialogs that they open.
''' </summary>
Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly uiThread As Thread = StartUiThread()
    ' Mono shows a message box as a form of its own, which keeps the message in a private field.
    Private ReadOnly messageText As FieldInfo = GetType(MessageBox).GetNestedType("MessageBoxForm", BindingFlags.NonPublic).GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)

    Private Function StartUiThread() As Thread
        Dim t As New Thread(Sub()
                                For Each job As Action In work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs body on the UI thread and waits for it.</summary>
    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Lets the program handle its messages until condition holds.</summary>
    Sub WaitFor(condition As Func(Of Boolean))
        Dim until As Date = Date.Now.AddSeconds(10)
        While Not condition() AndAlso Date.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Assert.True(condition(), "timed out")
    End Sub

    Function Find(Of T As Control)(parent As Control, name As String) As T
        Return DirectCast(parent.Controls.Find(name, True).Single(), T)
    End Function

    Function OpenForm(name As String) As Form
        Return Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Name = name AndAlso f.Visible)
    End Function

    ''' <summary>Raises one of a control's protected On... events, as a user's mouse or keys do.</summary>
    Sub Raise(control As Control, onEvent As String, e As EventArgs)
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType}, Nothing).Invoke(control, {e})
    End Sub

    Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs action. Each message box that it shows is answered with reply and its text is returned;
    ''' each other dialog is handed to onDialog.
    ''' </summary>
    Function Answer(action As Action, Optional reply As DialogResult = DialogResult.OK, Optional onDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Using timer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                           If Not (f.Visible AndAlso f.Modal AndAlso seen.Add(f)) Then Continue For
                                           If messageText.DeclaringType.IsInstanceOfType(f) Then
                                               texts.Add(CStr(messageText.GetValue(f)))
                                               f.DialogResult = reply
                                           ElseIf onDialog IsNot Nothing Then
                                               ' Posted, so that the timer goes on answering the message boxes that it opens.
                                               f.BeginInvoke(onDialog, f)
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>Starts the program with its main form, FrmLoading; returns the login window.</summary>
    Function LoginWindow() As Form
        If OpenForm("FrmLogin") Is Nothing Then
            Dim loading As New FrmLoading
            loading.Show()
            WaitFor(Function() OpenForm("FrmLogin") IsNot Nothing)
        End If
        Return OpenForm("FrmLogin")
    End Function

    Function LogIn(userName As String, password As String) As List(Of String)
        Dim window As Form = LoginWindow()
        Find(Of TextBox)(window, "txtusername").Text = userName
        Find(Of TextBox)(window, "txtpassword").Text = password
        Return Answer(Sub() Click(Find(Of PictureBox)(window, "PictureBox2")))
    End Function

    ''' <summary>The main window that a login opened.</summary>
    Function MainWindow() As Form
        If OpenForm("frmMain") Is Nothing Then LogIn("admin", "admin")
        Return OpenForm("frmMain")
    End Function

    ''' <summary>Runs SQL on the program's connection, once the program has started and opened it.</summary>
    Sub Sql(query As String, ParamArray values() As Object)
        MainWindow()
        DB.Run(query, values)
    End Sub

    ''' <summary>
    ''' Clicks a side button of the main window; returns the screen that it shows, made anew as at the
    ''' program's first use of it.
    ''' </summary>
    Function OpenScreen(button As String) As Form
        Dim window As Form = MainWindow()
        Dim panel As Control = window.Controls("Panel1")
        Dim side As Control = window.Controls("Panel2").Controls(button)
        DirectCast(side, Button).PerformClick()
        panel.Controls(0).Dispose()
        DirectCast(side, Button).PerformClick()
        Return DirectCast(panel.Controls.Cast(Of Control).Single(), Form)
    End Function
End Module
