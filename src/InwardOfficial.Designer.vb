<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
   Partial Class InwardOfficial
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InwardOfficial))
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.PID = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Attachment = New System.Windows.Forms.TabPage()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AxAcroPDF1 = New AxAcroPDFLib.AxAcroPDF()
        Me.General = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.officecombo = New System.Windows.Forms.ComboBox()
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DocXDataSet = New DocX.DocXDataSet()
        Me.statecmb = New System.Windows.Forms.ComboBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.distcombo = New System.Windows.Forms.ComboBox()
        Me.FKStatesCountryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.citycombo = New System.Windows.Forms.ComboBox()
        Me.FKCityStatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Departmentcmb = New System.Windows.Forms.ComboBox()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.outwordtxt = New System.Windows.Forms.TextBox()
        Me.datepick = New System.Windows.Forms.DateTimePicker()
        Me.postmediumcmb = New System.Windows.Forms.ComboBox()
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.inwordtxt = New System.Windows.Forms.TextBox()
        Me.infotxt = New System.Windows.Forms.TextBox()
        Me.posttypecmb = New System.Windows.Forms.ComboBox()
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MinistryOfficeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CountryTableAdapter = New DocX.DocXDataSetTableAdapters.CountryTableAdapter()
        Me.StatesTableAdapter = New DocX.DocXDataSetTableAdapters.StatesTableAdapter()
        Me.CityTableAdapter = New DocX.DocXDataSetTableAdapters.CityTableAdapter()
        Me.MinistryTableAdapter = New DocX.DocXDataSetTableAdapters.MinistryTableAdapter()
        Me.OfficeTableAdapter = New DocX.DocXDataSetTableAdapters.OfficeTableAdapter()
        Me.PostMediumTableAdapter = New DocX.DocXDataSetTableAdapters.PostMediumTableAdapter()
        Me.PostTypeTableAdapter = New DocX.DocXDataSetTableAdapters.PostTypeTableAdapter()
        Me.BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocationTableAdapter = New DocX.DocXDataSetTableAdapters.locationTableAdapter()
        Me.BindingSource7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OfficeMinistryviewTableAdapter = New DocX.DocXDataSetTableAdapters.OfficeMinistryviewTableAdapter()
        Me.Panel2.SuspendLayout()
        Me.Attachment.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.General.SuspendLayout()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKStatesCountryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKCityStatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinistryOfficeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(1, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(242, 16)
        Me.Label17.TabIndex = 1247
        Me.Label17.Text = "Inward Registration  [ Official Letter ]"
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
        Me.Label8.TabIndex = 1325
        Me.Label8.Text = "Date"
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
        Me.PID.Location = New System.Drawing.Point(97, 38)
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
        Me.Panel2.Location = New System.Drawing.Point(0, 531)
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
        Me.Button2.Location = New System.Drawing.Point(777, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(83, 27)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Close"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Button3.Location = New System.Drawing.Point(688, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(83, 27)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Save"
        '
        'Attachment
        '
        Me.Attachment.AutoScroll = True
        Me.Attachment.Controls.Add(Me.ToolStrip1)
        Me.Attachment.Controls.Add(Me.AxAcroPDF1)
        Me.Attachment.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Attachment.Location = New System.Drawing.Point(4, 25)
        Me.Attachment.Name = "Attachment"
        Me.Attachment.Size = New System.Drawing.Size(867, 441)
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
        Me.ToolStrip1.TabIndex = 1427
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
        Me.AxAcroPDF1.Location = New System.Drawing.Point(12, 49)
        Me.AxAcroPDF1.Name = "AxAcroPDF1"
        Me.AxAcroPDF1.OcxState = CType(resources.GetObject("AxAcroPDF1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxAcroPDF1.Size = New System.Drawing.Size(849, 365)
        Me.AxAcroPDF1.TabIndex = 1426
        '
        'General
        '
        Me.General.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.General.Controls.Add(Me.Label12)
        Me.General.Controls.Add(Me.Label6)
        Me.General.Controls.Add(Me.Label14)
        Me.General.Controls.Add(Me.Label19)
        Me.General.Controls.Add(Me.Label1)
        Me.General.Controls.Add(Me.Label7)
        Me.General.Controls.Add(Me.Label9)
        Me.General.Controls.Add(Me.Label2)
        Me.General.Controls.Add(Me.Label21)
        Me.General.Controls.Add(Me.Label4)
        Me.General.Controls.Add(Me.Label11)
        Me.General.Controls.Add(Me.Label24)
        Me.General.Controls.Add(Me.Label23)
        Me.General.Controls.Add(Me.Label22)
        Me.General.Controls.Add(Me.Label13)
        Me.General.Controls.Add(Me.Button1)
        Me.General.Controls.Add(Me.officecombo)
        Me.General.Controls.Add(Me.statecmb)
        Me.General.Controls.Add(Me.distcombo)
        Me.General.Controls.Add(Me.citycombo)
        Me.General.Controls.Add(Me.Departmentcmb)
        Me.General.Controls.Add(Me.outwordtxt)
        Me.General.Controls.Add(Me.datepick)
        Me.General.Controls.Add(Me.postmediumcmb)
        Me.General.Controls.Add(Me.Label5)
        Me.General.Controls.Add(Me.Label20)
        Me.General.Controls.Add(Me.inwordtxt)
        Me.General.Controls.Add(Me.infotxt)
        Me.General.Controls.Add(Me.posttypecmb)
        Me.General.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.General.Location = New System.Drawing.Point(4, 25)
        Me.General.Name = "General"
        Me.General.Padding = New System.Windows.Forms.Padding(3)
        Me.General.Size = New System.Drawing.Size(867, 441)
        Me.General.TabIndex = 4
        Me.General.Text = "Inward Reg."
        Me.General.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(109, 409)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 17)
        Me.Label12.TabIndex = 1454
        Me.Label12.Text = "Office"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(99, 371)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 17)
        Me.Label6.TabIndex = 1454
        Me.Label6.Text = "Ministry"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(123, 337)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 17)
        Me.Label14.TabIndex = 1454
        Me.Label14.Text = "City"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(97, 269)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 17)
        Me.Label19.TabIndex = 1452
        Me.Label19.Text = "Country"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(114, 303)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 17)
        Me.Label1.TabIndex = 1451
        Me.Label1.Text = "State"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 16)
        Me.Label7.TabIndex = 1450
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
        Me.Label9.TabIndex = 1450
        Me.Label9.Text = "Post Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(104, 161)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 16)
        Me.Label2.TabIndex = 1450
        Me.Label2.Text = "Subject"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(34, 67)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(122, 16)
        Me.Label21.TabIndex = 1450
        Me.Label21.Text = "Letter Post Medium"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(76, 239)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 1450
        Me.Label4.Text = "Outward No."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(87, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 16)
        Me.Label11.TabIndex = 1450
        Me.Label11.Text = "Inward No."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label24.Location = New System.Drawing.Point(527, 337)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 22)
        Me.Label24.TabIndex = 1449
        Me.Label24.Text = "*"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label23.Location = New System.Drawing.Point(527, 405)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 22)
        Me.Label23.TabIndex = 1449
        Me.Label23.Text = "*"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label22.Location = New System.Drawing.Point(839, 161)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 22)
        Me.Label22.TabIndex = 1448
        Me.Label22.Text = "*"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label13.Location = New System.Drawing.Point(335, 33)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 22)
        Me.Label13.TabIndex = 1448
        Me.Label13.Text = "*"
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.Search
        Me.Button1.Location = New System.Drawing.Point(499, 367)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 26)
        Me.Button1.TabIndex = 10
        Me.Button1.UseVisualStyleBackColor = True
        '
        'officecombo
        '
        Me.officecombo.DataSource = Me.BindingSource3
        Me.officecombo.DisplayMember = "Name"
        Me.officecombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.officecombo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.officecombo.FormattingEnabled = True
        Me.officecombo.Location = New System.Drawing.Point(158, 403)
        Me.officecombo.Name = "officecombo"
        Me.officecombo.Size = New System.Drawing.Size(367, 24)
        Me.officecombo.TabIndex = 11
        Me.officecombo.ValueMember = "ID"
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "Office"
        Me.BindingSource3.DataSource = Me.DocXDataSet
        '
        'DocXDataSet
        '
        Me.DocXDataSet.DataSetName = "DocXDataSet"
        Me.DocXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'statecmb
        '
        Me.statecmb.DataSource = Me.BindingSource1
        Me.statecmb.DisplayMember = "Name"
        Me.statecmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statecmb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statecmb.FormattingEnabled = True
        Me.statecmb.Location = New System.Drawing.Point(158, 267)
        Me.statecmb.Name = "statecmb"
        Me.statecmb.Size = New System.Drawing.Size(285, 24)
        Me.statecmb.TabIndex = 6
        Me.statecmb.ValueMember = "CountryID"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Country"
        Me.BindingSource1.DataSource = Me.DocXDataSet
        '
        'distcombo
        '
        Me.distcombo.DataSource = Me.FKStatesCountryBindingSource
        Me.distcombo.DisplayMember = "StatName"
        Me.distcombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.distcombo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.distcombo.FormattingEnabled = True
        Me.distcombo.Location = New System.Drawing.Point(158, 301)
        Me.distcombo.Name = "distcombo"
        Me.distcombo.Size = New System.Drawing.Size(285, 24)
        Me.distcombo.TabIndex = 7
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
        Me.citycombo.Location = New System.Drawing.Point(158, 334)
        Me.citycombo.Name = "citycombo"
        Me.citycombo.Size = New System.Drawing.Size(367, 24)
        Me.citycombo.TabIndex = 8
        Me.citycombo.ValueMember = "ID"
        '
        'FKCityStatesBindingSource
        '
        Me.FKCityStatesBindingSource.DataMember = "FK_City_States"
        Me.FKCityStatesBindingSource.DataSource = Me.FKStatesCountryBindingSource
        '
        'Departmentcmb
        '
        Me.Departmentcmb.DataSource = Me.BindingSource2
        Me.Departmentcmb.DisplayMember = "Name"
        Me.Departmentcmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Departmentcmb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Departmentcmb.FormattingEnabled = True
        Me.Departmentcmb.Location = New System.Drawing.Point(158, 369)
        Me.Departmentcmb.Name = "Departmentcmb"
        Me.Departmentcmb.Size = New System.Drawing.Size(340, 24)
        Me.Departmentcmb.TabIndex = 9
        Me.Departmentcmb.ValueMember = "ID"
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "Ministry"
        Me.BindingSource2.DataSource = Me.DocXDataSet
        '
        'outwordtxt
        '
        Me.outwordtxt.BackColor = System.Drawing.Color.White
        Me.outwordtxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.outwordtxt.Location = New System.Drawing.Point(158, 236)
        Me.outwordtxt.Name = "outwordtxt"
        Me.outwordtxt.Size = New System.Drawing.Size(175, 22)
        Me.outwordtxt.TabIndex = 5
        '
        'datepick
        '
        Me.datepick.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.datepick.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.datepick.CalendarTrailingForeColor = System.Drawing.Color.DimGray
        Me.datepick.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datepick.Location = New System.Drawing.Point(158, 98)
        Me.datepick.Name = "datepick"
        Me.datepick.Size = New System.Drawing.Size(276, 22)
        Me.datepick.TabIndex = 2
        Me.datepick.TabStop = False
        '
        'postmediumcmb
        '
        Me.postmediumcmb.DataSource = Me.BindingSource4
        Me.postmediumcmb.DisplayMember = "PostMedium"
        Me.postmediumcmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.postmediumcmb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.postmediumcmb.FormattingEnabled = True
        Me.postmediumcmb.Location = New System.Drawing.Point(158, 64)
        Me.postmediumcmb.Name = "postmediumcmb"
        Me.postmediumcmb.Size = New System.Drawing.Size(276, 24)
        Me.postmediumcmb.TabIndex = 1
        Me.postmediumcmb.ValueMember = "ID"
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "PostMedium"
        Me.BindingSource4.DataSource = Me.DocXDataSet
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(16, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(194, 18)
        Me.Label5.TabIndex = 1377
        Me.Label5.Text = "Related Office Information"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label20.Location = New System.Drawing.Point(17, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(135, 18)
        Me.Label20.TabIndex = 1377
        Me.Label20.Text = "Letter Information"
        '
        'inwordtxt
        '
        Me.inwordtxt.BackColor = System.Drawing.Color.White
        Me.inwordtxt.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.inwordtxt.Location = New System.Drawing.Point(158, 30)
        Me.inwordtxt.Name = "inwordtxt"
        Me.inwordtxt.Size = New System.Drawing.Size(175, 22)
        Me.inwordtxt.TabIndex = 0
        '
        'infotxt
        '
        Me.infotxt.BackColor = System.Drawing.Color.White
        Me.infotxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infotxt.Location = New System.Drawing.Point(158, 159)
        Me.infotxt.Multiline = True
        Me.infotxt.Name = "infotxt"
        Me.infotxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.infotxt.Size = New System.Drawing.Size(679, 47)
        Me.infotxt.TabIndex = 4
        '
        'posttypecmb
        '
        Me.posttypecmb.DataSource = Me.BindingSource5
        Me.posttypecmb.DisplayMember = "PostType"
        Me.posttypecmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.posttypecmb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.posttypecmb.FormattingEnabled = True
        Me.posttypecmb.Location = New System.Drawing.Point(158, 125)
        Me.posttypecmb.Name = "posttypecmb"
        Me.posttypecmb.Size = New System.Drawing.Size(356, 24)
        Me.posttypecmb.TabIndex = 3
        Me.posttypecmb.ValueMember = "ID"
        '
        'BindingSource5
        '
        Me.BindingSource5.DataMember = "PostType"
        Me.BindingSource5.DataSource = Me.DocXDataSet
        '
        'MinistryOfficeBindingSource
        '
        Me.MinistryOfficeBindingSource.DataMember = "Ministry_Office"
        Me.MinistryOfficeBindingSource.DataSource = Me.BindingSource2
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.General)
        Me.TabControl1.Controls.Add(Me.Attachment)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 62)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(875, 470)
        Me.TabControl1.TabIndex = 1423
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 15)
        Me.Label3.TabIndex = 1424
        Me.Label3.Text = "Inward Reg. ID"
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
        'MinistryTableAdapter
        '
        Me.MinistryTableAdapter.ClearBeforeFill = True
        '
        'OfficeTableAdapter
        '
        Me.OfficeTableAdapter.ClearBeforeFill = True
        '
        'PostMediumTableAdapter
        '
        Me.PostMediumTableAdapter.ClearBeforeFill = True
        '
        'PostTypeTableAdapter
        '
        Me.PostTypeTableAdapter.ClearBeforeFill = True
        '
        'BindingSource6
        '
        Me.BindingSource6.DataMember = "location"
        Me.BindingSource6.DataSource = Me.DocXDataSet
        '
        'LocationTableAdapter
        '
        Me.LocationTableAdapter.ClearBeforeFill = True
        '
        'BindingSource7
        '
        Me.BindingSource7.DataMember = "OfficeMinistryview"
        Me.BindingSource7.DataSource = Me.DocXDataSet
        '
        'OfficeMinistryviewTableAdapter
        '
        Me.OfficeMinistryviewTableAdapter.ClearBeforeFill = True
        '
        'InwardOfficial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BG04
        Me.ClientSize = New System.Drawing.Size(873, 572)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PID)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InwardOfficial"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DocX [Personal Electronic Assistant]"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Attachment.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.General.ResumeLayout(False)
        Me.General.PerformLayout()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKStatesCountryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKCityStatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinistryOfficeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents PID As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Attachment As System.Windows.Forms.TabPage
    Friend WithEvents General As System.Windows.Forms.TabPage
    Friend WithEvents officecombo As System.Windows.Forms.ComboBox
    Friend WithEvents statecmb As System.Windows.Forms.ComboBox
    Friend WithEvents distcombo As System.Windows.Forms.ComboBox
    Friend WithEvents citycombo As System.Windows.Forms.ComboBox
    Friend WithEvents Departmentcmb As System.Windows.Forms.ComboBox
    Friend WithEvents outwordtxt As System.Windows.Forms.TextBox
    Friend WithEvents datepick As System.Windows.Forms.DateTimePicker
    Friend WithEvents postmediumcmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents inwordtxt As System.Windows.Forms.TextBox
    Friend WithEvents infotxt As System.Windows.Forms.TextBox
    Friend WithEvents posttypecmb As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DocXDataSet As DocX.DocXDataSet
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AxAcroPDF1 As AxAcroPDFLib.AxAcroPDF
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CountryTableAdapter As DocX.DocXDataSetTableAdapters.CountryTableAdapter
    Friend WithEvents FKStatesCountryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatesTableAdapter As DocX.DocXDataSetTableAdapters.StatesTableAdapter
    Friend WithEvents FKCityStatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CityTableAdapter As DocX.DocXDataSetTableAdapters.CityTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents MinistryTableAdapter As DocX.DocXDataSetTableAdapters.MinistryTableAdapter
    Friend WithEvents MinistryOfficeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OfficeTableAdapter As DocX.DocXDataSetTableAdapters.OfficeTableAdapter
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents PostMediumTableAdapter As DocX.DocXDataSetTableAdapters.PostMediumTableAdapter
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents PostTypeTableAdapter As DocX.DocXDataSetTableAdapters.PostTypeTableAdapter
    Friend WithEvents BindingSource6 As System.Windows.Forms.BindingSource
    Friend WithEvents LocationTableAdapter As DocX.DocXDataSetTableAdapters.locationTableAdapter
    Friend WithEvents BindingSource7 As System.Windows.Forms.BindingSource
    Friend WithEvents OfficeMinistryviewTableAdapter As DocX.DocXDataSetTableAdapters.OfficeMinistryviewTableAdapter
End Class
