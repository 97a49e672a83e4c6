Imports System.Collections.Concurrent
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test body on one UI thread, since the program's forms are default instances that
''' belong to the thread that made them, and answers the modal windows the program opens: message
''' boxes are recorded in Messages and answered with Reply; other dialogs go to the handlers given to
''' WhenModal, in order.
''' </summary>
Public Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private UiThread As Thread
    Private ReadOnly Handlers As New Queue(Of Action(Of Form))
    Private ReadOnly Handled As New HashSet(Of Form)
    Private ReadOnly Answered As New List(Of Form)
    Private WithEvents Watch As System.Windows.Forms.Timer
    Private HandlerFailure As Exception
    Private Blocked As Boolean

    Public ReadOnly Messages As New List(Of String)
    Public Reply As DialogResult = DialogResult.Yes

    ''' <summary>The program's own default form instances (My.Forms).</summary>
    Friend ReadOnly Property Forms() As Global.DocX.My.MyProject.MyForms
        Get
            Return Global.DocX.My.MyProject.Forms
        End Get
    End Property

    Public Sub Run(ByVal body As Action)
        If UiThread Is Nothing Then
            ' Mono's settings provider reads no <connectionStrings>: take this run's from the test config.
            Global.DocX.My.MySettings.Default("DocXConnectionString") = System.Configuration.ConfigurationManager.OpenExeConfiguration(GetType(Ui).Assembly.Location).ConnectionStrings.ConnectionStrings("DocX.My.MySettings.DocXConnectionString").ConnectionString
            UiThread = New Thread(Sub()
                                      Watch = New System.Windows.Forms.Timer With {.Interval = 50}
                                      Watch.Start()
                                      For Each item In Work.GetConsumingEnumerable()
                                          item()
                                      Next
                                  End Sub)
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.IsBackground = True
            UiThread.Start()
        End If
        Dim failure As Exception = Nothing
        ' A test stuck in a dialog fails, and so do the ones behind it, instead of hanging the run.
        If Blocked Then Throw New TimeoutException("The UI thread is still busy with an earlier test's dialog.")
        Dim done As New ManualResetEventSlim
        Work.Add(Sub()
                     Messages.Clear()
                     Handlers.Clear()
                     Reply = DialogResult.Yes
                     Try
                         HandlerFailure = Nothing
                         body()
                         Application.DoEvents()
                         If HandlerFailure IsNot Nothing Then Throw HandlerFailure
                     Catch ex As Exception
                         failure = ex
                     Finally
                         ' Mono leaves an answered message box undisposed, owned by the window it came
                         ' from; finalized at the end of the run, it lays that window out with fonts
                         ' already finalized, and the runner dies before writing its results.
                         Answered.ForEach(Sub(f) f.Dispose())
                         Answered.Clear()
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(2)) Then
            Blocked = True
            Throw New TimeoutException("The test is still busy with a dialog.")
        End If
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The next modal dialog that opens is handed to handler, which should close it.</summary>
    Public Sub WhenModal(ByVal handler As Action(Of Form))
        Handlers.Enqueue(handler)
    End Sub

    ''' <summary>Logs in with the seeded password when the main window isn't open yet.</summary>
    Public Function MainWindow() As Global.DocX.MDIParent1
        If Not Forms.MDIParent1.Visible Then
            Forms.Login.Show()
            Forms.Login.passtxt.Text = "docx"
            Forms.Login.OK.PerformClick()
        End If
        Return Forms.MDIParent1
    End Function

    Private Sub Watch_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watch.Tick
        ' A closed dialog is only hidden, and its default instance opens again next time.
        Handled.RemoveWhere(Function(x) Not x.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Handled.Contains(f) OrElse Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Handled.Add(f)
                Answered.Add(f)
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                ' Mono keeps an answered box among its dialog's owned forms; the dialog's finalizer
                ' then lays itself out with fonts already freed, and the test domain never unloads.
                f.Owner = Nothing
                f.DialogResult = Reply
            ElseIf f.Modal AndAlso Handlers.Count > 0 Then
                Handled.Add(f)
                ' The same default instance may open again before the next tick sees it hidden.
                AddHandler f.FormClosed, Sub() Handled.Remove(f)
                ' Run outside this tick: Mono fires no tick while one runs, and the message boxes
                ' the handler's clicks open are answered by the next ticks.
                Dim handler = Handlers.Dequeue()
                f.BeginInvoke(New MethodInvoker(Sub()
                                                    Try
                                                        handler(f)
                                                    Catch ex As Exception
                                                        HandlerFailure = ex
                                                        f.Close()
                                                    End Try
                                                End Sub))
            End If
        Next
    End Sub
End Module
