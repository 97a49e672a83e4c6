Public Class ReportView
    ' Set by ClsFunctions.setReportViewer before the viewer is created: "InwardReport" or
    ' "OutwardReport".
    Public Shared sSelect As String

    Private Sub ReportView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The register lists fill their report table before they open the viewer, so it shows
        ' what the list's report binding source holds.
        If sSelect = "InwardReport" Then
            Label17.Text = "Inward Register Report"
            DataGridView1.DataSource = InwardList.BindingSource3
        End If
        If sSelect = "OutwardReport" Then
            Label17.Text = "Outward Register Report"
            DataGridView1.DataSource = OutwardList.BindingSource3
        End If
        ' The viewer is added to the panel after the list, so it is brought over it.
        Me.BringToFront()
    End Sub

    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        Me.Close()
    End Sub
End Class
