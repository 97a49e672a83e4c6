''' <summary>
''' Lets the user change the stored login password. On load, the password in column index 2 of the
''' Login row with key 1 is cached in GAtr.PassStr. OK requires both boxes to be filled and the old
''' entry to match that cached value. Only when GAtr.FrmStatus is 1 does it then write the new
''' password through LoginTableAdapter.
''' </summary>
Public NotInheritable Class SetLogin

   Private GAtr As New GlobAttributes

    Private Sub SetLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoginTableAdapter.Fill(DocXDataSet.Login)
        Dim row As DataRow = DocXDataSet.Login.Rows.Find(1)
        GAtr.PassStr = row(2).ToString
        oldpasstxt.Text = String.Empty
        Newpasstxt.Text = String.Empty
    End Sub

  
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If oldpasstxt.Text = String.Empty Then
            MsgBox("Please Fill Old password !!!")
            oldpasstxt.Focus()
            Exit Sub
        ElseIf Newpasstxt.Text = String.Empty Then
            MsgBox("Please Fill New password !!!")
            Newpasstxt.Focus()
            Exit Sub
        End If

        If oldpasstxt.Text = GAtr.PassStr Then

        Else
            MsgBox("Incorrect password !")
            oldpasstxt.Text = String.Empty
            oldpasstxt.Focus()
            Exit Sub
        End If

        If GAtr.FrmStatus = 1 Then
            LoginTableAdapter.Update(Newpasstxt.Text.ToString, 1, 1)
            ' Refreshing the cache makes a second change in the same session compare against the
            ' new password.
            GAtr.PassStr = Newpasstxt.Text.ToString
            MsgBox("Password Updated Successfully")
        End If
        oldpasstxt.Text = String.Empty
        Newpasstxt.Text = String.Empty
        oldpasstxt.Focus()

    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub
End Class
