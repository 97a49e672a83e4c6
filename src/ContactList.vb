Imports System.IO
''' <summary>
''' Edits contacts one group at a time. Dcombo picks the group, ToolStripButton3 loads that group's
''' contacts into BindingSource1, and the edit fields are saved under the chosen group.
''' GAtr.FrmStatus chooses between insert (0, after Load, New or Delete) and update (1, after Modify
''' or any Save) of the contact whose key is in GAtr.ID.
''' </summary>
Public Class ContactList
    Dim GAtr As New GlobAttributes

    Private Sub ContactList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GAtr.FrmStatus = 0
        ' Groups come from HeadGroupTableAdapter. The combo shows each Head and gives its HID as
        ' SelectedValue, the group key that the queries and saves below use.
        Me.BindingSource2.DataSource = HeadGroupTableAdapter.GetData
        Dcombo.ComboBox.DataSource = BindingSource2
        Dcombo.ComboBox.DisplayMember = "Head"
        Dcombo.ComboBox.ValueMember = "HID"
        Me.DataGridView1.AutoGenerateColumns = False
        ' Loads the contacts of the group the combo first selects. With no groups, SelectedValue
        ' is Nothing and is passed to GetDataBy1 as it is.
        ToolStripButton3.PerformClick()
        ' Bound after BindingSource1 holds the contacts: Mono binds the grid's columns only then.
        Me.DataGridView1.DataSource = BindingSource1
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' The contacts of the chosen group.
        Me.BindingSource1.DataSource = ContactsTableAdapter.GetDataBy1(Dcombo.ComboBox.SelectedValue)
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        GAtr.FrmStatus = 0
        ' Only TextBoxes directly inside Panel1 are cleared; PID and the picture are reset
        ' separately below.
        For Each c As Control In Panel1.Controls
            If TypeOf c Is TextBox Then c.Text = String.Empty
        Next
        Me.PID.Text = String.Empty
        Me.PictureBox1.Image = Nothing
        Me.Salutationtxt.Focus()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        If DataGridView1.RowCount > 0 Then
            ' The grid's rows hold every field of the contact.
            Dim Data As DataRow = CType(BindingSource1.Current, DataRowView).Row
            GAtr.ID = Data("CID")
            GAtr.FrmStatus = 1
            Me.PID.Text = GAtr.ID
            Me.Salutationtxt.Text = Data("Salutation").ToString
            Me.PNametxt.Text = Data("PName").ToString
            Me.Addresstxt.Text = Data("Address").ToString
            Me.Citytxt.Text = Data("City").ToString
            Me.Statetxt.Text = Data("State").ToString
            Me.Pintxt.Text = Data("Pin").ToString
            Me.Clandtxt.Text = Data("Cland").ToString
            Me.CMobtxt.Text = Data("CMob").ToString
            Me.Emailtxt.Text = Data("Email").ToString
            Me.Webtxt.Text = Data("Web").ToString
            Me.SpeOthertxt.Text = Data("SpeOther").ToString
            Me.Notetxt.Text = Data("Note").ToString
            Me.Companytxt.Text = Data("Company").ToString
            Me.Departmenttxt.Text = Data("Department").ToString
            Me.Jobtxt.Text = Data("Job").ToString
            Me.CAddtxt.Text = Data("CAdd").ToString
            Me.CityCtxt.Text = Data("CityC").ToString
            Me.StateCtxt.Text = Data("StateC").ToString
            Me.ZipCtxt.Text = Data("ZipC").ToString
            Me.Countrytxt.Text = Data("Country").ToString
            Me.CPphonetxt.Text = Data("CPphone").ToString
            Me.CAphonetxt.Text = Data("CAphone").ToString
            Me.CWebtxt.Text = Data("CWeb").ToString
            Me.CMailtxt.Text = Data("CMail").ToString
            If IsDBNull(Data("Image")) Then
                Me.PictureBox1.Image = Nothing
            Else
                ' The MemoryStream is left open, as GDI+ needs the source stream for as long as
                ' the image is in use.
                Me.PictureBox1.Image = Image.FromStream(New MemoryStream(CType(Data("Image"), Byte())))
            End If
        End If
    End Sub

    Private Sub Photobtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Photobtn.Click
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            ' Image.FromFile keeps the chosen file locked until the image is disposed. On Save the
            ' picture is re-encoded, not copied from the file.
            Me.PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub updatbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updatbtn.Click
        If Me.PNametxt.Text = String.Empty Then
            MsgBox("Please Contact Name !!!")
            Me.PNametxt.Focus()
            Exit Sub
        End If

        ' Without a picture, Photo stays Nothing and is passed as the photo argument on both
        ' insert and update.
        Dim Photo() As Byte = Nothing
        If Me.PictureBox1.Image IsNot Nothing Then
            Using MemStream As New MemoryStream
                ' Whatever the source format, the stored photo is always PNG bytes.
                Me.PictureBox1.Image.Save(MemStream, Imaging.ImageFormat.Png)
                Photo = MemStream.ToArray
            End Using
        End If

        ' The contact is saved under the group chosen in Dcombo.
        If GAtr.FrmStatus = 0 Then
            ' Arguments follow the adapter's parameter order, not the form's layout. For example,
            ' Pintxt comes before Statetxt, and Photo sits between SpeOthertxt and Departmenttxt.
            GAtr.ID = Convert.ToInt32(ContactsTableAdapter.InsertQuery(Dcombo.ComboBox.SelectedValue, Salutationtxt.Text, PNametxt.Text, Addresstxt.Text, Citytxt.Text, Pintxt.Text, Statetxt.Text, Clandtxt.Text, CMobtxt.Text, Emailtxt.Text, Webtxt.Text, SpeOthertxt.Text, Photo, Departmenttxt.Text, Jobtxt.Text, Companytxt.Text, CityCtxt.Text, StateCtxt.Text, ZipCtxt.Text, Countrytxt.Text, CAddtxt.Text, CPphonetxt.Text, CAphonetxt.Text, CWebtxt.Text, CMailtxt.Text, Notetxt.Text))
            Me.PID.Text = GAtr.ID
            MsgBox("Record Saved")
        ElseIf GAtr.FrmStatus = 1 Then
            ' Uses the same arguments as the insert, with the key passed twice at the end. The
            ' group comes from the combo, so the contact is saved under whichever group is shown
            ' there now.
            ContactsTableAdapter.Update(Dcombo.ComboBox.SelectedValue, Salutationtxt.Text, PNametxt.Text, Addresstxt.Text, Citytxt.Text, Pintxt.Text, Statetxt.Text, Clandtxt.Text, CMobtxt.Text, Emailtxt.Text, Webtxt.Text, SpeOthertxt.Text, Photo, Departmenttxt.Text, Jobtxt.Text, Companytxt.Text, CityCtxt.Text, StateCtxt.Text, ZipCtxt.Text, Countrytxt.Text, CAddtxt.Text, CPphonetxt.Text, CAphonetxt.Text, CWebtxt.Text, CMailtxt.Text, Notetxt.Text, CInt(GAtr.ID), CInt(GAtr.ID))
            MsgBox("Record Updated")
        End If

        ' Reloads the list for the group now in the combo, so a contact just saved under it
        ' appears.
        ToolStripButton3.PerformClick()
        ' A second Save updates the contact just saved.
        GAtr.FrmStatus = 1
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        If DataGridView1.RowCount > 0 Then
            ' Delete takes the key from the grid's first column, while Modify reads CID from the
            ' bound row.
            GAtr.ID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            If MsgBox("Delete Record, YES, continue!!", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
                ContactsTableAdapter.Delete(GAtr.ID)
                MsgBox("Record Succsesfully Deleted....")
                ' Clears the fields and resets FrmStatus to 0 before reloading, so the next Save
                ' does not use the deleted contact's key.
                NewToolStripButton.PerformClick()
                ToolStripButton3.PerformClick()
            End If
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub
End Class
