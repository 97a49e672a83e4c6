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

    Private Shared ReadOnly BoundCityLists As New List(Of BindingSource)

    ''' <summary>
    ''' Mono swaps in the next country's states before it moves the state list's position, and the
    ''' city list, told of the swap first, asks for a current state that isn't there (none after a
    ''' country without states, or past the end of a shorter list) and throws, which ends the
    ''' program. So the city list waits (BeginInit) through such a swap and is read again (EndInit)
    ''' once the state list has its new position. Bound once per city list.
    ''' </summary>
    Public Shared Sub BindCitiesToStates(ByVal states As BindingSource, ByVal cities As BindingSource)
        If BoundCityLists.Contains(cities) Then Return
        BoundCityLists.Add(cities)
        Dim wait As ComponentModel.ISupportInitializeNotification = cities
        AddHandler states.CurrencyManager.MetaDataChanged, Sub()
                                                               If states.Count > 0 AndAlso (states.Position < 0 OrElse states.Position >= states.Count) Then wait.BeginInit()
                                                           End Sub
        AddHandler states.ListChanged, Sub(sender, e)
                                           If e.ListChangedType = ComponentModel.ListChangedType.Reset AndAlso Not wait.IsInitialized Then wait.EndInit()
                                       End Sub
        ' Bound again so that the city list hears of a swap after the handler above.
        cities.DataSource = Nothing
        cities.DataSource = states
        cities.DataMember = "FK_City_States"
    End Sub

End Class
