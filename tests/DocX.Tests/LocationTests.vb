Imports System.Data.SqlClient

Public Class LocationTests

    ''' <summary>
    ''' Appends the first eight of the GUID's 32 hex digits (for example "City" plus a space and
    ''' eight hex digits), so names from earlier runs left in the same tables don't match the
    ''' Contains and DoesNotContain checks.
    ''' </summary>
    Private Shared Function Unique(ByVal prefix As String) As String
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Private Shared Function Names(ByVal grid As DataGridView, ByVal col As Integer) As List(Of String)
        ' Reads column col of every grid row as text, so every row needs a value in that column.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(col).Value.ToString).ToList()
    End Function

    Private Shared Sub SelectRow(ByVal grid As DataGridView, ByVal col As Integer, ByVal text As String)
        ' First throws if no row has that text; making cell 0 of the match current gives the next
        ' Modify or Delete click that row.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(col).Value.ToString = text).Cells(0)
    End Sub

    ''' <summary>Country menu -> CountryList -> New -> Country dialog; returns the new CountryID.</summary>
    Private Shared Function AddCountry(ByVal name As String) As Integer
        Ui.MainWindow().Country.PerformClick()
        Ui.WhenModal(Sub(f)
                         Ui.Forms.Country.nametxt.Text = name
                         Ui.Forms.Country.infotxt.Text = "remark"
                         Ui.Forms.Country.updatbtn.PerformClick()
                         Ui.Forms.Country.closebtn.PerformClick()
                     End Sub)
        Ui.Forms.CountryList.NewToolStripButton.PerformClick()
        ' PID is read after the dialog has closed and must hold a whole number, or CInt throws.
        Return CInt(Ui.Forms.Country.PID.Text)
    End Function

    ''' <summary>State menu -> StateList -> New, fields, Save; returns the new StateID.</summary>
    Private Shared Function AddState(ByVal countryID As Integer, ByVal name As String) As Integer
        Ui.MainWindow().State.PerformClick()
        Dim sl = Ui.Forms.StateList
        sl.NewToolStripButton.PerformClick()
        ' The country must already exist for the combo to take this value, which is why every
        ' caller adds a country first.
        sl.countrycombo.SelectedValue = countryID
        sl.nametxt.Text = name
        sl.updatbtn.PerformClick()
        Return CInt(sl.PID.Text)
    End Function

    ''' <summary>City menu -> CityList -> New, fields, Save; returns the new city ID.</summary>
    Private Shared Function AddCity(ByVal stateID As Integer, ByVal name As String) As Integer
        Ui.MainWindow().City.PerformClick()
        Dim cl = Ui.Forms.CityList
        cl.NewToolStripButton.PerformClick()
        cl.statecombo.SelectedValue = stateID
        cl.nametxt.Text = name
        ' A fixed pin value that CityIsAddedChangedAndDeleted checks on reload and then changes to
        ' "411002".
        cl.pintxt.Text = "411001"
        cl.updatbtn.PerformClick()
        Return CInt(cl.PID.Text)
    End Function

    <Fact>
    Public Sub CountryIsAddedChangedAndDeleted()
        Ui.Run(Sub()
                   ' Two separate unique names, so the rename can be told apart from the original
                   ' in the grid.
                   Dim name = Unique("Country"), renamed = Unique("Country")
                   AddCountry(name)
                   Dim list = Ui.Forms.CountryList
                   Assert.Contains(name, Names(list.DataGridView1, 1))

                   ' The row is selected before Modify so that the dialog opens on this country,
                   ' which the first assertion inside the handler confirms.
                   SelectRow(list.DataGridView1, 1, name)
                   Ui.WhenModal(Sub(f)
                                    Assert.Equal(name, Ui.Forms.Country.nametxt.Text)
                                    Ui.Forms.Country.nametxt.Text = renamed
                                    Ui.Forms.Country.updatbtn.PerformClick()
                                    Ui.Forms.Country.closebtn.PerformClick()
                                End Sub)
                   list.ModifyToolStripButton.PerformClick()
                   Assert.Contains(renamed, Names(list.DataGridView1, 1))
                   Assert.DoesNotContain(name, Names(list.DataGridView1, 1))

                   SelectRow(list.DataGridView1, 1, renamed)
                   list.DeleteToolStripButton.PerformClick()
                   ' One save from AddCountry, one update from the rename, then the delete
                   ' confirmation and the delete result, in that order.
                   Assert.Equal({"Record Saved", "Record Updated", "Delete Record, YES, continue!!", "Record Succsesfully Deleted...."}, Ui.Messages)
                   Assert.DoesNotContain(renamed, Names(list.DataGridView1, 1))
               End Sub)
    End Sub

    <Fact>
    Public Sub StateIsAddedChangedAndDeleted()
        Ui.Run(Sub()
                   ' A second country gives the state somewhere to move to, so the change of
                   ' parent can be checked.
                   Dim country1 = AddCountry(Unique("Country")), country2 = AddCountry(Unique("Country"))
                   Dim name = Unique("State"), renamed = Unique("State")
                   AddState(country1, name)
                   Dim sl = Ui.Forms.StateList
                   Assert.Contains(name, Names(sl.DataGridView1, 1))

                   SelectRow(sl.DataGridView1, 1, name)
                   sl.ModifyToolStripButton.PerformClick()
                   Assert.Equal(name, sl.nametxt.Text)
                   ' The combo must show the country the state was saved under before it is
                   ' changed.
                   Assert.Equal(country1, sl.countrycombo.SelectedValue)
                   sl.countrycombo.SelectedValue = country2
                   sl.nametxt.Text = renamed
                   sl.updatbtn.PerformClick()
                   ' Single also fails if the rename produced two rows; column 3 of the row holds
                   ' the parent country ID.
                   Dim row = sl.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells(1).Value.ToString = renamed)
                   Assert.Equal(country2, row.Cells(3).Value)

                   SelectRow(sl.DataGridView1, 1, renamed)
                   sl.DeleteToolStripButton.PerformClick()
                   ' Three saves (two countries and one state) come before the update and the two
                   ' delete messages.
                   Assert.Equal({"Record Saved", "Record Saved", "Record Saved", "Record Updated", "Delete Record, YES, continue!!", "Record Succsesfully Deleted...."}, Ui.Messages)
                   Assert.DoesNotContain(renamed, Names(sl.DataGridView1, 1))
               End Sub)
    End Sub

    <Fact>
    Public Sub CityIsAddedChangedAndDeleted()
        Ui.Run(Sub()
                   ' Each add returns the ID its child needs, so country, state and city are
                   ' created in that order.
                   Dim state1 = AddState(AddCountry(Unique("Country")), Unique("State"))
                   Dim name = Unique("City"), renamed = Unique("City")
                   AddCity(state1, name)
                   Dim cl = Ui.Forms.CityList
                   Assert.Contains(name, Names(cl.DataGridView1, 1))

                   SelectRow(cl.DataGridView1, 1, name)
                   cl.ModifyToolStripButton.PerformClick()
                   Assert.Equal(name, cl.nametxt.Text)
                   Assert.Equal("411001", cl.pintxt.Text)
                   Assert.Equal(state1, cl.statecombo.SelectedValue)
                   cl.nametxt.Text = renamed
                   cl.pintxt.Text = "411002"
                   cl.updatbtn.PerformClick()
                   Dim row = cl.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells(1).Value.ToString = renamed)
                   ' Column 2 of the city row holds the pin, which must now show the changed
                   ' value.
                   Assert.Equal("411002", row.Cells(2).Value)

                   SelectRow(cl.DataGridView1, 1, renamed)
                   cl.DeleteToolStripButton.PerformClick()
                   ' Three saves for country, state and city come before the update and the delete
                   ' messages.
                   Assert.Equal({"Record Saved", "Record Saved", "Record Saved", "Record Updated", "Delete Record, YES, continue!!", "Record Succsesfully Deleted...."}, Ui.Messages)
                   Assert.DoesNotContain(renamed, Names(cl.DataGridView1, 1))
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyNameIsRefused()
        Ui.Run(Sub()
                   Dim state1 = AddState(AddCountry(Unique("Country")), Unique("State"))
                   ' Clearing here drops the setup saves, so the final assertion sees only the
                   ' three refusals.
                   Ui.Messages.Clear()
                   Ui.WhenModal(Sub(f)
                                    ' The name is emptied so that the country dialog's save has to
                                    ' refuse it.
                                    Ui.Forms.Country.nametxt.Text = ""
                                    Ui.Forms.Country.updatbtn.PerformClick()
                                    Ui.Forms.Country.closebtn.PerformClick()
                                End Sub)
                   Ui.Forms.CountryList.NewToolStripButton.PerformClick()

                   Ui.MainWindow().State.PerformClick()
                   Ui.Forms.StateList.NewToolStripButton.PerformClick()
                   ' Rows are counted after New and before Save, so an unchanged count shows that
                   ' nothing was stored.
                   Dim states = Ui.Forms.StateList.DataGridView1.RowCount
                   Ui.Forms.StateList.updatbtn.PerformClick()
                   Assert.Equal(states, Ui.Forms.StateList.DataGridView1.RowCount)

                   Ui.MainWindow().City.PerformClick()
                   Ui.Forms.CityList.NewToolStripButton.PerformClick()
                   ' A valid state is chosen so that the only thing missing is the name and the
                   ' name refusal is expected, not the parent one.
                   Ui.Forms.CityList.statecombo.SelectedValue = state1
                   Dim cities = Ui.Forms.CityList.DataGridView1.RowCount
                   Ui.Forms.CityList.updatbtn.PerformClick()
                   Assert.Equal(cities, Ui.Forms.CityList.DataGridView1.RowCount)
                   ' The country dialog and the state form give the same text, so it appears twice
                   ' before the city message.
                   Assert.Equal({"Please State Name !!!", "Please State Name !!!", "Please City Name !!!"}, Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub StateOrCityWithoutItsParentIsRefused()
        Ui.Run(Sub()
                   Dim name = Unique("State")
                   Ui.MainWindow().State.PerformClick()
                   Dim sl = Ui.Forms.StateList
                   sl.NewToolStripButton.PerformClick()
                   ' SelectedIndex -1 leaves no country selected while the name is filled, so only
                   ' the missing parent can cause the refusal.
                   sl.countrycombo.SelectedIndex = -1
                   sl.nametxt.Text = name
                   sl.updatbtn.PerformClick()
                   Assert.DoesNotContain(name, Names(sl.DataGridView1, 1))

                   name = Unique("City")
                   Ui.MainWindow().City.PerformClick()
                   Dim cl = Ui.Forms.CityList
                   cl.NewToolStripButton.PerformClick()
                   ' As with the state, the city has a name but no state selected.
                   cl.statecombo.SelectedIndex = -1
                   cl.nametxt.Text = name
                   cl.updatbtn.PerformClick()
                   Assert.DoesNotContain(name, Names(cl.DataGridView1, 1))
                   Assert.Equal({"Please Fill Country First !!!", "Please Fill State First !!!"}, Ui.Messages)
                   ' Both refusals leave MDIParent1 open.
                   Assert.True(Ui.Forms.MDIParent1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CountryUsedByAStateIsNotDeleted()
        Ui.Run(Sub()
                   Dim name = Unique("Country")
                   ' The state saved under this country is what makes the delete below be refused.
                   AddState(AddCountry(name), Unique("State"))
                   Ui.MainWindow().Country.PerformClick()
                   Dim list = Ui.Forms.CountryList
                   SelectRow(list.DataGridView1, 1, name)
                   list.DeleteToolStripButton.PerformClick()
                   ' Only the last entry is checked; the saves from the setup come before it.
                   Assert.Equal("Record Use in Another....", Ui.Messages.Last())
                   Assert.Contains(name, Names(list.DataGridView1, 1))
               End Sub)
    End Sub

    <Fact>
    Public Sub NewCityIsOfferedByTheOfficeDialog()
        Ui.Run(Sub()
                   Dim countryID = AddCountry(Unique("Country"))
                   Dim stateID = AddState(countryID, Unique("State"))
                   Dim name = Unique("City")
                   Dim cityID = AddCity(stateID, name)
                   Dim offered As String = Nothing
                   ' The combos are used as named: statecombo takes the country ID, districtcombo
                   ' the state ID and villagecombo the city ID.
                   Ui.WhenModal(Sub(f)
                                    Dim d = Ui.Forms.Offices
                                    d.statecombo.SelectedValue = countryID
                                    d.districtcombo.SelectedValue = stateID
                                    d.villagecombo.SelectedValue = cityID
                                    ' The shown city text is copied out before the dialog closes,
                                    ' since the check is made after the dialog is gone.
                                    offered = d.villagecombo.Text
                                    d.closebtn.PerformClick()
                                End Sub)
                   ' These clicks open the office dialog that the steps above act on, so the
                   ' assertion comes after them.
                   Ui.MainWindow().OfficeGroup.PerformClick()
                   Ui.Forms.OfficeList.NewToolStripButton.PerformClick()
                   Assert.Equal(name, offered)
               End Sub)
    End Sub
End Class
