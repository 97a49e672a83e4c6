''' <summary>
''' Lists countries and hands adding and editing to the Country dialog, opened modally through its
''' default instance. New and Modify set the mode in GAtr.FrmStatus before opening it, and Modify
''' also stores the chosen key in GAtr.ID. Delete removes the selected country after confirmation.
''' </summary>
Public Class CountryList
    Dim GAtr As New GlobAttributes

    Private Sub CountryList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CountryTableAdapter.Fill(Me.DocXDataSet.Country)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.DataSource = BindingSource1
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        GAtr.FrmStatus = 0
        ' The list is not reloaded here after the dialog closes.
        Country.ShowDialog()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        If DataGridView1.RowCount > 0 Then
            GAtr.ID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            GAtr.FrmStatus = 1
            ' Country.vb finds the row in this form's Country table, which its Save leaves unbound
            ' and stale, so the table is refilled first.
            Me.CountryTableAdapter.Fill(Me.DocXDataSet.Country)
            Country.ShowDialog()
        End If
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        If DataGridView1.RowCount > 0 Then
            GAtr.ID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            If MsgBox("Delete Record, YES, continue!!", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
                Try
                    ' Any exception, such as a refused delete, is reported as the record being in
                    ' use.
                    CountryTableAdapter.Delete(GAtr.ID)
                    MsgBox("Record Succsesfully Deleted....")
                Catch ex As Exception
                    MsgBox("Record Use in Another....")
                End Try
                ' BindingSource1 gets a new table from GetData whether or not the delete worked;
                ' DocXDataSet.Country is not refilled.
                Me.BindingSource1.DataSource = CountryTableAdapter.GetData
            End If
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub
End Class
