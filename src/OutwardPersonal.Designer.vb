<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OutwardPersonal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OutwardPersonal))
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.PID = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Attachment = New System.Windows.Forms.TabPage
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.AxAcroPDF1 = New AxAcroPDFLib.AxAcroPDF
        Me.General = New System.Windows.Forms.TabPage
        Me.statecmb = New System.Windows.Forms.ComboBox
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DocXDataSet = New DocX.DocXDataSet
        Me.distcombo = New System.Windows.Forms.ComboBox
        Me.FKStatesCountryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.citycombo = New System.Windows.Forms.ComboBox
        Me.FKCityStatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.postmediumcmb = New System.Windows.Forms.ComboBox
        Me.PostMediumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.posttypecmb = New System.Windows.Forms.ComboBox
        Me.PostTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.docnotxt = New System.Windows.Forms.TextBox
        Me.phonetxt = New System.Windows.Forms.TextBox
        Me.paddresstxt = New System.Windows.Forms.TextBox
        Me.pnaemtxt = New System.Windows.Forms.TextBox
        Me.datepick = New System.Windows.Forms.DateTimePicker
        Me.Outwordtxt = New System.Windows.Forms.TextBox
        Me.infotxt = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.PostMediumTableAdapter = New DocX.DocXDataSetTableAdapters.PostMediumTableAdapter
        Me.PostTypeTableAdapter = New DocX.DocXDataSetTableAdapters.PostTypeTableAdapter
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocationTableAdapter = New DocX.DocXDataSetTableAdapters.locationTableAdapter
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.CountryTableAdapter = New DocX.DocXDataSetTableAdapters.CountryTableAdapter
        Me.StatesTableAdapter = New DocX.DocXDataSetTableAdapters.StatesTableAdapter
        Me.CityTableAdapter = New DocX.DocXDataSetTableAdapters.CityTableAdapter
        Me.Panel2.SuspendLayout()
        Me.Attachment.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.General.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKStatesCountryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKCityStatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostMediumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DateTimePicker1.CalendarTrailingForeColor = System.Drawing.Color.DimGray
        Me.DateTimePicker1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(645, 35)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(220, 21)
        Me.DateTimePicker1.TabIndex = 14
        Me.DateTimePicker1.TabStop = False
        '
        'PID
        '
        Me.PID.AutoSize = True
        Me.PID.BackColor = System.Drawing.Color.Transparent
        Me.PID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PID.ForeColor = System.Drawing.Color.OrangeRed
        Me.PID.Location = New System.Drawing.Point(107, 37)
        Me.PID.Name = "PID"
        Me.PID.Size = New System.Drawing.Size(22, 16)
        Me.PID.TabIndex = 1342
        Me.PID.Text = "10"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.BGFooter
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 546)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(873, 41)
        Me.Panel2.TabIndex = 1418
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(3, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 15)
        Me.Label10.TabIndex = 1336
        Me.Label10.Text = "All fields marked with"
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
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Button2.Location = New System.Drawing.Point(778, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(83, 27)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Close"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Button3.Location = New System.Drawing.Point(689, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(83, 27)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Save"
        '
        'Attachment
        '
        Me.Attachment.Controls.Add(Me.ToolStrip1)
        Me.Attachment.Controls.Add(Me.AxAcroPDF1)
        Me.Attachment.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Attachment.Location = New System.Drawing.Point(4, 25)
        Me.Attachment.Name = "Attachment"
        Me.Attachment.Size = New System.Drawing.Size(867, 457)
        Me.Attachment.TabIndex = 6
        Me.Attachment.Text = "Attachment"
        Me.Attachment.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.BGHeader
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.DeleteToolStripButton, Me.toolStripSeparator, Me.PrintToolStripButton, Me.ToolStripSeparator3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 5, 1, 0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(867, 40)
        Me.ToolStrip1.TabIndex = 1424
        Me.ToolStrip1.Text = "5"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 32)
        Me.NewToolStripButton.Text = "नवीन"
        '
        'DeleteToolStripButton
        '
        Me.DeleteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteToolStripButton.Image = CType(resources.GetObject("DeleteToolStripButton.Image"), System.Drawing.Image)
        Me.DeleteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteToolStripButton.Name = "DeleteToolStripButton"
        Me.DeleteToolStripButton.Size = New System.Drawing.Size(23, 32)
        Me.DeleteToolStripButton.Text = "काढून टाका"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 35)
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 32)
        Me.PrintToolStripButton.Text = "प्रिंट करा"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 35)
        '
        'AxAcroPDF1
        '
        Me.AxAcroPDF1.Enabled = True
        Me.AxAcroPDF1.Location = New System.Drawing.Point(8, 48)
        Me.AxAcroPDF1.Name = "AxAcroPDF1"
        Me.AxAcroPDF1.OcxState = CType(resources.GetObject("AxAcroPDF1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxAcroPDF1.Size = New System.Drawing.Size(849, 400)
        Me.AxAcroPDF1.TabIndex = 1423
        '
        'General
        '
        Me.General.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.General.Controls.Add(Me.statecmb)
        Me.General.Controls.Add(Me.distcombo)
        Me.General.Controls.Add(Me.citycombo)
        Me.General.Controls.Add(Me.Label12)
        Me.General.Controls.Add(Me.Label14)
        Me.General.Controls.Add(Me.Label19)
        Me.General.Controls.Add(Me.Label1)
        Me.General.Controls.Add(Me.Label6)
        Me.General.Controls.Add(Me.Label4)
        Me.General.Controls.Add(Me.Label13)
        Me.General.Controls.Add(Me.Label7)
        Me.General.Controls.Add(Me.Label9)
        Me.General.Controls.Add(Me.Label2)
        Me.General.Controls.Add(Me.Label21)
        Me.General.Controls.Add(Me.Label11)
        Me.General.Controls.Add(Me.Label5)
        Me.General.Controls.Add(Me.Label20)
        Me.General.Controls.Add(Me.Label24)
        Me.General.Controls.Add(Me.Label23)
        Me.General.Controls.Add(Me.Label22)
        Me.General.Controls.Add(Me.postmediumcmb)
        Me.General.Controls.Add(Me.posttypecmb)
        Me.General.Controls.Add(Me.docnotxt)
        Me.General.Controls.Add(Me.phonetxt)
        Me.General.Controls.Add(Me.paddresstxt)
        Me.General.Controls.Add(Me.pnaemtxt)
        Me.General.Controls.Add(Me.datepick)
        Me.General.Controls.Add(Me.Outwordtxt)
        Me.General.Controls.Add(Me.infotxt)
        Me.General.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.General.Location = New System.Drawing.Point(4, 25)
        Me.General.Name = "General"
        Me.General.Padding = New System.Windows.Forms.Padding(3)
        Me.General.Size = New System.Drawing.Size(867, 457)
        Me.General.TabIndex = 4
        Me.General.Text = "Outward Reg."
        Me.General.UseVisualStyleBackColor = True
        '
        'statecmb
        '
        Me.statecmb.DataSource = Me.BindingSource1
        Me.statecmb.DisplayMember = "Name"
        Me.statecmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statecmb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statecmb.FormattingEnabled = True
        Me.statecmb.Location = New System.Drawing.Point(158, 322)
        Me.statecmb.Name = "statecmb"
        Me.statecmb.Size = New System.Drawing.Size(285, 24)
        Me.statecmb.TabIndex = 8
        Me.statecmb.ValueMember = "CountryID"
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
        'distcombo
        '
        Me.distcombo.DataSource = Me.FKStatesCountryBindingSource
        Me.distcombo.DisplayMember = "StatName"
        Me.distcombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.distcombo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.distcombo.FormattingEnabled = True
        Me.distcombo.Location = New System.Drawing.Point(158, 356)
        Me.distcombo.Name = "distcombo"
        Me.distcombo.Size = New System.Drawing.Size(285, 24)
        Me.distcombo.TabIndex = 9
        Me.distcombo.ValueMember = "StateID"
        '
        'FKStatesCountryBindingSource
        '
        Me.FKStatesCountryBindingSource.DataMember = "FK_States_Country"
        Me.FKStatesCountryBindingSource.DataSource = Me.BindingSource1
        '
        'citycombo
        '
        Me.citycombo.DataSource = Me.FKCityStatesBindingSource
        Me.citycombo.DisplayMember = "Name"
        Me.citycombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.citycombo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.citycombo.FormattingEnabled = True
        Me.citycombo.Location = New System.Drawing.Point(158, 389)
        Me.citycombo.Name = "citycombo"
        Me.citycombo.Size = New System.Drawing.Size(367, 24)
        Me.citycombo.TabIndex = 10
        Me.citycombo.ValueMember = "ID"
        '
        'FKCityStatesBindingSource
        '
        Me.FKCityStatesBindingSource.DataMember = "FK_City_States"
        Me.FKCityStatesBindingSource.DataSource = Me.FKStatesCountryBindingSource
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(72, 422)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 17)
        Me.Label12.TabIndex = 1488
        Me.Label12.Text = "Contact No."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(123, 390)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 17)
        Me.Label14.TabIndex = 1489
        Me.Label14.Text = "City"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(97, 324)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 17)
        Me.Label19.TabIndex = 1486
        Me.Label19.Text = "Country"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(113, 358)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 17)
        Me.Label1.TabIndex = 1485
        Me.Label1.Text = "State"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(100, 269)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 1483
        Me.Label6.Text = "Address"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(114, 234)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 16)
        Me.Label4.TabIndex = 1484
        Me.Label4.Text = "Name"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(614, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 17)
        Me.Label13.TabIndex = 1482
        Me.Label13.Text = "Doc. No."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 16)
        Me.Label7.TabIndex = 1480
        Me.Label7.Text = "Letter Scheme / Group"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(90, 101)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 16)
        Me.Label9.TabIndex = 1481
        Me.Label9.Text = "Post Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(104, 162)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 16)
        Me.Label2.TabIndex = 1479
        Me.Label2.Text = "Subject"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(33, 68)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(122, 16)
        Me.Label21.TabIndex = 1477
        Me.Label21.Text = "Letter Post Medium"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(75, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 16)
        Me.Label11.TabIndex = 1478
        Me.Label11.Text = "Outward No."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(14, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(143, 18)
        Me.Label5.TabIndex = 1465
        Me.Label5.Text = "Person Information"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label20.Location = New System.Drawing.Point(14, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(135, 18)
        Me.Label20.TabIndex = 1464
        Me.Label20.Text = "Letter Information"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label24.Location = New System.Drawing.Point(528, 390)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 22)
        Me.Label24.TabIndex = 1462
        Me.Label24.Text = "*"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label23.Location = New System.Drawing.Point(832, 162)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 22)
        Me.Label23.TabIndex = 1462
        Me.Label23.Text = "*"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label22.Location = New System.Drawing.Point(335, 33)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 22)
        Me.Label22.TabIndex = 1462
        Me.Label22.Text = "*"
        '
        'postmediumcmb
        '
        Me.postmediumcmb.DataSource = Me.PostMediumBindingSource
        Me.postmediumcmb.DisplayMember = "PostMedium"
        Me.postmediumcmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.postmediumcmb.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.postmediumcmb.FormattingEnabled = True
        Me.postmediumcmb.Location = New System.Drawing.Point(158, 64)
        Me.postmediumcmb.Name = "postmediumcmb"
        Me.postmediumcmb.Size = New System.Drawing.Size(276, 24)
        Me.postmediumcmb.TabIndex = 1
        Me.postmediumcmb.ValueMember = "ID"
        '
        'PostMediumBindingSource
        '
        Me.PostMediumBindingSource.DataMember = "PostMedium"
        Me.PostMediumBindingSource.DataSource = Me.DocXDataSet
        '
        'posttypecmb
        '
        Me.posttypecmb.DataSource = Me.PostTypeBindingSource
        Me.posttypecmb.DisplayMember = "PostType"
        Me.posttypecmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posttypecmb.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.posttypecmb.FormattingEnabled = True
        Me.posttypecmb.Location = New System.Drawing.Point(158, 125)
        Me.posttypecmb.Name = "posttypecmb"
        Me.posttypecmb.Size = New System.Drawing.Size(356, 24)
        Me.posttypecmb.TabIndex = 4
        Me.posttypecmb.ValueMember = "ID"
        '
        'PostTypeBindingSource
        '
        Me.PostTypeBindingSource.DataMember = "PostType"
        Me.PostTypeBindingSource.DataSource = Me.DocXDataSet
        '
        'docnotxt
        '
        Me.docnotxt.BackColor = System.Drawing.Color.White
        Me.docnotxt.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.docnotxt.Location = New System.Drawing.Point(682, 64)
        Me.docnotxt.Name = "docnotxt"
        Me.docnotxt.Size = New System.Drawing.Size(175, 22)
        Me.docnotxt.TabIndex = 2
        '
        'phonetxt
        '
        Me.phonetxt.BackColor = System.Drawing.Color.White
        Me.phonetxt.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.phonetxt.Location = New System.Drawing.Point(158, 420)
        Me.phonetxt.Name = "phonetxt"
        Me.phonetxt.Size = New System.Drawing.Size(194, 22)
        Me.phonetxt.TabIndex = 11
        '
        'paddresstxt
        '
        Me.paddresstxt.BackColor = System.Drawing.Color.White
        Me.paddresstxt.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.paddresstxt.Location = New System.Drawing.Point(158, 266)
        Me.paddresstxt.Multiline = True
        Me.paddresstxt.Name = "paddresstxt"
        Me.paddresstxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.paddresstxt.Size = New System.Drawing.Size(367, 47)
        Me.paddresstxt.TabIndex = 7
        '
        'pnaemtxt
        '
        Me.pnaemtxt.BackColor = System.Drawing.Color.White
        Me.pnaemtxt.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.pnaemtxt.Location = New System.Drawing.Point(158, 232)
        Me.pnaemtxt.Name = "pnaemtxt"
        Me.pnaemtxt.Size = New System.Drawing.Size(367, 22)
        Me.pnaemtxt.TabIndex = 6
        '
        'datepick
        '
        Me.datepick.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.datepick.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.datepick.CalendarTrailingForeColor = System.Drawing.Color.DimGray
        Me.datepick.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datepick.Location = New System.Drawing.Point(158, 98)
        Me.datepick.Name = "datepick"
        Me.datepick.Size = New System.Drawing.Size(276, 21)
        Me.datepick.TabIndex = 3
        Me.datepick.TabStop = False
        '
        'Outwordtxt
        '
        Me.Outwordtxt.BackColor = System.Drawing.Color.White
        Me.Outwordtxt.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Outwordtxt.Location = New System.Drawing.Point(158, 30)
        Me.Outwordtxt.Name = "Outwordtxt"
        Me.Outwordtxt.Size = New System.Drawing.Size(175, 22)
        Me.Outwordtxt.TabIndex = 0
        '
        'infotxt
        '
        Me.infotxt.BackColor = System.Drawing.Color.White
        Me.infotxt.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.infotxt.Location = New System.Drawing.Point(158, 159)
        Me.infotxt.Multiline = True
        Me.infotxt.Name = "infotxt"
        Me.infotxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.infotxt.Size = New System.Drawing.Size(672, 47)
        Me.infotxt.TabIndex = 5
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.General)
        Me.TabControl1.Controls.Add(Me.Attachment)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 62)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(875, 486)
        Me.TabControl1.TabIndex = 1423
        '
        'PostMediumTableAdapter
        '
        Me.PostMediumTableAdapter.ClearBeforeFill = True
        '
        'PostTypeTableAdapter
        '
        Me.PostTypeTableAdapter.ClearBeforeFill = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "location"
        Me.BindingSource2.DataSource = Me.DocXDataSet
        '
        'LocationTableAdapter
        '
        Me.LocationTableAdapter.ClearBeforeFill = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(3, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(272, 16)
        Me.Label17.TabIndex = 1425
        Me.Label17.Text = "Outward Registration  [ Letter for Person ]"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 15)
        Me.Label3.TabIndex = 1426
        Me.Label3.Text = "Outward Reg. ID"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(604, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 16)
        Me.Label8.TabIndex = 1427
        Me.Label8.Text = "Date"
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
        'OutwardPersonal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BG04
        Me.ClientSize = New System.Drawing.Size(873, 587)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PID)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OutwardPersonal"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " MatCare V.1.5 [EMR]"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Attachment.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.General.ResumeLayout(False)
        Me.General.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKStatesCountryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKCityStatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostMediumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents PID As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Attachment As System.Windows.Forms.TabPage
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AxAcroPDF1 As AxAcroPDFLib.AxAcroPDF
    Friend WithEvents General As System.Windows.Forms.TabPage
    Friend WithEvents pnaemtxt As System.Windows.Forms.TextBox
    Friend WithEvents datepick As System.Windows.Forms.DateTimePicker
    Friend WithEvents Outwordtxt As System.Windows.Forms.TextBox
    Friend WithEvents infotxt As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents paddresstxt As System.Windows.Forms.TextBox
    Friend WithEvents phonetxt As System.Windows.Forms.TextBox
    Friend WithEvents docnotxt As System.Windows.Forms.TextBox
    Friend WithEvents PostMediumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DocXDataSet As DocX.DocXDataSet
    Friend WithEvents PostTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PostMediumTableAdapter As DocX.DocXDataSetTableAdapters.PostMediumTableAdapter
    Friend WithEvents PostTypeTableAdapter As DocX.DocXDataSetTableAdapters.PostTypeTableAdapter
    Friend WithEvents postmediumcmb As System.Windows.Forms.ComboBox
    Friend WithEvents posttypecmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents LocationTableAdapter As DocX.DocXDataSetTableAdapters.locationTableAdapter
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents statecmb As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents distcombo As System.Windows.Forms.ComboBox
    Friend WithEvents FKStatesCountryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents citycombo As System.Windows.Forms.ComboBox
    Friend WithEvents FKCityStatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CountryTableAdapter As DocX.DocXDataSetTableAdapters.CountryTableAdapter
    Friend WithEvents StatesTableAdapter As DocX.DocXDataSetTableAdapters.StatesTableAdapter
    Friend WithEvents CityTableAdapter As DocX.DocXDataSetTableAdapters.CityTableAdapter
End Class
