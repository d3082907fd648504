Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one UI thread, so that all forms share one message queue and display, and
''' raises the events that a control has no public way to raise.
''' </summary>
Friend Module Ui
    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly UiThread As Thread = StartUiThread()

    Private Function StartUiThread() As Thread
        Dim t As New Thread(Sub()
                                For Each item In Work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Starts a MainForm as the program does, runs body on it and rethrows what body threw.
    ''' </summary>
    Sub Run(body As Action(Of FontMatrix_4.MainForm))
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Dim form As New FontMatrix_4.MainForm()
                         Try
                             form.Show()
                             Application.DoEvents()
                             body(form)
                         Catch ex As Exception
                             failure = ex
                         Finally
                             form.Dispose()
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Raises an event through the control's own protected On... method, as a user's action does.
    ''' </summary>
    Sub Raise(control As Control, onMethod As String, args As EventArgs)
        GetType(Control).GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {args})
    End Sub

    ''' <summary>
    ''' While it lives, clicks the button with the given text on each message box that opens, as
    ''' the user answers it, and counts the boxes it answered.
    ''' </summary>
    Friend Class MessageBoxAnswer
        Implements IDisposable
        Private ReadOnly Ticker As New System.Windows.Forms.Timer With {.Interval = 50}
        Public Answered As Integer

        Sub New(buttonText As String)
            AddHandler Ticker.Tick, Sub()
                                        For Each open As Form In Application.OpenForms
                                            For Each button In open.Controls.OfType(Of Button)()
                                                If button.Text.Replace("&", "") = buttonText Then
                                                    Answered += 1
                                                    button.PerformClick()
                                                    Return
                                                End If
                                            Next
                                        Next
                                    End Sub
            Ticker.Start()
        End Sub

        Sub Dispose() Implements IDisposable.Dispose
            Ticker.Dispose()
        End Sub
    End Class
End Module
