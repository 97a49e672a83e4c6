<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Logo = New System.Windows.Forms.PictureBox
        Me.Title = New System.Windows.Forms.Label
        Me.SplashTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Logo
        '
        Me.Logo.Image = Global.DocX.My.Resources.Resources.DocXLogo
        Me.Logo.Location = New System.Drawing.Point(12, 12)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(376, 150)
        Me.Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Logo.TabStop = False
        '
        'Title
        '
        Me.Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Title.Location = New System.Drawing.Point(12, 170)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(376, 30)
        Me.Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplashTimer
        '
        Me.SplashTimer.Interval = 2000
        '
        'SplashScreen
        '
        Me.ClientSize = New System.Drawing.Size(400, 212)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.Logo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Logo As System.Windows.Forms.PictureBox
    Friend WithEvents Title As System.Windows.Forms.Label
    Friend WithEvents SplashTimer As System.Windows.Forms.Timer

End Class
