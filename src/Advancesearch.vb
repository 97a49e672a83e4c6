''' <summary>
''' Narrows the inward or outward register list to the records in a date range or of one post type,
''' then closes. Load fills the post-type combo from the data set. Each search button asks the
''' calling list's register adapter for the matching rows and puts them straight into that list's
''' BindingSource1, replacing what its grid showed.
''' </summary>
Public Class Advancesearch
    Dim GAtr As New GlobAttributes

    Private Sub Advancesearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PostTypeTableAdapter.Fill(Me.DocXDataSet.PostType)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' FrmStatus 0: opened by InwardList; 1: by OutwardList. The result is shown in that list.
        If GAtr.FrmStatus = 0 Then
            ' Both pickers are cut to their Date part, so any time of day chosen in them is
            ' dropped before the query.
            InwardList.BindingSource1.DataSource = InwardList.InwardRegisterTableAdapter.GetDataBy8(DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
        Else
            OutwardList.BindingSource1.DataSource = OutwardList.OutwardRegisterTableAdapter.GetDataBy8(DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
        End If
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If GAtr.FrmStatus = 0 Then
            InwardList.BindingSource1.DataSource = InwardList.InwardRegisterTableAdapter.GetDataBy7(posttypecmb.SelectedValue)
        Else
            OutwardList.BindingSource1.DataSource = OutwardList.OutwardRegisterTableAdapter.GetDataBy7(posttypecmb.SelectedValue)
        End If
        Me.Close()
    End Sub

    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        Me.Close()
    End Sub
End Class
