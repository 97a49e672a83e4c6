''' <summary>
''' Keeps the list of post mediums, each a name and a remark. PID's text is the form's state: empty
''' means Save inserts and shows the new key there, and a key means Save updates that row. Clicking
''' a grid row fills PID and the fields. Load and every change rebind the grid to a fresh table from
''' GetData.
''' </summary>
Public Class PostMediums
    Private Sub PostMediums_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataGridView1.AutoGenerateColumns = False
        Me.BindingSource1.DataSource = PostMediumTableAdapter.GetData
        Me.DataGridView1.DataSource = BindingSource1
        ' Clears the fields at start so the first Save inserts.
        newbtn_Click(sender, e)
    End Sub

    Private Sub newbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newbtn.Click
        ' An empty PID means the next Save inserts a new record.
        Me.PID.Text = String.Empty
        Me.nametxt.Text = String.Empty
        Me.infotxt.Text = String.Empty
        Me.nametxt.Focus()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 Then
            ' Columns 0, 1 and 2 hold the key, name and remark.
            Me.PID.Text = DataGridView1.Item(0, e.RowIndex).Value.ToString
            Me.nametxt.Text = DataGridView1.Item(1, e.RowIndex).Value.ToString
            Me.infotxt.Text = DataGridView1.Item(2, e.RowIndex).Value.ToString
        End If
    End Sub

    Private Sub updatbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updatbtn.Click
        If Me.nametxt.Text = String.Empty Then
            MsgBox("Please Post Medium Name !!!")
            Me.nametxt.Focus()
            Exit Sub
        End If

        If Me.PID.Text = String.Empty Then
            ' The inserted key is shown in PID, so a second Save updates this medium.
            Me.PID.Text = PostMediumTableAdapter.InsertQuery(Me.nametxt.Text, Me.infotxt.Text).ToString
            MsgBox("Record Saved")
        Else
            PostMediumTableAdapter.Update(Me.nametxt.Text, Me.infotxt.Text, CInt(Me.PID.Text), CInt(Me.PID.Text))
            MsgBox("Record Updated")
        End If
        Me.BindingSource1.DataSource = PostMediumTableAdapter.GetData
    End Sub

    Private Sub deletebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletebtn.Click
        If Me.PID.Text <> String.Empty Then
            If MsgBox("Delete Record, YES, continue!!", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
                ' Only SqlException is caught. The fields are cleared only after a delete that
                ' worked, so a refused one leaves the record in them.
                Try
                    PostMediumTableAdapter.Delete(CInt(Me.PID.Text))
                    MsgBox("Record Succsesfully Deleted....")
                    newbtn_Click(sender, e)
                Catch ex As SqlClient.SqlException
                    ' The database refuses it while a letter refers to this record.
                    MsgBox("Record Use in Another....")
                End Try
                ' The grid is rebound whether the delete worked or not.
                Me.BindingSource1.DataSource = PostMediumTableAdapter.GetData
            End If
        End If
    End Sub

    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        Me.Close()
    End Sub
End Class
