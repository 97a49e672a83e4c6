''' <summary>
''' Serves as the application's main window, where a menu and a set of link labels open the
''' program's other forms in one of two ways. List forms are reset, turned into child controls and
''' shown inside the right panel of the split container, where the ControlAdded handler raises each
''' newly added one to the front. Entry and setup forms are opened modally with ShowDialog instead.
''' On load it stamps the current time into a label and copies row 1 of the SettingA table into
''' GAtr's Country, State, City and Ministry members. Closing this window ends the whole process.
''' </summary>
Public Class MDIParent1
    ''' <summary>
    ''' One instance per MDIParent1, created with the form; Load fills its location members and
    ''' several click handlers write its FrmStatus just before opening a dialog.
    ''' </summary>
    Dim GAtr As New GlobAttributes
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Only forms whose MdiParent is this form appear in MdiChildren, so the list forms hosted
        ' in the panel, which are added as plain controls, are not closed by this loop.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub
    Private m_ChildFormNumber As Integer = 0

    'Country Click
    Private Sub Country_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Country.Click
        ' Closing the default instance discards a copy already hosted in the panel; a closed
        ' modeless form is disposed, so the references below get a fresh default instance rather
        ' than the old one.
        CountryList.Close()
        ' Setting TopLevel to False makes the form a child control. Without it, the Controls.Add below
        ' throws, because a top-level form cannot be added to a panel.
        CountryList.TopLevel = False
        ' Adding to the panel raises Panel2.ControlAdded, which brings the new form in front of
        ' whatever the panel already shows.
        SplitContainer1.Panel2.Controls.Add(CountryList)
        ' Show is not modal, so the handler returns at once and different list forms can sit in
        ' the panel together.
        CountryList.Show()
    End Sub

    'State Click
    Private Sub State_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles State.Click
        ' Same close, re-parent, add and show sequence as Country_Click; TopLevel must be False
        ' before the Add or the Add fails.
        StateList.Close()
        StateList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(StateList)
        StateList.Show()
    End Sub

    'City Click
    Private Sub City_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles City.Click
        CityList.Close()
        CityList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(CityList)
        CityList.Show()
    End Sub

    'OfficeGroup Click
    Private Sub OfficeGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfficeGroup.Click
        OfficeList.Close()
        OfficeList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OfficeList)
        OfficeList.Show()
    End Sub

    'Post Official Click
    Private Sub InOfficialPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InOfficialPost.Click
        ' FrmStatus is set to 0 before each post-entry dialog opened from this form; ShowDialog is
        ' modal, so the handler waits here until the dialog closes.
        GAtr.FrmStatus = 0
        InwardOfficial.ShowDialog()
    End Sub

    'Post Personal Click
    Private Sub InPersonalPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InPersonalPost.Click
        GAtr.FrmStatus = 0
        InwardPersonal.ShowDialog()
    End Sub

    'Post Official Click
    Private Sub OutOfficialPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutOfficialPost.Click
        GAtr.FrmStatus = 0
        OutwardOfficial.ShowDialog()
    End Sub

    'Post Personal Click
    Private Sub OutPersonalPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutPersonalPost.Click
        GAtr.FrmStatus = 0
        OutwardPersonal.ShowDialog()
    End Sub

    'Inward Click
    Private Sub InwardReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InwardReg.Click
        InwardList.Close()
        InwardList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(InwardList)
        InwardList.Show()
    End Sub

    'PostType Click
    Private Sub PostType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostType.Click
        ' Opened modally without touching FrmStatus, so whatever value the last handler stored
        ' remains. A form closed after ShowDialog is hidden rather than disposed, so the same
        ' default instance, with its state, is shown on the next click.
        PostTypes.ShowDialog()
    End Sub

    'PostWay Click
    Private Sub PostWay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostWay.Click
        PostMediums.ShowDialog()
    End Sub

    'Ministry Click
    Private Sub Ministry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ministry.Click
        MinistryList.Close()
        MinistryList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(MinistryList)
        MinistryList.Show()
    End Sub

    'ContactGroups Click
    Private Sub ContactGroups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactGroups.Click
        ContactGroupList.Close()
        ContactGroupList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(ContactGroupList)
        ContactGroupList.Show()
    End Sub

    'Contacts Click
    Private Sub Contacts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Contacts.Click
        ContactList.Close()
        ContactList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(ContactList)
        ContactList.Show()
    End Sub

    'Outward Reg Click
    Private Sub OutwardReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutwardReg.Click
        OutwardList.Close()
        OutwardList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OutwardList)
        OutwardList.Show()
    End Sub

    'Panel2 Control Added
    Private Sub Panel2_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles SplitContainer1.Panel2.ControlAdded
        ' Controls.Add puts a hosted form behind the dashboard in the panel's control order, where
        ' it goes once another hosted form closes; bring it to the front of that order.
        If TypeOf e.Control Is Form Then e.Control.BringToFront()
    End Sub

    'Form CLosed
    Private Sub MDIParent1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    'Loading of Form Begins
    Private Sub MDIParent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Now is converted to text using the current culture's date and time format; the label is
        ' set once here and nothing in this form refreshes it.
        Lat.Text = Now
        ' Rows.Find below requires SettingA to have a primary key and searches only the rows
        ' loaded by this fill.
        Me.SettingATableAdapter.Fill(Me.DocXDataSet.SettingA)
        ' If no row has key value 1, Find returns Nothing and the first dr.Item read throws a
        ' NullReferenceException, so the remaining members are not set.
        Dim dr As DataRow = DocXDataSet.SettingA.Rows.Find(1)
        ' Columns are read by position 1 to 4, so reordering the table's columns changes which
        ' value lands in each member.
        GAtr.Country = dr.Item(1)
        GAtr.State = dr.Item(2)
        GAtr.City = dr.Item(3)
        GAtr.Ministry = dr.Item(4)
    End Sub

    'Tool Click
    Private Sub ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem.Click
        ' FrmStatus 1 is set for the tools dialog, unlike the 0 used before the post-entry
        ' dialogs.
        GAtr.FrmStatus = 1
        STools.ShowDialog()
    End Sub

    'Tech Support Click
    Private Sub TechToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechToolStripMenuItem.Click
        Support.ShowDialog()
    End Sub

    'Website Click
    Private Sub weblinkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles weblinkToolStripMenuItem.Click
        ' The address is handed to the shell, so it opens in the default browser.
        ' Mono 6.6 and later no longer hand an address to xdg-open, so on Unix it is started by name.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", "http://www.vendor-site.example/")
        Else
            System.Diagnostics.Process.Start("http://www.vendor-site.example/")
        End If
    End Sub

    'About Click
    Private Sub AboutusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutusToolStripMenuItem.Click
        AboutBox.ShowDialog()
    End Sub

    'Inquiry Click
    Private Sub चकशToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnquiryToolStripMenuItem.Click
        ' Inquiry list uses the same reset-and-host sequence; the handler's name differs from the
        ' menu item, but the Handles clause decides which click runs it.
        Enquirylist.Close()
        Enquirylist.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Enquirylist)
        Enquirylist.Show()
    End Sub

    'Visitor's Book Click
    Private Sub भटपसतकToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles भटपसतकToolStripMenuItem.Click
        Visitbooklist.Close()
        Visitbooklist.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Visitbooklist)
        Visitbooklist.Show()
    End Sub

    'Calc Start
    Private Sub CalcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcToolStripMenuItem.Click
        ' Starts the calculator by executable name, resolved through the system search path; if no
        ' such program is found, Process.Start throws a Win32Exception.
        System.Diagnostics.Process.Start("calc")
    End Sub

    'Ministry Click
    Private Sub lblNewOPD_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblNewOPD.LinkClicked
        ' Link-label route to the same hosted Ministry list as the Ministry menu item, using the
        ' identical sequence, so both show one instance.
        MinistryList.Close()
        MinistryList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(MinistryList)
        MinistryList.Show()
    End Sub

    'Office Click
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Same hosted Office list as OfficeGroup_Click.
        OfficeList.Close()
        OfficeList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OfficeList)
        OfficeList.Show()
    End Sub

    'Scheme Call
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        PostTypes.ShowDialog()
    End Sub

    'Post Medium Click
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        PostMediums.ShowDialog()
    End Sub

    'In Letter Click
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        ' Matches InOfficialPost_Click, including resetting FrmStatus to 0 before the dialog
        ' opens.
        GAtr.FrmStatus = 0
        InwardOfficial.ShowDialog()
    End Sub

    'Out Letter Click
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        GAtr.FrmStatus = 0
        OutwardOfficial.ShowDialog()
    End Sub

    'ContactGroup Click
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        ' Same hosted Contact Group list as the ContactGroups menu item.
        ContactGroupList.Close()
        ContactGroupList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(ContactGroupList)
        ContactGroupList.Show()
    End Sub

    'Contact Click
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        ContactList.Close()
        ContactList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(ContactList)
        ContactList.Show()
    End Sub

    'Set User Click
    Private Sub सटलगनToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles सटलगनToolStripMenuItem.Click
        ' FrmStatus 1 precedes the login-setting dialog, as with the tools dialog.
        GAtr.FrmStatus = 1
        SetLogin.ShowDialog()
    End Sub

    'LogOut Click
    Private Sub Logout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Logout.Click
        ' Hiding keeps this form and GAtr alive and does not raise FormClosed, so the process
        ' keeps running while Login is shown; closing instead would end the application.
        Me.Hide()
        Login.Show()
    End Sub

    'SignOut Click
    Private Sub SignOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SignOut.Click
        ' a2 receives the MsgBox result; with vbYesNo only Yes or No can come back, and only Yes
        ' closes the form.
        Dim a2
        Dim YesNoCan = vbYesNo
        a2 = MsgBox("Close Application, YES, continue!", YesNoCan, "")
        If a2 = vbYes Then
            ' Close raises FormClosed, whose End statement terminates the whole process, including
            ' hidden forms such as Login.
            Close()
        End If
    End Sub

    'Business Information Click
    Private Sub BusinessInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BusinessInformationToolStripMenuItem.Click
        ' Opened modally like the other setup dialogs, without setting FrmStatus.
        BusinessInfos.ShowDialog()
    End Sub
End Class
