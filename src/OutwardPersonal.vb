''' <summary>
''' Records a new outward-post entry for a person, or edits an existing one, with a PDF attachment
''' stored as bytes in the register. On load the form fills the lookup tables. It then either clears
''' the fields (FrmStatus 0) or copies a row from OutwardList's OutwardRegister table, writing that
''' row's PDF to a temporary file so the viewer can show it. The save button checks the fields,
''' shows Progress on a worker thread, inserts or updates the row with the attachment's bytes, and
''' rebinds OutwardList's BindingSource1. STR is the path of the attachment that will be saved, and
''' DSTR is the temporary file made on load, which is deleted when the form closes.
''' </summary>
Public Class OutwardPersonal
    ''' <summary>
    ''' Runs countup so the Progress dialog shows while the save works on the UI thread; it is
    ''' started and aborted in Button3_Click.
    ''' </summary>
    Dim thread As System.Threading.Thread
    Dim GAtr As New GlobAttributes
    ''' <summary>
    ''' The attachment path that Button3_Click reads and stores. While it is empty, saving is
    ''' refused.
    ''' </summary>
    Dim STR As String
    ''' <summary>
    ''' The temporary PDF written during load, or empty if none was written. FormClosed deletes it.
    ''' </summary>
    Dim DSTR As String


    Private Sub OutwardPersonal_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Only the temporary copy made in Load is deleted here. A file the user picked and held in
        ' STR is left on disk.
        If DSTR.ToString IsNot String.Empty Then
            System.IO.File.Delete(DSTR)
        End If

        Me.Dispose()
    End Sub

    Private Sub OutwardPersonal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Turning off cross-thread checks lets countup set UseWaitCursor from the worker thread.
        Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        Me.TabControl1.SelectedIndex = 0
        ' DSTR is reset before anything else, so FormClosed finds it empty when no temporary file
        ' gets created.
        DSTR = String.Empty

        ' The lookup tables are filled before the combo boxes are given values further down,
        ' because those values must exist in the lists.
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
        Me.TabControl1.SelectedIndex = 0

        ' With FrmStatus 0 every field is cleared for a new entry. With FrmStatus 1 the fields are
        ' loaded from the row whose key is GAtr.ID.
        If GAtr.FrmStatus = 0 Then
            '************************   Data
            Me.DateTimePicker1.Value = Now
            Me.Outwordtxt.Text = String.Empty
            Me.postmediumcmb.SelectedIndex = 0
            Me.datepick.Value = Now
            Me.posttypecmb.SelectedIndex = 0
            Me.infotxt.Text = String.Empty
            Me.pnaemtxt.Text = String.Empty
            Me.paddresstxt.Text = String.Empty
            Me.phonetxt.Text = String.Empty
            Me.PID.Text = String.Empty

            ' "none" empties the viewer, the same value DeleteToolStripButton uses.
            Me.AxAcroPDF1.src = "none"

            Me.STR = String.Empty
            ' The values are set country, then state, then city, so each relation binding has
            ' narrowed the next list before that list's value is chosen.
            Me.statecmb.SelectedValue = GAtr.Country
            Me.distcombo.SelectedValue = GAtr.State
            Me.citycombo.SelectedValue = GAtr.City
            '************************ 
        End If
        If GAtr.FrmStatus = 1 Then
            Dim RowS As DataRow
            Dim RowL As DataRow
            Me.PID.Text = GAtr.ID
            ' This looks up the row by primary key in OutwardList's data set. If no row matches,
            ' RowS is Nothing and the next line throws.
            RowS = OutwardList.DocXDataSet.OutwardRegister.Rows.Find(GAtr.ID)
            Me.DateTimePicker1.Value = CType(RowS.Item(1), Date)
            Me.Outwordtxt.Text = RowS.Item(2).ToString
            Me.postmediumcmb.SelectedValue = RowS.Item(3)
            Me.datepick.Value = CType(RowS.Item(4), Date)
            Me.docnotxt.Text = RowS.Item(5).ToString
            Me.posttypecmb.SelectedValue = RowS.Item(6)
            Me.infotxt.Text = RowS.Item(7)
            Me.pnaemtxt.Text = RowS.Item(9).ToString
            Me.paddresstxt.Text = RowS.Item(10).ToString
            Me.phonetxt.Text = RowS.Item(12).ToString

            '************************ L,S,C
            Me.LocationTableAdapter.Fill(Me.DocXDataSet.location, CType(RowS.Item(11), Integer))
            RowL = Me.DocXDataSet.location.Rows.Find(RowS.Item(11))
            Me.statecmb.SelectedValue = RowL.Item(2)
            Me.distcombo.SelectedValue = RowL.Item(1)
            Me.citycombo.SelectedValue = RowS.Item(11)
            '************************ L,S,C


            If RowS.Item(13) IsNot DBNull.Value Then
                Dim _TemporaryFileName As String
                ' GetTempFileName creates an empty file. Renaming it with a .pdf extension, for
                ' example tmp1A.tmp to tmp1A.pdf, lets the viewer open it once the bytes are
                ' written.
                _TemporaryFileName = System.IO.Path.GetTempFileName()
                System.IO.File.Move(_TemporaryFileName, System.IO.Path.ChangeExtension(_TemporaryFileName, ".pdf"))
                _TemporaryFileName = System.IO.Path.ChangeExtension(_TemporaryFileName, ".pdf")
                System.IO.File.WriteAllBytes(_TemporaryFileName, CType(RowS.Item(13), Byte()))

                DSTR = _TemporaryFileName
                ' Setting STR means saving without picking a new file stores the same bytes again.
                STR = DSTR
                AxAcroPDF1.src = _TemporaryFileName
            End If
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The checks run in this order, and the first one that fails stops the save and moves
        ' focus to that field.
        If Me.Outwordtxt.Text = String.Empty Then
            MsgBox("Please Fill Outword Number !!!")
            Me.Outwordtxt.Focus()
            Exit Sub
        End If
        If Me.infotxt.Text = String.Empty Then
            MsgBox("Please Fill Subject !!!")
            Me.infotxt.Focus()
            Exit Sub
        End If
        If Me.pnaemtxt.Text = String.Empty Then
            MsgBox("Please Fill Person Name !!!")
            Me.pnaemtxt.Focus()
            Exit Sub
        End If
        ' DBNull.Value.ToString returns an empty string, so the second test matches the same text
        ' as the first.
        If Me.citycombo.Text = String.Empty Or Me.citycombo.Text = DBNull.Value.ToString Then
            MsgBox("Please Select City First !")
            Me.citycombo.Focus()
            Exit Sub
        End If
        ' An attachment is needed even on update, because both queries write the file's bytes. Tab
        ' 1 is the page where the file is picked.
        If Me.STR = String.Empty Then
            MsgBox("Please Attache File !!!")
            Me.TabControl1.SelectedIndex = 1
            Exit Sub
        End If
        If Me.posttypecmb.Text = String.Empty Or Me.posttypecmb.Text = DBNull.Value.ToString Then
            MsgBox("Please Select PostType First !")
            Me.posttypecmb.Focus()
            Exit Sub
        End If
        If Me.postmediumcmb.Text = String.Empty Or Me.postmediumcmb.Text = DBNull.Value.ToString Then
            MsgBox("Please Select Post Medium First !")
            Me.postmediumcmb.Focus()
            Exit Sub
        End If



        ' The worker thread only displays the dialog. The save itself stays on the UI thread.
        thread = New System.Threading.Thread(AddressOf countup)
        thread.Start()

        Try
        '**************************************** rec Save
        If GAtr.FrmStatus = 0 Then
            Dim _FileInfo As System.IO.FileInfo
            Dim _NumBytes As Long
            Dim _FileStream As System.IO.FileStream
            Dim _BinaryReader As System.IO.BinaryReader
            _FileInfo = New System.IO.FileInfo(Me.STR)

            _NumBytes = _FileInfo.Length
            _FileStream = New System.IO.FileStream(Me.STR, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            _BinaryReader = New System.IO.BinaryReader(_FileStream)
            ' Leaving the Using block closes the file once its bytes have been passed to the
            ' query.
            Using _FileStream
            ' The value returned by InsertPersonal becomes GAtr.ID and is shown in PID, so a later
            ' update targets this row.
            GAtr.ID = Convert.ToInt32(OutwardList.OutwardRegisterTableAdapter.InsertPersonal(Me.DateTimePicker1.Value.Date, Me.Outwordtxt.Text.ToString, Me.postmediumcmb.SelectedValue, Me.datepick.Value.Date, Me.docnotxt.Text.ToString, Me.posttypecmb.SelectedValue, Me.infotxt.Text.ToString, Me.pnaemtxt.Text.ToString, Me.paddresstxt.Text.ToString, CType(Me.citycombo.SelectedValue, Integer), Me.phonetxt.Text.ToString, _BinaryReader.ReadBytes(_NumBytes), 2))

            Me.PID.Text = GAtr.ID
            End Using
            ' Rebinding to fresh GetData makes the list form show the new row.
            OutwardList.BindingSource1.DataSource = OutwardList.OutwardRegisterTableAdapter.GetData
            ' GID 0 selects the "Record Saved" message below.
            GAtr.GID = 0
        End If
        '**************************************** rec Exit


        '************************   Rec Update
        If GAtr.FrmStatus = 1 Then
            Dim _FileInfo As System.IO.FileInfo
            Dim _NumBytes As Long
            Dim _FileStream As System.IO.FileStream
            Dim _BinaryReader As System.IO.BinaryReader

            _FileInfo = New System.IO.FileInfo(Me.STR)

            _NumBytes = _FileInfo.Length

            _FileStream = New System.IO.FileStream(Me.STR, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            _BinaryReader = New System.IO.BinaryReader(_FileStream)
            Using _FileStream
            ' GAtr.ID is passed as both of the last two arguments of UpdateQuery.
            OutwardList.OutwardRegisterTableAdapter.UpdateQuery(Me.DateTimePicker1.Value.Date, Me.Outwordtxt.Text.ToString, Me.postmediumcmb.SelectedValue, Me.datepick.Value.Date, Me.docnotxt.Text.ToString, Me.posttypecmb.SelectedValue, Me.infotxt.Text.ToString, Me.pnaemtxt.Text.ToString, Me.paddresstxt.Text.ToString, CType(Me.citycombo.SelectedValue, Integer), Me.phonetxt.Text.ToString, _BinaryReader.ReadBytes(_NumBytes), 2, CType(GAtr.ID, Integer), CType(GAtr.ID, Integer))


            End Using
            OutwardList.BindingSource1.DataSource = OutwardList.OutwardRegisterTableAdapter.GetData
            ' GID 1 selects the update message below.
            GAtr.GID = 1
        End If
        '************************   Rec Update

        GAtr.FrmStatus = 1
        Finally
        ' Finally runs even when the insert or update throws, so the progress thread is stopped
        ' and the wait cursor cleared. The exception then skips the messages below.
        thread.Abort()
        Me.UseWaitCursor = False
        End Try
        Me.TabControl1.SelectedIndex = 0

        If GAtr.GID = 0 Then
            MsgBox("Record Saved")
        Else
            MsgBox("Record Update Succesfully")
        End If


    End Sub
    Private Sub countup()
        ' This runs on the worker thread, which works only because Load turned off cross-thread
        ' checks.
        Me.UseWaitCursor = True

        Try
            ' ShowDialog blocks this thread until Button3_Click aborts it.
            Progress.ShowDialog()
        Catch ex As InvalidOperationException
            ' The Abort after the save can come while the form is still being made; My.Forms then
            ' wraps it in this exception, which would end the program.
        End Try
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub NewToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        Dim FBR As New OpenFileDialog
        FBR.Title = "Please Select a File"
        ' The filter lists only .pdf files, which the viewer and the stored bytes expect.
        FBR.Filter = "Pdf Bakup files (*.pdf)|*.pdf"
        FBR.InitialDirectory = Environment.GetFolderPath((Environment.SpecialFolder.Personal))
        If FBR.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Picking a file replaces STR but leaves DSTR alone, so the temporary copy from load
            ' is still deleted on close.
            Me.STR = FBR.FileName
            AxAcroPDF1.src = FBR.FileName
        End If
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        ' Clearing STR blocks saving until another file is chosen.
        AxAcroPDF1.src = "none"
        STR = String.Empty
    End Sub

End Class
