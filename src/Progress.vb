''' <summary>
''' The wait dialog the letter dialogs show on a second thread while a letter is saved; they end
''' that thread with Abort when the save is done.
''' </summary>
Public Class Progress
    Public Shadows Function ShowDialog() As DialogResult
        ' On Windows a modal dialog disables only its own thread's windows, and the windows of an
        ' aborted thread go with it. Under Mono a modal dialog on this thread blocks the letter
        ' dialog's thread, the window outlives the thread, and an Abort that comes while it paints
        ' hangs the program. So the dialog shows, modeless, only once a save takes a while, waits
        ' asleep for the Abort, and is disposed when the thread ends.
        Try
            System.Threading.Thread.Sleep(500)
            Me.Show()
            Application.DoEvents()
            Do While Me.Visible
                System.Threading.Thread.Sleep(50)
                Application.DoEvents()
            Loop
            Return Me.DialogResult
        Finally
            Me.Dispose()
        End Try
    End Function
End Class
