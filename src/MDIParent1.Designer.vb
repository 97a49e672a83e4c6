<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.Lat = New System.Windows.Forms.Label()
        Me.UNL = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Ldate = New System.Windows.Forms.Label()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        Me.lblNewOPD = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Master = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExaminationHeadingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExaminationTitleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.LABTestsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabTestsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator()
        Me.DrugTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoggOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitTurnOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InwardOutward = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientRegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Appointment = New System.Windows.Forms.ToolStripMenuItem()
        Me.Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedicalHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AntenatalCareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutcomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PastObstericalHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tools = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunAutomaticStatementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackupDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.RegisterSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CalciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotepadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.Masters = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeographicalInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.Country = New System.Windows.Forms.ToolStripMenuItem()
        Me.State = New System.Windows.Forms.ToolStripMenuItem()
        Me.City = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ministry = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficeGroup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.PostType = New System.Windows.Forms.ToolStripMenuItem()
        Me.PostWay = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContactGroups = New System.Windows.Forms.ToolStripMenuItem()
        Me.Contacts = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.Logout = New System.Windows.Forms.ToolStripMenuItem()
        Me.SignOut = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mail = New System.Windows.Forms.ToolStripMenuItem()
        Me.Inward = New System.Windows.Forms.ToolStripMenuItem()
        Me.InOfficialPost = New System.Windows.Forms.ToolStripMenuItem()
        Me.InPersonalPost = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.InwardReg = New System.Windows.Forms.ToolStripMenuItem()
        Me.Outward = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutOfficialPost = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutPersonalPost = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.OutwardReg = New System.Windows.Forms.ToolStripMenuItem()
        Me.दनदनToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnquiryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.भटपसतकToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.सटलगनToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Helps = New System.Windows.Forms.ToolStripMenuItem()
        Me.TechToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.weblinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DocXDataSet = New DocX.DocXDataSet()
        Me.SettingATableAdapter = New DocX.DocXDataSetTableAdapters.SettingATableAdapter()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BusinessInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackgroundImage = My.Resources.Resources.BG02
        Me.SplitContainer1.Panel1.Controls.Add(Me.MonthCalendar1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Lat)
        Me.SplitContainer1.Panel1.Controls.Add(Me.UNL)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label22)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label21)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label19)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Ldate)
        Me.SplitContainer1.Panel1MinSize = 205
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackgroundImage = My.Resources.Resources.BG02
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LinkLabel15)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LinkLabel16)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LinkLabel8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LinkLabel9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LinkLabel4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LinkLabel3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LinkLabel1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PanelBottom)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblNewOPD)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label15)
        Me.SplitContainer1.Size = New System.Drawing.Size(1016, 734)
        Me.SplitContainer1.SplitterDistance = 205
        Me.SplitContainer1.TabIndex = 53
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MonthCalendar1.Font = New System.Drawing.Font("Arial", 9.6!)
        Me.MonthCalendar1.Location = New System.Drawing.Point(-2, 95)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 1306
        Me.MonthCalendar1.TitleBackColor = System.Drawing.Color.DodgerBlue
        '
        'Lat
        '
        Me.Lat.AutoSize = True
        Me.Lat.BackColor = System.Drawing.Color.Transparent
        Me.Lat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lat.ForeColor = System.Drawing.Color.DimGray
        Me.Lat.Location = New System.Drawing.Point(48, 654)
        Me.Lat.Name = "Lat"
        Me.Lat.Size = New System.Drawing.Size(0, 15)
        Me.Lat.TabIndex = 1284
        '
        'UNL
        '
        Me.UNL.AutoSize = True
        Me.UNL.BackColor = System.Drawing.Color.Transparent
        Me.UNL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UNL.ForeColor = System.Drawing.Color.DimGray
        Me.UNL.Location = New System.Drawing.Point(48, 634)
        Me.UNL.Name = "UNL"
        Me.UNL.Size = New System.Drawing.Size(43, 15)
        Me.UNL.TabIndex = 1283
        Me.UNL.Text = "Admin"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.Location = New System.Drawing.Point(4, 654)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 15)
        Me.Label22.TabIndex = 1282
        Me.Label22.Text = "Date:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.Location = New System.Drawing.Point(4, 634)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 15)
        Me.Label21.TabIndex = 1281
        Me.Label21.Text = "User:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Location = New System.Drawing.Point(4, 610)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(109, 15)
        Me.Label19.TabIndex = 1280
        Me.Label19.Text = "Login Information:"
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(3, 309)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(197, 262)
        Me.TreeView1.TabIndex = 341
        '
        'Ldate
        '
        Me.Ldate.AutoSize = True
        Me.Ldate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ldate.ForeColor = System.Drawing.Color.DarkGreen
        Me.Ldate.Location = New System.Drawing.Point(12, 574)
        Me.Ldate.Name = "Ldate"
        Me.Ldate.Size = New System.Drawing.Size(0, 15)
        Me.Ldate.TabIndex = 284
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel15.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel15.Location = New System.Drawing.Point(600, 152)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(53, 16)
        Me.LinkLabel15.TabIndex = 1321
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "Contact"
        Me.LinkLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel16
        '
        Me.LinkLabel16.AutoSize = True
        Me.LinkLabel16.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel16.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel16.Location = New System.Drawing.Point(600, 130)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(92, 16)
        Me.LinkLabel16.TabIndex = 1320
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "Contact Group"
        Me.LinkLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel8.Location = New System.Drawing.Point(376, 152)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(93, 16)
        Me.LinkLabel8.TabIndex = 1312
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Outward Letter"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel9.Location = New System.Drawing.Point(376, 130)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(82, 16)
        Me.LinkLabel9.TabIndex = 1311
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Inward Letter"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel4.Location = New System.Drawing.Point(145, 196)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(85, 16)
        Me.LinkLabel4.TabIndex = 1309
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Post Medium"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel3.Location = New System.Drawing.Point(145, 174)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(60, 16)
        Me.LinkLabel3.TabIndex = 1308
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Scheme "
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel1.Location = New System.Drawing.Point(145, 152)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(41, 16)
        Me.LinkLabel1.TabIndex = 1306
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Office"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelBottom
        '
        Me.PanelBottom.BackColor = System.Drawing.Color.White
        Me.PanelBottom.Controls.Add(Me.PictureBox8)
        Me.PanelBottom.Controls.Add(Me.Label40)
        Me.PanelBottom.Controls.Add(Me.Label16)
        Me.PanelBottom.Controls.Add(Me.L1)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 670)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(805, 62)
        Me.PanelBottom.TabIndex = 1305
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(70, 31)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(367, 13)
        Me.Label40.TabIndex = 52
        Me.Label40.Text = "All Content Copyright © 2011 GARLELIA Technologies Pvt. Ltd. All rights reserved."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(70, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(244, 13)
        Me.Label16.TabIndex = 54
        Me.Label16.Text = "Designed by GARLELIA Technologies Pvt. Ltd."
        '
        'L1
        '
        Me.L1.BackColor = System.Drawing.Color.Transparent
        Me.L1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Gray
        Me.L1.Location = New System.Drawing.Point(69, 12)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(201, 19)
        Me.L1.TabIndex = 1223
        Me.L1.Text = "DocX V. 1.2.5"
        Me.L1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNewOPD
        '
        Me.lblNewOPD.AutoSize = True
        Me.lblNewOPD.BackColor = System.Drawing.Color.Transparent
        Me.lblNewOPD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewOPD.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblNewOPD.Location = New System.Drawing.Point(145, 130)
        Me.lblNewOPD.Name = "lblNewOPD"
        Me.lblNewOPD.Size = New System.Drawing.Size(54, 16)
        Me.lblNewOPD.TabIndex = 1284
        Me.lblNewOPD.TabStop = True
        Me.lblNewOPD.Text = "Ministry"
        Me.lblNewOPD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label2.Location = New System.Drawing.Point(497, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 16)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Contact Book"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(274, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 16)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "In-out Register"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label15.Location = New System.Drawing.Point(42, 108)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 16)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "Master Records"
        '
        'Master
        '
        Me.Master.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ExaminationHeadingToolStripMenuItem, Me.ExaminationTitleToolStripMenuItem, Me.ToolStripMenuItem12, Me.LABTestsToolStripMenuItem, Me.LabTestsToolStripMenuItem1, Me.ToolStripMenuItem20, Me.DrugTypeToolStripMenuItem, Me.ToolStripMenuItem15, Me.ToolStripMenuItem13, Me.ToolStripMenuItem3, Me.LoggOffToolStripMenuItem, Me.ExitTurnOffToolStripMenuItem})
        Me.Master.Font = New System.Drawing.Font("DVB-TTSurekh", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Master.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.Master.Name = "Master"
        Me.Master.Size = New System.Drawing.Size(55, 30)
        Me.Master.Text = "´ÖÖÃ™ü¸"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(232, 6)
        '
        'ExaminationHeadingToolStripMenuItem
        '
        Me.ExaminationHeadingToolStripMenuItem.Name = "ExaminationHeadingToolStripMenuItem"
        Me.ExaminationHeadingToolStripMenuItem.Size = New System.Drawing.Size(235, 26)
        Me.ExaminationHeadingToolStripMenuItem.Text = "Examination Heading"
        '
        'ExaminationTitleToolStripMenuItem
        '
        Me.ExaminationTitleToolStripMenuItem.Name = "ExaminationTitleToolStripMenuItem"
        Me.ExaminationTitleToolStripMenuItem.Size = New System.Drawing.Size(235, 26)
        Me.ExaminationTitleToolStripMenuItem.Text = "Examination Title"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(232, 6)
        '
        'LABTestsToolStripMenuItem
        '
        Me.LABTestsToolStripMenuItem.Name = "LABTestsToolStripMenuItem"
        Me.LABTestsToolStripMenuItem.Size = New System.Drawing.Size(235, 26)
        Me.LABTestsToolStripMenuItem.Text = "LAB Test Type"
        '
        'LabTestsToolStripMenuItem1
        '
        Me.LabTestsToolStripMenuItem1.Name = "LabTestsToolStripMenuItem1"
        Me.LabTestsToolStripMenuItem1.Size = New System.Drawing.Size(235, 26)
        Me.LabTestsToolStripMenuItem1.Text = "Sub-Tests"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(232, 6)
        '
        'DrugTypeToolStripMenuItem
        '
        Me.DrugTypeToolStripMenuItem.Name = "DrugTypeToolStripMenuItem"
        Me.DrugTypeToolStripMenuItem.Size = New System.Drawing.Size(235, 26)
        Me.DrugTypeToolStripMenuItem.Text = "Drug Type"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(235, 26)
        Me.ToolStripMenuItem15.Text = "Drugs"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(232, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(232, 6)
        Me.ToolStripMenuItem3.Visible = False
        '
        'LoggOffToolStripMenuItem
        '
        Me.LoggOffToolStripMenuItem.Name = "LoggOffToolStripMenuItem"
        Me.LoggOffToolStripMenuItem.Size = New System.Drawing.Size(235, 26)
        Me.LoggOffToolStripMenuItem.Text = "Logg Off"
        '
        'ExitTurnOffToolStripMenuItem
        '
        Me.ExitTurnOffToolStripMenuItem.Name = "ExitTurnOffToolStripMenuItem"
        Me.ExitTurnOffToolStripMenuItem.Size = New System.Drawing.Size(235, 26)
        Me.ExitTurnOffToolStripMenuItem.Text = "Exit (Turn Off)"
        '
        'InwardOutward
        '
        Me.InwardOutward.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PatientRegistrationToolStripMenuItem})
        Me.InwardOutward.Font = New System.Drawing.Font("DVB-TTSurekh", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InwardOutward.Name = "InwardOutward"
        Me.InwardOutward.Size = New System.Drawing.Size(82, 30)
        Me.InwardOutward.Text = "™ü¯ÖÖ»Ö " & ChrW(173) & "ÖÖë¤üß"
        '
        'PatientRegistrationToolStripMenuItem
        '
        Me.PatientRegistrationToolStripMenuItem.Name = "PatientRegistrationToolStripMenuItem"
        Me.PatientRegistrationToolStripMenuItem.Size = New System.Drawing.Size(221, 26)
        Me.PatientRegistrationToolStripMenuItem.Text = "Patient Registration"
        '
        'Appointment
        '
        Me.Appointment.Font = New System.Drawing.Font("DVB-TTSurekh", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appointment.Name = "Appointment"
        Me.Appointment.Size = New System.Drawing.Size(73, 30)
        Me.Appointment.Text = "ÃÖ´ÖµÖÖ¤êü¿Ö"
        '
        'Report
        '
        Me.Report.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MedicalHistoryToolStripMenuItem, Me.AntenatalCareToolStripMenuItem, Me.MenstToolStripMenuItem, Me.OutcomeToolStripMenuItem, Me.PastObstericalHistoryToolStripMenuItem})
        Me.Report.Font = New System.Drawing.Font("DVB-TTSurekh", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Report.Name = "Report"
        Me.Report.Size = New System.Drawing.Size(53, 30)
        Me.Report.Text = "×¸ü¯ÖÖê™Ôü"
        '
        'MedicalHistoryToolStripMenuItem
        '
        Me.MedicalHistoryToolStripMenuItem.Name = "MedicalHistoryToolStripMenuItem"
        Me.MedicalHistoryToolStripMenuItem.Size = New System.Drawing.Size(244, 26)
        Me.MedicalHistoryToolStripMenuItem.Text = "Medical History"
        '
        'AntenatalCareToolStripMenuItem
        '
        Me.AntenatalCareToolStripMenuItem.Name = "AntenatalCareToolStripMenuItem"
        Me.AntenatalCareToolStripMenuItem.Size = New System.Drawing.Size(244, 26)
        Me.AntenatalCareToolStripMenuItem.Text = "Antenatal Care"
        '
        'MenstToolStripMenuItem
        '
        Me.MenstToolStripMenuItem.Name = "MenstToolStripMenuItem"
        Me.MenstToolStripMenuItem.Size = New System.Drawing.Size(244, 26)
        Me.MenstToolStripMenuItem.Text = "Menstrual Details"
        '
        'OutcomeToolStripMenuItem
        '
        Me.OutcomeToolStripMenuItem.Name = "OutcomeToolStripMenuItem"
        Me.OutcomeToolStripMenuItem.Size = New System.Drawing.Size(244, 26)
        Me.OutcomeToolStripMenuItem.Text = "Outcome"
        '
        'PastObstericalHistoryToolStripMenuItem
        '
        Me.PastObstericalHistoryToolStripMenuItem.Name = "PastObstericalHistoryToolStripMenuItem"
        Me.PastObstericalHistoryToolStripMenuItem.Size = New System.Drawing.Size(244, 26)
        Me.PastObstericalHistoryToolStripMenuItem.Text = "Past Obsterical History"
        '
        'Tools
        '
        Me.Tools.Font = New System.Drawing.Font("DVB-TTSurekh", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tools.Name = "Tools"
        Me.Tools.Size = New System.Drawing.Size(46, 30)
        Me.Tools.Text = "™æ»ÃÖ"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.OptionsToolStripMenuItem.Text = "Address Book"
        '
        'RunAutomaticStatementsToolStripMenuItem
        '
        Me.RunAutomaticStatementsToolStripMenuItem.Name = "RunAutomaticStatementsToolStripMenuItem"
        Me.RunAutomaticStatementsToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.RunAutomaticStatementsToolStripMenuItem.Text = "Daily Notes"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(229, 6)
        '
        'BackupDataToolStripMenuItem
        '
        Me.BackupDataToolStripMenuItem.Name = "BackupDataToolStripMenuItem"
        Me.BackupDataToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.BackupDataToolStripMenuItem.Text = "Backup Data"
        '
        'RestoreDataToolStripMenuItem
        '
        Me.RestoreDataToolStripMenuItem.Name = "RestoreDataToolStripMenuItem"
        Me.RestoreDataToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.RestoreDataToolStripMenuItem.Text = "Restore Data"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(229, 6)
        '
        'RegisterSoftwareToolStripMenuItem
        '
        Me.RegisterSoftwareToolStripMenuItem.Name = "RegisterSoftwareToolStripMenuItem"
        Me.RegisterSoftwareToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.RegisterSoftwareToolStripMenuItem.Text = "System Information"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(232, 26)
        Me.OptionsToolStripMenuItem1.Text = "Options..."
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(229, 6)
        '
        'CalciToolStripMenuItem
        '
        Me.CalciToolStripMenuItem.Name = "CalciToolStripMenuItem"
        Me.CalciToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.CalciToolStripMenuItem.Text = "Calculator"
        '
        'NotepadToolStripMenuItem
        '
        Me.NotepadToolStripMenuItem.Name = "NotepadToolStripMenuItem"
        Me.NotepadToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.NotepadToolStripMenuItem.Text = "Stop Watch"
        '
        'Help
        '
        Me.Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.ToolStripMenuItem9, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.Help.Font = New System.Drawing.Font("DVB-TTSurekh", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(48, 30)
        Me.Help.Text = "´Ö¤üŸÖ"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(252, 26)
        Me.ContentsToolStripMenuItem.Text = "Technical Support"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(252, 26)
        Me.ToolStripMenuItem9.Text = "Register Software..."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(249, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(252, 26)
        Me.AboutToolStripMenuItem.Text = "About Business Express"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(31, 30)
        Me.ToolStripMenuItem1.Text = "12"
        '
        'MenuStrip
        '
        Me.MenuStrip.AutoSize = False
        Me.MenuStrip.BackgroundImage = My.Resources.Resources.BG01
        Me.MenuStrip.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Masters, Me.Mail, Me.दनदनToolStripMenuItem, Me.Tool, Me.Helps})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1016, 34)
        Me.MenuStrip.TabIndex = 54
        Me.MenuStrip.Text = "MenuStrip"
        '
        'Masters
        '
        Me.Masters.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeographicalInfo, Me.Ministry, Me.OfficeGroup, Me.ToolStripMenuItem7, Me.PostType, Me.PostWay, Me.ToolStripMenuItem8, Me.ContactGroups, Me.Contacts, Me.ToolStripMenuItem14, Me.BusinessInformationToolStripMenuItem, Me.Logout, Me.ToolStripSeparator1, Me.SignOut})
        Me.Masters.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Masters.Name = "Masters"
        Me.Masters.Size = New System.Drawing.Size(106, 30)
        Me.Masters.Text = "Master Records"
        '
        'GeographicalInfo
        '
        Me.GeographicalInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Country, Me.State, Me.City})
        Me.GeographicalInfo.Image = My.Resources.Resources.map
        Me.GeographicalInfo.Name = "GeographicalInfo"
        Me.GeographicalInfo.Size = New System.Drawing.Size(192, 22)
        Me.GeographicalInfo.Text = "Set Location"
        '
        'Country
        '
        Me.Country.Name = "Country"
        Me.Country.Size = New System.Drawing.Size(116, 22)
        Me.Country.Text = "Country"
        '
        'State
        '
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(116, 22)
        Me.State.Text = "State"
        '
        'City
        '
        Me.City.Image = My.Resources.Resources.city
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(116, 22)
        Me.City.Text = "City"
        '
        'Ministry
        '
        Me.Ministry.Name = "Ministry"
        Me.Ministry.Size = New System.Drawing.Size(192, 22)
        Me.Ministry.Text = "Ministry"
        '
        'OfficeGroup
        '
        Me.OfficeGroup.Name = "OfficeGroup"
        Me.OfficeGroup.Size = New System.Drawing.Size(192, 22)
        Me.OfficeGroup.Text = "Office"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(189, 6)
        '
        'PostType
        '
        Me.PostType.Image = My.Resources.Resources.script_text
        Me.PostType.Name = "PostType"
        Me.PostType.Size = New System.Drawing.Size(192, 22)
        Me.PostType.Text = "Scheme Group"
        '
        'PostWay
        '
        Me.PostWay.Name = "PostWay"
        Me.PostWay.Size = New System.Drawing.Size(192, 22)
        Me.PostWay.Text = "Post Medium"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(189, 6)
        '
        'ContactGroups
        '
        Me.ContactGroups.Image = My.Resources.Resources.bookopen
        Me.ContactGroups.Name = "ContactGroups"
        Me.ContactGroups.Size = New System.Drawing.Size(192, 22)
        Me.ContactGroups.Text = "Contact Group"
        '
        'Contacts
        '
        Me.Contacts.Name = "Contacts"
        Me.Contacts.Size = New System.Drawing.Size(192, 22)
        Me.Contacts.Text = "Contact"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(189, 6)
        '
        'Logout
        '
        Me.Logout.Image = My.Resources.Resources.logoutimge
        Me.Logout.Name = "Logout"
        Me.Logout.Size = New System.Drawing.Size(192, 22)
        Me.Logout.Text = "Log-out"
        '
        'SignOut
        '
        Me.SignOut.Image = My.Resources.Resources.exitimage
        Me.SignOut.Name = "SignOut"
        Me.SignOut.Size = New System.Drawing.Size(192, 22)
        Me.SignOut.Text = "Exit"
        '
        'Mail
        '
        Me.Mail.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Inward, Me.Outward})
        Me.Mail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mail.Name = "Mail"
        Me.Mail.Size = New System.Drawing.Size(100, 30)
        Me.Mail.Text = "In-out Register"
        '
        'Inward
        '
        Me.Inward.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InOfficialPost, Me.InPersonalPost, Me.ToolStripMenuItem11, Me.InwardReg})
        Me.Inward.Image = My.Resources.Resources.Letter
        Me.Inward.Name = "Inward"
        Me.Inward.Size = New System.Drawing.Size(149, 22)
        Me.Inward.Text = "Inward Reg."
        '
        'InOfficialPost
        '
        Me.InOfficialPost.Image = My.Resources.Resources.building1
        Me.InOfficialPost.Name = "InOfficialPost"
        Me.InOfficialPost.Size = New System.Drawing.Size(161, 22)
        Me.InOfficialPost.Text = "Official Letter"
        '
        'InPersonalPost
        '
        Me.InPersonalPost.Image = My.Resources.Resources.Person
        Me.InPersonalPost.Name = "InPersonalPost"
        Me.InPersonalPost.Size = New System.Drawing.Size(161, 22)
        Me.InPersonalPost.Text = "Personal Letter"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(158, 6)
        '
        'InwardReg
        '
        Me.InwardReg.Image = My.Resources.Resources.bookopen2
        Me.InwardReg.Name = "InwardReg"
        Me.InwardReg.Size = New System.Drawing.Size(161, 22)
        Me.InwardReg.Text = "Inward Register"
        '
        'Outward
        '
        Me.Outward.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OutOfficialPost, Me.OutPersonalPost, Me.ToolStripMenuItem10, Me.OutwardReg})
        Me.Outward.Image = My.Resources.Resources.Text
        Me.Outward.Name = "Outward"
        Me.Outward.Size = New System.Drawing.Size(149, 22)
        Me.Outward.Text = "Outward Reg."
        '
        'OutOfficialPost
        '
        Me.OutOfficialPost.Image = My.Resources.Resources.building
        Me.OutOfficialPost.Name = "OutOfficialPost"
        Me.OutOfficialPost.Size = New System.Drawing.Size(170, 22)
        Me.OutOfficialPost.Text = "Official Letter"
        '
        'OutPersonalPost
        '
        Me.OutPersonalPost.Image = My.Resources.Resources.Person1
        Me.OutPersonalPost.Name = "OutPersonalPost"
        Me.OutPersonalPost.Size = New System.Drawing.Size(170, 22)
        Me.OutPersonalPost.Text = "Personal Letter"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(167, 6)
        '
        'OutwardReg
        '
        Me.OutwardReg.Image = My.Resources.Resources.bookopen1
        Me.OutwardReg.Name = "OutwardReg"
        Me.OutwardReg.Size = New System.Drawing.Size(170, 22)
        Me.OutwardReg.Text = "Outward Register"
        '
        'दनदनToolStripMenuItem
        '
        Me.दनदनToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnquiryToolStripMenuItem, Me.भटपसतकToolStripMenuItem})
        Me.दनदनToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.दनदनToolStripMenuItem.Name = "दनदनToolStripMenuItem"
        Me.दनदनToolStripMenuItem.Size = New System.Drawing.Size(77, 30)
        Me.दनदनToolStripMenuItem.Text = "Daily Work"
        '
        'EnquiryToolStripMenuItem
        '
        Me.EnquiryToolStripMenuItem.Image = My.Resources.Resources._10
        Me.EnquiryToolStripMenuItem.Name = "EnquiryToolStripMenuItem"
        Me.EnquiryToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.EnquiryToolStripMenuItem.Text = "Enquiry"
        '
        'भटपसतकToolStripMenuItem
        '
        Me.भटपसतकToolStripMenuItem.Image = My.Resources.Resources.note
        Me.भटपसतकToolStripMenuItem.Name = "भटपसतकToolStripMenuItem"
        Me.भटपसतकToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.भटपसतकToolStripMenuItem.Text = "Visit Book"
        '
        'Tool
        '
        Me.Tool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem, Me.CalcToolStripMenuItem, Me.सटलगनToolStripMenuItem})
        Me.Tool.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tool.Name = "Tool"
        Me.Tool.Size = New System.Drawing.Size(50, 30)
        Me.Tool.Text = "Tools"
        '
        'ToolStripMenuItem
        '
        Me.ToolStripMenuItem.Image = My.Resources.Resources._24_tool_a
        Me.ToolStripMenuItem.Name = "ToolStripMenuItem"
        Me.ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripMenuItem.Text = "Settings"
        '
        'CalcToolStripMenuItem
        '
        Me.CalcToolStripMenuItem.Image = My.Resources.Resources.calculator
        Me.CalcToolStripMenuItem.Name = "CalcToolStripMenuItem"
        Me.CalcToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.CalcToolStripMenuItem.Text = "Calculator"
        '
        'सटलगनToolStripMenuItem
        '
        Me.सटलगनToolStripMenuItem.Image = My.Resources.Resources.application_key
        Me.सटलगनToolStripMenuItem.Name = "सटलगनToolStripMenuItem"
        Me.सटलगनToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.सटलगनToolStripMenuItem.Text = "Set User"
        '
        'Helps
        '
        Me.Helps.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TechToolStripMenuItem, Me.weblinkToolStripMenuItem, Me.ToolStripMenuItem16, Me.AboutusToolStripMenuItem})
        Me.Helps.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Helps.Name = "Helps"
        Me.Helps.Size = New System.Drawing.Size(45, 30)
        Me.Helps.Text = "Help"
        '
        'TechToolStripMenuItem
        '
        Me.TechToolStripMenuItem.Image = My.Resources.Resources.question_blue
        Me.TechToolStripMenuItem.Name = "TechToolStripMenuItem"
        Me.TechToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.TechToolStripMenuItem.Text = "Tech. Help"
        '
        'weblinkToolStripMenuItem
        '
        Me.weblinkToolStripMenuItem.Name = "weblinkToolStripMenuItem"
        Me.weblinkToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.weblinkToolStripMenuItem.Text = "Website"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(130, 6)
        '
        'AboutusToolStripMenuItem
        '
        Me.AboutusToolStripMenuItem.Image = My.Resources.Resources.information
        Me.AboutusToolStripMenuItem.Name = "AboutusToolStripMenuItem"
        Me.AboutusToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.AboutusToolStripMenuItem.Text = "About us"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = My.Resources.Resources.No_No
        Me.PictureBox7.Location = New System.Drawing.Point(45, 129)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(97, 91)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 1325
        Me.PictureBox7.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = My.Resources.Resources.contact1
        Me.PictureBox9.Location = New System.Drawing.Point(500, 124)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(97, 91)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 1325
        Me.PictureBox9.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = My.Resources.Resources.Comunication
        Me.PictureBox6.Location = New System.Drawing.Point(277, 129)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(97, 91)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 1325
        Me.PictureBox6.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = My.Resources.Resources.DocXLogo
        Me.PictureBox8.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(61, 46)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 1327
        Me.PictureBox8.TabStop = False
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "SettingA"
        Me.BindingSource1.DataSource = Me.DocXDataSet
        '
        'DocXDataSet
        '
        Me.DocXDataSet.DataSetName = "DocXDataSet"
        Me.DocXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SettingATableAdapter
        '
        Me.SettingATableAdapter.ClearBeforeFill = True
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(189, 6)
        '
        'BusinessInformationToolStripMenuItem
        '
        Me.BusinessInformationToolStripMenuItem.Name = "BusinessInformationToolStripMenuItem"
        Me.BusinessInformationToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.BusinessInformationToolStripMenuItem.Text = "Business Information"
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "MDIParent1"
        Me.Text = "DocX [Personal Electronic Assistant]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.PanelBottom.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Lat As System.Windows.Forms.Label
    Friend WithEvents UNL As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Ldate As System.Windows.Forms.Label
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblNewOPD As System.Windows.Forms.LinkLabel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents Master As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewSalesPersonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExaminationHeadingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExaminationTitleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LABTestsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabTestsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DrugTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MultipleBusinessesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LoggOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitTurnOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InwardOutward As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Appointment As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalespersonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunAutomaticStatementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackupDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RegisterSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CalciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotepadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientRegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Report As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicalHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AntenatalCareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutcomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PastObstericalHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Helps As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Masters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeographicalInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Country As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents State As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents City As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Logout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SignOut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Inward As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Outward As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfficeGroup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PostType As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PostWay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents InOfficialPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InPersonalPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutOfficialPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutPersonalPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InwardReg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OutwardReg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ministry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactGroups As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Contacts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DocXDataSet As DocX.DocXDataSet
    Friend WithEvents SettingATableAdapter As DocX.DocXDataSetTableAdapters.SettingATableAdapter
    Friend WithEvents ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TechToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents weblinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents CalcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents दनदनToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnquiryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents भटपसतकToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents सटलगनToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents BusinessInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
End Class
