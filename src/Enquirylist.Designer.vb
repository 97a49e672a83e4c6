<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Enquirylist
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
        Me.datepick = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.timetxt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.nametxt = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.contacttxt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.subjecttxt = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.EID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Edate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Time = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ename = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EnquiryTableAdapter = New DocX.DocXDataSetTableAdapters.EnquiryTableAdapter()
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
        Me.Label17.Size = New System.Drawing.Size(96, 16)
        Me.Label17.TabIndex = 1400
        Me.Label17.Text = "Enquiry Book"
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
        Me.Label1.Size = New System.Drawing.Size(28, 16)
        Me.Label1.TabIndex = 1403
        Me.Label1.Text = "Date"
        '
        'datepick
        '
        Me.datepick.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datepick.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datepick.Location = New System.Drawing.Point(110, 69)
        Me.datepick.Name = "datepick"
        Me.datepick.Size = New System.Drawing.Size(120, 21)
        Me.datepick.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(429, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 16)
        Me.Label2.TabIndex = 1405
        Me.Label2.Text = "Time"
        '
        'timetxt
        '
        Me.timetxt.BackColor = System.Drawing.Color.White
        Me.timetxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timetxt.Location = New System.Drawing.Point(531, 69)
        Me.timetxt.Name = "timetxt"
        Me.timetxt.Size = New System.Drawing.Size(279, 21)
        Me.timetxt.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 16)
        Me.Label3.TabIndex = 1407
        Me.Label3.Text = "Name"
        '
        'nametxt
        '
        Me.nametxt.BackColor = System.Drawing.Color.White
        Me.nametxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nametxt.Location = New System.Drawing.Point(110, 98)
        Me.nametxt.Name = "nametxt"
        Me.nametxt.Size = New System.Drawing.Size(279, 21)
        Me.nametxt.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label23.Location = New System.Drawing.Point(392, 97)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 22)
        Me.Label23.TabIndex = 1409
        Me.Label23.Text = "*"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(429, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 16)
        Me.Label4.TabIndex = 1410
        Me.Label4.Text = "Contact No."
        '
        'contacttxt
        '
        Me.contacttxt.BackColor = System.Drawing.Color.White
        Me.contacttxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contacttxt.Location = New System.Drawing.Point(531, 98)
        Me.contacttxt.Name = "contacttxt"
        Me.contacttxt.Size = New System.Drawing.Size(279, 21)
        Me.contacttxt.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(8, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 16)
        Me.Label5.TabIndex = 1412
        Me.Label5.Text = "Subject"
        '
        'subjecttxt
        '
        Me.subjecttxt.BackColor = System.Drawing.Color.White
        Me.subjecttxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.subjecttxt.Location = New System.Drawing.Point(110, 127)
        Me.subjecttxt.Multiline = True
        Me.subjecttxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.subjecttxt.Name = "subjecttxt"
        Me.subjecttxt.Size = New System.Drawing.Size(722, 58)
        Me.subjecttxt.TabIndex = 4
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EID, Me.Edate, Me.Time, Me.Ename, Me.Subject, Me.ContactNo})
        Me.DataGridView1.GridColor = System.Drawing.Color.LightBlue
        Me.DataGridView1.Location = New System.Drawing.Point(0, 197)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(842, 278)
        Me.DataGridView1.TabIndex = 5
        '
        'EID
        '
        Me.EID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.EID.DataPropertyName = "EID"
        Me.EID.FillWeight = 10.0!
        Me.EID.HeaderText = "Sr. No."
        Me.EID.Name = "EID"
        Me.EID.ReadOnly = True
        '
        'Edate
        '
        Me.Edate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Edate.DataPropertyName = "Edate"
        Me.Edate.FillWeight = 15.0!
        Me.Edate.HeaderText = "Date"
        Me.Edate.Name = "Edate"
        Me.Edate.ReadOnly = True
        '
        'Time
        '
        Me.Time.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Time.DataPropertyName = "Time"
        Me.Time.FillWeight = 10.0!
        Me.Time.HeaderText = "Time"
        Me.Time.Name = "Time"
        Me.Time.ReadOnly = True
        '
        'Ename
        '
        Me.Ename.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Ename.DataPropertyName = "Ename"
        Me.Ename.FillWeight = 25.0!
        Me.Ename.HeaderText = "Name"
        Me.Ename.Name = "Ename"
        Me.Ename.ReadOnly = True
        '
        'Subject
        '
        Me.Subject.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Subject.DataPropertyName = "Subject"
        Me.Subject.FillWeight = 25.0!
        Me.Subject.HeaderText = "Subject"
        Me.Subject.Name = "Subject"
        Me.Subject.ReadOnly = True
        '
        'ContactNo
        '
        Me.ContactNo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ContactNo.DataPropertyName = "ContactNo"
        Me.ContactNo.FillWeight = 15.0!
        Me.ContactNo.HeaderText = "Contact No."
        Me.ContactNo.Name = "ContactNo"
        Me.ContactNo.ReadOnly = True
        '
        'EnquiryTableAdapter
        '
        Me.EnquiryTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.BGFooter
        Me.Panel2.Controls.Add(Me.newbtn)
        Me.Panel2.Controls.Add(Me.updatbtn)
        Me.Panel2.Controls.Add(Me.deletebtn)
        Me.Panel2.Controls.Add(Me.closebtn)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 475)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(842, 41)
        Me.Panel2.TabIndex = 6
        '
        'newbtn
        '
        Me.newbtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newbtn.Location = New System.Drawing.Point(482, 11)
        Me.newbtn.Name = "newbtn"
        Me.newbtn.Size = New System.Drawing.Size(83, 27)
        Me.newbtn.TabIndex = 7
        Me.newbtn.Text = "New"
        '
        'updatbtn
        '
        Me.updatbtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updatbtn.Location = New System.Drawing.Point(571, 11)
        Me.updatbtn.Name = "updatbtn"
        Me.updatbtn.Size = New System.Drawing.Size(83, 27)
        Me.updatbtn.TabIndex = 8
        Me.updatbtn.Text = "Save"
        '
        'deletebtn
        '
        Me.deletebtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deletebtn.Location = New System.Drawing.Point(660, 11)
        Me.deletebtn.Name = "deletebtn"
        Me.deletebtn.Size = New System.Drawing.Size(83, 27)
        Me.deletebtn.TabIndex = 9
        Me.deletebtn.Text = "Delete"
        '
        'closebtn
        '
        Me.closebtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closebtn.Location = New System.Drawing.Point(749, 11)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(83, 27)
        Me.closebtn.TabIndex = 10
        Me.closebtn.Text = "Close"
        '
        'Enquirylist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BG04
        Me.ClientSize = New System.Drawing.Size(842, 516)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.subjecttxt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.contacttxt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.nametxt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.timetxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.datepick)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PID)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Enquirylist"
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
    Friend WithEvents datepick As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents timetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nametxt As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents contacttxt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents subjecttxt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents EID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Edate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ename As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents EnquiryTableAdapter As DocX.DocXDataSetTableAdapters.EnquiryTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents newbtn As System.Windows.Forms.Button
    Friend WithEvents updatbtn As System.Windows.Forms.Button
    Friend WithEvents deletebtn As System.Windows.Forms.Button
    Friend WithEvents closebtn As System.Windows.Forms.Button
End Class
