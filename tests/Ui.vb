' Drives the real programs as a person would: each program starts through its own entry point
' (My.Application and its main window) on a UI thread of its own, with the French user's LANG
' that the test command sets; a job is a click on that thread, each InputBox gets the next typed
' answer, and the MsgBox that ends the job is read and closed. The tests share the windows, so
' they run one at a time, as NUnit runs them.

Friend Module Ui
    Private ReadOnly Started As New Dictionary(Of Assembly, Form)

    ' The main window of the program, started once for all the tests.
    Function MainWindow(program As Assembly) As Form
        SyncLock Started
            If Not Started.ContainsKey(program) Then
                Dim thread As New Thread(Sub() program.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
                thread.IsBackground = True
                thread.SetApartmentState(ApartmentState.STA)
                thread.Start()
                Started(program) = WaitFor(Function() FindForm(Function(f) f.GetType().Assembly Is program AndAlso f.Visible), Nothing)
            End If
            Return Started(program)
        End SyncLock
    End Function

    ' The window of that name, whether shown or hidden.
    Function Window(program As Assembly, name As String) As Form
        Return OnUi(MainWindow(program), Function() FindForm(Function(f) f.Name = name))
    End Function

    ' Whether the window is on screen.
    Function Shown(form As Form) As Boolean
        Return OnUi(form, Function() form.Visible)
    End Function

    ' Clicks the named control of the window and answers the input boxes in turn, Nothing standing
    ' for Cancel. Returns the message box's text, or Nothing when the job shows none; the job's
    ' exception is thrown here.
    Function Click(form As Form, control As String, ParamArray answers As String()) As String
        Return Run(form, Sub()
                             Dim target = form.Controls.Find(control, True)(0)
                             If TypeOf target Is LinkLabel Then
                                 CallProtected(target, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(DirectCast(target, LinkLabel).Links(0)))
                             ElseIf TypeOf target Is IButtonControl Then
                                 DirectCast(target, IButtonControl).PerformClick()
                             Else
                                 CallProtected(target, "OnClick", EventArgs.Empty)
                             End If
                         End Sub, answers)
    End Function

    Private Sub CallProtected(target As Control, method As String, args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    Private Function Run(form As Form, job As Action, answers As String()) As String
        Dim failure As Exception = Nothing
        Dim finished As New ManualResetEvent(False)
        form.BeginInvoke(Sub()
                             Try
                                 job()
                             Catch ex As Exception
                                 failure = ex
                             End Try
                             finished.Set()
                         End Sub)
        For Each answer In answers
            Dim box = WaitFor(Function() FindForm(Function(f) f.Visible AndAlso f.Controls.OfType(Of TextBox)().Any()), finished)
            If box Is Nothing Then Exit For
            OnUi(box, Function()
                          If answer Is Nothing Then
                              box.CancelButton.PerformClick()
                          Else
                              box.Controls.OfType(Of TextBox)().First().Text = answer
                              box.AcceptButton.PerformClick()
                          End If
                          Return True
                      End Function)
        Next
        Dim message As Form = WaitFor(Function() FindForm(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm"), finished)
        Dim text As String = Nothing
        If message IsNot Nothing Then
            text = OnUi(message, Function()
                                     Dim shown = CStr(message.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(message))
                                     message.Close()
                                     Return shown
                                 End Function)
        End If
        finished.WaitOne(10000)
        If failure IsNot Nothing Then Throw failure
        Return text
    End Function

    Private Function FindForm(match As Func(Of Form, Boolean)) As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(match)
    End Function

    Private Function OnUi(Of T)(form As Form, read As Func(Of T)) As T
        Return DirectCast(form.Invoke(read), T)
    End Function

    ' Polls for a window until it shows, or until the job has finished without one.
    Private Function WaitFor(find As Func(Of Form), finished As ManualResetEvent) As Form
        For i = 1 To 400
            Dim found As Form = Nothing
            Try
                found = find()
            Catch ex As InvalidOperationException
            End Try
            If found IsNot Nothing Then Return found
            If finished IsNot Nothing AndAlso finished.WaitOne(0) Then Return Nothing
            Thread.Sleep(25)
        Next
        Throw New TimeoutException("No window came up")
    End Function
End Module
