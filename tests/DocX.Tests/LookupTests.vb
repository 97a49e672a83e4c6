''' <summary>
''' Drives two lookup dialogs, PostTypes and PostMediums, through save, update and delete, and
''' checks that a letter dialog offers the entries they add. Each test hands its dialog steps to
''' Ui.WhenModal before the main-window button that opens the dialog. It then compares Ui.Messages,
''' in order, with the texts expected. Names and ClickRow find rows by the text in grid column 1.
''' NewCity inserts a chained country, state and city through the table adapters. Each name carries
''' a GUID so that it is not expected to match rows left from other runs.
''' </summary>
Public Class LookupTests

    ''' <summary>The names (column 1) the grid shows.</summary>
    Friend Shared Function Names(ByVal grid As DataGridView) As List(Of String)
        ' Every row's column 1 value must be non-null, since ToString is called on it directly.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value.ToString).ToList()
    End Function

    ''' <summary>Clicks the grid row whose column 1 shows text, as the mouse does.</summary>
    Friend Shared Sub ClickRow(ByVal grid As DataGridView, ByVal text As String)
        ' IndexOf gives the first matching row, or -1 when the text is absent, and the assertion
        ' turns that into a readable failure.
        Dim row As Integer = Names(grid).IndexOf(text)
        Assert.True(row >= 0, text & " is not in the grid")
        ' OnCellClick is protected, so it is called by reflection. It raises CellClick with column
        ' 1 of that row, which setting CurrentCell alone would not do.
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(grid, {New DataGridViewCellEventArgs(1, row)})
    End Sub

    ''' <summary>A new country, state and city (the location forms are not part of this area).</summary>
    Private Shared Function NewCity(ByVal name As String) As Integer
        ' Each InsertQuery result, converted to Int32, becomes the parent id of the next insert.
        ' The returned city therefore lies in the new state and country, and all three share the
        ' given name.
        Dim country = Convert.ToInt32(New Global.DocX.DocXDataSetTableAdapters.CountryTableAdapter().InsertQuery(name, ""))
        Dim state = Convert.ToInt32(New Global.DocX.DocXDataSetTableAdapters.StatesTableAdapter().InsertQuery(country, name, ""))
        Return Convert.ToInt32(New Global.DocX.DocXDataSetTableAdapters.CityTableAdapter().InsertQuery(state, name, "", ""))
    End Function

    <Fact>
    Public Sub SchemeGroupIsAddedChangedAndDeleted()
        Dim name As String = "Scheme " & Guid.NewGuid().ToString("N")
        Ui.Run(Sub()
                   ' The handler is registered before the PostType click that opens the dialog. f
                   ' is cast to PostTypes, so any other form arriving here fails the cast.
                   Ui.WhenModal(Sub(f)
                                    Dim d As PostTypes = f
                                    ' newbtn is clicked first so that the following save is the
                                    ' insert behind the "Record Saved" message expected at the
                                    ' end.
                                    d.newbtn.PerformClick()
                                    d.nametxt.Text = name
                                    d.infotxt.Text = "grants"
                                    d.updatbtn.PerformClick()
                                    Assert.Contains(name, Names(d.DataGridView1))
                                    ' Clicking the row loads it into the text boxes, which the
                                    ' remark check on the next line confirms.
                                    ClickRow(d.DataGridView1, name)
                                    Assert.Equal("grants", d.infotxt.Text)
                                    ' Renaming while the row is loaded must update it in place:
                                    ' the old name has to disappear and the second message must be
                                    ' "Record Updated".
                                    d.nametxt.Text = name & " 2"
                                    d.updatbtn.PerformClick()
                                    Assert.Contains(name & " 2", Names(d.DataGridView1))
                                    Assert.DoesNotContain(name, Names(d.DataGridView1))
                                    ' Deletes the renamed row, which is still loaded; the expected
                                    ' messages show a confirmation text before the deletion text.
                                    d.deletebtn.PerformClick()
                                    Assert.DoesNotContain(name & " 2", Names(d.DataGridView1))
                                    d.closebtn.PerformClick()
                                End Sub)
                   Ui.MainWindow().PostType.PerformClick()
                   Assert.Equal({"Record Saved", "Record Updated", "Delete Record, YES, continue!!", "Record Succsesfully Deleted...."}, Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub PostMediumIsAddedChangedAndDeleted()
        Dim name As String = "Medium " & Guid.NewGuid().ToString("N")
        Ui.Run(Sub()
                   Ui.WhenModal(Sub(f)
                                    ' Runs the same cycle as the scheme group test, except that
                                    ' the remark is set only during the update.
                                    Dim d As PostMediums = f
                                    d.newbtn.PerformClick()
                                    d.nametxt.Text = name
                                    d.updatbtn.PerformClick()
                                    ClickRow(d.DataGridView1, name)
                                    d.nametxt.Text = name & " 2"
                                    d.infotxt.Text = "by hand"
                                    d.updatbtn.PerformClick()
                                    Assert.Contains(name & " 2", Names(d.DataGridView1))
                                    Assert.DoesNotContain(name, Names(d.DataGridView1))
                                    d.deletebtn.PerformClick()
                                    Assert.DoesNotContain(name & " 2", Names(d.DataGridView1))
                                    d.closebtn.PerformClick()
                                End Sub)
                   Ui.MainWindow().PostWay.PerformClick()
                   Assert.Equal({"Record Saved", "Record Updated", "Delete Record, YES, continue!!", "Record Succsesfully Deleted...."}, Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub SchemeGroupOfALetterIsNotDeleted()
        Dim name As String = "Scheme " & Guid.NewGuid().ToString("N")
        Ui.Run(Sub()
                   Ui.WhenModal(Sub(f)
                                    Dim d As PostTypes = f
                                    d.nametxt.Text = name
                                    ' Saved without clicking newbtn, yet the expected messages
                                    ' still begin with "Record Saved".
                                    d.updatbtn.PerformClick()
                                    ' A personal inward letter of this scheme group.
                                    Call New Global.DocX.DocXDataSetTableAdapters.InwardRegisterTableAdapter().Insertpersonal(Now, name, Nothing, Now, CInt(d.PID.Text), name, name, name, "", NewCity(name), "", Nothing, 2)
                                    ' Because a letter refers to the group, deletion is refused:
                                    ' "Record Use in Another...." follows the confirmation and the
                                    ' name stays in the grid.
                                    d.deletebtn.PerformClick()
                                    Assert.Contains(name, Names(d.DataGridView1))
                                    d.closebtn.PerformClick()
                                End Sub)
                   Ui.MainWindow().PostType.PerformClick()
                   Assert.Equal({"Record Saved", "Delete Record, YES, continue!!", "Record Use in Another...."}, Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyNamesAreRefused()
        Ui.Run(Sub()
                   ' Works on either dialog by finding its controls by name, including child
                   ' controls. A missing name makes Find return an empty array, and the (0) index
                   ' then throws.
                   Dim refuse = Sub(f As Form)
                                    Dim save As Button = f.Controls.Find("updatbtn", True)(0)
                                    Dim grid As DataGridView = f.Controls.Find("DataGridView1", True)(0)
                                    Dim before As Integer = grid.RowCount
                                    ' The save after newbtn is attempted without typing a name,
                                    ' and the expected messages show that it is taken as empty.
                                    CType(f.Controls.Find("newbtn", True)(0), Button).PerformClick()
                                    save.PerformClick()
                                    Assert.Equal(before, grid.RowCount)
                                    f.Close()
                                End Sub
                   ' Two handlers are registered for the two clicks that follow, in the same order
                   ' as the expected messages.
                   Ui.WhenModal(refuse)
                   Ui.WhenModal(refuse)
                   Ui.MainWindow().PostType.PerformClick()
                   Ui.MainWindow().PostWay.PerformClick()
                   Assert.Equal({"Please Scheme Group Name !!!", "Please Post Medium Name !!!"}, Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub NewSchemeGroupAndPostMediumAreOfferedByALetterDialog()
        Dim scheme As String = "Scheme " & Guid.NewGuid().ToString("N")
        Dim medium As String = "Medium " & Guid.NewGuid().ToString("N")
        Ui.Run(Sub()
                   ' The letter dialog opens on the default country, state and city: some must exist.
                   NewCity(scheme)
                   Dim add = Sub(f As Form, name As String)
                                 f.Controls.Find("nametxt", True)(0).Text = name
                                 CType(f.Controls.Find("updatbtn", True)(0), Button).PerformClick()
                                 f.Close()
                             End Sub
                   Ui.WhenModal(Sub(f) add(f, scheme))
                   Ui.WhenModal(Sub(f) add(f, medium))
                   Dim offered As New List(Of String)
                   Ui.WhenModal(Sub(f)
                                    Dim d As InwardOfficial = f
                                    ' The combos hold DataRowView items, so each entry's text is
                                    ' read from the PostType or PostMedium column. Both go into
                                    ' one list because only containment is checked.
                                    For Each r As DataRowView In d.posttypecmb.Items
                                        offered.Add(r("PostType"))
                                    Next
                                    For Each r As DataRowView In d.postmediumcmb.Items
                                        offered.Add(r("PostMedium"))
                                    Next
                                    d.Close()
                                End Sub)
                   Ui.MainWindow().PostType.PerformClick()
                   Ui.MainWindow().PostWay.PerformClick()
                   ' The third handler reads the InwardOfficial letter dialog that this click
                   ' opens, after both saves have run.
                   Ui.MainWindow().InOfficialPost.PerformClick()
                   Assert.Contains(scheme, offered)
                   Assert.Contains(medium, offered)
               End Sub)
    End Sub
End Class
