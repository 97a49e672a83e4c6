Imports System.Data.SqlClient
Public Class InwardList
#Region "GLOBAL Variables"
    ''' <summary>
    ''' GAtr carries state for the dialogs opened here. FrmStatus is set to 0 before the new-entry
    ''' and search dialogs and to 1 before the modify path, and ID holds the selected record's key.
    ''' </summary>
    Dim GAtr As New GlobAttributes
    Dim sFunctions As New ClsFunctions
#End Region
#Region "Menu Items Click Function "

    Private Sub Official_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Official.Click
        GAtr.FrmStatus = 0
        InwardOfficial.ShowDialog()
    End Sub

    Private Sub Personal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Personal.Click
        GAtr.FrmStatus = 0
        InwardPersonal.ShowDialog()
    End Sub
#End Region
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub InwardList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 of Statecombo is the unfiltered choice: ToolStripButton2_Click loads every row
        ' for it and passes any other index to GetDataBy2.
        Statecombo.SelectedIndex = 0
        ' The Ministry table is filled before Dcombo is bound. This lets the combo show Name and
        ' return ID as the SelectedValue that ToolStripButton3_Click filters on.
        Me.MinistryTableAdapter.Fill(Me.DocXDataSet.Ministry)
        Dcombo.ComboBox.DataSource = BindingSource2
        Dcombo.ComboBox.DisplayMember = "Name"
        Dcombo.ComboBox.ValueMember = "ID"
        Me.BindingSource1.DataSource = InwardRegisterTableAdapter.GetData
        ' Only the designer-defined columns appear, so the fixed column positions read below stay
        ' valid: 0 is the record ID and 4 is the type flag.
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.DataSource = BindingSource1
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        ' Without rows there is no current record to read an ID from, so the click does nothing.
        If DataGridView1.RowCount > 0 Then
            GAtr.ID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            GAtr.FrmStatus = 1
            ' A flag of 1 in column 4 opens the official dialog, and any other value opens the
            ' personal one. Both branches first reload InwardRegister with just the row for
            ' GAtr.ID.
            If DataGridView1.Item(4, DataGridView1.CurrentRow.Index).Value = 1 Then
                Me.InwardRegisterTableAdapter.FillBy(DocXDataSet.InwardRegister, GAtr.ID)
                InwardOfficial.ShowDialog()
            Else
                Me.InwardRegisterTableAdapter.FillBy(DocXDataSet.InwardRegister, GAtr.ID)
                InwardPersonal.ShowDialog()
            End If
        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If Statecombo.SelectedIndex = 0 Then
            Me.BindingSource1.DataSource = InwardRegisterTableAdapter.GetData

        Else
            ' The combo position itself is the filter value, so index 2 calls GetDataBy2(2). The
            ' item order must match the stored state codes.
            Me.BindingSource1.DataSource = InwardRegisterTableAdapter.GetDataBy2(Statecombo.SelectedIndex)
        End If
    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' SelectedValue is the ministry ID taken from the bound Ministry rows.
        BindingSource1.DataSource = InwardRegisterTableAdapter.GetDataBy3(Dcombo.ComboBox.SelectedValue)

    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        If DataGridView1.RowCount > 0 Then
            GAtr.ID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            Dim a
            Dim b As Object
            b = MsgBoxStyle.YesNo
            a = MsgBox("Delete Record, YES, continue!!", b, "")
            If a = MsgBoxResult.Yes Then
                Try
                    ' Any failure of the delete is reported as the record being in use. Either
                    ' way, the grid is then reloaded unfiltered.
                    InwardRegisterTableAdapter.Delete(GAtr.ID)
                    MsgBox("Record Succsesfully Deleted....")
                Catch ex As Exception
                    MsgBox("Record Use in Another....")
                End Try
                Me.BindingSource1.DataSource = InwardRegisterTableAdapter.GetData
            End If
        End If
    End Sub

    Private Sub Dcombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dcombo.SelectedIndexChanged
        ' Changing the ministry empties the grid until the filter button is pressed.
        BindingSource1.DataSource = Nothing
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click

        ' The report table is filled before the viewer opens the named report.
        Me.InwardReportviewTableAdapter.Fill(Me.DocXDataSet.InwardReportview)
        sFunctions.setReportViewer("InwardReport")
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        GAtr.FrmStatus = 0
        Advancesearch.ShowDialog()

    End Sub
End Class
