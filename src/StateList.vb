''' <summary>
''' Edits the list of states, each tied to a country chosen in a combo. The GlobAttributes instance
''' holds the mode: FrmStatus 0 makes save insert, and 1 makes it update the row whose id is in
''' GAtr.ID. Modify copies the grid's current row into the fields and switches to 1, while New
''' clears them and switches to 0. After any save the mode is 1, so saving again updates the same
''' state.
''' </summary>
Public Class StateList
    Dim GAtr As New GlobAttributes

    Private Sub StateList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CountryTableAdapter.Fill(Me.DocXDataSet.Country)
        Me.StatesTableAdapter.Fill(Me.DocXDataSet.States)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.DataSource = BindingSource1
        GAtr.FrmStatus = 0
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        GAtr.FrmStatus = 0
        Me.PID.Text = String.Empty
        Me.nametxt.Text = String.Empty
        Me.infotxt.Text = String.Empty
        Me.nametxt.Focus()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        ' With no rows, the fields and the mode stay as they are.
        If DataGridView1.RowCount > 0 Then
            ' Columns: 0 StateID, 1 StatName, 2 Description, 3 the hidden CountryID.
            Dim i As Integer = DataGridView1.CurrentRow.Index
            GAtr.ID = DataGridView1.Item(0, i).Value
            GAtr.FrmStatus = 1
            Me.PID.Text = GAtr.ID
            Me.countrycombo.SelectedValue = DataGridView1.Item(3, i).Value
            Me.nametxt.Text = DataGridView1.Item(1, i).Value.ToString
            Me.infotxt.Text = DataGridView1.Item(2, i).Value.ToString
        End If
    End Sub

    Private Sub updatbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updatbtn.Click
        If Me.nametxt.Text = String.Empty Then
            MsgBox("Please State Name !!!")
            Me.nametxt.Focus()
            Exit Sub
        End If
        If Me.countrycombo.Text = String.Empty Then
            MsgBox("Please Fill Country First !!!")
            Me.countrycombo.Focus()
            Exit Sub
        End If

        If GAtr.FrmStatus = 0 Then
            ' The new id is kept in GAtr.ID so that later saves update this state.
            GAtr.ID = Convert.ToInt32(StatesTableAdapter.InsertQuery(CInt(countrycombo.SelectedValue), Me.nametxt.Text, Me.infotxt.Text))
            Me.PID.Text = GAtr.ID
            MsgBox("Record Saved")
        End If

        ' This is a separate If, not an ElseIf, but after an insert FrmStatus is still 0 here, so
        ' one click never both inserts and updates.
        If GAtr.FrmStatus = 1 Then
            StatesTableAdapter.Update(CInt(countrycombo.SelectedValue), Me.nametxt.Text, Me.infotxt.Text, CInt(GAtr.ID), CInt(GAtr.ID))
            MsgBox("Record Updated")
        End If

        Me.StatesTableAdapter.Fill(Me.DocXDataSet.States)
        GAtr.FrmStatus = 1
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        If DataGridView1.RowCount > 0 Then
            ' The id comes from the grid's current row, not from PID, so the selected row is the
            ' one deleted even if the fields show another record.
            GAtr.ID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            If MsgBox("Delete Record, YES, continue!!", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
                Try
                    StatesTableAdapter.Delete(GAtr.ID)
                    MsgBox("Record Succsesfully Deleted....")
                Catch ex As Exception
                    ' Every exception gets this same message, whatever its cause.
                    MsgBox("Record Use in Another....")
                End Try
                ' The table is refilled whether or not the delete worked.
                Me.StatesTableAdapter.Fill(Me.DocXDataSet.States)
            End If
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub
End Class
