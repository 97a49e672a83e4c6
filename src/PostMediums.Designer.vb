<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PostMediums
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
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PID = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.nametxt = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.infotxt = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostMedium = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PostMediumTableAdapter = New DocX.DocXDataSetTableAdapters.PostMediumTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.newbtn = New System.Windows.Forms.Button()
        Me.updatbtn = New System.Windows.Forms.Button()
        Me.deletebtn = New System.Windows.Forms.Button()
        Me.closebtn = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(2, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 16)
        Me.Label17.TabIndex = 1400
        Me.Label17.Text = "Post Medium"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(8, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 15)
        Me.Label18.TabIndex = 1401
        Me.Label18.Text = "ID"
        '
        'PID
        '
        Me.PID.AutoSize = True
        Me.PID.BackColor = System.Drawing.Color.Transparent
        Me.PID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PID.ForeColor = System.Drawing.Color.OrangeRed
        Me.PID.Location = New System.Drawing.Point(110, 40)
        Me.PID.Name = "PID"
        Me.PID.Size = New System.Drawing.Size(0, 15)
        Me.PID.TabIndex = 1402
        Me.PID.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 16)
        Me.Label1.TabIndex = 1403
        Me.Label1.Text = "Post Medium"
        '
        'nametxt
        '
        Me.nametxt.BackColor = System.Drawing.Color.White
        Me.nametxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nametxt.Location = New System.Drawing.Point(110, 69)
        Me.nametxt.Name = "nametxt"
        Me.nametxt.Size = New System.Drawing.Size(310, 21)
        Me.nametxt.TabIndex = 0
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label23.Location = New System.Drawing.Point(423, 68)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 22)
        Me.Label23.TabIndex = 1405
        Me.Label23.Text = "*"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 16)
        Me.Label2.TabIndex = 1406
        Me.Label2.Text = "Remark"
        '
        'infotxt
        '
        Me.infotxt.BackColor = System.Drawing.Color.White
        Me.infotxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infotxt.Location = New System.Drawing.Point(110, 98)
        Me.infotxt.Multiline = True
        Me.infotxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.infotxt.Name = "infotxt"
        Me.infotxt.Size = New System.Drawing.Size(480, 58)
        Me.infotxt.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.PostMedium, Me.Description})
        Me.DataGridView1.GridColor = System.Drawing.Color.LightBlue
        Me.DataGridView1.Location = New System.Drawing.Point(0, 168)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(600, 211)
        Me.DataGridView1.TabIndex = 2
        '
        'ID
        '
        Me.ID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ID.DataPropertyName = "ID"
        Me.ID.FillWeight = 15.0!
        Me.ID.HeaderText = "Sr. No."
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'PostMedium
        '
        Me.PostMedium.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PostMedium.DataPropertyName = "PostMedium"
        Me.PostMedium.FillWeight = 35.0!
        Me.PostMedium.HeaderText = "Post Medium"
        Me.PostMedium.Name = "PostMedium"
        Me.PostMedium.ReadOnly = True
        '
        'Description
        '
        Me.Description.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Description.DataPropertyName = "Description"
        Me.Description.FillWeight = 50.0!
        Me.Description.HeaderText = "Remark"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        '
        'PostMediumTableAdapter
        '
        Me.PostMediumTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.BGFooter
        Me.Panel2.Controls.Add(Me.newbtn)
        Me.Panel2.Controls.Add(Me.updatbtn)
        Me.Panel2.Controls.Add(Me.deletebtn)
        Me.Panel2.Controls.Add(Me.closebtn)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 379)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(600, 41)
        Me.Panel2.TabIndex = 3
        '
        'newbtn
        '
        Me.newbtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newbtn.Location = New System.Drawing.Point(240, 11)
        Me.newbtn.Name = "newbtn"
        Me.newbtn.Size = New System.Drawing.Size(83, 27)
        Me.newbtn.TabIndex = 4
        Me.newbtn.Text = "New"
        '
        'updatbtn
        '
        Me.updatbtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updatbtn.Location = New System.Drawing.Point(329, 11)
        Me.updatbtn.Name = "updatbtn"
        Me.updatbtn.Size = New System.Drawing.Size(83, 27)
        Me.updatbtn.TabIndex = 5
        Me.updatbtn.Text = "Save"
        '
        'deletebtn
        '
        Me.deletebtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deletebtn.Location = New System.Drawing.Point(418, 11)
        Me.deletebtn.Name = "deletebtn"
        Me.deletebtn.Size = New System.Drawing.Size(83, 27)
        Me.deletebtn.TabIndex = 6
        Me.deletebtn.Text = "Delete"
        '
        'closebtn
        '
        Me.closebtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closebtn.Location = New System.Drawing.Point(507, 11)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(83, 27)
        Me.closebtn.TabIndex = 7
        Me.closebtn.Text = "Close"
        '
        'PostMediums
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BG04
        Me.ClientSize = New System.Drawing.Size(600, 420)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.infotxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.nametxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PID)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PostMediums"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DocX [Personal Electronic Assistant]"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PID As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nametxt As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents infotxt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostMedium As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents PostMediumTableAdapter As DocX.DocXDataSetTableAdapters.PostMediumTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents newbtn As System.Windows.Forms.Button
    Friend WithEvents updatbtn As System.Windows.Forms.Button
    Friend WithEvents deletebtn As System.Windows.Forms.Button
    Friend WithEvents closebtn As System.Windows.Forms.Button
End Class
