Public NotInheritable Class AboutBox

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The program's own assembly, whichever program hosts the form.
        Dim info As New ApplicationServices.AssemblyInfo(GetType(AboutBox).Assembly)
        ' Set the title of the form.
        Me.Text = String.Format("About {0}", info.Title)
        ' Initialize all of the text displayed on the About Box from the assembly information
        ' set in the build file.
        Me.LabelProductName.Text = info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", info.Version.ToString)
        Me.LabelCopyright.Text = info.Copyright
        Me.LabelCompanyName.Text = info.CompanyName
        Me.TextBoxDescription.Text = info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
