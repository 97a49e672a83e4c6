''' <summary>
''' Gates the program behind a password: loading fills the login table and keeps column 2 of the row
''' with key 1 as the expected text, and OK compares the typed text exactly against it. A match
''' opens MDIParent1. Closing this form or pressing Cancel ends the program.
''' </summary>
Public NotInheritable Class Login
    Dim GAtr As New GlobAttributes()
    Private Sub Login_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub
    Private Sub Login_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LoginTableAdapter.Fill(Me.DocXDataSet.Login)
        Dim row As DataRow
        ' Find looks up the row by primary key value 1, so the table must have a primary key for
        ' this to work.
        row = Me.DocXDataSet.Login.Rows.Find(1)
        GAtr.PassStr = row.Item(2).ToString
    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If GAtr.PassStr = passtxt.Text.ToString Then
            passtxt.Text = String.Empty
            MDIParent1.Show()
            ' The form is hidden, not closed, because closing it raises FormClosed, which ends the
            ' whole program.
            Me.Hide()
        Else
            MsgBox("Incorrect password !")
            passtxt.Text = String.Empty
            passtxt.Focus()
        End If
    End Sub
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        End
    End Sub
End Class
