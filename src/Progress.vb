''' <summary>
''' The wait dialog the letter dialogs show on a second thread while a letter is saved; they end
''' that thread with Abort when the save is done.
''' </summary>
Public Class Progress
    Public Shadows Function ShowDialog() As DialogResult
        Try
            Return MyBase.ShowDialog()
        Finally
            ' Runs when the thread is aborted: the window is destroyed with it, which Windows does
            ' for a dead thread's windows but Mono does not.
            Me.Dispose()
        End Try
    End Function
End Class
