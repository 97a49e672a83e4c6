<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BusinessInfos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label17 = New System.Windows.Forms.Label
        Me.BID = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.closebtn = New System.Windows.Forms.Button
        Me.savebtn = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.nametxt = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.addresstxt = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.citytxt = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.pintxt = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.statetxt = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.countrytxt = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.phonetxt = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.emailtxt = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.webtxt = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.regnotxt = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.regdatedtp = New System.Windows.Forms.DateTimePicker
        Me.Label12 = New System.Windows.Forms.Label
        Me.regofficetxt = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.pantantxt = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.startdatedtp = New System.Windows.Forms.DateTimePicker
        Me.DocXDataSet = New DocX.DocXDataSet
        Me.BusinessInformationTableAdapter = New DocX.DocXDataSetTableAdapters.BusinessInformationTableAdapter
        Me.Panel2.SuspendLayout()
        CType(Me.DocXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(2, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(158, 18)
        Me.Label17.TabIndex = 1247
        Me.Label17.Text = "Business Information"
        '
        'BID
        '
        Me.BID.AutoSize = True
        Me.BID.BackColor = System.Drawing.Color.Transparent
        Me.BID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BID.ForeColor = System.Drawing.Color.OrangeRed
        Me.BID.Location = New System.Drawing.Point(125, 46)
        Me.BID.Name = "BID"
        Me.BID.Size = New System.Drawing.Size(21, 15)
        Me.BID.TabIndex = 1408
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(10, 43)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 18)
        Me.Label20.TabIndex = 1407
        Me.Label20.Text = "BusinessID"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.BGFooter
        Me.Panel2.Controls.Add(Me.closebtn)
        Me.Panel2.Controls.Add(Me.savebtn)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 561)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(490, 41)
        Me.Panel2.TabIndex = 1406
        '
        'closebtn
        '
        Me.closebtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closebtn.Location = New System.Drawing.Point(385, 10)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(83, 27)
        Me.closebtn.TabIndex = 15
        Me.closebtn.Text = "Close"
        '
        'savebtn
        '
        Me.savebtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savebtn.Location = New System.Drawing.Point(296, 10)
        Me.savebtn.Name = "savebtn"
        Me.savebtn.Size = New System.Drawing.Size(83, 27)
        Me.savebtn.TabIndex = 14
        Me.savebtn.Text = "Save"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label23.Location = New System.Drawing.Point(471, 77)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 22)
        Me.Label23.TabIndex = 1433
        Me.Label23.Text = "*"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(10, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 17)
        Me.Label1.TabIndex = 1402
        Me.Label1.Text = "Business Name"
        '
        'nametxt
        '
        Me.nametxt.BackColor = System.Drawing.Color.White
        Me.nametxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nametxt.Location = New System.Drawing.Point(122, 77)
        Me.nametxt.Name = "nametxt"
        Me.nametxt.Size = New System.Drawing.Size(347, 21)
        Me.nametxt.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(10, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 17)
        Me.Label2.TabIndex = 1403
        Me.Label2.Text = "Address"
        '
        'addresstxt
        '
        Me.addresstxt.BackColor = System.Drawing.Color.White
        Me.addresstxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addresstxt.Location = New System.Drawing.Point(122, 108)
        Me.addresstxt.Multiline = True
        Me.addresstxt.Name = "addresstxt"
        Me.addresstxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.addresstxt.Size = New System.Drawing.Size(347, 61)
        Me.addresstxt.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(10, 179)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 17)
        Me.Label3.TabIndex = 1404
        Me.Label3.Text = "City"
        '
        'citytxt
        '
        Me.citytxt.BackColor = System.Drawing.Color.White
        Me.citytxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.citytxt.Location = New System.Drawing.Point(122, 179)
        Me.citytxt.Name = "citytxt"
        Me.citytxt.Size = New System.Drawing.Size(347, 21)
        Me.citytxt.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(10, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 17)
        Me.Label4.TabIndex = 1405
        Me.Label4.Text = "Pin code"
        '
        'pintxt
        '
        Me.pintxt.BackColor = System.Drawing.Color.White
        Me.pintxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pintxt.Location = New System.Drawing.Point(122, 210)
        Me.pintxt.Name = "pintxt"
        Me.pintxt.Size = New System.Drawing.Size(347, 21)
        Me.pintxt.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(10, 241)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 17)
        Me.Label5.TabIndex = 1406
        Me.Label5.Text = "State"
        '
        'statetxt
        '
        Me.statetxt.BackColor = System.Drawing.Color.White
        Me.statetxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statetxt.Location = New System.Drawing.Point(122, 241)
        Me.statetxt.Name = "statetxt"
        Me.statetxt.Size = New System.Drawing.Size(347, 21)
        Me.statetxt.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(10, 272)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 17)
        Me.Label6.TabIndex = 1407
        Me.Label6.Text = "Country"
        '
        'countrytxt
        '
        Me.countrytxt.BackColor = System.Drawing.Color.White
        Me.countrytxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.countrytxt.Location = New System.Drawing.Point(122, 272)
        Me.countrytxt.Name = "countrytxt"
        Me.countrytxt.Size = New System.Drawing.Size(347, 21)
        Me.countrytxt.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(10, 303)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 17)
        Me.Label7.TabIndex = 1408
        Me.Label7.Text = "Contact No"
        '
        'phonetxt
        '
        Me.phonetxt.BackColor = System.Drawing.Color.White
        Me.phonetxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.phonetxt.Location = New System.Drawing.Point(122, 303)
        Me.phonetxt.Name = "phonetxt"
        Me.phonetxt.Size = New System.Drawing.Size(347, 21)
        Me.phonetxt.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(10, 334)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 17)
        Me.Label8.TabIndex = 1409
        Me.Label8.Text = "E-mail"
        '
        'emailtxt
        '
        Me.emailtxt.BackColor = System.Drawing.Color.White
        Me.emailtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailtxt.Location = New System.Drawing.Point(122, 334)
        Me.emailtxt.Name = "emailtxt"
        Me.emailtxt.Size = New System.Drawing.Size(347, 21)
        Me.emailtxt.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(10, 365)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 17)
        Me.Label9.TabIndex = 1410
        Me.Label9.Text = "Web"
        '
        'webtxt
        '
        Me.webtxt.BackColor = System.Drawing.Color.White
        Me.webtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webtxt.Location = New System.Drawing.Point(122, 365)
        Me.webtxt.Name = "webtxt"
        Me.webtxt.Size = New System.Drawing.Size(347, 21)
        Me.webtxt.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(10, 396)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 17)
        Me.Label10.TabIndex = 1411
        Me.Label10.Text = "Reg. No"
        '
        'regnotxt
        '
        Me.regnotxt.BackColor = System.Drawing.Color.White
        Me.regnotxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.regnotxt.Location = New System.Drawing.Point(122, 396)
        Me.regnotxt.Name = "regnotxt"
        Me.regnotxt.Size = New System.Drawing.Size(347, 21)
        Me.regnotxt.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(10, 427)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 17)
        Me.Label11.TabIndex = 1412
        Me.Label11.Text = "Reg. Date"
        '
        'regdatedtp
        '
        Me.regdatedtp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.regdatedtp.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.regdatedtp.Location = New System.Drawing.Point(122, 427)
        Me.regdatedtp.Name = "regdatedtp"
        Me.regdatedtp.Size = New System.Drawing.Size(148, 21)
        Me.regdatedtp.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(10, 458)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 17)
        Me.Label12.TabIndex = 1413
        Me.Label12.Text = "Reg. Office"
        '
        'regofficetxt
        '
        Me.regofficetxt.BackColor = System.Drawing.Color.White
        Me.regofficetxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.regofficetxt.Location = New System.Drawing.Point(122, 458)
        Me.regofficetxt.Name = "regofficetxt"
        Me.regofficetxt.Size = New System.Drawing.Size(347, 21)
        Me.regofficetxt.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(10, 489)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 17)
        Me.Label13.TabIndex = 1414
        Me.Label13.Text = "PAN/TAN"
        '
        'pantantxt
        '
        Me.pantantxt.BackColor = System.Drawing.Color.White
        Me.pantantxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pantantxt.Location = New System.Drawing.Point(122, 489)
        Me.pantantxt.Name = "pantantxt"
        Me.pantantxt.Size = New System.Drawing.Size(347, 21)
        Me.pantantxt.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(10, 520)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 17)
        Me.Label14.TabIndex = 1415
        Me.Label14.Text = "Start Date"
        '
        'startdatedtp
        '
        Me.startdatedtp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.startdatedtp.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.startdatedtp.Location = New System.Drawing.Point(122, 520)
        Me.startdatedtp.Name = "startdatedtp"
        Me.startdatedtp.Size = New System.Drawing.Size(148, 21)
        Me.startdatedtp.TabIndex = 13
        '
        'DocXDataSet
        '
        Me.DocXDataSet.DataSetName = "DocXDataSet"
        Me.DocXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BusinessInformationTableAdapter
        '
        Me.BusinessInformationTableAdapter.ClearBeforeFill = True
        '
        'BusinessInfos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BG04
        Me.ClientSize = New System.Drawing.Size(490, 602)
        Me.Controls.Add(Me.nametxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.addresstxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.citytxt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.pintxt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.statetxt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.countrytxt)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.phonetxt)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.emailtxt)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.webtxt)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.regnotxt)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.regdatedtp)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.regofficetxt)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.pantantxt)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.startdatedtp)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.BID)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BusinessInfos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DocX [Personal Electronic Assistant]"
        Me.Panel2.ResumeLayout(False)
        CType(Me.DocXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents BID As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents closebtn As System.Windows.Forms.Button
    Friend WithEvents savebtn As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nametxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents addresstxt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents citytxt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pintxt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents statetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents countrytxt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents phonetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents emailtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents webtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents regnotxt As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents regdatedtp As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents regofficetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pantantxt As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents startdatedtp As System.Windows.Forms.DateTimePicker
    Friend WithEvents DocXDataSet As DocX.DocXDataSet
    Friend WithEvents BusinessInformationTableAdapter As DocX.DocXDataSetTableAdapters.BusinessInformationTableAdapter
End Class
