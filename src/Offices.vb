''' <summary>
''' Edits one office record, with the mode held in GAtr.FrmStatus. On load it fills the city, state
''' and country tables and points Dcombo at the office list's binding source. It then either clears
''' the fields (status 0) or copies them from the office row whose key is GAtr.ID (status 1). Saving
''' checks the name and the three location combos, then inserts or updates through the office list's
''' table adapter. It refreshes the list's second binding source and sets status 1, so a later save
''' on the same form updates that row instead of inserting another.
''' </summary>
Public Class Offices

    Dim GAtr As New GlobAttributes
    Private Sub Offices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CityTableAdapter.Fill(Me.DocXDataSet.City)
        Me.StatesTableAdapter.Fill(Me.DocXDataSet.States)
        Me.CountryTableAdapter.Fill(Me.DocXDataSet.Country)
        ' Mono drops a relation DataMember the designer sets while the parent binding source is
        ' still initializing, and the combo then lists the parent's rows: set them again. With no
        ' country there is no parent row to resolve them from, and the lists stay empty anyway.
        If DocXDataSet.Country.Rows.Count > 0 Then
            Me.FKStatesCountryBindingSource.DataMember = "FK_States_Country"
            Me.FKCityStatesBindingSource.DataMember = "FK_City_States"
            ClsFunctions.BindCitiesToStates(FKStatesCountryBindingSource, FKCityStatesBindingSource)
        End If
        Dcombo.DataSource = OfficeList.BindingSource1
        Dcombo.DisplayMember = "Name"
        Dcombo.ValueMember = "ID"

        Dim ROW As DataRow
        ' In new-record mode the location combos are preset from GAtr: Country goes to statecombo,
        ' State to districtcombo and City to villagecombo.
        If GAtr.FrmStatus = 0 Then
            PID.Text = String.Empty
            nametxt.Text = String.Empty
            addresstxt.Text = String.Empty
            realatedofficertxt.Text = String.Empty
            emailtxt.Text = String.Empty
            webtxt.Text = String.Empty
            phonetxt.Text = String.Empty
            statecombo.SelectedValue = GAtr.Country
            districtcombo.SelectedValue = GAtr.State
            villagecombo.SelectedValue = GAtr.City


        End If
        If GAtr.FrmStatus = 1 Then
            PID.Text = GAtr.ID

            ' Find searches by the Office table's primary key, and the column reads below rely on
            ' a row with that key being present.
            ROW = OfficeList.DocXDataSet.Office.Rows.Find(GAtr.ID)

            Dcombo.SelectedValue = ROW(1)
            nametxt.Text = ROW(2).ToString
            addresstxt.Text = ROW(3).ToString
            realatedofficertxt.Text = ROW(5).ToString
            emailtxt.Text = ROW(6).ToString
            webtxt.Text = ROW(7).ToString
            phonetxt.Text = ROW(8).ToString
            ' Parents are set before children so each dependent list is already filtered by its
            ' parent when its own value is chosen; column 4 holds the city used on save.
            statecombo.SelectedValue = ROW(10)
            districtcombo.SelectedValue = ROW(9)
            villagecombo.SelectedValue = ROW(4)

        End If

    End Sub

    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        Me.Close()
    End Sub

    Private Sub savebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savebtn.Click

        If nametxt.Text = String.Empty Then
            MsgBox("Please Office Name !!!")
            nametxt.Focus()
        ElseIf statecombo.Text = String.Empty Or statecombo.Text = DBNull.Value.ToString Then
            MsgBox("Please Fill Country First !!!")
            statecombo.Focus()
        ElseIf districtcombo.Text = String.Empty Or districtcombo.Text = DBNull.Value.ToString Then
            MsgBox("Please Fill State First !!!")
            districtcombo.Focus()
        ElseIf villagecombo.Text = String.Empty Or villagecombo.Text = DBNull.Value.ToString Then
            MsgBox("Please Fill City First !!!")
            villagecombo.Focus()
        Else
            If GAtr.FrmStatus = 0 Then
                ' The value InsertQuery returns is kept as the new office ID and shown in PID, so
                ' a later save in update mode targets this row.
                GAtr.ID = Convert.ToInt32(OfficeList.OfficeTableAdapter.InsertQuery(CInt(Dcombo.SelectedValue), nametxt.Text.ToString, addresstxt.Text.ToString, CInt(villagecombo.SelectedValue), realatedofficertxt.Text.ToString, emailtxt.Text.ToString, webtxt.Text.ToString, phonetxt.Text.ToString))
                PID.Text = GAtr.ID
                MsgBox("Record Saved")
            End If
            If GAtr.FrmStatus = 1 Then
                ' GAtr.ID fills both of the last two parameters of the adapter's Update.
                OfficeList.OfficeTableAdapter.Update(CInt(Dcombo.SelectedValue), nametxt.Text.ToString, addresstxt.Text.ToString, CInt(villagecombo.SelectedValue), realatedofficertxt.Text.ToString, emailtxt.Text.ToString, webtxt.Text.ToString, phonetxt.Text.ToString, CInt(GAtr.ID), CInt(GAtr.ID))
                MsgBox("Record Updated")
            End If


            ' The office list's grid source is reloaded for the value currently selected in that
            ' list's own combo, so the saved record appears there.
            OfficeList.BindingSource2.DataSource = OfficeList.OfficeTableAdapter.GetDataBy1(CInt(OfficeList.Dcombo.ComboBox.SelectedValue))
            ' Switching to update mode makes repeated saves modify this record rather than insert
            ' duplicates.
            GAtr.FrmStatus = 1


        End If
    End Sub
End Class
