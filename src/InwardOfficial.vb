' Records an inward-mail entry with an attached PDF, either as a new row or as an edit of an
' existing one, depending on GAtr.FrmStatus (0 new, 1 edit). Load fills the lookup tables, repairs
' the cascading location bindings, and then either clears the fields or copies them from
' InwardList's InwardRegister row with key GAtr.ID. In edit mode Load also writes the stored PDF
' to a temporary file for preview. STR holds the path of the PDF to store, and DSTR holds that
' temporary file, which is deleted when the form closes. Save checks the fields in order, shows
' Progress on a second thread, inserts or updates through InwardList's adapter, refreshes
' InwardList's grid, and leaves the form in edit mode.
Imports System.IO
Public Class InwardOfficial
    ''' <summary>
    ''' Runs countup so the Progress dialog is shown while the save runs on the UI thread; it is
    ''' aborted in the save's Finally block.
    ''' </summary>
    Dim thread As System.Threading.Thread
    ''' <summary>
    ''' GAtr supplies the mode, the record ID and the default location and ministry read at Load,
    ''' and the save writes ID, GID and FrmStatus back to it.
    ''' </summary>
    Dim GAtr As New GlobAttributes
    ''' <summary>
    ''' Path of the PDF to store; empty means nothing is attached, and the save is refused.
    ''' </summary>
    Dim STR As String
    ''' <summary>
    ''' Temporary PDF made in edit mode for the viewer; it stays empty when there is none, because
    ''' Load sets it before anything else can run.
    ''' </summary>
    Dim DSTR As String
    Private Sub InwardOfficial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Only the temporary copy is deleted, never a file the user picked, since the picker sets
        ' STR but not DSTR.
        If DSTR.ToString Is String.Empty Then
        Else
            File.Delete(DSTR)
        End If
    End Sub
    Private Sub InwardOfficial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets countup, on the worker thread, set UseWaitCursor and show Progress on this form.
        CheckForIllegalCrossThreadCalls = False
        TabControl1.SelectedIndex = 0
        DSTR = String.Empty
        ' The lookup tables must be filled before the SelectedValue assignments below, because a
        ' value is matched only against rows that are already loaded.
        PostTypeTableAdapter.Fill(DocXDataSet.PostType)
        PostMediumTableAdapter.Fill(DocXDataSet.PostMedium)
        OfficeTableAdapter.Fill(DocXDataSet.Office)
        MinistryTableAdapter.Fill(DocXDataSet.Ministry)
        CityTableAdapter.Fill(DocXDataSet.City)
        StatesTableAdapter.Fill(DocXDataSet.States)
        CountryTableAdapter.Fill(DocXDataSet.Country)
        ' Under Mono the relation binding sources (state, then city) list the country rows
        ' instead of the related ones; setting their relation again makes them look it up. With no
        ' country there is no parent row to resolve them from, and the lists stay empty anyway.
        If DocXDataSet.Country.Rows.Count > 0 Then
            FKStatesCountryBindingSource.DataMember = String.Empty
            FKStatesCountryBindingSource.DataMember = "FK_States_Country"
            FKCityStatesBindingSource.DataMember = String.Empty
            FKCityStatesBindingSource.DataMember = "FK_City_States"
            ClsFunctions.BindCitiesToStates(FKStatesCountryBindingSource, FKCityStatesBindingSource)
        End If

        If GAtr.FrmStatus = 0 Then
            DateTimePicker1.Value = Now
            inwordtxt.Text = String.Empty
            postmediumcmb.SelectedIndex = 0
            datepick.Value = Now
            posttypecmb.SelectedIndex = 0
            infotxt.Text = String.Empty
            outwordtxt.Text = String.Empty
            PID.Text = String.Empty

            ' "none" empties the PDF viewer, matching an empty STR.
            AxAcroPDF1.src = "none"
            STR = String.Empty

            statecmb.SelectedValue = GAtr.Country
            distcombo.SelectedValue = GAtr.State
            citycombo.SelectedValue = GAtr.City
            Departmentcmb.SelectedValue = GAtr.Ministry
        End If

        If GAtr.FrmStatus = 1 Then
            Dim DSR As DataRow
            ' Find uses the primary key, so the row must already be loaded in InwardList's table.
            DSR = InwardList.DocXDataSet.InwardRegister.Rows.Find(GAtr.ID)

            PID.Text = GAtr.ID
            DateTimePicker1.Value = DSR.Item(1)
            inwordtxt.Text = DSR.Item(2).ToString
            postmediumcmb.SelectedValue = DSR.Item(3)
            datepick.Value = DSR.Item(4)
            posttypecmb.SelectedValue = DSR.Item(5)
            infotxt.Text = DSR.Item(6).ToString
            outwordtxt.Text = DSR.Item(7).ToString

            ' Column 11 is the city id; its location row supplies the parent values for statecmb
            ' (column 2) and distcombo (column 1), which are set before the city so the filtered
            ' city list contains it.
            LocationTableAdapter.Fill(DocXDataSet.location, DSR.Item(11))
            Dim Drowq As DataRow
            Drowq = DocXDataSet.location.Rows.Find(DSR.Item(11))
            statecmb.SelectedValue = Drowq.Item(2)
            distcombo.SelectedValue = Drowq.Item(1)
            citycombo.SelectedValue = DSR.Item(11)

            ' Column 8 is the office id; its OfficeMinistryview row gives the department. The
            ' office list is reloaded afterwards because the location changes above cleared
            ' BindingSource3.
            OfficeMinistryviewTableAdapter.Fill(DocXDataSet.OfficeMinistryview, DSR.Item(8))
            Dim DR As DataRow
            DR = DocXDataSet.OfficeMinistryview.Rows.Find(DSR.Item(8))
            Departmentcmb.SelectedValue = DR.Item(1)
            Me.BindingSource3.DataSource = OfficeTableAdapter.GetDataBy3(Departmentcmb.SelectedValue, citycombo.SelectedValue)
            officecombo.SelectedValue = DSR.Item(8)
            ' Column 13 holds the PDF bytes. GetTempFileName creates a .tmp file, which is renamed
            ' to .pdf so the viewer can open it. STR points at it so a save without a new file
            ' stores the same bytes again.
            If Not DSR.Item(13) Is System.DBNull.Value Then
                Dim fileName As String = Path.GetTempFileName()
                File.Move(fileName, Path.ChangeExtension(fileName, ".pdf"))
                fileName = Path.ChangeExtension(fileName, ".pdf")
                File.WriteAllBytes(fileName, CType(DSR.Item(13), Byte()))
                DSTR = fileName
                STR = DSTR
                AxAcroPDF1.src = fileName
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub statecmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statecmb.SelectedIndexChanged
        ' Changing the location empties the office list so offices from the previous city cannot
        ' be chosen; Departmentcmb or Button1 loads it again.
        BindingSource3.DataSource = Nothing
    End Sub
    Private Sub distcombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles distcombo.SelectedIndexChanged
        BindingSource3.DataSource = Nothing
    End Sub
    Private Sub citycombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles citycombo.SelectedIndexChanged
        BindingSource3.DataSource = Nothing
    End Sub
    Private Sub Departmentcmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Departmentcmb.SelectedIndexChanged
        ' Offices are filtered by both the selected ministry and the selected city.
        Me.BindingSource3.DataSource = OfficeTableAdapter.GetDataBy3(Departmentcmb.SelectedValue, citycombo.SelectedValue)
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Checks run in this order, and only the first failure is reported and focused.
        If inwordtxt.Text = String.Empty Then
            MsgBox("Please Fill Inword Number !")
            inwordtxt.Focus()
        ElseIf infotxt.Text = String.Empty Then
            MsgBox("Please Fill Subject !")
            infotxt.Focus()
        ElseIf officecombo.Text = String.Empty Or officecombo.Text = DBNull.Value.ToString Then
            MsgBox("Please Select Office First !")
            officecombo.Focus()
        ElseIf STR = String.Empty Then
            MsgBox("Please Attache File !")
            ' A missing attachment switches to the second tab instead of focusing a control.
            TabControl1.SelectedIndex = 1
        ElseIf posttypecmb.Text = String.Empty Or posttypecmb.Text = DBNull.Value.ToString Then
            MsgBox("Please Select PostType First !")
            posttypecmb.Focus()
        ElseIf postmediumcmb.Text = String.Empty Or postmediumcmb.Text = DBNull.Value.ToString Then
            MsgBox("Please Select Post Medium First !")
            postmediumcmb.Focus()
        Else
            ' The Progress dialog runs on its own thread because the UI thread is blocked by the
            ' database call.
            thread = New System.Threading.Thread(AddressOf Me.countup)
            thread.Start()
            Try
            If GAtr.FrmStatus = 0 Then
                Dim FinfoO As New FileInfo(STR)
                Dim numBytesO As Long = FinfoO.Length
                ' The whole file becomes one byte array; casting the Long length to Integer throws
                ' OverflowException for files of 2 GB or more.
                Using FSO As New FileStream(STR, FileMode.Open, FileAccess.Read)
                Using BRO As New BinaryReader(FSO)
                ' InsertQuery's return value becomes the new ID, shown in PID, so the next save
                ' updates this row instead of inserting another.
                GAtr.ID = Convert.ToInt32(InwardList.InwardRegisterTableAdapter.InsertQuery(DateTimePicker1.Value.Date, inwordtxt.Text.ToString, postmediumcmb.SelectedValue, datepick.Value.Date, posttypecmb.SelectedValue, infotxt.Text.ToString, outwordtxt.Text.ToString, officecombo.SelectedValue, String.Empty.ToString, String.Empty.ToString, citycombo.SelectedValue, String.Empty.ToString, BRO.ReadBytes(CType(numBytesO, Integer)), 1))
                PID.Text = GAtr.ID
                End Using
                End Using
                ' Rebinds InwardList's grid to fresh data so it shows the saved row.
                InwardList.BindingSource1.DataSource = InwardList.InwardRegisterTableAdapter.GetData()
                ' GID selects the closing message: 0 means saved, 1 means updated.
                GAtr.GID = 0
            End If
            If GAtr.FrmStatus = 1 Then
                Dim FinfoO As New FileInfo(STR)
                Dim numBytesO As Long = FinfoO.Length
                Using FSO As New FileStream(STR, FileMode.Open, FileAccess.Read)
                Using BRO As New BinaryReader(FSO)

                ' Sends the same column values as the insert, with GAtr.ID passed for both of the
                ' last two parameters to identify the row.
                InwardList.InwardRegisterTableAdapter.Update(DateTimePicker1.Value.Date, inwordtxt.Text.ToString, postmediumcmb.SelectedValue, datepick.Value.Date, posttypecmb.SelectedValue, infotxt.Text.ToString, outwordtxt.Text.ToString, officecombo.SelectedValue, String.Empty.ToString, String.Empty.ToString, citycombo.SelectedValue, String.Empty.ToString, BRO.ReadBytes(CType(numBytesO, Integer)), 1, GAtr.ID, GAtr.ID)

                End Using
                End Using
                InwardList.BindingSource1.DataSource = InwardList.InwardRegisterTableAdapter.GetData()
                GAtr.GID = 1
            End If
            ' The form stays in edit mode after the first insert, so clicking save again cannot
            ' create a duplicate.
            GAtr.FrmStatus = 1
            Finally
            ' Aborting ends countup and its modal dialog; the wait cursor that countup turned on
            ' is reset here.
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
    ''' <summary>
    ''' Runs on the worker thread; ShowDialog blocks until the thread is aborted.
    ''' </summary>
    Private Sub countup()
        Me.UseWaitCursor = True
        Try
            Progress.ShowDialog()
        Catch ex As InvalidOperationException
            ' The Abort after the save can come while the form is still being made; My.Forms then
            ' wraps it in this exception, which would end the program.
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Reloads the office list on demand for the current ministry and city.
        BindingSource3.DataSource = OfficeTableAdapter.GetDataBy3(Departmentcmb.SelectedValue, citycombo.SelectedValue)

    End Sub

    Private Sub NewToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        Dim file As OpenFileDialog = New OpenFileDialog()
        file.Title = "Please Select a File"
        file.Filter = "Pdf Bakup files (*.pdf)|*.pdf"
        file.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        If file.ShowDialog() = DialogResult.OK Then
            ' STR now points at the user's own file, while DSTR keeps the temporary copy for
            ' deletion on close.
            STR = file.FileName
            AxAcroPDF1.src = file.FileName
        End If


    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        ' Clearing STR makes the save refuse until another PDF is attached.
        AxAcroPDF1.src = "none"
        STR = String.Empty
    End Sub

End Class
