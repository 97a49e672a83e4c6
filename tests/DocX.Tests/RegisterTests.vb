''' <summary>
''' Tests the inward and outward registers: filtering by letter type and by ministry, deleting,
''' printing the report, and advanced search by dates and by scheme group. Each test creates its
''' letters through a Place before Ui.Run. The argument 1 or 2 gives the letters the tests call
''' official and personal, and the returned ids are compared with the grid's ids. Inward and outward
''' tests run the same steps on InwardList and OutwardList. The last test checks which control is in
''' front in the main window's Panel2 after a list opened over a register closes.
''' </summary>
Public Class RegisterTests

    Private Shared Function Report() As ReportView
        ' Last() takes the last ReportView in Panel2's control collection and throws when none is
        ' there.
        Return Ui.Forms.MDIParent1.SplitContainer1.Panel2.Controls.OfType(Of ReportView)().Last()
    End Function

    <Fact>
    Public Sub InwardRegisterShowsAllLettersOrOneType()
        Dim p As New Place, official = p.Inward(1), personal = p.Inward(2)
        Ui.Run(Sub()
                   Ui.MainWindow().InwardReg.PerformClick()
                   Dim l = Ui.Forms.InwardList
                   ' Subset passes when both new letters are among the grid's ids; other letters
                   ' may be listed as well.
                   Assert.Subset(Ids(l.DataGridView1).ToHashSet(), {official, personal}.ToHashSet())
                   ' Index 1 keeps the letter type the tests call official, 2 keeps the personal
                   ' one and 0 keeps all letters; ToolStripButton2 applies the choice.
                   l.Statecombo.SelectedIndex = 1
                   l.ToolStripButton2.PerformClick()
                   Assert.Contains(official, Ids(l.DataGridView1))
                   Assert.DoesNotContain(personal, Ids(l.DataGridView1))
                   l.Statecombo.SelectedIndex = 2
                   l.ToolStripButton2.PerformClick()
                   Assert.Contains(personal, Ids(l.DataGridView1))
                   Assert.DoesNotContain(official, Ids(l.DataGridView1))
                   ' Returning to index 0 must bring both letters back after the narrower filters.
                   l.Statecombo.SelectedIndex = 0
                   l.ToolStripButton2.PerformClick()
                   Assert.Subset(Ids(l.DataGridView1).ToHashSet(), {official, personal}.ToHashSet())
               End Sub)
    End Sub

    <Fact>
    Public Sub InwardRegisterFiltersByMinistry()
        Dim p As New Place
        p.Inward(2)
        Dim official = p.Inward(1)
        Ui.Run(Sub()
                   Ui.MainWindow().InwardReg.PerformClick()
                   Dim l = Ui.Forms.InwardList
                   ' Exact equality requires the personal letter made for the same Place, and
                   ' every other letter, to fall outside the ministry filter that ToolStripButton3
                   ' applies.
                   l.Dcombo.ComboBox.SelectedValue = p.Ministry
                   l.ToolStripButton3.PerformClick()
                   Assert.Equal({official}, Ids(l.DataGridView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub InwardLetterIsDeletedFromTheRegister()
        ' The letter is created before Ui.Run, so the register already lists it when it opens.
        Dim p As New Place, id = p.Inward(1)
        Ui.Run(Sub()
                   Ui.MainWindow().InwardReg.PerformClick()
                   Dim l = Ui.Forms.InwardList
                   SelectRow(l.DataGridView1, id)
                   l.DeleteToolStripButton.PerformClick()
                   Assert.Equal({"Delete Record, YES, continue!!", "Record Succsesfully Deleted...."}, Ui.Messages)
                   Assert.DoesNotContain(id, Ids(l.DataGridView1))
               End Sub)
        ' After Ui.Run the stored row itself is checked, not just the grid: Place.Letter must find
        ' nothing for the deleted id.
        Assert.Null(Place.Letter("InwardRegister", id))
    End Sub

    <Fact>
    Public Sub InwardRegisterPrintShowsTheReport()
        Dim p As New Place, id = p.Inward(1)
        Ui.Run(Sub()
                   Ui.MainWindow().InwardReg.PerformClick()
                   ' Printing puts a ReportView into Panel2 of the main window, which Report then
                   ' finds.
                   Ui.Forms.InwardList.PrintToolStripButton.PerformClick()
                   Dim r = Report()
                   Assert.True(r.Visible)
                   Assert.Equal("Inward Register Report", r.Label17.Text)
                   ' Single fails on no row or on two rows with this ID, so the report must list
                   ' the letter exactly once.
                   Dim row = r.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(x) x.Cells("ID").Value = id)
                   ' The number, office and ministry texts all carry p.Tag, which ties the row to
                   ' this Place.
                   Assert.Equal({"IN-" & p.Tag, "Office " & p.Tag, "Ministry " & p.Tag}, {row.Cells("InwardNo").Value, row.Cells("OPName").Value, row.Cells("Name").Value})
                   Dim menu = Ui.Forms.MDIParent1.MenuStrip
                   ' Both points are in screen coordinates: the close button's top-left corner
                   ' must be at or below the menu strip's bottom edge, so the report is not drawn
                   ' under the menu.
                   Assert.True(r.closebtn.PointToScreen(System.Drawing.Point.Empty).Y >= menu.PointToScreen(New System.Drawing.Point(0, menu.Height)).Y)
                   r.closebtn.PerformClick()
                   ' Closing must remove the report from Panel2 rather than just hide it.
                   Assert.DoesNotContain(r, Ui.Forms.MDIParent1.SplitContainer1.Panel2.Controls.OfType(Of ReportView)())
               End Sub)
    End Sub

    <Fact>
    Public Sub InwardRegisterAdvancedSearchByDates()
        ' The letter gets a fixed day, and both pickers are set to that day, so the searched range
        ' is a single day. The result must be this letter alone.
        Dim p As New Place, id = p.Inward(1, #3/5/1991#)
        Ui.Run(Sub()
                   Ui.MainWindow().InwardReg.PerformClick()
                   Modal(Of Advancesearch)(Sub() Ui.Forms.InwardList.ToolStripButton4.PerformClick(),
                       Sub(d)
                           d.DateTimePicker1.Value = #3/5/1991#
                           d.DateTimePicker2.Value = #3/5/1991#
                           d.Button1.PerformClick()
                       End Sub)
                   Assert.Equal({id}, Ids(Ui.Forms.InwardList.DataGridView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub InwardRegisterAdvancedSearchBySchemeGroup()
        Dim p As New Place, official = p.Inward(1), personal = p.Inward(2)
        Ui.Run(Sub()
                   Ui.MainWindow().InwardReg.PerformClick()
                   Modal(Of Advancesearch)(Sub() Ui.Forms.InwardList.ToolStripButton4.PerformClick(),
                       Sub(d)
                           d.posttypecmb.SelectedValue = p.PostType
                           ' Button2 searches by the chosen scheme group, and both letters must
                           ' come back in the order the assertion lists them.
                           d.Button2.PerformClick()
                       End Sub)
                   Assert.Equal({official, personal}, Ids(Ui.Forms.InwardList.DataGridView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub OutwardRegisterShowsAllLettersOrOneType()
        Dim p As New Place, official = p.Outward(1), personal = p.Outward(2)
        Ui.Run(Sub()
                   Ui.MainWindow().OutwardReg.PerformClick()
                   Dim l = Ui.Forms.OutwardList
                   Assert.Subset(Ids(l.DataGridView1).ToHashSet(), {official, personal}.ToHashSet())
                   l.Statecombo.SelectedIndex = 1
                   l.ToolStripButton2.PerformClick()
                   Assert.Contains(official, Ids(l.DataGridView1))
                   Assert.DoesNotContain(personal, Ids(l.DataGridView1))
                   l.Statecombo.SelectedIndex = 2
                   l.ToolStripButton2.PerformClick()
                   Assert.Contains(personal, Ids(l.DataGridView1))
                   Assert.DoesNotContain(official, Ids(l.DataGridView1))
                   l.Statecombo.SelectedIndex = 0
                   l.ToolStripButton2.PerformClick()
                   Assert.Subset(Ids(l.DataGridView1).ToHashSet(), {official, personal}.ToHashSet())
               End Sub)
    End Sub

    <Fact>
    Public Sub OutwardRegisterFiltersByMinistry()
        Dim p As New Place
        ' As in the inward test, the personal letter is made first and must be left out by the
        ' ministry filter.
        p.Outward(2)
        Dim official = p.Outward(1)
        Ui.Run(Sub()
                   Ui.MainWindow().OutwardReg.PerformClick()
                   Dim l = Ui.Forms.OutwardList
                   l.Dcombo.ComboBox.SelectedValue = p.Ministry
                   l.ToolStripButton3.PerformClick()
                   Assert.Equal({official}, Ids(l.DataGridView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub OutwardLetterIsDeletedFromTheRegister()
        Dim p As New Place, id = p.Outward(1)
        Ui.Run(Sub()
                   Ui.MainWindow().OutwardReg.PerformClick()
                   Dim l = Ui.Forms.OutwardList
                   SelectRow(l.DataGridView1, id)
                   l.DeleteToolStripButton.PerformClick()
                   Assert.Equal({"Delete Record, YES, continue!!", "Record Succsesfully Deleted...."}, Ui.Messages)
                   Assert.DoesNotContain(id, Ids(l.DataGridView1))
               End Sub)
        Assert.Null(Place.Letter("OutwardRegister", id))
    End Sub

    <Fact>
    Public Sub OutwardRegisterPrintShowsTheReport()
        Dim p As New Place, id = p.Outward(1)
        Ui.Run(Sub()
                   Ui.MainWindow().OutwardReg.PerformClick()
                   Ui.Forms.OutwardList.PrintToolStripButton.PerformClick()
                   Dim r = Report()
                   Assert.True(r.Visible)
                   Assert.Equal("Outward Register Report", r.Label17.Text)
                   Dim row = r.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(x) x.Cells("ID").Value = id)
                   Assert.Equal({"OUT-" & p.Tag, "Office " & p.Tag, "Ministry " & p.Tag}, {row.Cells("OutwardNo").Value, row.Cells("OPName").Value, row.Cells("Name").Value})
                   r.closebtn.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub OutwardRegisterAdvancedSearchByDates()
        Dim p As New Place, id = p.Outward(1, #3/6/1991#)
        Ui.Run(Sub()
                   Ui.MainWindow().OutwardReg.PerformClick()
                   Modal(Of Advancesearch)(Sub() Ui.Forms.OutwardList.ToolStripButton4.PerformClick(),
                       Sub(d)
                           d.DateTimePicker1.Value = #3/6/1991#
                           d.DateTimePicker2.Value = #3/6/1991#
                           d.Button1.PerformClick()
                       End Sub)
                   Assert.Equal({id}, Ids(Ui.Forms.OutwardList.DataGridView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub OutwardRegisterAdvancedSearchBySchemeGroup()
        Dim p As New Place, official = p.Outward(1), personal = p.Outward(2)
        Ui.Run(Sub()
                   Ui.MainWindow().OutwardReg.PerformClick()
                   Modal(Of Advancesearch)(Sub() Ui.Forms.OutwardList.ToolStripButton4.PerformClick(),
                       Sub(d)
                           d.posttypecmb.SelectedValue = p.PostType
                           d.Button2.PerformClick()
                       End Sub)
                   Assert.Equal({official, personal}, Ids(Ui.Forms.OutwardList.DataGridView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub RegisterIsBackInFrontOfTheDashboardWhenTheListOverItCloses()
        Ui.Run(Sub()
                   Dim m = Ui.MainWindow()
                   m.InwardReg.PerformClick()
                   m.Country.PerformClick()
                   ' ToolStripButton1 on CountryList is the action that closes the list opened
                   ' over the register.
                   Ui.Forms.CountryList.ToolStripButton1.PerformClick()
                   ' GetChildAtPoint gives the top child of Panel2 at LinkLabel9's location, so
                   ' InwardList must cover that dashboard link rather than leave it in front.
                   Assert.Same(Ui.Forms.InwardList, m.SplitContainer1.Panel2.GetChildAtPoint(m.LinkLabel9.Location))
               End Sub)
    End Sub
End Class
