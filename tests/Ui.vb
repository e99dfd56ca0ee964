Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests' window work on one thread, as the program does, and clicks and answers its
''' windows as a user would.
''' </summary>
Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        ' The sends go to the SMTP stand-in on this machine.
        My.Settings("SmtpHost") = "localhost"
        Dim thread As New Thread(Sub()
                                     For Each action In work.GetConsumingEnumerable()
                                         action()
                                     Next
                                 End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Return thread
    End Function

    Sub Run(action As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             action()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Shows the start window, clicks one of its buttons and returns the window it opens.</summary>
    Function Open(Of T As Form)(button As Func(Of StartupForm, Button)) As T
        My.Forms.StartupForm.Show()
        button(My.Forms.StartupForm).PerformClick()
        Return Application.OpenForms.OfType(Of T)().Single(Function(form) form.Visible)
    End Function

    Sub Click(control As Control)
        Try
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ''' <summary>Clicks the control, answers the message box it shows and returns its title.</summary>
    Function ClickAndConfirm(control As Control) As String
        Dim title As String = Nothing
        Using timer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                           title = box.Text
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            Click(control)
        End Using
        Return title
    End Function
End Module
