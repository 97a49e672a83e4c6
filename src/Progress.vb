''' <summary>
''' The wait dialog the letter dialogs show on a second thread while a letter is saved; they end
''' that thread when the save is done.
''' </summary>
Public Class Progress
End Class
