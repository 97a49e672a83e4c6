<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Offices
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
        Me.components = New System.ComponentModel.Container
        Me.Label17 = New System.Windows.Forms.Label
        Me.PID = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.closebtn = New System.Windows.Forms.Button
        Me.savebtn = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.webtxt = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.emailtxt = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.realatedofficertxt = New System.Windows.Forms.TextBox
        Me.phonetxt = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.statecombo = New System.Windows.Forms.ComboBox
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DocXDataSet = New DocX.DocXDataSet
        Me.Label2 = New System.Windows.Forms.Label
        Me.pintxt = New System.Windows.Forms.TextBox
        Me.FKCityStatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKStatesCountryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.districtcombo = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.villagecombo = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.nametxt = New System.Windows.Forms.TextBox
        Me.addresstxt = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Dcombo = New System.Windows.Forms.ComboBox
        Me.CountryTableAdapter = New DocX.DocXDataSetTableAdapters.CountryTableAdapter
        Me.StatesTableAdapter = New DocX.DocXDataSetTableAdapters.StatesTableAdapter
        Me.CityTableAdapter = New DocX.DocXDataSetTableAdapters.CityTableAdapter
        Me.Panel2.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKCityStatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKStatesCountryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(2, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 18)
        Me.Label17.TabIndex = 1247
        Me.Label17.Text = "Office Entry"
        '
        'PID
        '
        Me.PID.AutoSize = True
        Me.PID.BackColor = System.Drawing.Color.Transparent
        Me.PID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PID.ForeColor = System.Drawing.Color.OrangeRed
        Me.PID.Location = New System.Drawing.Point(105, 46)
        Me.PID.Name = "PID"
        Me.PID.Size = New System.Drawing.Size(21, 15)
        Me.PID.TabIndex = 1408
        Me.PID.Text = "10"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(30, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 18)
        Me.Label3.TabIndex = 1407
        Me.Label3.Text = "OfficeID"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.BGFooter
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.closebtn)
        Me.Panel2.Controls.Add(Me.savebtn)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 482)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(490, 41)
        Me.Panel2.TabIndex = 1406
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.Location = New System.Drawing.Point(3, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(123, 15)
        Me.Label14.TabIndex = 1336
        Me.Label14.Text = "All fields marked with"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label15.Location = New System.Drawing.Point(123, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 22)
        Me.Label15.TabIndex = 1337
        Me.Label15.Text = "*"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label16.Location = New System.Drawing.Point(137, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 15)
        Me.Label16.TabIndex = 1338
        Me.Label16.Text = "are required."
        '
        'closebtn
        '
        Me.closebtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closebtn.Location = New System.Drawing.Point(385, 10)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(83, 27)
        Me.closebtn.TabIndex = 12
        Me.closebtn.Text = "Close"
        '
        'savebtn
        '
        Me.savebtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savebtn.Location = New System.Drawing.Point(296, 10)
        Me.savebtn.Name = "savebtn"
        Me.savebtn.Size = New System.Drawing.Size(83, 27)
        Me.savebtn.TabIndex = 11
        Me.savebtn.Text = "Save"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label23.Location = New System.Drawing.Point(471, 112)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 22)
        Me.Label23.TabIndex = 1433
        Me.Label23.Text = "*"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(57, 414)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 17)
        Me.Label13.TabIndex = 1432
        Me.Label13.Text = "Web"
        '
        'webtxt
        '
        Me.webtxt.BackColor = System.Drawing.Color.White
        Me.webtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.webtxt.Location = New System.Drawing.Point(102, 412)
        Me.webtxt.Name = "webtxt"
        Me.webtxt.Size = New System.Drawing.Size(367, 21)
        Me.webtxt.TabIndex = 9
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(44, 380)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 17)
        Me.Label12.TabIndex = 1430
        Me.Label12.Text = "E-mail"
        '
        'emailtxt
        '
        Me.emailtxt.BackColor = System.Drawing.Color.White
        Me.emailtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.emailtxt.Location = New System.Drawing.Point(102, 378)
        Me.emailtxt.Name = "emailtxt"
        Me.emailtxt.Size = New System.Drawing.Size(367, 21)
        Me.emailtxt.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(10, 348)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 17)
        Me.Label10.TabIndex = 1428
        Me.Label10.Text = "Officer Post"
        '
        'realatedofficertxt
        '
        Me.realatedofficertxt.BackColor = System.Drawing.Color.White
        Me.realatedofficertxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.realatedofficertxt.Location = New System.Drawing.Point(102, 346)
        Me.realatedofficertxt.Name = "realatedofficertxt"
        Me.realatedofficertxt.Size = New System.Drawing.Size(367, 21)
        Me.realatedofficertxt.TabIndex = 7
        '
        'phonetxt
        '
        Me.phonetxt.BackColor = System.Drawing.Color.White
        Me.phonetxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.phonetxt.Location = New System.Drawing.Point(102, 445)
        Me.phonetxt.Name = "phonetxt"
        Me.phonetxt.Size = New System.Drawing.Size(148, 21)
        Me.phonetxt.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(29, 313)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 17)
        Me.Label9.TabIndex = 1425
        Me.Label9.Text = "Pin code"
        '
        'statecombo
        '
        Me.statecombo.DataSource = Me.BindingSource1
        Me.statecombo.DisplayMember = "Name"
        Me.statecombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statecombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.statecombo.FormattingEnabled = True
        Me.statecombo.Location = New System.Drawing.Point(102, 213)
        Me.statecombo.Name = "statecombo"
        Me.statecombo.Size = New System.Drawing.Size(277, 23)
        Me.statecombo.TabIndex = 3
        Me.statecombo.ValueMember = "CountryID"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Country"
        Me.BindingSource1.DataSource = Me.DocXDataSet
        '
        'DocXDataSet
        '
        Me.DocXDataSet.DataSetName = "DocXDataSet"
        Me.DocXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(52, 250)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 17)
        Me.Label2.TabIndex = 1423
        Me.Label2.Text = "State"
        '
        'pintxt
        '
        Me.pintxt.BackColor = System.Drawing.Color.White
        Me.pintxt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKCityStatesBindingSource, "PIN", True))
        Me.pintxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pintxt.Location = New System.Drawing.Point(102, 312)
        Me.pintxt.Name = "pintxt"
        Me.pintxt.ReadOnly = True
        Me.pintxt.Size = New System.Drawing.Size(148, 21)
        Me.pintxt.TabIndex = 6
        '
        'FKCityStatesBindingSource
        '
        Me.FKCityStatesBindingSource.DataMember = "FK_City_States"
        Me.FKCityStatesBindingSource.DataSource = Me.FKStatesCountryBindingSource
        '
        'FKStatesCountryBindingSource
        '
        Me.FKStatesCountryBindingSource.DataMember = "FK_States_Country"
        Me.FKStatesCountryBindingSource.DataSource = Me.BindingSource1
        '
        'districtcombo
        '
        Me.districtcombo.DataSource = Me.FKStatesCountryBindingSource
        Me.districtcombo.DisplayMember = "StatName"
        Me.districtcombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.districtcombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.districtcombo.FormattingEnabled = True
        Me.districtcombo.Location = New System.Drawing.Point(102, 247)
        Me.districtcombo.Name = "districtcombo"
        Me.districtcombo.Size = New System.Drawing.Size(277, 23)
        Me.districtcombo.TabIndex = 4
        Me.districtcombo.ValueMember = "StateID"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(37, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 17)
        Me.Label5.TabIndex = 1420
        Me.Label5.Text = "Country"
        '
        'villagecombo
        '
        Me.villagecombo.DataSource = Me.FKCityStatesBindingSource
        Me.villagecombo.DisplayMember = "Name"
        Me.villagecombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.villagecombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.villagecombo.FormattingEnabled = True
        Me.villagecombo.Location = New System.Drawing.Point(102, 280)
        Me.villagecombo.Name = "villagecombo"
        Me.villagecombo.Size = New System.Drawing.Size(277, 23)
        Me.villagecombo.TabIndex = 5
        Me.villagecombo.ValueMember = "ID"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(61, 282)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 17)
        Me.Label7.TabIndex = 1416
        Me.Label7.Text = "City"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(15, 446)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 17)
        Me.Label8.TabIndex = 1415
        Me.Label8.Text = "Contact No"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(34, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 17)
        Me.Label4.TabIndex = 1414
        Me.Label4.Text = "Address"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(49, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 17)
        Me.Label11.TabIndex = 1413
        Me.Label11.Text = "Office"
        '
        'nametxt
        '
        Me.nametxt.BackColor = System.Drawing.Color.White
        Me.nametxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nametxt.Location = New System.Drawing.Point(102, 112)
        Me.nametxt.Name = "nametxt"
        Me.nametxt.Size = New System.Drawing.Size(367, 21)
        Me.nametxt.TabIndex = 1
        '
        'addresstxt
        '
        Me.addresstxt.BackColor = System.Drawing.Color.White
        Me.addresstxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addresstxt.Location = New System.Drawing.Point(102, 146)
        Me.addresstxt.Multiline = True
        Me.addresstxt.Name = "addresstxt"
        Me.addresstxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.addresstxt.Size = New System.Drawing.Size(367, 61)
        Me.addresstxt.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(37, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 17)
        Me.Label1.TabIndex = 1434
        Me.Label1.Text = "Ministry"
        '
        'Dcombo
        '
        Me.Dcombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Dcombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Dcombo.FormattingEnabled = True
        Me.Dcombo.Location = New System.Drawing.Point(101, 77)
        Me.Dcombo.Name = "Dcombo"
        Me.Dcombo.Size = New System.Drawing.Size(367, 23)
        Me.Dcombo.TabIndex = 0
        '
        'CountryTableAdapter
        '
        Me.CountryTableAdapter.ClearBeforeFill = True
        '
        'StatesTableAdapter
        '
        Me.StatesTableAdapter.ClearBeforeFill = True
        '
        'CityTableAdapter
        '
        Me.CityTableAdapter.ClearBeforeFill = True
        '
        'Offices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BG04
        Me.ClientSize = New System.Drawing.Size(490, 523)
        Me.Controls.Add(Me.Dcombo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.webtxt)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.emailtxt)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.realatedofficertxt)
        Me.Controls.Add(Me.phonetxt)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.statecombo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pintxt)
        Me.Controls.Add(Me.districtcombo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.villagecombo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.nametxt)
        Me.Controls.Add(Me.addresstxt)
        Me.Controls.Add(Me.PID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Offices"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DocX [Personal Electronic Assistant]"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKCityStatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKStatesCountryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PID As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents closebtn As System.Windows.Forms.Button
    Friend WithEvents savebtn As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents webtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents emailtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents realatedofficertxt As System.Windows.Forms.TextBox
    Friend WithEvents phonetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents statecombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pintxt As System.Windows.Forms.TextBox
    Friend WithEvents districtcombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents villagecombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents nametxt As System.Windows.Forms.TextBox
    Friend WithEvents addresstxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Dcombo As System.Windows.Forms.ComboBox
    Friend WithEvents DocXDataSet As DocX.DocXDataSet
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CountryTableAdapter As DocX.DocXDataSetTableAdapters.CountryTableAdapter
    Friend WithEvents FKStatesCountryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatesTableAdapter As DocX.DocXDataSetTableAdapters.StatesTableAdapter
    Friend WithEvents FKCityStatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CityTableAdapter As DocX.DocXDataSetTableAdapters.CityTableAdapter
End Class
