<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STools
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
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.closebtn = New System.Windows.Forms.Button
        Me.savebtn = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.statecombo = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.districtcombo = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.villagecombo = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Dcombo = New System.Windows.Forms.ComboBox
        Me.DocXDataSet = New DocX.DocXDataSet
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKStatesCountryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKCityStatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CountryTableAdapter = New DocX.DocXDataSetTableAdapters.CountryTableAdapter
        Me.StatesTableAdapter = New DocX.DocXDataSetTableAdapters.StatesTableAdapter
        Me.CityTableAdapter = New DocX.DocXDataSetTableAdapters.CityTableAdapter
        Me.MinistryTableAdapter = New DocX.DocXDataSetTableAdapters.MinistryTableAdapter
        Me.SettingATableAdapter = New DocX.DocXDataSetTableAdapters.SettingATableAdapter
        Me.Panel2.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKStatesCountryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKCityStatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label17.Size = New System.Drawing.Size(67, 18)
        Me.Label17.TabIndex = 1247
        Me.Label17.Text = "Settings"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.BGFooter
        Me.Panel2.Controls.Add(Me.closebtn)
        Me.Panel2.Controls.Add(Me.savebtn)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 209)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(400, 41)
        Me.Panel2.TabIndex = 1406
        '
        'closebtn
        '
        Me.closebtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closebtn.Location = New System.Drawing.Point(305, 10)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(83, 27)
        Me.closebtn.TabIndex = 5
        Me.closebtn.Text = "Close"
        '
        'savebtn
        '
        Me.savebtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savebtn.Location = New System.Drawing.Point(216, 10)
        Me.savebtn.Name = "savebtn"
        Me.savebtn.Size = New System.Drawing.Size(83, 27)
        Me.savebtn.TabIndex = 4
        Me.savebtn.Text = "Save"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(37, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 17)
        Me.Label5.TabIndex = 1420
        Me.Label5.Text = "Country"
        '
        'statecombo
        '
        Me.statecombo.DataSource = Me.BindingSource1
        Me.statecombo.DisplayMember = "Name"
        Me.statecombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statecombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.statecombo.FormattingEnabled = True
        Me.statecombo.Location = New System.Drawing.Point(102, 47)
        Me.statecombo.Name = "statecombo"
        Me.statecombo.Size = New System.Drawing.Size(277, 23)
        Me.statecombo.TabIndex = 0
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
        Me.Label2.Location = New System.Drawing.Point(52, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 17)
        Me.Label2.TabIndex = 1423
        Me.Label2.Text = "State"
        '
        'districtcombo
        '
        Me.districtcombo.DataSource = Me.FKStatesCountryBindingSource
        Me.districtcombo.DisplayMember = "StatName"
        Me.districtcombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.districtcombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.districtcombo.FormattingEnabled = True
        Me.districtcombo.Location = New System.Drawing.Point(102, 81)
        Me.districtcombo.Name = "districtcombo"
        Me.districtcombo.Size = New System.Drawing.Size(277, 23)
        Me.districtcombo.TabIndex = 1
        Me.districtcombo.ValueMember = "StateID"
        '
        'FKStatesCountryBindingSource
        '
        Me.FKStatesCountryBindingSource.DataMember = "FK_States_Country"
        Me.FKStatesCountryBindingSource.DataSource = Me.BindingSource1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(61, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 17)
        Me.Label7.TabIndex = 1416
        Me.Label7.Text = "City"
        '
        'villagecombo
        '
        Me.villagecombo.DataSource = Me.FKCityStatesBindingSource
        Me.villagecombo.DisplayMember = "Name"
        Me.villagecombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.villagecombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.villagecombo.FormattingEnabled = True
        Me.villagecombo.Location = New System.Drawing.Point(102, 115)
        Me.villagecombo.Name = "villagecombo"
        Me.villagecombo.Size = New System.Drawing.Size(277, 23)
        Me.villagecombo.TabIndex = 2
        Me.villagecombo.ValueMember = "ID"
        '
        'FKCityStatesBindingSource
        '
        Me.FKCityStatesBindingSource.DataMember = "FK_City_States"
        Me.FKCityStatesBindingSource.DataSource = Me.FKStatesCountryBindingSource
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(37, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 17)
        Me.Label1.TabIndex = 1434
        Me.Label1.Text = "Ministry"
        '
        'Dcombo
        '
        Me.Dcombo.DataSource = Me.BindingSource2
        Me.Dcombo.DisplayMember = "Name"
        Me.Dcombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Dcombo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Dcombo.FormattingEnabled = True
        Me.Dcombo.Location = New System.Drawing.Point(102, 149)
        Me.Dcombo.Name = "Dcombo"
        Me.Dcombo.Size = New System.Drawing.Size(277, 23)
        Me.Dcombo.TabIndex = 3
        Me.Dcombo.ValueMember = "ID"
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "Ministry"
        Me.BindingSource2.DataSource = Me.DocXDataSet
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
        'SettingATableAdapter
        '
        Me.SettingATableAdapter.ClearBeforeFill = True
        '
        'STools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BG04
        Me.ClientSize = New System.Drawing.Size(400, 250)
        Me.Controls.Add(Me.Dcombo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.villagecombo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.districtcombo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.statecombo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "STools"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DocX [Personal Electronic Assistant]"
        Me.Panel2.ResumeLayout(False)
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKStatesCountryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKCityStatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents closebtn As System.Windows.Forms.Button
    Friend WithEvents savebtn As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents statecombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents districtcombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents villagecombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Dcombo As System.Windows.Forms.ComboBox
    Friend WithEvents DocXDataSet As DocX.DocXDataSet
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents FKStatesCountryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FKCityStatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents CountryTableAdapter As DocX.DocXDataSetTableAdapters.CountryTableAdapter
    Friend WithEvents StatesTableAdapter As DocX.DocXDataSetTableAdapters.StatesTableAdapter
    Friend WithEvents CityTableAdapter As DocX.DocXDataSetTableAdapters.CityTableAdapter
    Friend WithEvents MinistryTableAdapter As DocX.DocXDataSetTableAdapters.MinistryTableAdapter
    Friend WithEvents SettingATableAdapter As DocX.DocXDataSetTableAdapters.SettingATableAdapter
End Class
