Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs every test body on one thread, as the programs run: My.Forms keeps its default instances
''' per thread, and a window's messages and timers are pumped on the thread that made it.
''' </summary>
Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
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
    ''' Runs body on the forms' thread, then closes every window it left open.
    ''' </summary>
    Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                 f.Close()
                             Next
                             Application.DoEvents()
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Pumps messages until the condition holds; False when the seconds run out first.
    ''' </summary>
    Function WaitFor(condition As Func(Of Boolean), Optional seconds As Double = 5) As Boolean
        Dim deadline = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > deadline Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Hands the next visible window titled title to answer. A modal window blocks the caller, so
    ''' this is set up before the click that opens it; the timer ticks inside the modal loop.
    ''' </summary>
    Sub WhenShown(title As String, answer As Action(Of Form))
        Dim watcher As New System.Windows.Forms.Timer() With {.Interval = 50}
        AddHandler watcher.Tick,
            Sub()
                Dim found = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Text = title)
                If found IsNot Nothing Then
                    watcher.Stop()
                    watcher.Dispose()
                    answer(found)
                End If
            End Sub
        watcher.Start()
    End Sub

    ''' <summary>
    ''' Closes the next message box titled エラー and returns a holder that then has its text.
    ''' </summary>
    Function ExpectError() As StrongBox(Of String)
        Dim seen As New StrongBox(Of String)(Nothing)
        WhenShown("エラー", Sub(box)
                             ' Mono draws the message itself and keeps it in this field.
                             seen.Value = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                             box.Close()
                         End Sub)
        Return seen
    End Function

    Sub DoubleClick(target As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' What the application framework does at exit: raise Shutdown, on which My.Settings saves
    ''' when SaveMySettingsOnExit is set.
    ''' </summary>
    Sub ShutDown(application As Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(application, Nothing)
    End Sub
End Module
