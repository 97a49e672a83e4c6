''' <summary>
''' Lets the user add or edit one country record, with the form's mode held in GAtr.FrmStatus: 0
''' starts with empty fields, 1 loads the row whose key is GAtr.ID from CountryList's dataset.
''' Saving inserts or updates through CountryList's table adapter and then reloads that form's list.
''' After any save the mode becomes 1, so later saves update the same record.
''' </summary>
Public Class Country
    Private GAtr As New GlobAttributes
    Private Sub Country_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If GAtr.FrmStatus = 0 Then
            Me.PID.Text = String.Empty
            Me.nametxt.Text = String.Empty
            Me.infotxt.Text = String.Empty
        End If

        If GAtr.FrmStatus = 1 Then
            Me.PID.Text = GAtr.ID
            ' The ID must match a row key here, since Find returns Nothing for a missing key and
            ' the column reads would then fail.
            Dim Data As DataRow = My.Forms.CountryList.DocXDataSet.Country.Rows.Find(GAtr.ID)
            Me.nametxt.Text = Data(1).ToString
            Me.infotxt.Text = Data(2).ToString
        End If
    End Sub

    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        Me.Close()
    End Sub

    Private Sub updatbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updatbtn.Click
        If Me.nametxt.Text = String.Empty Then
            MsgBox("Please State Name !!!")
            Me.nametxt.Focus()
            Exit Sub
        End If

        If GAtr.FrmStatus = 0 Then
            ' The insert's return value becomes the new ID, which later updates use.
            GAtr.ID = Convert.ToInt32(My.Forms.CountryList.CountryTableAdapter.InsertQuery(Me.nametxt.Text, Me.infotxt.Text))
            Me.PID.Text = GAtr.ID
            MsgBox("Record Saved")
        End If

        If GAtr.FrmStatus = 1 Then
            ' The same ID is passed twice, once as the new key and once as the original key that
            ' selects the row.
            My.Forms.CountryList.CountryTableAdapter.Update(Me.nametxt.Text, Me.infotxt.Text, CInt(GAtr.ID), CInt(GAtr.ID))
            MsgBox("Record Updated")
        End If

        My.Forms.CountryList.BindingSource1.DataSource = My.Forms.CountryList.CountryTableAdapter.GetData
        ' Without this switch a second click would insert a duplicate country.
        GAtr.FrmStatus = 1
    End Sub
End Class
