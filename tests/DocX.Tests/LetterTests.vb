Imports System.Data.SqlClient
Imports System.IO
Imports DocX.DocXDataSetTableAdapters

''' <summary>
''' What the letter and register tests share: the rows a letter needs (made with plain SQL, as
''' their own forms are tested elsewhere), letters made through the register adapters, PDF files,
''' and the driving of the letter dialogs, which open more modal windows of their own.
''' </summary>
Friend Class Place
    ''' <summary>
    ''' Eight hex characters of a fresh GUID mark every row and number this Place makes, so the
    ''' asserts and the COUNT checks on InwardNo or OutwardNo see only this test's rows.
    ''' </summary>
    Public ReadOnly Tag As String = Guid.NewGuid().ToString("N").Substring(0, 8)
    ''' <summary>
    ''' IDs of the rows made in the constructor; each gets Scalar's Object result, the
    ''' SCOPE_IDENTITY of its insert, converted to Integer on assignment, which compiles only with
    ''' Option Strict Off.
    ''' </summary>
    Public ReadOnly Country, State, City, Ministry, Office, PostType, PostMedium As Integer

    ''' <summary>
    ''' Runs once before the first Place is made, so the connection string is set even when a test
    ''' makes its Place before calling Ui.Run itself.
    ''' </summary>
    Shared Sub New()
        ' The first Ui.Run sets this run's connection string, which the setup below uses too.
        Ui.Run(Sub() Return)
    End Sub

    Public Sub New()
        ' Parents are inserted before children: each later row takes an earlier ID as its foreign
        ' key (state under country, city under state, office under ministry and city).
        Country = Scalar("INSERT INTO Country (Name) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Country " & Tag)
        State = Scalar("INSERT INTO States (CountryID, StatName) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", Country, "State " & Tag)
        City = Scalar("INSERT INTO City (StateID, Name) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", State, "City " & Tag)
        Ministry = Scalar("INSERT INTO Ministry (Name) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Ministry " & Tag)
        Office = Scalar("INSERT INTO Office (MinistryID, Name, CityID) VALUES (@p0, @p1, @p2); SELECT SCOPE_IDENTITY()", Ministry, "Office " & Tag, City)
        PostType = Scalar("INSERT INTO PostType (PostType) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Group " & Tag)
        PostMedium = Scalar("INSERT INTO PostMedium (PostMedium) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Medium " & Tag)
    End Sub

    Public Shared Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using con As New SqlConnection(Global.DocX.My.MySettings.Default.DocXConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Shared Function Pdf(ByVal text As String) As String
        ' Writes a small text file that begins with a PDF header and ends with the given text, so
        ' a test can later read back which attachment a viewer shows; the GUID in the name keeps
        ' the files apart.
        Dim file As String = Path.Combine(Path.GetTempPath(), "letter-" & Guid.NewGuid().ToString("N") & ".pdf")
        IO.File.WriteAllText(file, "%PDF-1.4 " & text)
        Return file
    End Function

    ''' <summary>
    ''' Makes a letter through the register adapter, bypassing the dialogs, so the change tests
    ''' start from a known row. letterType 1 uses InsertQuery for an official letter with an office
    ''' and empty person fields; any other value uses Insertpersonal with a person, address and
    ''' phone. The last argument stores the type as 1 or 2, and the query result, converted to
    ''' Integer, is used as the row ID.
    ''' </summary>
    Public Function Inward(ByVal letterType As Integer, Optional ByVal entry As Date = #1/2/2020#) As Integer
        Dim a As New InwardRegisterTableAdapter
        If letterType = 1 Then
            ' The same date fills both date arguments; the attachment holds just the tag, so Shown
            ' later reads "%PDF-1.4 " followed by the tag.
            Return CInt(a.InsertQuery(entry, "IN-" & Tag, PostMedium, entry, PostType, "Subject " & Tag, "OUT-" & Tag, Office, "", "", City, "", IO.File.ReadAllBytes(Pdf(Tag)), 1))
        End If
        Return CInt(a.Insertpersonal(entry, "IN-" & Tag, PostMedium, entry, PostType, "Subject " & Tag, "", "Person " & Tag, "Street " & Tag, City, "555", IO.File.ReadAllBytes(Pdf(Tag)), 2))
    End Function

    ''' <summary>
    ''' Works as Inward does, but for OutwardRegister, with a document number and the adapter's own
    ''' argument order.
    ''' </summary>
    Public Function Outward(ByVal letterType As Integer, Optional ByVal entry As Date = #1/2/2020#) As Integer
        Dim a As New OutwardRegisterTableAdapter
        If letterType = 1 Then
            Return CInt(a.InsertQuery(entry, "OUT-" & Tag, PostMedium, entry, "DOC-" & Tag, PostType, "Subject " & Tag, Office, "", "", City, "", IO.File.ReadAllBytes(Pdf(Tag)), 1))
        End If
        Return CInt(a.InsertPersonal(entry, "OUT-" & Tag, PostMedium, entry, "DOC-" & Tag, PostType, "Subject " & Tag, "Person " & Tag, "Street " & Tag, City, "555", IO.File.ReadAllBytes(Pdf(Tag)), 2))
    End Function

    ''' <summary>The letter's stored row: column name -> value.</summary>
    Public Shared Function Letter(ByVal table As String, ByVal id As Object) As DataRow
        ' The table name is placed into the SQL text and comes only from the tests' own literals;
        ' the ID goes as a parameter after CInt, so the ID text from a dialog's PID works too.
        Using a As New SqlDataAdapter("SELECT * FROM " & table & " WHERE ID = @p0", Global.DocX.My.MySettings.Default.DocXConnectionString)
            a.SelectCommand.Parameters.AddWithValue("@p0", CInt(id))
            Dim t As New DataTable
            a.Fill(t)
            ' SingleOrDefault gives Nothing when no row has the ID and throws when more than one
            ' does.
            Return t.Rows.Cast(Of DataRow)().SingleOrDefault()
        End Using
    End Function
End Class

Friend Module Dialogs
    ''' <summary>
    ''' Runs open, which opens a modal dialog of type T, and body on that dialog (Ui runs it from the
    ''' dialog's message loop and reports its failure), then closes it.
    ''' </summary>
    Public Sub Modal(Of T As Form)(ByVal open As Action, ByVal body As Action(Of T))
        ' ran records whether the handler ran at all; without it a dialog that never opened would
        ' let the test pass.
        Dim ran As Boolean = False
        ' The handler is registered before open is called, because open blocks inside the modal
        ' dialog until that dialog closes.
        Ui.WhenModal(Sub(f)
                         ran = True
                         body(CType(f, T))
                         ' Closing the dialog lets the modal call inside open return, so open
                         ' finishes and the assert below runs.
                         f.Close()
                     End Sub)
        open()
        Assert.True(ran, "no dialog opened")
    End Sub

    ''' <summary>Clicks the attach button and picks file in the open-file dialog it shows.</summary>
    Public Sub Attach(ByVal button As ToolStripItem, ByVal file As String)
        Ui.WhenModal(Sub(d)
                         ' Controls lists every control in the dialog, nested ones included.
                         Dim all = Controls(d)
                         ' The file name box is chosen as a plain ComboBox (not a subclass) with
                         ' DropDown style, which picks the editable name box out of the dialog's
                         ' controls.
                         all.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                         ' As with message boxes (see Ui): an owned dialog left to the finalizer
                         ' lays its owner out with freed fonts and the test domain never unloads.
                         d.Owner = Nothing
                         ' The button is found by its Text being exactly "Open".
                         all.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                     End Sub)
        ' The click opens the file dialog, which the handler registered above then fills in and
        ' confirms.
        button.PerformClick()
    End Sub

    Public Sub ClickLink(ByVal link As LinkLabel)
        ' Calls the protected OnLinkClicked through reflection with the label's first Link,
        ' raising LinkClicked as a click on the link does.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    Private Function Controls(ByVal c As Control) As IEnumerable(Of Control)
        ' Walks the control tree depth first, each control before its children, so controls inside
        ' panels are found too.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) New Control() {x}.Concat(Controls(x)))
    End Function

    Public Function Ids(ByVal grid As DataGridView) As List(Of Integer)
        ' Reads column 0 of every row as an Integer ID, in grid order.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells(0).Value)).ToList()
    End Function

    Public Sub SelectRow(ByVal grid As DataGridView, ByVal id As Integer)
        ' A missing ID makes IndexOf give -1 and Rows(-1) throw, so the test fails at this step
        ' when the letter is not listed.
        grid.CurrentCell = grid.Rows(Ids(grid).IndexOf(id)).Cells(0)
    End Sub

    ''' <summary>The PDF the dialog shows, as text.</summary>
    Public Function Shown(ByVal viewer As AxAcroPDFLib.AxAcroPDF) As String
        ' Reads the file at the viewer's src path as text; files from Place.Pdf give "%PDF-1.4 "
        ' followed by the text passed in, for example "%PDF-1.4 gone".
        Return File.ReadAllText(viewer.src)
    End Function
End Module

Public Class LetterTests

    <Fact>
    Public Sub NewInwardOfficialLetterIsSavedWithItsAttachment()
        ' id is set inside the dialog body and read after Ui.Run, to look up the stored row.
        Dim p As New Place, pdf As String = Place.Pdf("in official " & p.Tag), id As String = Nothing
        Ui.Run(Sub()
                   Modal(Of InwardOfficial)(Sub() Ui.MainWindow().InOfficialPost.PerformClick(),
                       Sub(d)
                           d.inwordtxt.Text = "IN-" & p.Tag
                           d.infotxt.Text = "Subject " & p.Tag
                           d.outwordtxt.Text = "OUT-" & p.Tag
                           ' statecmb takes the country ID, distcombo the state ID and citycombo
                           ' the city ID; they are set from the top down.
                           d.statecmb.SelectedValue = p.Country
                           d.distcombo.SelectedValue = p.State
                           d.citycombo.SelectedValue = p.City
                           d.Departmentcmb.SelectedValue = p.Ministry
                           ' Button1 comes after the ministry is chosen and before officecombo is
                           ' set; the refusal tests show that once it is pressed, the office check
                           ' passes.
                           d.Button1.PerformClick()
                           d.officecombo.SelectedValue = p.Office
                           d.posttypecmb.SelectedValue = p.PostType
                           d.postmediumcmb.SelectedValue = p.PostMedium
                           ' The attachment is added before saving, because a save without one is
                           ' refused.
                           Attach(d.NewToolStripButton, pdf)
                           d.Button3.PerformClick()
                           id = d.PID.Text
                       End Sub)
                   ' Comparing the exact array shows the save message is the only message.
                   Assert.Equal({"Record Saved"}, Ui.Messages)
               End Sub)
        Dim row = Place.Letter("InwardRegister", id)
        Assert.Equal({"IN-" & p.Tag, "Subject " & p.Tag, "OUT-" & p.Tag}, {row!InwardNo, row!Subject, row!OutwardNo})
        ' The office ID is stored in DepartmentID, and LetterType 1 marks an official letter;
        ' elements are compared with Equals, so these columns must come back as Integer to match.
        Assert.Equal({p.Office, p.City, p.PostType, p.PostMedium, 1}, {row!DepartmentID, row!CityID, row!PostType, row!PostMedium, row!LetterType})
        ' The stored attachment must be exactly the bytes of the attached file.
        Assert.Equal(File.ReadAllBytes(pdf), CType(row!Attachment, Byte()))
    End Sub

    <Fact>
    Public Sub InwardOfficialLetterIsChangedThroughTheRegister()
        ' The letter comes from the adapter, not a dialog, and a second PDF is made to replace its
        ' attachment.
        Dim p As New Place, id = p.Inward(1), pdf As String = Place.Pdf("new " & p.Tag)
        Ui.Run(Sub()
                   Ui.MainWindow().InwardReg.PerformClick()
                   ' The row must be current before Modify, which opens the dialog on that letter.
                   SelectRow(Ui.Forms.InwardList.DataGridView1, id)
                   Modal(Of InwardOfficial)(Sub() Ui.Forms.InwardList.ModifyToolStripButton.PerformClick(),
                       Sub(d)
                           Assert.Equal({CStr(id), "IN-" & p.Tag, "Subject " & p.Tag, "OUT-" & p.Tag}, {d.PID.Text, d.inwordtxt.Text, d.infotxt.Text, d.outwordtxt.Text})
                           ' Inward stores only the office and city, so the dialog must work out
                           ' the country, state and ministry from them.
                           Assert.Equal({p.Country, p.State, p.City, p.Ministry, p.Office}, {d.statecmb.SelectedValue, d.distcombo.SelectedValue, d.citycombo.SelectedValue, d.Departmentcmb.SelectedValue, d.officecombo.SelectedValue})
                           ' The viewer must show the attachment that Inward stored, whose text is
                           ' just the tag.
                           Assert.Equal("%PDF-1.4 " & p.Tag, Shown(d.AxAcroPDF1))
                           d.infotxt.Text = "Changed " & p.Tag
                           Attach(d.NewToolStripButton, pdf)
                           d.Button3.PerformClick()
                       End Sub)
                   ' An update shows a different text from a new save.
                   Assert.Equal({"Record Update Succesfully"}, Ui.Messages)
               End Sub)
        Dim row = Place.Letter("InwardRegister", id)
        Assert.Equal("Changed " & p.Tag, row!Subject)
        Assert.Equal(File.ReadAllBytes(pdf), CType(row!Attachment, Byte()))
    End Sub

    <Fact>
    Public Sub NewInwardPersonalLetterIsSavedWithItsAttachment()
        Dim p As New Place, pdf As String = Place.Pdf("in personal " & p.Tag), id As String = Nothing
        Ui.Run(Sub()
                   Modal(Of InwardPersonal)(Sub() Ui.MainWindow().InPersonalPost.PerformClick(),
                       Sub(d)
                           d.inwordtxt.Text = "IN-" & p.Tag
                           d.infotxt.Text = "Subject " & p.Tag
                           d.pnaemtxt.Text = "Person " & p.Tag
                           d.paddresstxt.Text = "Street " & p.Tag
                           d.phonetxt.Text = "555"
                           d.statecmb.SelectedValue = p.Country
                           d.distcombo.SelectedValue = p.State
                           d.citycombo.SelectedValue = p.City
                           d.posttypecmb.SelectedValue = p.PostType
                           d.postmediumcmb.SelectedValue = p.PostMedium
                           Attach(d.NewToolStripButton, pdf)
                           d.Button3.PerformClick()
                           id = d.PID.Text
                       End Sub)
                   Assert.Equal({"Record Saved"}, Ui.Messages)
               End Sub)
        Dim row = Place.Letter("InwardRegister", id)
        Assert.Equal({"IN-" & p.Tag, "Subject " & p.Tag, "Person " & p.Tag, "Street " & p.Tag, "555"}, {row!InwardNo, row!Subject, row!PersonName, row!Address, row!Phone})
        ' LetterType 2 marks a personal letter; no office is stored.
        Assert.Equal({p.City, p.PostType, p.PostMedium, 2}, {row!CityID, row!PostType, row!PostMedium, row!LetterType})
        Assert.Equal(File.ReadAllBytes(pdf), CType(row!Attachment, Byte()))
    End Sub

    <Fact>
    Public Sub InwardPersonalLetterIsChangedThroughTheRegister()
        Dim p As New Place, id = p.Inward(2), pdf As String = Place.Pdf("new " & p.Tag)
        Ui.Run(Sub()
                   Ui.MainWindow().InwardReg.PerformClick()
                   SelectRow(Ui.Forms.InwardList.DataGridView1, id)
                   Modal(Of InwardPersonal)(Sub() Ui.Forms.InwardList.ModifyToolStripButton.PerformClick(),
                       Sub(d)
                           Assert.Equal({CStr(id), "IN-" & p.Tag, "Subject " & p.Tag, "Person " & p.Tag, "Street " & p.Tag}, {d.PID.Text, d.inwordtxt.Text, d.infotxt.Text, d.pnaemtxt.Text, d.paddresstxt.Text})
                           ' Inward(2) stores only the city, so the dialog must work out the
                           ' country and state from it.
                           Assert.Equal({p.Country, p.State, p.City}, {d.statecmb.SelectedValue, d.distcombo.SelectedValue, d.citycombo.SelectedValue})
                           Assert.Equal("%PDF-1.4 " & p.Tag, Shown(d.AxAcroPDF1))
                           d.pnaemtxt.Text = "Changed " & p.Tag
                           Attach(d.NewToolStripButton, pdf)
                           d.Button3.PerformClick()
                       End Sub)
                   Assert.Equal({"Record Update Succesfully"}, Ui.Messages)
               End Sub)
        Dim row = Place.Letter("InwardRegister", id)
        Assert.Equal("Changed " & p.Tag, row!PersonName)
        Assert.Equal(File.ReadAllBytes(pdf), CType(row!Attachment, Byte()))
    End Sub

    <Fact>
    Public Sub InwardOfficialLetterIsRefusedWithoutNumberSubjectOfficeOrAttachment()
        Dim p As New Place
        Ui.Run(Sub()
                   ' This test opens the dialog through dashboard link LinkLabel9 rather than the
                   ' main window's button.
                   Modal(Of InwardOfficial)(Sub() ClickLink(Ui.MainWindow().LinkLabel9),
                       Sub(d)
                           ' Each save is tried with one more field filled than the last, so each
                           ' try must warn about the first field still missing; the four saves
                           ' give the four messages below, in order.
                           d.Button3.PerformClick()
                           d.inwordtxt.Text = "IN-" & p.Tag
                           d.Button3.PerformClick()
                           d.infotxt.Text = "Subject " & p.Tag
                           d.statecmb.SelectedValue = p.Country
                           d.distcombo.SelectedValue = p.State
                           d.citycombo.SelectedValue = p.City
                           d.Button3.PerformClick()
                           d.Departmentcmb.SelectedValue = p.Ministry
                           ' With the ministry chosen and Button1 pressed, the office check passes
                           ' without setting officecombo, so only the attachment is still missing.
                           d.Button1.PerformClick()
                           d.Button3.PerformClick()
                       End Sub)
                   Assert.Equal({"Please Fill Inword Number !", "Please Fill Subject !", "Please Select Office First !", "Please Attache File !"}, Ui.Messages)
               End Sub)
        ' None of the refused saves may have stored a row with this test's number.
        Assert.Equal(0, Place.Scalar("SELECT COUNT(*) FROM InwardRegister WHERE InwardNo = @p0", "IN-" & p.Tag))
    End Sub

    <Fact>
    Public Sub InwardPersonalLetterIsRefusedWithoutNumberSubjectPersonOrAttachment()
        Dim p As New Place
        Ui.Run(Sub()
                   Modal(Of InwardPersonal)(Sub() Ui.MainWindow().InPersonalPost.PerformClick(),
                       Sub(d)
                           ' The place is filled in first, so the four saves test the number,
                           ' subject, person and attachment checks, in that order.
                           d.statecmb.SelectedValue = p.Country
                           d.distcombo.SelectedValue = p.State
                           d.citycombo.SelectedValue = p.City
                           d.Button3.PerformClick()
                           d.inwordtxt.Text = "IN-" & p.Tag
                           d.Button3.PerformClick()
                           d.infotxt.Text = "Subject " & p.Tag
                           d.Button3.PerformClick()
                           d.pnaemtxt.Text = "Person " & p.Tag
                           d.Button3.PerformClick()
                       End Sub)
                   Assert.Equal({"Please Fill Inword Number !", "Please Fill Subject !", "Please Fill Person Name !", "Please Attache File !"}, Ui.Messages)
               End Sub)
        Assert.Equal(0, Place.Scalar("SELECT COUNT(*) FROM InwardRegister WHERE InwardNo = @p0", "IN-" & p.Tag))
    End Sub

    <Fact>
    Public Sub NewOutwardOfficialLetterIsSavedWithItsAttachment()
        Dim p As New Place, pdf As String = Place.Pdf("out official " & p.Tag), id As String = Nothing
        Ui.Run(Sub()
                   Modal(Of OutwardOfficial)(Sub() Ui.MainWindow().OutOfficialPost.PerformClick(),
                       Sub(d)
                           d.outwordtxt.Text = "OUT-" & p.Tag
                           d.docnotxt.Text = "DOC-" & p.Tag
                           d.infotxt.Text = "Subject " & p.Tag
                           d.statecmb.SelectedValue = p.Country
                           d.distcombo.SelectedValue = p.State
                           d.citycombo.SelectedValue = p.City
                           d.Departmentcmb.SelectedValue = p.Ministry
                           d.Button1.PerformClick()
                           d.officecombo.SelectedValue = p.Office
                           d.posttypecmb.SelectedValue = p.PostType
                           d.postmediumcmb.SelectedValue = p.PostMedium
                           Attach(d.NewToolStripButton, pdf)
                           ' The outward official dialog saves with btnsave; the other three
                           ' dialogs use Button3.
                           d.btnsave.PerformClick()
                           id = d.PID.Text
                       End Sub)
                   Assert.Equal({"Record Saved"}, Ui.Messages)
               End Sub)
        Dim row = Place.Letter("OutwardRegister", id)
        Assert.Equal({"OUT-" & p.Tag, "DOC-" & p.Tag, "Subject " & p.Tag}, {row!OutwardNo, row!DocNo, row!Subject})
        ' As for inward letters, the office ID is stored in DepartmentID and 1 marks an official
        ' letter.
        Assert.Equal({p.Office, p.City, p.PostType, p.PostMedium, 1}, {row!DepartmentID, row!CityID, row!PostType, row!PostMedium, row!LetterType})
        Assert.Equal(File.ReadAllBytes(pdf), CType(row!Attachment, Byte()))
    End Sub

    <Fact>
    Public Sub OutwardOfficialLetterIsChangedThroughTheRegister()
        Dim p As New Place, id = p.Outward(1), pdf As String = Place.Pdf("new " & p.Tag)
        Ui.Run(Sub()
                   Ui.MainWindow().OutwardReg.PerformClick()
                   SelectRow(Ui.Forms.OutwardList.DataGridView1, id)
                   Modal(Of OutwardOfficial)(Sub() Ui.Forms.OutwardList.ModifyToolStripButton.PerformClick(),
                       Sub(d)
                           ' The dialog must load the document number along with the outward
                           ' number and subject.
                           Assert.Equal({CStr(id), "OUT-" & p.Tag, "DOC-" & p.Tag, "Subject " & p.Tag}, {d.PID.Text, d.outwordtxt.Text, d.docnotxt.Text, d.infotxt.Text})
                           ' Outward(1) stores only the office and city, so the dialog must work
                           ' out the rest of the chain from them.
                           Assert.Equal({p.Country, p.State, p.City, p.Ministry, p.Office}, {d.statecmb.SelectedValue, d.distcombo.SelectedValue, d.citycombo.SelectedValue, d.Departmentcmb.SelectedValue, d.officecombo.SelectedValue})
                           Assert.Equal("%PDF-1.4 " & p.Tag, Shown(d.AxAcroPDF1))
                           d.infotxt.Text = "Changed " & p.Tag
                           Attach(d.NewToolStripButton, pdf)
                           d.btnsave.PerformClick()
                       End Sub)
                   Assert.Equal({"Record Update Succesfully"}, Ui.Messages)
               End Sub)
        Dim row = Place.Letter("OutwardRegister", id)
        Assert.Equal("Changed " & p.Tag, row!Subject)
        Assert.Equal(File.ReadAllBytes(pdf), CType(row!Attachment, Byte()))
    End Sub

    <Fact>
    Public Sub NewOutwardPersonalLetterIsSavedWithItsAttachment()
        Dim p As New Place, pdf As String = Place.Pdf("out personal " & p.Tag), id As String = Nothing
        Ui.Run(Sub()
                   Modal(Of OutwardPersonal)(Sub() Ui.MainWindow().OutPersonalPost.PerformClick(),
                       Sub(d)
                           d.Outwordtxt.Text = "OUT-" & p.Tag
                           d.docnotxt.Text = "DOC-" & p.Tag
                           d.infotxt.Text = "Subject " & p.Tag
                           d.pnaemtxt.Text = "Person " & p.Tag
                           d.paddresstxt.Text = "Street " & p.Tag
                           d.phonetxt.Text = "555"
                           d.statecmb.SelectedValue = p.Country
                           d.distcombo.SelectedValue = p.State
                           d.citycombo.SelectedValue = p.City
                           d.posttypecmb.SelectedValue = p.PostType
                           d.postmediumcmb.SelectedValue = p.PostMedium
                           Attach(d.NewToolStripButton, pdf)
                           d.Button3.PerformClick()
                           id = d.PID.Text
                       End Sub)
                   Assert.Equal({"Record Saved"}, Ui.Messages)
               End Sub)
        Dim row = Place.Letter("OutwardRegister", id)
        Assert.Equal({"OUT-" & p.Tag, "DOC-" & p.Tag, "Subject " & p.Tag, "Person " & p.Tag, "Street " & p.Tag, "555"}, {row!OutwardNo, row!DocNo, row!Subject, row!PersonName, row!Address, row!Phone})
        ' LetterType 2 marks a personal letter; no office is stored.
        Assert.Equal({p.City, p.PostType, p.PostMedium, 2}, {row!CityID, row!PostType, row!PostMedium, row!LetterType})
        Assert.Equal(File.ReadAllBytes(pdf), CType(row!Attachment, Byte()))
    End Sub

    <Fact>
    Public Sub OutwardPersonalLetterIsChangedThroughTheRegister()
        Dim p As New Place, id = p.Outward(2), pdf As String = Place.Pdf("new " & p.Tag)
        Ui.Run(Sub()
                   Ui.MainWindow().OutwardReg.PerformClick()
                   SelectRow(Ui.Forms.OutwardList.DataGridView1, id)
                   Modal(Of OutwardPersonal)(Sub() Ui.Forms.OutwardList.ModifyToolStripButton.PerformClick(),
                       Sub(d)
                           Assert.Equal({CStr(id), "OUT-" & p.Tag, "DOC-" & p.Tag, "Subject " & p.Tag, "Person " & p.Tag, "Street " & p.Tag}, {d.PID.Text, d.Outwordtxt.Text, d.docnotxt.Text, d.infotxt.Text, d.pnaemtxt.Text, d.paddresstxt.Text})
                           Assert.Equal({p.Country, p.State, p.City}, {d.statecmb.SelectedValue, d.distcombo.SelectedValue, d.citycombo.SelectedValue})
                           Assert.Equal("%PDF-1.4 " & p.Tag, Shown(d.AxAcroPDF1))
                           d.pnaemtxt.Text = "Changed " & p.Tag
                           Attach(d.NewToolStripButton, pdf)
                           d.Button3.PerformClick()
                       End Sub)
                   Assert.Equal({"Record Update Succesfully"}, Ui.Messages)
               End Sub)
        Dim row = Place.Letter("OutwardRegister", id)
        Assert.Equal("Changed " & p.Tag, row!PersonName)
        Assert.Equal(File.ReadAllBytes(pdf), CType(row!Attachment, Byte()))
    End Sub

    <Fact>
    Public Sub OutwardOfficialLetterIsRefusedWithoutNumberSubjectOfficeOrAttachment()
        Dim p As New Place
        Ui.Run(Sub()
                   ' Opened through dashboard link LinkLabel8 rather than the main window's
                   ' button.
                   Modal(Of OutwardOfficial)(Sub() ClickLink(Ui.MainWindow().LinkLabel8),
                       Sub(d)
                           d.btnsave.PerformClick()
                           d.outwordtxt.Text = "OUT-" & p.Tag
                           d.btnsave.PerformClick()
                           d.infotxt.Text = "Subject " & p.Tag
                           d.statecmb.SelectedValue = p.Country
                           d.distcombo.SelectedValue = p.State
                           d.citycombo.SelectedValue = p.City
                           d.btnsave.PerformClick()
                           d.Departmentcmb.SelectedValue = p.Ministry
                           d.Button1.PerformClick()
                           d.btnsave.PerformClick()
                       End Sub)
                   ' The expected texts must match exactly; this dialog's number warning starts
                   ' with a lower-case "outword", the personal one with "Outword".
                   Assert.Equal({"Please Fill outword Number !!!", "Please Fill Subject !!!", "Please Select Office First !", "Please Attache File !!!"}, Ui.Messages)
               End Sub)
        Assert.Equal(0, Place.Scalar("SELECT COUNT(*) FROM OutwardRegister WHERE OutwardNo = @p0", "OUT-" & p.Tag))
    End Sub

    <Fact>
    Public Sub OutwardPersonalLetterIsRefusedWithoutNumberSubjectPersonOrAttachment()
        Dim p As New Place
        Ui.Run(Sub()
                   Modal(Of OutwardPersonal)(Sub() Ui.MainWindow().OutPersonalPost.PerformClick(),
                       Sub(d)
                           d.statecmb.SelectedValue = p.Country
                           d.distcombo.SelectedValue = p.State
                           d.citycombo.SelectedValue = p.City
                           d.Button3.PerformClick()
                           d.Outwordtxt.Text = "OUT-" & p.Tag
                           d.Button3.PerformClick()
                           d.infotxt.Text = "Subject " & p.Tag
                           d.Button3.PerformClick()
                           d.pnaemtxt.Text = "Person " & p.Tag
                           d.Button3.PerformClick()
                       End Sub)
                   ' The same four checks as the official dialog, in the same order, but for a
                   ' person name in place of the office.
                   Assert.Equal({"Please Fill Outword Number !!!", "Please Fill Subject !!!", "Please Fill Person Name !!!", "Please Attache File !!!"}, Ui.Messages)
               End Sub)
        Assert.Equal(0, Place.Scalar("SELECT COUNT(*) FROM OutwardRegister WHERE OutwardNo = @p0", "OUT-" & p.Tag))
    End Sub

    <Fact>
    Public Sub LetterWhoseAttachmentIsGoneIsNotSavedAndLeavesNoProgressWindow()
        ' All four dialogs reuse the same Place, so the final counts on InwardNo and OutwardNo
        ' cover every attempted save.
        Dim p As New Place
        Ui.Run(Sub()
                   Modal(Of InwardOfficial)(Sub() Ui.MainWindow().InOfficialPost.PerformClick(),
                       Sub(d)
                           d.inwordtxt.Text = "IN-" & p.Tag
                           d.infotxt.Text = "Subject " & p.Tag
                           d.statecmb.SelectedValue = p.Country
                           d.distcombo.SelectedValue = p.State
                           d.citycombo.SelectedValue = p.City
                           d.Departmentcmb.SelectedValue = p.Ministry
                           d.Button1.PerformClick()
                           ' Ministry and Button1 are set so that only the missing attachment can
                           ' stop the save.
                           SaveFailsWithoutItsFile(d, d.NewToolStripButton, d.AxAcroPDF1, d.Button3)
                       End Sub)
                   Modal(Of InwardPersonal)(Sub() Ui.MainWindow().InPersonalPost.PerformClick(),
                       Sub(d)
                           d.inwordtxt.Text = "IN-" & p.Tag
                           d.infotxt.Text = "Subject " & p.Tag
                           d.pnaemtxt.Text = "Person " & p.Tag
                           d.statecmb.SelectedValue = p.Country
                           d.distcombo.SelectedValue = p.State
                           d.citycombo.SelectedValue = p.City
                           SaveFailsWithoutItsFile(d, d.NewToolStripButton, d.AxAcroPDF1, d.Button3)
                       End Sub)
                   Modal(Of OutwardOfficial)(Sub() Ui.MainWindow().OutOfficialPost.PerformClick(),
                       Sub(d)
                           d.outwordtxt.Text = "OUT-" & p.Tag
                           d.infotxt.Text = "Subject " & p.Tag
                           d.statecmb.SelectedValue = p.Country
                           d.distcombo.SelectedValue = p.State
                           d.citycombo.SelectedValue = p.City
                           d.Departmentcmb.SelectedValue = p.Ministry
                           d.Button1.PerformClick()
                           SaveFailsWithoutItsFile(d, d.NewToolStripButton, d.AxAcroPDF1, d.btnsave)
                       End Sub)
                   Modal(Of OutwardPersonal)(Sub() Ui.MainWindow().OutPersonalPost.PerformClick(),
                       Sub(d)
                           d.Outwordtxt.Text = "OUT-" & p.Tag
                           d.infotxt.Text = "Subject " & p.Tag
                           d.pnaemtxt.Text = "Person " & p.Tag
                           d.statecmb.SelectedValue = p.Country
                           d.distcombo.SelectedValue = p.State
                           d.citycombo.SelectedValue = p.City
                           SaveFailsWithoutItsFile(d, d.NewToolStripButton, d.AxAcroPDF1, d.Button3)
                       End Sub)
                   ' No message may appear at all, so the failed saves must not report success or
                   ' a warning.
                   Assert.Empty(Ui.Messages)
               End Sub)
        ' The two counts show that none of the four failed saves stored a row.
        Assert.Equal(0, Place.Scalar("SELECT COUNT(*) FROM InwardRegister WHERE InwardNo = @p0", "IN-" & p.Tag))
        Assert.Equal(0, Place.Scalar("SELECT COUNT(*) FROM OutwardRegister WHERE OutwardNo = @p0", "OUT-" & p.Tag))
    End Sub

    ''' <summary>
    ''' Attaches a PDF and cancels a second pick, which keeps it shown; then the file goes away and
    ''' Save fails, taking the progress window with it.
    ''' </summary>
    Private Shared Sub SaveFailsWithoutItsFile(ByVal d As Form, ByVal attach As ToolStripItem, ByVal viewer As AxAcroPDFLib.AxAcroPDF, ByVal save As Button)
        ' A new PDF is made for each dialog, because this helper deletes its file further down.
        Dim pdf As String = Place.Pdf("gone")
        ' The first open-file dialog picks the file and shows it in the viewer.
        Dialogs.Attach(attach, pdf)
        ' The next open-file dialog is closed without picking a file; the assert below shows that
        ' this leaves the first file shown.
        Ui.WhenModal(Sub(f)
                         ' Owner is cleared before closing, as in Attach and for the reason given
                         ' there.
                         f.Owner = Nothing
                         f.Close()
                     End Sub)
        attach.PerformClick()
        Assert.Equal("%PDF-1.4 gone", Shown(viewer))
        ' Deleting the file after it is shown means the save must read it again from disk, not
        ' from bytes loaded when it was attached.
        File.Delete(pdf)
        ' The FileNotFoundException must come out of the click itself, so the form does not catch
        ' it.
        Assert.Throws(Of FileNotFoundException)(Sub() save.PerformClick())
        ' Pumps messages for 1.5 seconds in 50 ms steps, so that queued messages can show or close
        ' a progress window before the check.
        Dim until As Date = Now.AddSeconds(1.5)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        ' Passes only if no visible Progress form is still open.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is Progress AndAlso f.Visible)
    End Sub
End Class
