' Edits one inward register record for a person. Load either clears the fields for a new entry or,
' when GAtr.FrmStatus is 1, fills them from the InwardList form's InwardRegister row with ID
' GAtr.ID and writes that row's stored PDF to a temp file for the viewer. STR holds the path of
' the PDF to save: the file picker or that temp file sets it, and the delete button clears it.
' DSTR holds only the temp file, so closing the form can delete it. Save checks the fields, shows
' a progress dialog on a second thread, inserts or updates the row with the file's bytes, then
' reloads InwardList's binding source.
Imports System.IO
Imports System.Threading

Public Class InwardPersonal
    ''' <summary>
    ''' Runs countup, which shows the progress dialog while Save writes to the database.
    ''' </summary>
    Dim thread As Thread
    Dim GAtr As New GlobAttributes
    ''' <summary>
    ''' Path of the PDF that Save will store, or empty when no file is attached.
    ''' </summary>
    Dim STR As String
    ''' <summary>
    ''' Temp file made from a stored PDF; it is never set to a path the user picked.
    ''' </summary>
    Dim DSTR As String


    Private Sub InwardPersonal_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Load sets DSTR to empty first and only later to a temp path, so this deletes nothing
        ' unless an existing record's PDF was written out.
        If DSTR.ToString Is String.Empty Then
        Else
            File.Delete(DSTR)
        End If

    End Sub

    Private Sub InwardPersonal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets countup set UseWaitCursor from the progress thread without raising the cross-thread
        ' exception.
        Control.CheckForIllegalCrossThreadCalls = False
        TabControl1.SelectedIndex = 0
        ' Must be set before the form can close, since FormClosed calls DSTR.ToString.
        DSTR = String.Empty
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

        If GAtr.FrmStatus = 0 Then
            DateTimePicker1.Value = Now
            inwordtxt.Text = String.Empty
            postmediumcmb.SelectedIndex = 0
            datepick.Value = Now
            posttypecmb.SelectedIndex = 0
            infotxt.Text = String.Empty
            pnaemtxt.Text = String.Empty
            paddresstxt.Text = String.Empty
            phonetxt.Text = String.Empty
            PID.Text = String.Empty
            AxAcroPDF1.src = "none"
            STR = String.Empty
            statecmb.SelectedValue = GAtr.Country
            distcombo.SelectedValue = GAtr.State
            citycombo.SelectedValue = GAtr.City
        End If

        If GAtr.FrmStatus = 1 Then
            ' Find looks the row up by primary key in InwardList's dataset, so that form must
            ' already hold it. Columns are read by position: 11 is the city ID and 13 the PDF
            ' bytes.
            Dim Rw As DataRow = InwardList.DocXDataSet.InwardRegister.Rows.Find(GAtr.ID)
            Dim loc As DataRow
            PID.Text = Rw(0)
            DateTimePicker1.Value = Rw(1)
            inwordtxt.Text = Rw(2).ToString
            postmediumcmb.SelectedValue = Rw(3)
            datepick.Value = Rw(4)
            posttypecmb.SelectedValue = Rw(5)
            infotxt.Text = Rw(6).ToString
            pnaemtxt.Text = Rw(9).ToString
            paddresstxt.Text = Rw(10).ToString
            phonetxt.Text = Rw(12).ToString
            ' Fills location with just this city's row and then finds it by the same key; loc(2)
            ' goes to the state combo and loc(1) to the district combo.
            Me.LocationTableAdapter.Fill(Me.DocXDataSet.location, CType(Rw(11), Integer))
            loc = Me.DocXDataSet.location.Rows.Find(Rw(11))
            statecmb.SelectedValue = loc(2)
            distcombo.SelectedValue = loc(1)
            citycombo.SelectedValue = Rw(11)

            ' With no stored PDF, STR stays empty and Save will ask for an attachment.
            If Not (Rw(13) Is DBNull.Value) Then
                ' GetTempFileName creates an empty .tmp file, and the move gives the viewer a .pdf
                ' name in the same folder, for example tmp3F2.tmp becomes tmp3F2.pdf.
                Dim pdfFile As String = Path.GetTempFileName
                File.Move(pdfFile, Path.ChangeExtension(pdfFile, ".pdf"))
                pdfFile = Path.ChangeExtension(pdfFile, ".pdf")
                File.WriteAllBytes(pdfFile, CType(Rw(13), Byte()))
                DSTR = pdfFile
                ' Pointing STR at the same file means saving without picking a new PDF stores the
                ' old bytes again.
                STR = DSTR
                AxAcroPDF1.src = pdfFile
            End If

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Each check stops at the first missing value and focuses its control; the attachment
        ' check switches to tab 1 instead.
        If inwordtxt.Text = String.Empty Then
            MsgBox("Please Fill Inword Number !")
            inwordtxt.Focus()
            Exit Sub
        End If
        If infotxt.Text = String.Empty Then
            MsgBox("Please Fill Subject !")
            infotxt.Focus()
            Exit Sub
        End If
        If pnaemtxt.Text = String.Empty Then
            MsgBox("Please Fill Person Name !")
            pnaemtxt.Focus()
            Exit Sub
        End If
        If citycombo.Text = String.Empty Or citycombo.Text = DBNull.Value.ToString Then
            MsgBox("Please Select City First !")
            citycombo.Focus()
            Exit Sub
        End If
        If STR = String.Empty Then
            MsgBox("Please Attache File !")
            TabControl1.SelectedIndex = 1
            Exit Sub
        End If
        If posttypecmb.Text = String.Empty Or posttypecmb.Text = DBNull.Value.ToString Then
            MsgBox("Please Select PostType First !")
            posttypecmb.Focus()
            Exit Sub
        End If
        If postmediumcmb.Text = String.Empty Or postmediumcmb.Text = DBNull.Value.ToString Then
            MsgBox("Please Select Post Medium First !")
            postmediumcmb.Focus()
            Exit Sub
        End If


        ' The dialog runs on its own thread so it stays up while the save blocks this one.
        thread = New Thread(AddressOf countup)
        thread.Start()

        Try
        If GAtr.FrmStatus = 0 Then
            ' The whole file is read with one ReadBytes call. A file longer than Integer.MaxValue
            ' bytes makes the Integer cast throw OverflowException, which Finally does not catch.
            Dim Fs As FileInfo = New FileInfo(STR)
            Dim FSize As Long = Fs.Length

            Using Fstream As FileStream = New FileStream(STR, FileMode.Open, FileAccess.Read)
            Using Br As BinaryReader = New BinaryReader(Fstream)

            ' The value the insert returns becomes the new record's ID, and PID shows it.
            GAtr.ID = Convert.ToInt32(InwardList.InwardRegisterTableAdapter.Insertpersonal(DateTimePicker1.Value.Date, inwordtxt.Text.ToString, CType(postmediumcmb.SelectedValue, Nullable(Of Integer)), datepick.Value.Date, CType(posttypecmb.SelectedValue, Nullable(Of Integer)), infotxt.Text.ToString, String.Empty.ToString, pnaemtxt.Text.ToString, paddresstxt.Text.ToString, CType(citycombo.SelectedValue, Integer), phonetxt.Text.ToString, Br.ReadBytes(CType(FSize, Integer)), 2))
            PID.Text = CType(GAtr.ID, String)

            End Using
            End Using

            InwardList.BindingSource1.DataSource = InwardList.InwardRegisterTableAdapter.GetData
            ' GID picks which message is shown after Finally: 0 for a new record, 1 for an update.
            GAtr.GID = 0
        End If

        If GAtr.FrmStatus = 1 Then

            Dim Fs As FileInfo = New FileInfo(STR)
            Dim FSize As Long = Fs.Length

            Using Fstream As FileStream = New FileStream(STR, FileMode.Open, FileAccess.Read)
            Using Br As BinaryReader = New BinaryReader(Fstream)

            ' GAtr.ID is passed as both of the last two arguments, so the update targets the
            ' record loaded or just inserted.
            InwardList.InwardRegisterTableAdapter.UpdateQuery(DateTimePicker1.Value.Date, inwordtxt.Text.ToString, CType(postmediumcmb.SelectedValue, Nullable(Of Integer)), datepick.Value.Date, CType(posttypecmb.SelectedValue, Nullable(Of Integer)), infotxt.Text.ToString, String.Empty.ToString, pnaemtxt.Text.ToString, paddresstxt.Text.ToString, CType(citycombo.SelectedValue, Integer), phonetxt.Text.ToString, Br.ReadBytes(CType(FSize, Integer)), 2, CType(GAtr.ID, Integer), CType(GAtr.ID, Integer))

            End Using
            End Using

            InwardList.BindingSource1.DataSource = InwardList.InwardRegisterTableAdapter.GetData
            GAtr.GID = 1
        End If

        ' After an insert the form switches to edit mode, so pressing Save again updates that row
        ' instead of adding a second one.
        GAtr.FrmStatus = 1
        Finally
        ' Runs even when the save throws, closing the progress thread and resetting the cursor;
        ' the messages below are shown only on success.
        thread.Abort()
        Me.UseWaitCursor = False
        End Try
        TabControl1.SelectedIndex = 0
        If GAtr.GID = 0 Then
            MsgBox("Record Saved")
        Else
            MsgBox("Record Update Succesfully")
        End If

    End Sub
    ''' <summary>
    ''' Runs on the thread started in Button3_Click; ShowDialog blocks that thread until it is
    ''' aborted.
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

    Private Sub NewToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        Dim openDlg As New OpenFileDialog()
        openDlg.Title = "Please Select a File"
        openDlg.Filter = "Pdf Bakup files (*.pdf)|*.pdf"
        openDlg.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' Cancelling leaves STR and the viewer as they were.
        If openDlg.ShowDialog() = DialogResult.OK Then
            STR = openDlg.FileName
            AxAcroPDF1.src = openDlg.FileName
        End If
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        ' With STR empty, Save refuses until a new file is chosen; DSTR is untouched, so a temp
        ' file is still deleted on close.
        AxAcroPDF1.src = "none"
        STR = String.Empty
    End Sub

End Class
