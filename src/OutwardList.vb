''' <summary>
''' Shows outward register records in a grid and lets the user filter, add, modify, delete, print
''' and search them. The grid is bound through BindingSource1, and each filter replaces that
''' source's data with a table adapter query. Add and modify open OutwardOfficial or OutwardPersonal
''' as dialogs after setting FrmStatus on GAtr (0 when adding, 1 when modifying). Modify also stores
''' the selected row's ID on GAtr and loads that record first.
''' </summary>
Public Class OutwardList
    Dim GAtr As New GlobAttributes
    Dim sFunctions As New ClsFunctions
    Private Sub OutwardList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 stands for no state filter, which ToolStripButton2 relies on to load every
        ' record.
        Statecombo.SelectedIndex = 0
        Me.MinistryTableAdapter.Fill(Me.DocXDataSet.Ministry)
        Me.Dcombo.ComboBox.DataSource = BindingSource2
        Me.Dcombo.ComboBox.DisplayMember = "Name"
        Me.Dcombo.ComboBox.ValueMember = "ID"
        Me.BindingSource1.DataSource = OutwardRegisterTableAdapter.GetData
        ' Only the designer columns show, so column 0 must stay the ID and column 4 the record
        ' type read by the handlers below.
        DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.DataSource = BindingSource1
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If (Statecombo.SelectedIndex = 0) Then
            Me.BindingSource1.DataSource = OutwardRegisterTableAdapter.GetData
        Else
            ' The combo index itself is the query parameter, e.g. index 2 asks GetDataBy for state
            ' 2, so item order must match the stored values.
            Me.BindingSource1.DataSource = OutwardRegisterTableAdapter.GetDataBy(Statecombo.SelectedIndex)
        End If

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' SelectedValue is the Ministry ID (ValueMember), and with no selection CInt gives 0.
        Me.BindingSource1.DataSource = OutwardRegisterTableAdapter.GetDataBy6(CInt(Dcombo.ComboBox.SelectedValue))
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub Official_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Official.Click
        GAtr.FrmStatus = 0
        My.Forms.OutwardOfficial.ShowDialog()
    End Sub

    Private Sub Personal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Personal.Click
        GAtr.FrmStatus = 0
        My.Forms.OutwardPersonal.ShowDialog()
    End Sub


    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        ' Guards against an empty grid, where CurrentRow cannot be read.
        If (DataGridView1.RowCount > 0) Then
            GAtr.ID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            GAtr.FrmStatus = 1
            ' A type value of 1 opens the official form, and any other value opens the personal
            ' form.
            If DataGridView1.Item(4, DataGridView1.CurrentRow.Index).Value = 1 Then
                OutwardRegisterTableAdapter.FillBy2(Me.DocXDataSet.OutwardRegister, CInt(GAtr.ID))
                My.Forms.OutwardOfficial.ShowDialog()
            Else
                OutwardRegisterTableAdapter.FillBy2(Me.DocXDataSet.OutwardRegister, CInt(GAtr.ID))
                My.Forms.OutwardPersonal.ShowDialog()
            End If
        End If
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        Dim Z, D As Object
        If DataGridView1.RowCount > 0 Then
            GAtr.ID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value

            D = MsgBoxStyle.YesNo
            Z = MsgBox("Delete Record, YES, continue!!", D, "")
            If Z = MsgBoxResult.Yes Then
                Try
                    OutwardRegisterTableAdapter.Delete(CInt(GAtr.ID))
                    MsgBox("Record Succsesfully Deleted....", MsgBoxStyle.OkOnly)
                Catch ex As Exception
                    MsgBox("Record Use in Another....", MsgBoxStyle.OkOnly)
                End Try
                Me.BindingSource1.DataSource = OutwardRegisterTableAdapter.GetData
            End If

        End If
    End Sub

    Private Sub Dcombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dcombo.SelectedIndexChanged
        ' Empties the grid after the ministry changes, until ToolStripButton3 runs the query
        ' again.
        BindingSource1.DataSource = Nothing
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        Me.OutwardReportTableAdapter.Fill(Me.DocXDataSet.OutwardReport)
        ' The report table is filled before the viewer is opened by report name.
        sFunctions.setReportViewer("OutwardReport")
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        GAtr.FrmStatus = 1
        My.Forms.Advancesearch.ShowDialog()
    End Sub
End Class
