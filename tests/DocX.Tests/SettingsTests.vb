Imports System.Data.SqlClient

Public Class SettingsTests

    Private Shared Function Sql(ByVal text As String, ParamArray values As Object()) As Object
        Using cn As New SqlConnection(Global.DocX.My.MySettings.Default.DocXConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand(text, cn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' The handler is queued before the menu click because the click opens the password dialog
    ''' modally and does not return until it closes. Ui's timer hands the dialog to the handler.
    ''' OK's message box is answered and recorded in Ui.Messages, and Cancel then closes the dialog.
    ''' </summary>
    Private Shared Sub ChangePassword(ByVal main As MDIParent1, ByVal oldPass As String, ByVal newPass As String)
        ' OK is clicked before Cancel so that its message box, whether it reports an update or a
        ' refusal, is the only message this call records.
        Ui.WhenModal(Sub(f)
                         Dim d = DirectCast(f, SetLogin)
                         d.oldpasstxt.Text = oldPass
                         d.Newpasstxt.Text = newPass
                         d.OK.PerformClick()
                         d.Cancel.PerformClick()
                     End Sub)
        main.सटलगनToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub SettingsDefaultsAreSavedAndStartANewLetter()
        Ui.Run(Sub()
                   ' Eight hex digits of a new GUID keep each run's names apart from rows left in
                   ' the database by earlier runs.
                   Dim u As String = Guid.NewGuid().ToString("N").Substring(0, 8)
                   ' Builds a country, state, city chain using the returned ids, plus a ministry,
                   ' so that the dialogs have known values to select and to show again.
                   Dim c As Integer = Sql("INSERT INTO Country (Name) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Land " & u)
                   Dim s As Integer = Sql("INSERT INTO States (CountryID, StatName) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", c, "State " & u)
                   Dim t As Integer = Sql("INSERT INTO City (StateID, Name) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", s, "City " & u)
                   Dim m As Integer = Sql("INSERT INTO Ministry (Name) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Ministry " & u)
                   ' The letter dialog starts on the first post type and medium.
                   Sql("INSERT INTO PostType (PostType) VALUES (@p0)", "Type " & u)
                   Sql("INSERT INTO PostMedium (PostMedium) VALUES (@p0)", "Medium " & u)
                   Dim main = Ui.MainWindow()
                   Ui.WhenModal(Sub(f)
                                    Dim d = DirectCast(f, STools)
                                    ' Each parent is selected before its child: statecombo takes
                                    ' the country id, districtcombo the state and villagecombo the
                                    ' city. Setting the country first lets the next list hold that
                                    ' country's state.
                                    d.statecombo.SelectedValue = c
                                    d.districtcombo.SelectedValue = s
                                    d.villagecombo.SelectedValue = t
                                    d.Dcombo.SelectedValue = m
                                    d.savebtn.PerformClick()
                                    d.closebtn.PerformClick()
                                End Sub)
                   ' The click returns only after the handler has saved and closed the dialog, so
                   ' the assertions below see the finished save.
                   main.ToolStripMenuItem.PerformClick()
                   ' A successful save raises exactly one message box.
                   Assert.Equal({"Record Updated"}, Ui.Messages)
                   ' The saved defaults live in the single SettingA row with ID 1, and its CityID
                   ' must now be the city created above.
                   Assert.Equal(t, CInt(Sql("SELECT CityID FROM SettingA WHERE ID = 1")))
                   Dim shown As Object() = Nothing
                   ' A new letter dialog should open with the saved country, state, city and
                   ' ministry already selected. The handler only reads these values and closes the
                   ' dialog without saving.
                   Ui.WhenModal(Sub(f)
                                    Dim d = DirectCast(f, InwardOfficial)
                                    shown = {d.statecmb.SelectedValue, d.distcombo.SelectedValue, d.citycombo.SelectedValue, d.Departmentcmb.SelectedValue}
                                    d.Close()
                                End Sub)
                   main.InOfficialPost.PerformClick()
                   Assert.Equal(New Object() {c, s, t, m}, shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsRefuseACountryWithoutAState()
        Ui.Run(Sub()
                   ' A country with no state, so the state list stays empty when that country is
                   ' chosen.
                   Dim c As Integer = Sql("INSERT INTO Country (Name) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Land " & Guid.NewGuid().ToString("N").Substring(0, 8))
                   ' A function rather than a value, so each call reads the SettingA row again and
                   ' the row can be compared before and after the refused save.
                   Dim saved = Function() {Sql("SELECT CountryID FROM SettingA WHERE ID = 1"), Sql("SELECT StateID FROM SettingA WHERE ID = 1"), Sql("SELECT CityID FROM SettingA WHERE ID = 1")}
                   Dim before = saved()
                   Dim blank As String = Nothing
                   Ui.WhenModal(Sub(f)
                                    Dim d = DirectCast(f, STools)
                                    d.statecombo.SelectedValue = c
                                    ' The empty text shows that no state was selected when the
                                    ' save was attempted.
                                    blank = d.districtcombo.Text
                                    d.savebtn.PerformClick()
                                    d.closebtn.PerformClick()
                                End Sub)
                   Ui.MainWindow().ToolStripMenuItem.PerformClick()
                   Assert.Equal("", blank)
                   Assert.Equal({"Please Fill State First !!!"}, Ui.Messages)
                   ' The refused save leaves all three saved ids unchanged.
                   Assert.Equal(before, saved())
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsListTheStateAndCityOfACountryChosenAfterAnotherWithNoOrMoreStates()
        Ui.Run(Sub()
                   Dim u As String = Guid.NewGuid().ToString("N").Substring(0, 8)
                   ' Two more countries are used as the ones chosen before c. One country has no
                   ' states and the other has two, and the second of its states is selected.
                   Dim bare As Integer = Sql("INSERT INTO Country (Name) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Bare " & u)
                   Dim two As Integer = Sql("INSERT INTO Country (Name) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Two " & u)
                   Sql("INSERT INTO States (CountryID, StatName) VALUES (@p0, @p1)", two, "First " & u)
                   Dim second As Integer = Sql("INSERT INTO States (CountryID, StatName) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", two, "Second " & u)
                   Dim c As Integer = Sql("INSERT INTO Country (Name) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Land " & u)
                   Dim s As Integer = Sql("INSERT INTO States (CountryID, StatName) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", c, "State " & u)
                   Dim t As Integer = Sql("INSERT INTO City (StateID, Name) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", s, "City " & u)
                   Dim shown As New List(Of Object)
                   Ui.WhenModal(Sub(f)
                                    Dim d = DirectCast(f, STools)
                                    ' From the second of two states, then from a country without states.
                                    d.statecombo.SelectedValue = two
                                    d.districtcombo.SelectedValue = second
                                    ' After switching from the second of two states to c, the
                                    ' lists must show c's only state s and its city t, not a stale
                                    ' index or value left from two.
                                    d.statecombo.SelectedValue = c
                                    shown.AddRange({d.districtcombo.SelectedValue, d.villagecombo.SelectedValue})
                                    ' Passing through a country whose state list is empty must not
                                    ' keep c's lists from being filled again.
                                    d.statecombo.SelectedValue = bare
                                    d.statecombo.SelectedValue = c
                                    shown.AddRange({d.districtcombo.SelectedValue, d.villagecombo.SelectedValue})
                                    ' The dialog closes without saving, so the stored defaults are
                                    ' left alone.
                                    d.closebtn.PerformClick()
                                End Sub)
                   Ui.MainWindow().ToolStripMenuItem.PerformClick()
                   ' The expected values are s and t once for each switch back to c.
                   Assert.Equal(New Object() {s, t, s, t}, shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub SetUserChangesThePasswordForTheNextLogin()
        Ui.Run(Sub()
                   Dim main = Ui.MainWindow()
                   ChangePassword(main, "docx", "docx-new")
                   Assert.Equal({"Password Updated Successfully"}, Ui.Messages)
                   ' The new password is read back from the Login row with LID 1, where it is
                   ' stored as entered.
                   Assert.Equal("docx-new", Sql("SELECT Password FROM Login WHERE LID = 1"))
                   ' After logging out, the old password must no longer open the main window, but
                   ' the new one must.
                   main.Logout.PerformClick()
                   Ui.Forms.Login.passtxt.Text = "docx"
                   Ui.Forms.Login.OK.PerformClick()
                   Assert.False(main.Visible)
                   Ui.Forms.Login.passtxt.Text = "docx-new"
                   Ui.Forms.Login.OK.PerformClick()
                   Assert.True(main.Visible)
                   ' Restoring the seeded password is needed because Ui.MainWindow and the other
                   ' tests log in with it. If an assertion above fails first, later logins use the
                   ' changed password.
                   ChangePassword(main, "docx-new", "docx")
                   Assert.Equal("docx", Sql("SELECT Password FROM Login WHERE LID = 1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SetUserRefusesAWrongOldPassword()
        Ui.Run(Sub()
                   ' A wrong old password gets one refusal message and leaves the stored password
                   ' as it was.
                   ChangePassword(Ui.MainWindow(), "wrong", "other")
                   Assert.Equal({"Incorrect password !"}, Ui.Messages)
                   Assert.Equal("docx", Sql("SELECT Password FROM Login WHERE LID = 1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SetUserRefusesEmptyFields()
        Ui.Run(Sub()
                   Dim main = Ui.MainWindow()
                   ' Each empty field is checked separately, and the two refusals are recorded in
                   ' the order of the calls.
                   ChangePassword(main, "", "other")
                   ChangePassword(main, "docx", "")
                   Assert.Equal({"Please Fill Old password !!!", "Please Fill New password !!!"}, Ui.Messages)
                   Assert.Equal("docx", Sql("SELECT Password FROM Login WHERE LID = 1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub BusinessInformationIsSavedAndShownAgain()
        Ui.Run(Sub()
                   Dim name As String = "Firm " & Guid.NewGuid().ToString("N").Substring(0, 8)
                   Dim main = Ui.MainWindow()
                   Ui.WhenModal(Sub(f)
                                    Dim d = DirectCast(f, BusinessInfos)
                                    d.nametxt.Text = name
                                    d.citytxt.Text = "Pune"
                                    ' A Visual Basic date literal is read month first, so this is
                                    ' 4 March 2010.
                                    d.regdatedtp.Value = #3/4/2010#
                                    d.savebtn.PerformClick()
                                    d.closebtn.PerformClick()
                                End Sub)
                   main.BusinessInformationToolStripMenuItem.PerformClick()
                   ' Only the count of messages is checked here, not their text.
                   Assert.Equal(1, Ui.Messages.Count)
                   Dim shown As Object() = Nothing
                   Ui.WhenModal(Sub(f)
                                    Dim d = DirectCast(f, BusinessInfos)
                                    ' Only the date part is taken, since the picker's value may
                                    ' carry a time of day.
                                    shown = {d.nametxt.Text, d.citytxt.Text, d.regdatedtp.Value.Date}
                                    d.closebtn.PerformClick()
                                End Sub)
                   ' Closing only hides the form, and its default instance is reused. The name is
                   ' cleared first so that the values read on the next opening come from the saved
                   ' record and not from text left in the hidden form.
                   Ui.Forms.BusinessInfos.nametxt.Text = String.Empty
                   main.BusinessInformationToolStripMenuItem.PerformClick()
                   Assert.Equal(New Object() {name, "Pune", #3/4/2010#}, shown)
                   ' Saving a second time must update the one BusinessInformation row rather than
                   ' add another.
                   Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM BusinessInformation")))
               End Sub)
    End Sub

    <Fact>
    Public Sub BusinessInformationRefusesAnEmptyName()
        Ui.Run(Sub()
                   ' Counts the rows that already have an empty name, so the test holds whatever
                   ' earlier runs left in the table.
                   Dim before As Integer = Sql("SELECT COUNT(*) FROM BusinessInformation WHERE BusinessName = ''")
                   Ui.WhenModal(Sub(f)
                                    Dim d = DirectCast(f, BusinessInfos)
                                    d.nametxt.Text = String.Empty
                                    d.savebtn.PerformClick()
                                    d.closebtn.PerformClick()
                                End Sub)
                   Ui.MainWindow().BusinessInformationToolStripMenuItem.PerformClick()
                   Assert.Equal({"Please Business Name !!!"}, Ui.Messages)
                   ' The refused save adds no row with an empty name.
                   Assert.Equal(before, CInt(Sql("SELECT COUNT(*) FROM BusinessInformation WHERE BusinessName = ''")))
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsAssemblyInformation()
        Ui.Run(Sub()
                   Dim shown As String() = Nothing
                   Ui.WhenModal(Sub(f)
                                    Dim d = DirectCast(f, AboutBox)
                                    ' The labels are read inside the handler, while the dialog is
                                    ' still open, and compared after the click returns.
                                    shown = {d.LabelVersion.Text, d.LabelCopyright.Text, d.LabelCompanyName.Text, d.TextBoxDescription.Text}
                                    d.OKButton.PerformClick()
                                End Sub)
                   Ui.MainWindow().AboutusToolStripMenuItem.PerformClick()
                   Assert.Equal({"Version 1.2.5.0", "Copyright © 2011", "DocX", "DocX [Personal Electronic Assistant]"}, shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub TechHelpShowsTheSupportWebsite()
        Ui.Run(Sub()
                   Dim shown As String = Nothing
                   Ui.WhenModal(Sub(f)
                                    Dim d = DirectCast(f, Support)
                                    ' The label text is read while the dialog is open and compared
                                    ' after the click returns.
                                    shown = d.weblbl.Text
                                    d.closebtn.PerformClick()
                                End Sub)
                   Ui.MainWindow().TechToolStripMenuItem.PerformClick()
                   Assert.Equal("http://www.vendor-site.example/", shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub LogOutHidesTheMainWindowUntilTheNextLogin()
        Ui.Run(Sub()
                   Dim main = Ui.MainWindow()
                   main.Logout.PerformClick()
                   Assert.False(main.Visible)
                   ' Logging out hides the main window and shows the default login form again.
                   ' Entering the seeded password brings the main window back.
                   Assert.True(Ui.Forms.Login.Visible)
                   Ui.Forms.Login.passtxt.Text = "docx"
                   Ui.Forms.Login.OK.PerformClick()
                   Assert.True(main.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitAnsweredNoKeepsTheProgram()
        Ui.Run(Sub()
                   Dim main = Ui.MainWindow()
                   ' Ui.Run resets Reply to Yes for every test, so the No answer here applies only
                   ' to this test's exit confirmation.
                   Ui.Reply = DialogResult.No
                   main.SignOut.PerformClick()
                   ' The confirmation box is the only message recorded. Because it was answered
                   ' No, the main window stays visible.
                   Assert.Equal({"Close Application, YES, continue!"}, Ui.Messages)
                   Assert.True(main.Visible)
               End Sub)
    End Sub
End Class
