Public Class STools

    Dim GAtr As New GlobAttributes
    Private Sub STools_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CityTableAdapter.Fill(Me.DocXDataSet.City)
        Me.StatesTableAdapter.Fill(Me.DocXDataSet.States)
        Me.CountryTableAdapter.Fill(Me.DocXDataSet.Country)
        Me.MinistryTableAdapter.Fill(Me.DocXDataSet.Ministry)
        Me.SettingATableAdapter.Fill(Me.DocXDataSet.SettingA)
        ' Under Mono the relation binding sources (state, then city) list the country rows
        ' instead of the related ones; setting their relation again makes them look it up. With no
        ' country there is no parent row to resolve them from, and the lists stay empty anyway.
        If DocXDataSet.Country.Rows.Count > 0 Then
            Me.FKStatesCountryBindingSource.DataMember = String.Empty
            Me.FKStatesCountryBindingSource.DataMember = "FK_States_Country"
            Me.FKCityStatesBindingSource.DataMember = String.Empty
            Me.FKCityStatesBindingSource.DataMember = "FK_City_States"
            ClsFunctions.BindCitiesToStates(FKStatesCountryBindingSource, FKCityStatesBindingSource)
        End If

        If GAtr.FrmStatus = 1 Then
            ' Row 1 holds the defaults; items 1 to 4 are country, state, city and ministry.
            Dim ROW As DataRow = DocXDataSet.SettingA.Rows.Find(1)
            ' Parent first: each combo lists only children of the row above it.
            statecombo.SelectedValue = ROW(1)
            districtcombo.SelectedValue = ROW(2)
            villagecombo.SelectedValue = ROW(3)
            Dcombo.SelectedValue = ROW(4)
        End If
    End Sub

    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        Me.Close()
    End Sub

    Private Sub savebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savebtn.Click
        If statecombo.Text = String.Empty Then
            MsgBox("Please Fill Country First !!!")
            statecombo.Focus()
        ElseIf districtcombo.Text = String.Empty Then
            MsgBox("Please Fill State First !!!")
            districtcombo.Focus()
        ElseIf villagecombo.Text = String.Empty Then
            MsgBox("Please Fill City First !!!")
            villagecombo.Focus()
        ElseIf Dcombo.Text = String.Empty Then
            MsgBox("Please Fill Ministry First !!!")
            Dcombo.Focus()
        ElseIf GAtr.FrmStatus = 1 Then
            SettingATableAdapter.Update(CInt(statecombo.SelectedValue), CInt(districtcombo.SelectedValue), CInt(villagecombo.SelectedValue), CInt(Dcombo.SelectedValue), 1, 1)
            ' New letters and offices take their defaults from GlobAttributes.
            GAtr.Country = statecombo.SelectedValue
            GAtr.State = districtcombo.SelectedValue
            GAtr.City = villagecombo.SelectedValue
            GAtr.Ministry = Dcombo.SelectedValue
            MsgBox("Record Updated")
        End If
    End Sub
End Class
