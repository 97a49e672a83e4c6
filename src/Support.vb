''' <summary>
''' A form whose one handler closes it.
''' </summary>
Public Class Support

    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        Me.Close()
    End Sub
End Class
