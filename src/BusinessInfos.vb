''' <summary>
''' Edits the single business-information record. Load fills the table and, if a row exists, copies
''' its columns by position into the fields and keeps its key in GAtr. Save checks the name, then
''' inserts or updates according to GAtr.FrmStatus, which Load sets to 0 for an empty table and 1
''' otherwise. After the first insert, the key returned by InsertQuery stays in GAtr.ID, so later
''' saves update that same row.
''' </summary>
Public Class BusinessInfos

    Dim GAtr As New GlobAttributes
    Private Sub BusinessInfos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BusinessInformationTableAdapter.Fill(Me.DocXDataSet.BusinessInformation)
        ' The business has one record: until it is saved the first time, Save inserts it.
        If DocXDataSet.BusinessInformation.Rows.Count = 0 Then
            GAtr.FrmStatus = 0
            BID.Text = String.Empty
        Else
            GAtr.FrmStatus = 1
            Dim ROW As DataRow = DocXDataSet.BusinessInformation.Rows(0)
            ' Column 0 is the key. It is shown in BID and passed as both ID arguments of every
            ' later Update.
            GAtr.ID = ROW(0)
            BID.Text = GAtr.ID
            nametxt.Text = ROW(1).ToString
            addresstxt.Text = ROW(2).ToString
            citytxt.Text = ROW(3).ToString
            pintxt.Text = ROW(4).ToString
            statetxt.Text = ROW(5).ToString
            countrytxt.Text = ROW(6).ToString
            phonetxt.Text = ROW(7).ToString
            emailtxt.Text = ROW(8).ToString
            webtxt.Text = ROW(9).ToString
            regnotxt.Text = ROW(10).ToString
            ' A null date leaves the picker at its current value, and that value is saved back on
            ' the next Save.
            If Not IsDBNull(ROW(11)) Then regdatedtp.Value = ROW(11)
            regofficetxt.Text = ROW(12).ToString
            pantantxt.Text = ROW(13).ToString
            If Not IsDBNull(ROW(15)) Then startdatedtp.Value = ROW(15)
        End If
    End Sub

    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        Me.Close()
    End Sub

    Private Sub savebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savebtn.Click
        If nametxt.Text = String.Empty Then
            MsgBox("Please Business Name !!!")
            nametxt.Focus()
        Else
            If GAtr.FrmStatus = 0 Then
                ' InsertQuery's return value is converted to Int32 and kept as the new key. Now is
                ' passed as the last value on both insert and update.
                GAtr.ID = Convert.ToInt32(BusinessInformationTableAdapter.InsertQuery(nametxt.Text.ToString, addresstxt.Text.ToString, citytxt.Text.ToString, pintxt.Text.ToString, statetxt.Text.ToString, countrytxt.Text.ToString, phonetxt.Text.ToString, emailtxt.Text.ToString, webtxt.Text.ToString, regnotxt.Text.ToString, regdatedtp.Value.Date, regofficetxt.Text.ToString, pantantxt.Text.ToString, startdatedtp.Value.Date, Now))
                BID.Text = GAtr.ID
                MsgBox("Record Saved")
            End If
            ' This is a separate If rather than ElseIf, yet only one branch runs per click,
            ' because the insert branch leaves FrmStatus at 0.
            If GAtr.FrmStatus = 1 Then
                BusinessInformationTableAdapter.Update(nametxt.Text.ToString, addresstxt.Text.ToString, citytxt.Text.ToString, pintxt.Text.ToString, statetxt.Text.ToString, countrytxt.Text.ToString, phonetxt.Text.ToString, emailtxt.Text.ToString, webtxt.Text.ToString, regnotxt.Text.ToString, regdatedtp.Value.Date, regofficetxt.Text.ToString, pantantxt.Text.ToString, startdatedtp.Value.Date, Now, CInt(GAtr.ID), CInt(GAtr.ID))
                MsgBox("Record Updated")
            End If
            ' Further saves now update this record instead of inserting another copy.
            GAtr.FrmStatus = 1
        End If
    End Sub
End Class
