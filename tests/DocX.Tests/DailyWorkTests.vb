''' <summary>
''' Drives the enquiry and visitor-book screens of the main window as a user would: each test opens
''' the screen from the menu, fills the editor, saves, picks the row back by clicking it, edits,
''' deletes and closes, checking the grid after each step and the recorded messages at the end. Rows
''' are found by their text in a grid column and clicked by raising the grid's protected OnCellClick
''' through reflection, so the form's own cell-click handler loads the editor. Names built from
''' fresh GUIDs keep each run's rows apart from others in the same database. The Done array fixes
''' which messages a full add, change and delete cycle shows, and in what order.
''' </summary>
Public Class DailyWorkTests

    ''' <summary>The grid's column col, as text.</summary>
    Private Shared Function Column(ByVal grid As DataGridView, ByVal col As Integer) As List(Of String)
        ' ToString is called on each cell value directly, so every cell in the column must hold a
        ' value.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(col).Value.ToString).ToList()
    End Function

    ''' <summary>Clicks the grid row whose column col shows text, as the mouse does.</summary>
    Private Shared Sub ClickRow(ByVal grid As DataGridView, ByVal col As Integer, ByVal text As String)
        ' IndexOf takes the first match, so the text must be unique in the column; the GUID names
        ' make it so.
        Dim row As Integer = Column(grid, col).IndexOf(text)
        Assert.True(row >= 0, text & " is not in the grid")
        ' The column and row indexes are passed together, so the handler sees the same cell that a
        ' mouse click on it reports.
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(grid, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    ''' <summary>
    ''' The order is save, update, the delete confirmation question, then the delete result.
    ''' </summary>
    Private Shared ReadOnly Done As String() = {"Record Saved", "Record Updated", "Delete Record, YES, continue!!", "Record Succsesfully Deleted...."}

    <Fact>
    Public Sub EnquiryIsAddedChangedAndDeleted()
        Dim name As String = "Visitor " & Guid.NewGuid().ToString("N")
        Ui.Run(Sub()
                   Dim main = Ui.MainWindow()
                   main.EnquiryToolStripMenuItem.PerformClick()
                   Dim f = Ui.Forms.Enquirylist
                   ' The form must be hosted in the main window's right-hand panel and be visible,
                   ' not open as a separate window.
                   Assert.True(main.SplitContainer1.Panel2.Controls.Contains(f) AndAlso f.Visible)
                   f.datepick.Value = New Date(2024, 3, 5)
                   f.timetxt.Text = "10:30"
                   f.nametxt.Text = name
                   f.contacttxt.Text = "98100"
                   f.subjecttxt.Text = "licence"
                   f.updatbtn.PerformClick()
                   ' New is pressed before the row click, so the values checked below must come
                   ' from loading the clicked row.
                   f.newbtn.PerformClick()
                   ClickRow(f.DataGridView1, 3, name)
                   ' Only the Date part of the picker is compared, so a time of day in its value
                   ' does not matter.
                   Assert.Equal({New Date(2024, 3, 5), "10:30", "98100", "licence"}, {f.datepick.Value.Date, f.timetxt.Text, f.contacttxt.Text, f.subjecttxt.Text})
                   f.subjecttxt.Text = "renewal"
                   f.updatbtn.PerformClick()
                   Assert.Contains("renewal", Column(f.DataGridView1, 4))
                   ' Checking both ways catches an update that adds a second row instead of
                   ' changing the first.
                   Assert.DoesNotContain("licence", Column(f.DataGridView1, 4))
                   f.deletebtn.PerformClick()
                   Assert.DoesNotContain(name, Column(f.DataGridView1, 3))
                   Assert.Equal(Done, Ui.Messages)
                   f.closebtn.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub VisitIsAddedChangedAndDeleted()
        Dim name As String = "Officer " & Guid.NewGuid().ToString("N")
        Ui.Run(Sub()
                   Dim main = Ui.MainWindow()
                   main.भटपसतकToolStripMenuItem.PerformClick()
                   Dim f = Ui.Forms.Visitbooklist
                   Assert.True(main.SplitContainer1.Panel2.Controls.Contains(f) AndAlso f.Visible)
                   f.pnumtxt.Text = "P-17"
                   f.nametxt.Text = name
                   f.posttxt.Text = "Collector"
                   f.datepick.Value = New Date(2024, 4, 9)
                   f.infotxt.Text = "inspection"
                   f.updatbtn.PerformClick()
                   f.newbtn.PerformClick()
                   ClickRow(f.DataGridView1, 2, name)
                   Assert.Equal({"P-17", "Collector", New Date(2024, 4, 9), "inspection"}, {f.pnumtxt.Text, f.posttxt.Text, f.datepick.Value.Date, f.infotxt.Text})
                   f.posttxt.Text = "Secretary"
                   f.updatbtn.PerformClick()
                   Assert.Contains("Secretary", Column(f.DataGridView1, 3))
                   f.deletebtn.PerformClick()
                   Assert.DoesNotContain(name, Column(f.DataGridView1, 2))
                   Assert.Equal(Done, Ui.Messages)
                   f.closebtn.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyNamesAreRefused()
        Ui.Run(Sub()
                   Dim main = Ui.MainWindow()
                   main.EnquiryToolStripMenuItem.PerformClick()
                   ' A save with no name must leave the row count unchanged and show a warning on
                   ' each form.
                   Dim rows As Integer = Ui.Forms.Enquirylist.DataGridView1.RowCount
                   Ui.Forms.Enquirylist.updatbtn.PerformClick()
                   Assert.Equal(rows, Ui.Forms.Enquirylist.DataGridView1.RowCount)
                   Ui.Forms.Enquirylist.closebtn.PerformClick()
                   main.भटपसतकToolStripMenuItem.PerformClick()
                   rows = Ui.Forms.Visitbooklist.DataGridView1.RowCount
                   Ui.Forms.Visitbooklist.updatbtn.PerformClick()
                   Assert.Equal(rows, Ui.Forms.Visitbooklist.DataGridView1.RowCount)
                   Ui.Forms.Visitbooklist.closebtn.PerformClick()
                   ' The two warnings must be the only messages, in the order the forms were
                   ' tried.
                   Assert.Equal({"Please Fill Person Name !!!", "Please Fill Officer Name !!!"}, Ui.Messages)
               End Sub)
    End Sub
End Class
