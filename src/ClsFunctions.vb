Public Class ClsFunctions

    Public Sub setReportViewer(ByVal sSelect As String)

        ' Set before the viewer is created so the new instance already has the selection when it
        ' loads.
        ReportView.sSelect = sSelect
        Dim _ReportView As ReportView = New ReportView()
        _ReportView.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(_ReportView)
        _ReportView.Show()

    End Sub

End Class
