''' <summary>
''' The wait dialog the letter dialogs show on a second thread while a letter is saved; they end
''' that thread with Abort when the save is done.
''' </summary>
Public Class Progress
    Public Shadows Function ShowDialog() As DialogResult
        ' On Windows a modal dialog disables only its own thread's windows, and the windows of an
        ' aborted thread go with it. Mono keeps one modal state for all threads and leaves such a
        ' window on screen, so the dialog runs its own message loop here and is disposed when the
        ' thread ends.
        Try
            Application.Run(Me)
            Return Me.DialogResult
        Finally
            Me.Dispose()
        End Try
    End Function
End Class
