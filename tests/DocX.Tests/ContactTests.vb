Imports Xunit

Public Class ContactTests
    ''' <summary>
    ''' Opens the group list with the main window's button and returns the instance that Ui.Forms
    ''' exposes after the click, so later steps act on that form.
    ''' </summary>
    Private Shared Function Groups() As Global.DocX.ContactGroupList
        Ui.MainWindow().ContactGroups.PerformClick()
        Return Ui.Forms.ContactGroupList
    End Function

    Private Shared Function Contacts() As Global.DocX.ContactList
        Ui.MainWindow().Contacts.PerformClick()
        Return Ui.Forms.ContactList
    End Function

    ''' <summary>Raises a dashboard link's LinkClicked, as a click on it does.</summary>
    Private Shared Sub Follow(ByVal link As LinkLabel)
        ' OnLinkClicked is protected, so reflection calls it with the label's first Link; a label
        ' with no links fails at Links(0).
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Makes the grid row whose first cell is id the current one; false when absent.</summary>
    Private Shared Function Pick(ByVal grid As DataGridView, ByVal id As Object) As Boolean
        For Each row As DataGridViewRow In grid.Rows
            ' Both sides go through CStr, so a numeric ID in the cell matches the ID text read
            ' back from PID.Text.
            If CStr(row.Cells(0).Value) = CStr(id) Then
                ' Setting CurrentCell also moves CurrentRow, which the Modify and Delete steps and
                ' the asserts on CurrentRow read.
                grid.CurrentCell = row.Cells(0)
                Return True
            End If
        Next
        Return False
    End Function

    Private Shared Function Names(ByVal grid As DataGridView) As List(Of String)
        ' Reads column 1 of every row as text; in both the group and contact grids the name is
        ' checked there.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToList()
    End Function

    ''' <summary>Adds a group through ContactGroupList and returns its ID.</summary>
    Private Shared Function AddGroup(ByVal name As String) As String
        ' The new group's ID is taken from PID after saving, so this works only when the save
        ' fills PID.
        Dim f = Groups()
        f.NewToolStripButton.PerformClick()
        f.nametxt.Text = name
        f.infotxt.Text = "remark of " & name
        f.updatbtn.PerformClick()
        Return f.PID.Text
    End Function

    ''' <summary>Opens ContactList on the group and adds a contact with only a name; returns its ID.</summary>
    Private Shared Function AddContact(ByVal group As String, ByVal name As String) As String
        Dim f = Contacts()
        ' The group is chosen before New so the contact is saved under it; CInt turns the ID text
        ' from PID back into a number before selecting it.
        f.Dcombo.ComboBox.SelectedValue = CInt(group)
        f.NewToolStripButton.PerformClick()
        f.PNametxt.Text = name
        f.updatbtn.PerformClick()
        Return f.PID.Text
    End Function

    <Fact>
    Public Sub AddsAGroup()
        Ui.Run(Sub()
                   Dim f = Groups()
                   f.NewToolStripButton.PerformClick()
                   f.nametxt.Text = "Friends A1"
                   f.infotxt.Text = "old school"
                   f.updatbtn.PerformClick()
                   Assert.Contains("Record Saved", Ui.Messages)
                   ' Finding the saved ID in the grid shows the list was refilled with the new
                   ' row; cells 1 and 2 hold the name and the remark.
                   Assert.True(Pick(f.DataGridView1, f.PID.Text))
                   Assert.Equal("Friends A1", f.DataGridView1.CurrentRow.Cells(1).Value)
                   Assert.Equal("old school", f.DataGridView1.CurrentRow.Cells(2).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChangesAGroup()
        Ui.Run(Sub()
                   Dim id = AddGroup("Family B1")
                   ' Reaches the group list through a dashboard link rather than the toolbar
                   ' button that AddGroup uses.
                   Follow(Ui.MainWindow().LinkLabel16)
                   Dim f = Ui.Forms.ContactGroupList
                   Assert.True(Pick(f.DataGridView1, id))
                   f.ModifyToolStripButton.PerformClick()
                   ' Modify must load the picked row into the editor before the name is changed.
                   Assert.Equal("Family B1", f.nametxt.Text)
                   f.nametxt.Text = "Family B2"
                   f.updatbtn.PerformClick()
                   Assert.Contains("Record Updated", Ui.Messages)
                   Assert.Contains("Family B2", Names(f.DataGridView1))
                   ' The two checks together show the row was renamed, not a second row added.
                   Assert.DoesNotContain("Family B1", Names(f.DataGridView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletesAGroup()
        Ui.Run(Sub()
                   Dim id = AddGroup("Clubs C1")
                   Dim f = Groups()
                   Assert.True(Pick(f.DataGridView1, id))
                   f.DeleteToolStripButton.PerformClick()
                   Assert.Contains("Record Succsesfully Deleted....", Ui.Messages)
                   ' The ID must be gone from the grid, so the list is refilled after the delete.
                   Assert.False(Pick(f.DataGridView1, id))
               End Sub)
    End Sub

    <Fact>
    Public Sub KeepsAGroupThatHasContacts()
        Ui.Run(Sub()
                   Dim id = AddGroup("Doctors D1")
                   ' A group that has a contact must refuse deletion with the in-use message and
                   ' stay listed.
                   AddContact(id, "Dr. Rao D1")
                   Dim f = Groups()
                   Assert.True(Pick(f.DataGridView1, id))
                   f.DeleteToolStripButton.PerformClick()
                   Assert.Contains("Record Use in Another....", Ui.Messages)
                   Assert.True(Pick(f.DataGridView1, id))
               End Sub)
    End Sub

    <Fact>
    Public Sub RefusesAGroupWithoutName()
        Ui.Run(Sub()
                   Dim f = Groups()
                   f.NewToolStripButton.PerformClick()
                   f.infotxt.Text = "no name E1"
                   f.updatbtn.PerformClick()
                   ' Comparing the whole array shows the name warning is the only message, so no
                   ' save message appeared; PID staying empty shows nothing was saved.
                   Assert.Equal({"Please Group Name !!!"}, Ui.Messages.ToArray())
                   Assert.Equal("", f.PID.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AddsAContactToAGroup()
        Ui.Run(Sub()
                   Dim group = AddGroup("Suppliers F1")
                   Follow(Ui.MainWindow().LinkLabel15)
                   Dim f = Ui.Forms.ContactList
                   f.Dcombo.ComboBox.SelectedValue = CInt(group)
                   f.NewToolStripButton.PerformClick()
                   ' Every TextBox placed directly in Panel1 gets a value made from its own name,
                   ' so the check below covers all those fields without listing them; boxes nested
                   ' deeper are not included.
                   Dim boxes = f.Panel1.Controls.OfType(Of TextBox).ToList()
                   For Each t In boxes
                       t.Text = t.Name & " F1"
                   Next
                   ' A 3 by 2 bitmap gives a picture whose size can be checked after it comes back
                   ' from the database.
                   f.PictureBox1.Image = New Drawing.Bitmap(3, 2)
                   f.updatbtn.PerformClick()
                   Assert.Contains("Record Saved", Ui.Messages)
                   ' Read back from the list, which is refilled from the database.
                   Dim id = f.PID.Text
                   ' New is pressed before Modify, so the values checked below must come from
                   ' reloading the picked row, not from what was typed.
                   f.NewToolStripButton.PerformClick()
                   Assert.True(Pick(f.DataGridView1, id))
                   f.ModifyToolStripButton.PerformClick()
                   For Each t In boxes
                       Assert.Equal(t.Name & " F1", t.Text)
                   Next
                   Assert.Equal(New Drawing.Size(3, 2), f.PictureBox1.Image.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChangesAContact()
        Ui.Run(Sub()
                   ' AddContact leaves ContactList open on the new group, so its grid already
                   ' lists the new contact.
                   Dim id = AddContact(AddGroup("Press G1"), "Reporter G1")
                   Dim f = Ui.Forms.ContactList
                   Assert.True(Pick(f.DataGridView1, id))
                   f.ModifyToolStripButton.PerformClick()
                   f.PNametxt.Text = "Editor G1"
                   f.CMobtxt.Text = "98200 00001"
                   f.updatbtn.PerformClick()
                   Assert.Contains("Record Updated", Ui.Messages)
                   Assert.True(Pick(f.DataGridView1, id))
                   Assert.Equal("Editor G1", f.DataGridView1.CurrentRow.Cells(1).Value)
                   ' Cell 1 holds the name and cell 2 the mobile number.
                   Assert.Equal("98200 00001", f.DataGridView1.CurrentRow.Cells(2).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub FindsAContactUnderItsGroupOnly()
        Ui.Run(Sub()
                   Dim other = AddGroup("Lawyers H2")
                   Dim group = AddGroup("Bankers H1")
                   Dim id = AddContact(group, "Banker H1")
                   Dim f = Contacts()
                   ' ToolStripButton3 reloads the grid for the group in the combo; with the other
                   ' group chosen the contact must not appear.
                   f.Dcombo.ComboBox.SelectedValue = CInt(other)
                   f.ToolStripButton3.PerformClick()
                   Assert.False(Pick(f.DataGridView1, id))
                   f.Dcombo.ComboBox.SelectedValue = CInt(group)
                   f.ToolStripButton3.PerformClick()
                   ' The exact array is expected because the group was created in this test and
                   ' holds only this contact.
                   Assert.Equal({"Banker H1"}, Names(f.DataGridView1).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletesAContact()
        Ui.Run(Sub()
                   Dim id = AddContact(AddGroup("Vendors J1"), "Vendor J1")
                   Dim f = Ui.Forms.ContactList
                   Assert.True(Pick(f.DataGridView1, id))
                   f.DeleteToolStripButton.PerformClick()
                   Assert.Contains("Record Succsesfully Deleted....", Ui.Messages)
                   Assert.False(Pick(f.DataGridView1, id))
               End Sub)
    End Sub

    <Fact>
    Public Sub RefusesAContactWithoutName()
        Ui.Run(Sub()
                   Dim group = AddGroup("Misc K1")
                   Dim f = Contacts()
                   f.Dcombo.ComboBox.SelectedValue = CInt(group)
                   ' Loading the new, empty group first means the row count below counts only this
                   ' group.
                   f.ToolStripButton3.PerformClick()
                   f.NewToolStripButton.PerformClick()
                   f.CMobtxt.Text = "98200 00002"
                   f.updatbtn.PerformClick()
                   ' Last is checked, not the whole list, because AddGroup has already added its
                   ' own save message.
                   Assert.Equal("Please Contact Name !!!", Ui.Messages.Last())
                   ' No rows shows that the contact without a name was not saved under the group.
                   Assert.Equal(0, f.DataGridView1.RowCount)
               End Sub)
    End Sub
End Class
