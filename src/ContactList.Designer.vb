<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContactList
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
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.Label17 = New System.Windows.Forms.Label
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.Dcombo = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ModifyToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.CIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CMobColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EmailColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label21 = New System.Windows.Forms.Label
        Me.Salutationtxt = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.PNametxt = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Addresstxt = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Citytxt = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Statetxt = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Pintxt = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Clandtxt = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.CMobtxt = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Emailtxt = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Webtxt = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.SpeOthertxt = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Notetxt = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Companytxt = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Departmenttxt = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Jobtxt = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.CAddtxt = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.CityCtxt = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.StateCtxt = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.ZipCtxt = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Countrytxt = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.CPphonetxt = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.CAphonetxt = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.CWebtxt = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.CMailtxt = New System.Windows.Forms.TextBox
        Me.PID = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Photobtn = New System.Windows.Forms.Button
        Me.updatbtn = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactsTableAdapter = New DocX.DocXDataSetTableAdapters.ContactsTableAdapter
        Me.HeadGroupTableAdapter = New DocX.DocXDataSetTableAdapters.HeadGroupTableAdapter
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTop.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.ToolStrip1)
        Me.PanelTop.Controls.Add(Me.Label17)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(842, 76)
        Me.PanelTop.TabIndex = 1
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.BGHeader
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Dcombo, Me.ToolStripButton3, Me.toolStripSeparator, Me.NewToolStripButton, Me.ModifyToolStripButton, Me.DeleteToolStripButton, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 36)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 5, 1, 0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(842, 40)
        Me.ToolStrip1.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(3, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 15)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Contacts"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(90, 32)
        Me.ToolStripLabel1.Text = "Select Group"
        '
        'Dcombo
        '
        Me.Dcombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Dcombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Dcombo.Name = "Dcombo"
        Me.Dcombo.Size = New System.Drawing.Size(250, 35)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(42, 32)
        Me.ToolStripButton3.Text = "Show"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 35)
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NewToolStripButton.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(34, 32)
        Me.NewToolStripButton.Text = "New"
        '
        'ModifyToolStripButton
        '
        Me.ModifyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ModifyToolStripButton.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.ModifyToolStripButton.Name = "ModifyToolStripButton"
        Me.ModifyToolStripButton.Size = New System.Drawing.Size(58, 32)
        Me.ModifyToolStripButton.Text = "Modify"
        '
        'DeleteToolStripButton
        '
        Me.DeleteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DeleteToolStripButton.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.DeleteToolStripButton.Name = "DeleteToolStripButton"
        Me.DeleteToolStripButton.Size = New System.Drawing.Size(58, 32)
        Me.DeleteToolStripButton.Text = "Delete"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(50, 32)
        Me.ToolStripButton1.Text = "Close"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CIDColumn, Me.PNameColumn, Me.CMobColumn, Me.EmailColumn, Me.CityColumn})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 76)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(842, 190)
        Me.DataGridView1.TabIndex = 0
        '
        'CIDColumn
        '
        Me.CIDColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CIDColumn.DataPropertyName = "CID"
        Me.CIDColumn.FillWeight = 10.0!
        Me.CIDColumn.HeaderText = "Sr. No."
        Me.CIDColumn.Name = "CIDColumn"
        Me.CIDColumn.ReadOnly = True
        '
        'PNameColumn
        '
        Me.PNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PNameColumn.DataPropertyName = "PName"
        Me.PNameColumn.FillWeight = 35.0!
        Me.PNameColumn.HeaderText = "Name"
        Me.PNameColumn.Name = "PNameColumn"
        Me.PNameColumn.ReadOnly = True
        '
        'CMobColumn
        '
        Me.CMobColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CMobColumn.DataPropertyName = "CMob"
        Me.CMobColumn.FillWeight = 20.0!
        Me.CMobColumn.HeaderText = "Mobile"
        Me.CMobColumn.Name = "CMobColumn"
        Me.CMobColumn.ReadOnly = True
        '
        'EmailColumn
        '
        Me.EmailColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.EmailColumn.DataPropertyName = "Email"
        Me.EmailColumn.FillWeight = 20.0!
        Me.EmailColumn.HeaderText = "Email"
        Me.EmailColumn.Name = "EmailColumn"
        Me.EmailColumn.ReadOnly = True
        '
        'CityColumn
        '
        Me.CityColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CityColumn.DataPropertyName = "City"
        Me.CityColumn.FillWeight = 15.0!
        Me.CityColumn.HeaderText = "City"
        Me.CityColumn.Name = "CityColumn"
        Me.CityColumn.ReadOnly = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(8, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 15)
        Me.Label21.TabIndex = 100
        Me.Label21.Text = "Salutation"
        '
        'Salutationtxt
        '
        Me.Salutationtxt.BackColor = System.Drawing.Color.White
        Me.Salutationtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Salutationtxt.Location = New System.Drawing.Point(8, 19)
        Me.Salutationtxt.Name = "Salutationtxt"
        Me.Salutationtxt.Size = New System.Drawing.Size(155, 21)
        Me.Salutationtxt.TabIndex = 0
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(8, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 15)
        Me.Label22.TabIndex = 101
        Me.Label22.Text = "Name"
        '
        'PNametxt
        '
        Me.PNametxt.BackColor = System.Drawing.Color.White
        Me.PNametxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PNametxt.Location = New System.Drawing.Point(8, 59)
        Me.PNametxt.Name = "PNametxt"
        Me.PNametxt.Size = New System.Drawing.Size(155, 21)
        Me.PNametxt.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(8, 84)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 15)
        Me.Label23.TabIndex = 102
        Me.Label23.Text = "Address"
        '
        'Addresstxt
        '
        Me.Addresstxt.BackColor = System.Drawing.Color.White
        Me.Addresstxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addresstxt.Location = New System.Drawing.Point(8, 99)
        Me.Addresstxt.Name = "Addresstxt"
        Me.Addresstxt.Size = New System.Drawing.Size(155, 21)
        Me.Addresstxt.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(8, 124)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 15)
        Me.Label24.TabIndex = 103
        Me.Label24.Text = "City"
        '
        'Citytxt
        '
        Me.Citytxt.BackColor = System.Drawing.Color.White
        Me.Citytxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Citytxt.Location = New System.Drawing.Point(8, 139)
        Me.Citytxt.Name = "Citytxt"
        Me.Citytxt.Size = New System.Drawing.Size(155, 21)
        Me.Citytxt.TabIndex = 3
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(8, 164)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(36, 15)
        Me.Label25.TabIndex = 104
        Me.Label25.Text = "State"
        '
        'Statetxt
        '
        Me.Statetxt.BackColor = System.Drawing.Color.White
        Me.Statetxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Statetxt.Location = New System.Drawing.Point(8, 179)
        Me.Statetxt.Name = "Statetxt"
        Me.Statetxt.Size = New System.Drawing.Size(155, 21)
        Me.Statetxt.TabIndex = 4
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(8, 204)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 15)
        Me.Label26.TabIndex = 105
        Me.Label26.Text = "Pin"
        '
        'Pintxt
        '
        Me.Pintxt.BackColor = System.Drawing.Color.White
        Me.Pintxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pintxt.Location = New System.Drawing.Point(8, 219)
        Me.Pintxt.Name = "Pintxt"
        Me.Pintxt.Size = New System.Drawing.Size(155, 21)
        Me.Pintxt.TabIndex = 5
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(173, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 15)
        Me.Label27.TabIndex = 106
        Me.Label27.Text = "Landline"
        '
        'Clandtxt
        '
        Me.Clandtxt.BackColor = System.Drawing.Color.White
        Me.Clandtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clandtxt.Location = New System.Drawing.Point(173, 19)
        Me.Clandtxt.Name = "Clandtxt"
        Me.Clandtxt.Size = New System.Drawing.Size(155, 21)
        Me.Clandtxt.TabIndex = 6
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(173, 44)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 15)
        Me.Label28.TabIndex = 107
        Me.Label28.Text = "Mobile"
        '
        'CMobtxt
        '
        Me.CMobtxt.BackColor = System.Drawing.Color.White
        Me.CMobtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMobtxt.Location = New System.Drawing.Point(173, 59)
        Me.CMobtxt.Name = "CMobtxt"
        Me.CMobtxt.Size = New System.Drawing.Size(155, 21)
        Me.CMobtxt.TabIndex = 7
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(173, 84)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 15)
        Me.Label29.TabIndex = 108
        Me.Label29.Text = "Email"
        '
        'Emailtxt
        '
        Me.Emailtxt.BackColor = System.Drawing.Color.White
        Me.Emailtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emailtxt.Location = New System.Drawing.Point(173, 99)
        Me.Emailtxt.Name = "Emailtxt"
        Me.Emailtxt.Size = New System.Drawing.Size(155, 21)
        Me.Emailtxt.TabIndex = 8
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(173, 124)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(23, 15)
        Me.Label30.TabIndex = 109
        Me.Label30.Text = "Web"
        '
        'Webtxt
        '
        Me.Webtxt.BackColor = System.Drawing.Color.White
        Me.Webtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Webtxt.Location = New System.Drawing.Point(173, 139)
        Me.Webtxt.Name = "Webtxt"
        Me.Webtxt.Size = New System.Drawing.Size(155, 21)
        Me.Webtxt.TabIndex = 9
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(173, 164)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(121, 15)
        Me.Label31.TabIndex = 110
        Me.Label31.Text = "Speciality / Other"
        '
        'SpeOthertxt
        '
        Me.SpeOthertxt.BackColor = System.Drawing.Color.White
        Me.SpeOthertxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeOthertxt.Location = New System.Drawing.Point(173, 179)
        Me.SpeOthertxt.Name = "SpeOthertxt"
        Me.SpeOthertxt.Size = New System.Drawing.Size(155, 21)
        Me.SpeOthertxt.TabIndex = 10
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(173, 204)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 15)
        Me.Label32.TabIndex = 111
        Me.Label32.Text = "Note"
        '
        'Notetxt
        '
        Me.Notetxt.BackColor = System.Drawing.Color.White
        Me.Notetxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notetxt.Location = New System.Drawing.Point(173, 219)
        Me.Notetxt.Name = "Notetxt"
        Me.Notetxt.Size = New System.Drawing.Size(155, 21)
        Me.Notetxt.TabIndex = 11
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(338, 4)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 15)
        Me.Label33.TabIndex = 112
        Me.Label33.Text = "Company"
        '
        'Companytxt
        '
        Me.Companytxt.BackColor = System.Drawing.Color.White
        Me.Companytxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Companytxt.Location = New System.Drawing.Point(338, 19)
        Me.Companytxt.Name = "Companytxt"
        Me.Companytxt.Size = New System.Drawing.Size(155, 21)
        Me.Companytxt.TabIndex = 12
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(338, 44)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(69, 15)
        Me.Label34.TabIndex = 113
        Me.Label34.Text = "Department"
        '
        'Departmenttxt
        '
        Me.Departmenttxt.BackColor = System.Drawing.Color.White
        Me.Departmenttxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Departmenttxt.Location = New System.Drawing.Point(338, 59)
        Me.Departmenttxt.Name = "Departmenttxt"
        Me.Departmenttxt.Size = New System.Drawing.Size(155, 21)
        Me.Departmenttxt.TabIndex = 13
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(338, 84)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 15)
        Me.Label35.TabIndex = 114
        Me.Label35.Text = "Job"
        '
        'Jobtxt
        '
        Me.Jobtxt.BackColor = System.Drawing.Color.White
        Me.Jobtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jobtxt.Location = New System.Drawing.Point(338, 99)
        Me.Jobtxt.Name = "Jobtxt"
        Me.Jobtxt.Size = New System.Drawing.Size(155, 21)
        Me.Jobtxt.TabIndex = 14
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(338, 124)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(101, 15)
        Me.Label36.TabIndex = 115
        Me.Label36.Text = "Company Address"
        '
        'CAddtxt
        '
        Me.CAddtxt.BackColor = System.Drawing.Color.White
        Me.CAddtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAddtxt.Location = New System.Drawing.Point(338, 139)
        Me.CAddtxt.Name = "CAddtxt"
        Me.CAddtxt.Size = New System.Drawing.Size(155, 21)
        Me.CAddtxt.TabIndex = 15
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(338, 164)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(82, 15)
        Me.Label37.TabIndex = 116
        Me.Label37.Text = "Company City"
        '
        'CityCtxt
        '
        Me.CityCtxt.BackColor = System.Drawing.Color.White
        Me.CityCtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityCtxt.Location = New System.Drawing.Point(338, 179)
        Me.CityCtxt.Name = "CityCtxt"
        Me.CityCtxt.Size = New System.Drawing.Size(155, 21)
        Me.CityCtxt.TabIndex = 16
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(338, 204)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(88, 15)
        Me.Label38.TabIndex = 117
        Me.Label38.Text = "Company State"
        '
        'StateCtxt
        '
        Me.StateCtxt.BackColor = System.Drawing.Color.White
        Me.StateCtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCtxt.Location = New System.Drawing.Point(338, 219)
        Me.StateCtxt.Name = "StateCtxt"
        Me.StateCtxt.Size = New System.Drawing.Size(155, 21)
        Me.StateCtxt.TabIndex = 17
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(503, 4)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(75, 15)
        Me.Label39.TabIndex = 118
        Me.Label39.Text = "Company Zip"
        '
        'ZipCtxt
        '
        Me.ZipCtxt.BackColor = System.Drawing.Color.White
        Me.ZipCtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipCtxt.Location = New System.Drawing.Point(503, 19)
        Me.ZipCtxt.Name = "ZipCtxt"
        Me.ZipCtxt.Size = New System.Drawing.Size(155, 21)
        Me.ZipCtxt.TabIndex = 18
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(503, 44)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(49, 15)
        Me.Label40.TabIndex = 119
        Me.Label40.Text = "Country"
        '
        'Countrytxt
        '
        Me.Countrytxt.BackColor = System.Drawing.Color.White
        Me.Countrytxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Countrytxt.Location = New System.Drawing.Point(503, 59)
        Me.Countrytxt.Name = "Countrytxt"
        Me.Countrytxt.Size = New System.Drawing.Size(155, 21)
        Me.Countrytxt.TabIndex = 19
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(503, 84)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(88, 15)
        Me.Label41.TabIndex = 120
        Me.Label41.Text = "Company Phone"
        '
        'CPphonetxt
        '
        Me.CPphonetxt.BackColor = System.Drawing.Color.White
        Me.CPphonetxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPphonetxt.Location = New System.Drawing.Point(503, 99)
        Me.CPphonetxt.Name = "CPphonetxt"
        Me.CPphonetxt.Size = New System.Drawing.Size(155, 21)
        Me.CPphonetxt.TabIndex = 20
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(503, 124)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(121, 15)
        Me.Label42.TabIndex = 121
        Me.Label42.Text = "Company Alt. Phone"
        '
        'CAphonetxt
        '
        Me.CAphonetxt.BackColor = System.Drawing.Color.White
        Me.CAphonetxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAphonetxt.Location = New System.Drawing.Point(503, 139)
        Me.CAphonetxt.Name = "CAphonetxt"
        Me.CAphonetxt.Size = New System.Drawing.Size(155, 21)
        Me.CAphonetxt.TabIndex = 21
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(503, 164)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(75, 15)
        Me.Label43.TabIndex = 122
        Me.Label43.Text = "Company Web"
        '
        'CWebtxt
        '
        Me.CWebtxt.BackColor = System.Drawing.Color.White
        Me.CWebtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CWebtxt.Location = New System.Drawing.Point(503, 179)
        Me.CWebtxt.Name = "CWebtxt"
        Me.CWebtxt.Size = New System.Drawing.Size(155, 21)
        Me.CWebtxt.TabIndex = 22
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(503, 204)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(88, 15)
        Me.Label44.TabIndex = 123
        Me.Label44.Text = "Company Email"
        '
        'CMailtxt
        '
        Me.CMailtxt.BackColor = System.Drawing.Color.White
        Me.CMailtxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMailtxt.Location = New System.Drawing.Point(503, 219)
        Me.CMailtxt.Name = "CMailtxt"
        Me.CMailtxt.Size = New System.Drawing.Size(155, 21)
        Me.CMailtxt.TabIndex = 23
        '
        'PID
        '
        Me.PID.AutoSize = True
        Me.PID.BackColor = System.Drawing.Color.Transparent
        Me.PID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PID.ForeColor = System.Drawing.Color.OrangeRed
        Me.PID.Location = New System.Drawing.Point(668, 4)
        Me.PID.Name = "PID"
        Me.PID.Size = New System.Drawing.Size(21, 15)
        Me.PID.TabIndex = 130
        Me.PID.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(668, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 140)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 131
        Me.PictureBox1.TabStop = False
        '
        'Photobtn
        '
        Me.Photobtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Photobtn.Location = New System.Drawing.Point(668, 168)
        Me.Photobtn.Name = "Photobtn"
        Me.Photobtn.Size = New System.Drawing.Size(83, 27)
        Me.Photobtn.TabIndex = 24
        Me.Photobtn.Text = "Photo"
        '
        'updatbtn
        '
        Me.updatbtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updatbtn.Location = New System.Drawing.Point(668, 204)
        Me.updatbtn.Name = "updatbtn"
        Me.updatbtn.Size = New System.Drawing.Size(83, 27)
        Me.updatbtn.TabIndex = 25
        Me.updatbtn.Text = "Save"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Salutationtxt)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.PNametxt)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Addresstxt)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Citytxt)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Statetxt)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Pintxt)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Clandtxt)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.CMobtxt)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Emailtxt)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Webtxt)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.SpeOthertxt)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Notetxt)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Companytxt)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Departmenttxt)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Jobtxt)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.CAddtxt)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.CityCtxt)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.StateCtxt)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.ZipCtxt)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Countrytxt)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.CPphonetxt)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.CAphonetxt)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.CWebtxt)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.CMailtxt)
        Me.Panel1.Controls.Add(Me.PID)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Photobtn)
        Me.Panel1.Controls.Add(Me.updatbtn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 266)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(842, 250)
        Me.Panel1.TabIndex = 3
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        '
        'ContactsTableAdapter
        '
        Me.ContactsTableAdapter.ClearBeforeFill = True
        '
        'HeadGroupTableAdapter
        '
        Me.HeadGroupTableAdapter.ClearBeforeFill = True
        '
        'ContactList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BG03
        Me.ClientSize = New System.Drawing.Size(842, 516)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ContactList"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ContactList"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Dcombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ModifyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CMobColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Salutationtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PNametxt As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Addresstxt As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Citytxt As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Statetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Pintxt As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Clandtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents CMobtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Emailtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Webtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents SpeOthertxt As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Notetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Companytxt As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Departmenttxt As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Jobtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents CAddtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents CityCtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents StateCtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ZipCtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Countrytxt As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents CPphonetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents CAphonetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents CWebtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents CMailtxt As System.Windows.Forms.TextBox
    Friend WithEvents PID As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Photobtn As System.Windows.Forms.Button
    Friend WithEvents updatbtn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents ContactsTableAdapter As DocX.DocXDataSetTableAdapters.ContactsTableAdapter
    Friend WithEvents HeadGroupTableAdapter As DocX.DocXDataSetTableAdapters.HeadGroupTableAdapter
End Class
