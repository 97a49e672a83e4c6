Public Class OfficeList
    Dim GAtr As New GlobAttributes

    Private Sub OfficeList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MinistryTableAdapter.Fill(Me.DocXDataSet.Ministry)
        Me.DataGridView1.AutoGenerateColumns = False
        ' ValueMember is set before the data source, because binding raises
        ' Dcombo.SelectedIndexChanged, which reads SelectedValue as a ministry ID.
        Dcombo.ComboBox.DisplayMember = "Name"
        Dcombo.ComboBox.ValueMember = "ID"
        Dcombo.ComboBox.DataSource = BindingSource1
        ' Bound after BindingSource2 holds the offices: Mono binds the grid's columns only then.
        Me.DataGridView1.DataSource = BindingSource2
    End Sub

    Private Sub Dcombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dcombo.SelectedIndexChanged
        Me.BindingSource2.DataSource = OfficeTableAdapter.GetDataBy1(CInt(Dcombo.ComboBox.SelectedValue))
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        GAtr.FrmStatus = 0
        Offices.ShowDialog()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        If DataGridView1.RowCount > 0 Then
            GAtr.ID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            GAtr.FrmStatus = 1
            ' Offices.vb finds the row in this form's Office table, reading the state and country
            ' that Fill returns after the office's columns.
            Me.OfficeTableAdapter.Fill(Me.DocXDataSet.Office)
            Offices.ShowDialog()
        End If
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        If DataGridView1.RowCount > 0 Then
            GAtr.ID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            If MsgBox("Delete Record, YES, continue!!", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
                Try
                    OfficeTableAdapter.Delete(GAtr.ID)
                    MsgBox("Record Succsesfully Deleted....")
                Catch ex As Exception
                    MsgBox("Record Use in Another....")
                End Try
                Me.BindingSource2.DataSource = OfficeTableAdapter.GetDataBy1(CInt(Dcombo.ComboBox.SelectedValue))
            End If
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub
End Class
