' Form for entering or editing one outward-register record with an attached PDF. On load it fills
' the lookup tables, then either clears the fields (GAtr.FrmStatus 0) or loads record GAtr.ID from
' OutwardList's data set, writing its stored PDF to a temporary file for the viewer. STR holds the
' path of the PDF whose bytes are saved, and DSTR the temporary file deleted on close. Save checks
' the fields, shows Progress from a second thread, inserts or updates through OutwardList's table
' adapter and then sets FrmStatus to 1. Changing state, district or city empties the office list;
' a department change or Button1 refills it.
Imports System.IO

Public Class OutwardOfficial
    Dim thread As System.Threading.Thread
    Private GAtr As New GlobAttributes
    ''' <summary>
    ''' Path of the PDF to store; an empty value means nothing is attached, and save refuses to run.
    ''' </summary>
    Dim STR As String
    ''' <summary>
    ''' Path of the temporary PDF written from a loaded record; it stays empty when none was
    ''' written.
    ''' </summary>
    Dim DSTR As String

    Private Sub OutwardOfficial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Only the temporary copy is deleted here; a file picked through NewToolStripButton lives
        ' only in STR and is left on disk.
        If DSTR.ToString() Is String.Empty Then

        Else
            File.Delete(DSTR)
        End If
        Me.Dispose()
    End Sub

    Private Sub OutwardOfficial_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Lets countup set UseWaitCursor and open Progress from its worker thread without a
        ' cross-thread exception.
        Control.CheckForIllegalCrossThreadCalls = False
        TabControl1.SelectedIndex = 0
        Dim Filename As String
        DSTR = String.Empty

        ' The lookups must be filled before the combos below get SelectedValue, or the values find
        ' no item to select.
        Me.OfficeTableAdapter.Fill(Me.DocXDataSet.Office)
        Me.MinistryTableAdapter.Fill(Me.DocXDataSet.Ministry)
        Me.CityTableAdapter.Fill(Me.DocXDataSet.City)
        Me.StatesTableAdapter.Fill(Me.DocXDataSet.States)
        Me.CountryTableAdapter.Fill(Me.DocXDataSet.Country)
        Me.PostTypeTableAdapter.Fill(Me.DocXDataSet.PostType)
        Me.PostMediumTableAdapter.Fill(Me.DocXDataSet.PostMedium)
        ' Under Mono the relation binding sources (state, then city) list the country rows instead of
        ' the related ones; setting their relation again makes them look it up. With no
        ' country there is no parent row to resolve them from, and the lists stay empty anyway.
        If DocXDataSet.Country.Rows.Count > 0 Then
            Me.FKStatesCountryBindingSource.DataMember = String.Empty
            Me.FKStatesCountryBindingSource.DataMember = "FK_States_Country"
            Me.FKCityStatesBindingSource.DataMember = String.Empty
            Me.FKCityStatesBindingSource.DataMember = "FK_City_States"
            ClsFunctions.BindCitiesToStates(FKStatesCountryBindingSource, FKCityStatesBindingSource)
        End If

        ' New record: fields are blanked, and place and ministry start from the defaults held in
        ' GAtr.
        If GAtr.FrmStatus = 0 Then
            outwordtxt.Text = String.Empty
            DateTimePicker1.Value = Now
            docnotxt.Text = String.Empty
            postmediumcmb.SelectedIndex = 0
            datepick.Value = Now
            posttypecmb.SelectedIndex = 0
            infotxt.Text = String.Empty
            PID.Text = String.Empty
            AxAcroPDF1.src = "none"
            STR = String.Empty
            statecmb.SelectedValue = GAtr.Country
            distcombo.SelectedValue = GAtr.State
            citycombo.SelectedValue = GAtr.City
            Departmentcmb.SelectedValue = GAtr.Ministry
        End If
        ' Edit mode reads the row by primary key from OutwardList's table, by column position: 1
        ' and 4 dates, 2 outward number, 3 medium, 5 document number, 6 post type, 7 subject, 8
        ' office, 11 city, 13 PDF bytes.
        If GAtr.FrmStatus = 1 Then
            PID.Text = GAtr.ID
            Dim foundRows As DataRow
            foundRows = OutwardList.DocXDataSet.OutwardRegister.Rows.Find(GAtr.ID)
            DateTimePicker1.Value = CDate(foundRows(1))
            outwordtxt.Text = foundRows(2).ToString()
            postmediumcmb.SelectedValue = foundRows(3)
            datepick.Value = CDate(foundRows(4))
            docnotxt.Text = foundRows(5).ToString()
            posttypecmb.SelectedValue = foundRows(6)
            infotxt.Text = foundRows(7).ToString()
            ' The location row for the saved city gives the values for statecmb (column 2) and
            ' distcombo (column 1), so the parent combos match the city.
            Me.LocationTableAdapter.Fill(Me.DocXDataSet.location, foundRows(11))
            Dim rows As DataRow
            rows = Me.DocXDataSet.location.Rows.Find(foundRows(11))
            statecmb.SelectedValue = rows(2)
            distcombo.SelectedValue = rows(1)
            citycombo.SelectedValue = foundRows(11)
            ' The office's ministry sets Departmentcmb; the office list is then refilled for
            ' department and city, because the combo change handlers above emptied BindingSource4,
            ' and only then is officecombo set.
            Me.OfficeMinistryviewTableAdapter.Fill(Me.DocXDataSet.OfficeMinistryview, foundRows(8))
            Dim rw As DataRow
            rw = Me.DocXDataSet.OfficeMinistryview.Rows.Find(foundRows(8))
            Departmentcmb.SelectedValue = rw(1)
            BindingSource4.DataSource = OfficeTableAdapter.GetDataBy3(Departmentcmb.SelectedValue, citycombo.SelectedValue)
            officecombo.SelectedValue = foundRows(8)
            If foundRows(13) Is DBNull.Value Then

            Else
                ' GetTempFileName creates an empty unique .tmp file; renaming it keeps the name
                ' unique while giving the viewer a .pdf path, e.g. tmp5.tmp becomes tmp5.pdf.
                Filename = System.IO.Path.GetTempFileName
                System.IO.File.Move(Filename, System.IO.Path.ChangeExtension(Filename, ".pdf"))
                Filename = System.IO.Path.ChangeExtension(Filename, ".pdf")
                System.IO.File.WriteAllBytes(Filename, CType(foundRows(13), Byte()))
                DSTR = Filename
                ' Pointing STR at the copy lets an edit be saved without attaching the file again;
                ' the same bytes are written back.
                STR = DSTR
                AxAcroPDF1.src = Filename
            End If

        End If

    End Sub

    Private Sub statecmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statecmb.SelectedIndexChanged
        ' Any location change empties the office list so an office from the old location cannot
        ' stay selected until the list is refilled.
        BindingSource4.DataSource = Nothing

    End Sub

    Private Sub distcombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles distcombo.SelectedIndexChanged
        BindingSource4.DataSource = Nothing
    End Sub

    Private Sub citycombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles citycombo.SelectedIndexChanged
        BindingSource4.DataSource = Nothing

    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Refills the office list for the current department and city, e.g. after the location
        ' combos emptied it.
        BindingSource4.DataSource = OfficeTableAdapter.GetDataBy3(Departmentcmb.SelectedValue, citycombo.SelectedValue)
    End Sub

    Private Sub NewToolStripButton_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripButton.Click
        Dim fileDialog As New OpenFileDialog
        fileDialog.Title = "Please Select a File"
        fileDialog.Filter = "Pdf Bakup files (*.pdf)|*.pdf"
        fileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        If (fileDialog.ShowDialog() = DialogResult.OK) Then
            ' Only the path is kept; the file is read when the record is saved, so it must still
            ' exist then.
            STR = fileDialog.FileName
            AxAcroPDF1.src = fileDialog.FileName
        End If
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteToolStripButton.Click
        ' Save refuses until another file is attached; a temporary copy in DSTR is still deleted
        ' on close.
        AxAcroPDF1.src = "none"
        STR = String.Empty
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        ' Checks run in order and stop at the first failure, which shows a message and moves the
        ' user to the field; nothing is saved.
        If outwordtxt.Text = String.Empty Then
            MsgBox("Please Fill outword Number !!!")
            outwordtxt.Focus()
        ElseIf infotxt.Text = String.Empty Then
            MsgBox("Please Fill Subject !!!")
            infotxt.Focus()
        ElseIf officecombo.Text = String.Empty Or officecombo.Text = DBNull.Value.ToString Then
            MsgBox("Please Select Office First !")
            officecombo.Focus()
        ElseIf STR = String.Empty Then
            MsgBox("Please Attache File !!!")
            ' The attachment is chosen on the second tab, so the form switches there instead of
            ' focusing a control.
            TabControl1.SelectedIndex = 1
        ElseIf posttypecmb.Text = String.Empty Or posttypecmb.Text = DBNull.Value.ToString Then
            MsgBox("Please Select PostType First !")
            posttypecmb.Focus()
        ElseIf postmediumcmb.Text = String.Empty Or postmediumcmb.Text = DBNull.Value.ToString Then
            MsgBox("Please Select Post Medium First !")
            postmediumcmb.Focus()
        Else
            ' Progress runs on its own thread while the save runs here; Finally stops it and
            ' resets the cursor even when the save throws.
            thread = New System.Threading.Thread(AddressOf countup)
            thread.Start()
            Try
            If GAtr.FrmStatus = 0 Then
                Dim fileSize As Long
                Dim myFileInfo As FileInfo
                myFileInfo = New FileInfo(STR)
                fileSize = myFileInfo.Length
                ' The whole file is read using the length taken just before; CInt throws an
                ' overflow for a file over Int32.MaxValue bytes.
                Using fileStream As System.IO.FileStream = New System.IO.FileStream(STR, FileMode.Open, FileAccess.Read)
                Using br1 As System.IO.BinaryReader = New System.IO.BinaryReader(fileStream)

                ' InsertQuery returns the new key, kept in GAtr.ID and shown in PID; the empty
                ' strings and 1 fill columns this form does not edit.
                GAtr.ID = Convert.ToInt32(OutwardList.OutwardRegisterTableAdapter.InsertQuery(DateTimePicker1.Value.Date, outwordtxt.Text.ToString, postmediumcmb.SelectedValue, datepick.Value.Date, docnotxt.Text.ToString, posttypecmb.SelectedValue, infotxt.Text.ToString, officecombo.SelectedValue, String.Empty.ToString, String.Empty.ToString, citycombo.SelectedValue, String.Empty.ToString, br1.ReadBytes(CInt(fileSize)), 1))
                PID.Text = GAtr.ID
                End Using
                End Using

                OutwardList.BindingSource1.DataSource = OutwardList.OutwardRegisterTableAdapter.GetData()
                ' GID records which message to show after the save: 0 for an insert, 1 for an
                ' update.
                GAtr.GID = 0
            End If
            If GAtr.FrmStatus = 1 Then
                Dim fileSize As Long
                Dim myFileInfo As FileInfo
                myFileInfo = New FileInfo(STR)
                fileSize = myFileInfo.Length
                Using fileStream As System.IO.FileStream = New System.IO.FileStream(STR, FileMode.Open, FileAccess.Read)
                Using br1 As System.IO.BinaryReader = New System.IO.BinaryReader(fileStream)

                ' Same values as the insert, with GAtr.ID passed as the last two arguments to pick
                ' the row to change.
                OutwardList.OutwardRegisterTableAdapter.Update(DateTimePicker1.Value.Date, outwordtxt.Text.ToString, postmediumcmb.SelectedValue, datepick.Value.Date, docnotxt.Text.ToString, posttypecmb.SelectedValue, infotxt.Text.ToString, officecombo.SelectedValue, String.Empty.ToString, String.Empty.ToString, citycombo.SelectedValue, String.Empty.ToString, br1.ReadBytes(CInt(fileSize)), 1, GAtr.ID, GAtr.ID)
                End Using
                End Using

                OutwardList.BindingSource1.DataSource = OutwardList.OutwardRegisterTableAdapter.GetData()
                GAtr.GID = 1
            End If
            ' After any save the form is in edit mode, so saving again updates the row just
            ' inserted instead of adding another.
            GAtr.FrmStatus = 1
            Finally
            thread.Abort()
            Me.UseWaitCursor = False
            End Try
            TabControl1.SelectedIndex = 0
            If GAtr.GID = 0 Then
                MsgBox("Record Saved")
            Else
                MsgBox("Record Update Succesfully")
            End If
        End If
    End Sub
    Private Sub countup()
        ' Runs on the worker thread started by save and stays blocked in ShowDialog until that
        ' thread is aborted.
        Me.UseWaitCursor = True
        Try
            Progress.ShowDialog()
        Catch ex As InvalidOperationException
            ' The Abort after the save can come while the form is still being made; My.Forms then
            ' wraps it in this exception, which would end the program.
        End Try
    End Sub

    Private Sub Departmentcmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Departmentcmb.SelectedIndexChanged
        ' The office list depends on both department and city, and it is refilled here whenever
        ' the department changes.
        BindingSource4.DataSource = OfficeTableAdapter.GetDataBy3(Departmentcmb.SelectedValue, citycombo.SelectedValue)
    End Sub
End Class
