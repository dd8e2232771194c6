Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a thread of its own, as the program runs: My.Forms keeps one set of default
''' instances a thread, so every test opens a new main form. Every wait is bounded.
''' </summary>
Module Ui
    Sub OnMainForm(ByVal body As Action(Of WindowsApplication21.Form1))
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Try
                    Dim form = WindowsApplication21.My.Forms.Form1
                    form.Show()
                    Assert.True(WaitFor(Function() Not form.tmr1.Enabled), "the first tick did not come")
                    Try
                        body(form)
                    Finally
                        form.Close()
                    End Try
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        Assert.True(thread.Join(TimeSpan.FromSeconds(30)), "the test did not end: a dialog did not return")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(5)
        Do Until condition()
            If DateTime.Now > deadline Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>Answers the next modal dialog from a timer, once it is shown, as a user would.</summary>
    Sub WhenDialogShown(ByVal answer As Action(Of Form))
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If dialog Is Nothing Then Return
                timer.Dispose()
                answer(dialog)
            End Sub
        timer.Start()
    End Sub

    ''' <summary>Raises an event that a user raises with the mouse, such as a label's Click.</summary>
    Sub Raise(ByVal control As Control, ByVal onEvent As String, ByVal e As EventArgs)
        control.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub
End Module
