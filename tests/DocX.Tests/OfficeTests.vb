''' <summary>
''' Tests the ministry list and the office list with its Offices dialog: saving, renaming, deleting,
''' refusing an empty name, and refusing to delete a ministry that still has an office. NewMinistry
''' and NewCity insert rows through the table adapters with Unique names, so each test works on its
''' own ministry. MinistryList is driven in place. The office tests hand FillOffice to Ui.WhenModal
''' before the OfficeList button that opens the dialog. Follow opens a list through a main-window
''' link instead of the menu, and Names and SelectRow find rows by grid column 1.
''' </summary>
Public Class OfficeTests

    Private Shared Function Unique(ByVal prefix As String) As String
        ' Keeps only the first 8 of the 32 hex digits from the "N" format, giving the prefix, a
        ' space and 8 hex digits.
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Private Shared Function Names(ByVal grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value.ToString).ToList()
    End Function

    Private Shared Sub SelectRow(ByVal grid As DataGridView, ByVal name As String)
        ' Makes the row current by setting CurrentCell to its first cell, which does not raise
        ' CellClick. First throws when no row has that name.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(1).Value.ToString = name).Cells(0)
    End Sub

    ''' <summary>Raises a main-window link's LinkClicked, as a click on it does.</summary>
    Private Shared Sub Follow(ByVal link As LinkLabel)
        ' OnLinkClicked is protected, so it is invoked by reflection with the label's first link,
        ' raising LinkClicked as a mouse click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>A new country, state and city (the location forms are not part of this area).</summary>
    Private Shared Function NewCity() As Integer()
        Dim country = Convert.ToInt32(New Global.DocX.DocXDataSetTableAdapters.CountryTableAdapter().InsertQuery(Unique("Country"), ""))
        Dim state = Convert.ToInt32(New Global.DocX.DocXDataSetTableAdapters.StatesTableAdapter().InsertQuery(country, Unique("State"), ""))
        ' Each id is the parent of the next one. The array order of country, state, city is the
        ' order FillOffice puts into its state, district and village combos.
        Dim city = Convert.ToInt32(New Global.DocX.DocXDataSetTableAdapters.CityTableAdapter().InsertQuery(state, Unique("City"), "", ""))
        Return {country, state, city}
    End Function

    Private Shared Function NewMinistry() As Integer
        Return Convert.ToInt32(New Global.DocX.DocXDataSetTableAdapters.MinistryTableAdapter().InsertQuery(Unique("Ministry"), ""))
    End Function

    ''' <summary>Office menu -> OfficeList with the ministry chosen in its combo.</summary>
    Private Shared Function OpenOffices(ByVal ministry As Integer) As Global.DocX.OfficeList
        Ui.MainWindow().OfficeGroup.PerformClick()
        Dim list = Ui.Forms.OfficeList
        ' Dcombo is a tool-strip combo, so the value is set on its inner ComboBox. The tests then
        ' expect the grid to list only that ministry's offices.
        list.Dcombo.ComboBox.SelectedValue = ministry
        Return list
    End Function

    ''' <summary>Fills the Offices dialog, saves and closes it.</summary>
    Private Shared Sub FillOffice(ByVal name As String, ByVal place() As Integer)
        Dim o = Ui.Forms.Offices
        o.nametxt.Text = name
        o.addresstxt.Text = "Main Road"
        o.statecombo.SelectedValue = place(0)
        o.districtcombo.SelectedValue = place(1)
        o.villagecombo.SelectedValue = place(2)
        ' Closing after the save ends the dialog, so the list button that opened it can return and
        ' the test can carry on.
        o.savebtn.PerformClick()
        o.closebtn.PerformClick()
    End Sub

    <Fact>
    Public Sub MinistryIsAddedChangedAndDeleted()
        Ui.Run(Sub()
                   Dim name = Unique("Ministry"), renamed = Unique("Ministry")
                   Ui.MainWindow().Ministry.PerformClick()
                   Dim list = Ui.Forms.MinistryList
                   list.NewToolStripButton.PerformClick()
                   list.nametxt.Text = name
                   list.infotxt.Text = "remark"
                   list.updatbtn.PerformClick()
                   ' A non-empty PID after saving shows that the new row received an id.
                   Assert.NotEqual("", list.PID.Text)
                   Assert.Contains(name, Names(list.DataGridView1))

                   SelectRow(list.DataGridView1, name)
                   ' Modify loads the current row into the text boxes, as the next assertion
                   ' checks.
                   list.ModifyToolStripButton.PerformClick()
                   Assert.Equal(name, list.nametxt.Text)
                   list.nametxt.Text = renamed
                   list.updatbtn.PerformClick()
                   Assert.Contains(renamed, Names(list.DataGridView1))
                   Assert.DoesNotContain(name, Names(list.DataGridView1))

                   SelectRow(list.DataGridView1, renamed)
                   list.DeleteToolStripButton.PerformClick()
                   Assert.Equal({"Record Saved", "Record Updated", "Delete Record, YES, continue!!", "Record Succsesfully Deleted...."}, Ui.Messages)
                   Assert.DoesNotContain(renamed, Names(list.DataGridView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub MinistryWithNoNameIsRefused()
        Ui.Run(Sub()
                   ' Opens MinistryList through the dashboard link rather than through the menu.
                   Follow(Ui.MainWindow().lblNewOPD)
                   Dim list = Ui.Forms.MinistryList
                   Dim count = list.DataGridView1.RowCount
                   list.NewToolStripButton.PerformClick()
                   ' Saving straight after New, with no name typed, must be refused without adding
                   ' a row.
                   list.updatbtn.PerformClick()
                   Assert.Equal({"Please Ministry Name !!!"}, Ui.Messages)
                   Assert.Equal(count, list.DataGridView1.RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub MinistryWithAnOfficeIsNotDeleted()
        Ui.Run(Sub()
                   Dim ministry = NewMinistry(), place = NewCity()
                   ' The office refers to the new ministry and to the new city, place(2), so the
                   ' ministry is in use.
                   Call New Global.DocX.DocXDataSetTableAdapters.OfficeTableAdapter().InsertQuery(ministry, Unique("Office"), "", place(2), "", "", "", "")
                   Ui.MainWindow().Ministry.PerformClick()
                   Dim list = Ui.Forms.MinistryList
                   ' The row is found by its id in column 0, since NewMinistry returns only the id
                   ' and not the name.
                   list.DataGridView1.CurrentCell = list.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(0).Value) = ministry).Cells(0)
                   list.DeleteToolStripButton.PerformClick()
                   Assert.Equal({"Delete Record, YES, continue!!", "Record Use in Another...."}, Ui.Messages)
                   Assert.Contains(ministry, list.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells(0).Value)))
               End Sub)
    End Sub

    <Fact>
    Public Sub OfficeIsAddedChangedListedAndDeleted()
        Ui.Run(Sub()
                   Dim ministry = NewMinistry(), place = NewCity()
                   Dim name = Unique("Office"), renamed = Unique("Office")
                   Dim list = OpenOffices(ministry)
                   ' Set inside the dialog handler from the saved office's PID, then compared with
                   ' column 0 of the grid's first row.
                   Dim id As String = Nothing
                   Ui.WhenModal(Sub(f)
                                    FillOffice(name, place)
                                    id = Ui.Forms.Offices.PID.Text
                                End Sub)
                   list.NewToolStripButton.PerformClick()
                   ' The ministry is new, so this is its only office, and column 0 of that row
                   ' must hold the id the dialog showed.
                   Assert.Equal({name}, Names(list.DataGridView1))
                   Assert.Equal(id, list.DataGridView1.Item(0, 0).Value.ToString)

                   ' Handler for the Modify click: the dialog must open with the row's name,
                   ' ministry and city before FillOffice renames it.
                   Ui.WhenModal(Sub(f)
                                    Dim o = Ui.Forms.Offices
                                    Assert.Equal(name, o.nametxt.Text)
                                    Assert.Equal(ministry, CInt(o.Dcombo.SelectedValue))
                                    Assert.Equal(place(2), CInt(o.villagecombo.SelectedValue))
                                    FillOffice(renamed, place)
                                End Sub)
                   list.ModifyToolStripButton.PerformClick()
                   Assert.Equal({renamed}, Names(list.DataGridView1))

                   ' The grid holds a single row, which is the one this delete is expected to
                   ' remove.
                   list.DeleteToolStripButton.PerformClick()
                   Assert.Equal({"Record Saved", "Record Updated", "Delete Record, YES, continue!!", "Record Succsesfully Deleted...."}, Ui.Messages)
                   Assert.Equal(0, list.DataGridView1.RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub OfficeWithNoNameIsRefused()
        Ui.Run(Sub()
                   Dim ministry = NewMinistry(), place = NewCity()
                   Follow(Ui.MainWindow().LinkLabel1)
                   Dim list = Ui.Forms.OfficeList
                   list.Dcombo.ComboBox.SelectedValue = ministry
                   ' FillOffice with an empty name still clicks close after the refused save, so
                   ' the dialog ends.
                   Ui.WhenModal(Sub(f) FillOffice("", place))
                   list.NewToolStripButton.PerformClick()
                   Assert.Equal({"Please Office Name !!!"}, Ui.Messages)
                   ' No office is listed for the new ministry, so nothing was saved.
                   Assert.Equal(0, list.DataGridView1.RowCount)
               End Sub)
    End Sub
End Class
