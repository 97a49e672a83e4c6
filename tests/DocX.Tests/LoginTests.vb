Imports System.Data.SqlClient

Public Class LoginTests

    ''' <summary>
    ''' Polls the condition every 20 ms for up to ten seconds, calling Application.DoEvents so that
    ''' queued window messages and timer ticks on this thread can run. On timeout it returns without
    ''' failing, so callers must assert the condition themselves.
    ''' </summary>
    Private Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(10)
        While Not condition() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub SplashScreenHandsOverToLogin()
        Ui.Run(Sub()
                   ' After Logout, Login is hidden by hand, so that it can only become visible
                   ' again below once the splash screen has been shown.
                   Ui.MainWindow().Logout.PerformClick()
                   Ui.Forms.Login.Hide()
                   Ui.Forms.SplashScreen.Show()
                   ' WaitFor does not fail on timeout, so the assertion on the next line is what
                   ' reports a splash screen that never hands over to Login.
                   WaitFor(Function() Ui.Forms.Login.Visible)
                   Assert.True(Ui.Forms.Login.Visible)
                   Assert.False(Ui.Forms.SplashScreen.Visible)
                   Ui.Forms.Login.passtxt.Text = "docx"
                   Ui.Forms.Login.OK.PerformClick()
                   Assert.True(Ui.Forms.MDIParent1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Ui.Run(Sub()
                   Ui.MainWindow().Logout.PerformClick()
                   Ui.Forms.Login.passtxt.Text = "wrong"
                   Ui.Forms.Login.OK.PerformClick()
                   ' Exact array equality means the refusal must produce this one message and no
                   ' other.
                   Assert.Equal({"Incorrect password !"}, Ui.Messages)
                   Assert.False(Ui.Forms.MDIParent1.Visible)
                   Assert.True(Ui.Forms.Login.Visible)
                   ' The login form is still shown after the refusal and must accept a correct
                   ' retry.
                   Ui.Forms.Login.passtxt.Text = "docx"
                   Ui.Forms.Login.OK.PerformClick()
                   Assert.True(Ui.Forms.MDIParent1.Visible)
                   Assert.False(Ui.Forms.Login.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub MainWindowLoadReadsTheDefaultsOfSettingA()
        Ui.Run(Sub()
                   Dim GAtr As New GlobAttributes
                   ' The current values are kept so that both the SettingA row and GAtr can be put
                   ' back after the test.
                   Dim saved As Integer() = {GAtr.Country, GAtr.State, GAtr.City, GAtr.Ministry}
                   Using cn As New SqlConnection(Global.DocX.My.MySettings.Default.DocXConnectionString)
                       cn.Open()
                       Dim setTo = Sub(v As Integer())
                                       ' Only the row with ID 1 is changed, because that is the
                                       ' row the assertion below expects the main window's load to
                                       ' read.
                                       Dim cmd As New SqlCommand("UPDATE SettingA SET CountryID = @c, StateID = @s, CityID = @t, MinistryID = @m WHERE ID = 1", cn)
                                       cmd.Parameters.AddWithValue("@c", v(0))
                                       cmd.Parameters.AddWithValue("@s", v(1))
                                       cmd.Parameters.AddWithValue("@t", v(2))
                                       cmd.Parameters.AddWithValue("@m", v(3))
                                       cmd.ExecuteNonQuery()
                                   End Sub
                       ' The four values are distinct, so a column read into the wrong attribute
                       ' makes the array comparison fail.
                       setTo({11, 12, 13, 14})
                       ' A second main window, shown and hidden (closing it would end the program).
                       Dim main As New MDIParent1
                       ' Show raises the form's Load event, which is the code under test, and Hide
                       ' then leaves the window open.
                       main.Show()
                       main.Hide()
                       Assert.Equal({11, 12, 13, 14}, {GAtr.Country, GAtr.State, GAtr.City, GAtr.Ministry})
                       setTo(saved)
                   End Using
                   ' The load wrote the test values into the attributes, so they are reset by hand
                   ' as well as in the table.
                   GAtr.Country = saved(0) : GAtr.State = saved(1) : GAtr.City = saved(2) : GAtr.Ministry = saved(3)
               End Sub)
    End Sub
End Class
