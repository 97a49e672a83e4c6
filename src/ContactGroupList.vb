''' <summary>
''' Maintains the contact groups shown in the grid through BindingSource1. GAtr.FrmStatus decides
''' what Save does: 0 after Load or New inserts and stores the returned key in GAtr.ID, and 1 after
''' Modify or a Save updates the row with that key. Each change reloads the grid by binding
''' BindingSource1 to a fresh table from GetData.
''' </summary>
Public Class ContactGroupList
    Dim GAtr As New GlobAttributes

    Private Sub ContactGroupList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GAtr.FrmStatus = 0
        ' Column generation is off, so the grid keeps its designer columns whatever GetData
        ' returns.
        Me.DataGridView1.AutoGenerateColumns = False
        Me.BindingSource1.DataSource = HeadGroupTableAdapter.GetData
        Me.DataGridView1.DataSource = BindingSource1
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        GAtr.FrmStatus = 0
        Me.PID.Text = String.Empty
        Me.nametxt.Text = String.Empty
        Me.infotxt.Text = String.Empty
        Me.nametxt.Focus()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        If DataGridView1.RowCount > 0 Then
            ' Columns 0, 1 and 2 hold the group's ID, name and remark.
            GAtr.ID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            GAtr.FrmStatus = 1
            Me.PID.Text = GAtr.ID
            Me.nametxt.Text = DataGridView1.Item(1, DataGridView1.CurrentRow.Index).Value.ToString
            Me.infotxt.Text = DataGridView1.Item(2, DataGridView1.CurrentRow.Index).Value.ToString
        End If
    End Sub

    Private Sub updatbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updatbtn.Click
        If Me.nametxt.Text = String.Empty Then
            MsgBox("Please Group Name !!!")
            Me.nametxt.Focus()
            Exit Sub
        End If

        If GAtr.FrmStatus = 0 Then
            ' The value InsertQuery returns is converted to Int32 and kept as the new group's key.
            GAtr.ID = Convert.ToInt32(HeadGroupTableAdapter.InsertQuery(Me.nametxt.Text, Me.infotxt.Text))
            Me.PID.Text = GAtr.ID
            MsgBox("Record Saved")
        ElseIf GAtr.FrmStatus = 1 Then
            ' The key is passed twice, filling both trailing ID parameters of the adapter's
            ' Update.
            HeadGroupTableAdapter.Update(Me.nametxt.Text, Me.infotxt.Text, CInt(GAtr.ID), CInt(GAtr.ID))
            MsgBox("Record Updated")
        End If

        Me.BindingSource1.DataSource = HeadGroupTableAdapter.GetData
        ' A second Save updates the group just saved.
        GAtr.FrmStatus = 1
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        If DataGridView1.RowCount > 0 Then
            GAtr.ID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            If MsgBox("Delete Record, YES, continue!!", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
                Try
                    HeadGroupTableAdapter.Delete(GAtr.ID)
                    MsgBox("Record Succsesfully Deleted....")
                    ' Clearing the fields also resets FrmStatus to 0, so a Save after a delete
                    ' inserts a new group instead of updating the deleted key.
                    NewToolStripButton.PerformClick()
                Catch ex As Exception
                    ' The group's contacts refer to it, so the server refuses the delete.
                    MsgBox("Record Use in Another....")
                End Try
                ' The grid is reloaded whether the delete worked or was refused.
                Me.BindingSource1.DataSource = HeadGroupTableAdapter.GetData
            End If
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub
End Class
