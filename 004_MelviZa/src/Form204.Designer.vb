<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewFrm204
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tperto = New System.Windows.Forms.MaskedTextBox
        Me.tperfrom = New System.Windows.Forms.MaskedTextBox
        Me.tissuedate = New System.Windows.Forms.MaskedTextBox
        Me.tissueno = New System.Windows.Forms.TextBox
        Me.tissue = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.addamtdate = New System.Windows.Forms.MaskedTextBox
        Me.availment = New System.Windows.Forms.TextBox
        Me.baldef = New System.Windows.Forms.TextBox
        Me.availtot = New System.Windows.Forms.TextBox
        Me.total = New System.Windows.Forms.TextBox
        Me.addamt = New System.Windows.Forms.TextBox
        Me.defamt = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.date1 = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.date3 = New System.Windows.Forms.DateTimePicker
        Me.date4 = New System.Windows.Forms.DateTimePicker
        Me.date5 = New System.Windows.Forms.DateTimePicker
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.date2 = New System.Windows.Forms.DateTimePicker
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.instdate = New System.Windows.Forms.MaskedTextBox
        Me.Amt204BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Form204rDs = New MelviZa.form204rDs
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DuedateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InstamtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmtpaidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NotinstamtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmtidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ret204idDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.remamt = New System.Windows.Forms.TextBox
        Me.paidamt = New System.Windows.Forms.TextBox
        Me.instamt = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.date6 = New System.Windows.Forms.DateTimePicker
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.penlt12 = New System.Windows.Forms.TextBox
        Me.int12 = New System.Windows.Forms.TextBox
        Me.tx12 = New System.Windows.Forms.TextBox
        Me.penlt11 = New System.Windows.Forms.TextBox
        Me.int11 = New System.Windows.Forms.TextBox
        Me.tx11 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Amt204TableAdapter = New MelviZa.form204rDsTableAdapters.amt204TableAdapter
        Me.UserControl11 = New EscapeSeq.UserControl1
        Me.UserControl12 = New EscapeSeq.UserControl1
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Amt204BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Form204rDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(677, 38)
        Me.Panel1.TabIndex = 70
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(348, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(144, 30)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Payment Details"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(216, 5)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(126, 30)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "General Information"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tperto)
        Me.GroupBox1.Controls.Add(Me.tperfrom)
        Me.GroupBox1.Controls.Add(Me.tissuedate)
        Me.GroupBox1.Controls.Add(Me.tissueno)
        Me.GroupBox1.Controls.Add(Me.tissue)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.date3)
        Me.GroupBox1.Controls.Add(Me.date4)
        Me.GroupBox1.Controls.Add(Me.date5)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(653, 351)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'tperto
        '
        Me.tperto.Location = New System.Drawing.Point(346, 114)
        Me.tperto.Mask = "00/00/0000"
        Me.tperto.Name = "tperto"
        Me.tperto.Size = New System.Drawing.Size(65, 20)
        Me.tperto.TabIndex = 5
        Me.tperto.ValidatingType = GetType(Date)
        '
        'tperfrom
        '
        Me.tperfrom.Location = New System.Drawing.Point(203, 114)
        Me.tperfrom.Mask = "00/00/0000"
        Me.tperfrom.Name = "tperfrom"
        Me.tperfrom.Size = New System.Drawing.Size(68, 20)
        Me.tperfrom.TabIndex = 4
        Me.tperfrom.ValidatingType = GetType(Date)
        '
        'tissuedate
        '
        Me.tissuedate.Location = New System.Drawing.Point(149, 88)
        Me.tissuedate.Mask = "00/00/0000"
        Me.tissuedate.Name = "tissuedate"
        Me.tissuedate.Size = New System.Drawing.Size(66, 20)
        Me.tissuedate.TabIndex = 3
        Me.tissuedate.ValidatingType = GetType(Date)
        '
        'tissueno
        '
        Me.tissueno.Location = New System.Drawing.Point(149, 62)
        Me.tissueno.MaxLength = 30
        Me.tissueno.Name = "tissueno"
        Me.tissueno.Size = New System.Drawing.Size(122, 20)
        Me.tissueno.TabIndex = 2
        '
        'tissue
        '
        Me.tissue.Location = New System.Drawing.Point(149, 38)
        Me.tissue.MaxLength = 30
        Me.tissue.Name = "tissue"
        Me.tissue.Size = New System.Drawing.Size(262, 20)
        Me.tissue.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel2.Controls.Add(Me.addamtdate)
        Me.Panel2.Controls.Add(Me.availment)
        Me.Panel2.Controls.Add(Me.baldef)
        Me.Panel2.Controls.Add(Me.availtot)
        Me.Panel2.Controls.Add(Me.total)
        Me.Panel2.Controls.Add(Me.addamt)
        Me.Panel2.Controls.Add(Me.defamt)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.date1)
        Me.Panel2.Location = New System.Drawing.Point(6, 140)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(641, 168)
        Me.Panel2.TabIndex = 1
        '
        'addamtdate
        '
        Me.addamtdate.Location = New System.Drawing.Point(470, 34)
        Me.addamtdate.Mask = "00/00/0000"
        Me.addamtdate.Name = "addamtdate"
        Me.addamtdate.Size = New System.Drawing.Size(68, 20)
        Me.addamtdate.TabIndex = 8
        Me.addamtdate.ValidatingType = GetType(Date)
        '
        'availment
        '
        Me.availment.Location = New System.Drawing.Point(297, 136)
        Me.availment.MaxLength = 30
        Me.availment.Name = "availment"
        Me.availment.Size = New System.Drawing.Size(108, 20)
        Me.availment.TabIndex = 12
        Me.availment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'baldef
        '
        Me.baldef.Location = New System.Drawing.Point(297, 111)
        Me.baldef.MaxLength = 30
        Me.baldef.Name = "baldef"
        Me.baldef.Size = New System.Drawing.Size(108, 20)
        Me.baldef.TabIndex = 11
        Me.baldef.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'availtot
        '
        Me.availtot.Location = New System.Drawing.Point(297, 85)
        Me.availtot.MaxLength = 30
        Me.availtot.Name = "availtot"
        Me.availtot.Size = New System.Drawing.Size(108, 20)
        Me.availtot.TabIndex = 10
        Me.availtot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'total
        '
        Me.total.Enabled = False
        Me.total.Location = New System.Drawing.Point(297, 60)
        Me.total.MaxLength = 30
        Me.total.Name = "total"
        Me.total.Size = New System.Drawing.Size(108, 20)
        Me.total.TabIndex = 9
        Me.total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'addamt
        '
        Me.addamt.Location = New System.Drawing.Point(297, 34)
        Me.addamt.MaxLength = 30
        Me.addamt.Name = "addamt"
        Me.addamt.Size = New System.Drawing.Size(108, 20)
        Me.addamt.TabIndex = 7
        Me.addamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'defamt
        '
        Me.defamt.Location = New System.Drawing.Point(297, 9)
        Me.defamt.MaxLength = 30
        Me.defamt.Name = "defamt"
        Me.defamt.Size = New System.Drawing.Size(108, 20)
        Me.defamt.TabIndex = 6
        Me.defamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 139)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(277, 13)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "AVAILMENT DURING THE PERIOD OF THIS RETURN"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 114)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(143, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "BALANCE OF DEFERMENT"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(210, 13)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "TOTAL DEFERMENT AVAILED AMOUNT"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.Location = New System.Drawing.Point(12, 63)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "TOTAL"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label9.Location = New System.Drawing.Point(428, 37)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "DATE"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(12, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(265, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "ADDITIONAL AMOUNT OF DEFERMENT GRANTED"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label7.Location = New System.Drawing.Point(12, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(197, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "AMOUNT OF DEFERMENT GRANTED"
        '
        'date1
        '
        Me.date1.Location = New System.Drawing.Point(474, 34)
        Me.date1.Name = "date1"
        Me.date1.Size = New System.Drawing.Size(86, 20)
        Me.date1.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label6.Location = New System.Drawing.Point(310, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "TO"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.Location = New System.Drawing.Point(16, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(186, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "PERIOD FROM DEFERMENT FROM"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(40, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "ISSUED DATE"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(40, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "CERTIFICATE NO."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(40, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ISSUED BY"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CERTIFICATE OF DEFERMENT"
        '
        'date3
        '
        Me.date3.Location = New System.Drawing.Point(209, 114)
        Me.date3.Name = "date3"
        Me.date3.Size = New System.Drawing.Size(86, 20)
        Me.date3.TabIndex = 52
        '
        'date4
        '
        Me.date4.Location = New System.Drawing.Point(351, 114)
        Me.date4.Name = "date4"
        Me.date4.Size = New System.Drawing.Size(81, 20)
        Me.date4.TabIndex = 53
        '
        'date5
        '
        Me.date5.Location = New System.Drawing.Point(160, 88)
        Me.date5.Name = "date5"
        Me.date5.Size = New System.Drawing.Size(76, 20)
        Me.date5.TabIndex = 51
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.date2)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Location = New System.Drawing.Point(6, 314)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(437, 30)
        Me.Panel3.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(336, 6)
        Me.TextBox2.Mask = "00/00/0000"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(70, 20)
        Me.TextBox2.TabIndex = 14
        Me.TextBox2.ValidatingType = GetType(Date)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label19.Location = New System.Drawing.Point(294, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(36, 13)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "DATE"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label16.Location = New System.Drawing.Point(15, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(102, 13)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "RESOLUTION NO. "
        '
        'date2
        '
        Me.date2.Location = New System.Drawing.Point(351, 6)
        Me.date2.Name = "date2"
        Me.date2.Size = New System.Drawing.Size(76, 20)
        Me.date2.TabIndex = 54
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(149, 6)
        Me.TextBox1.MaxLength = 30
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(122, 20)
        Me.TextBox1.TabIndex = 13
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.instdate)
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.remamt)
        Me.GroupBox2.Controls.Add(Me.paidamt)
        Me.GroupBox2.Controls.Add(Me.instamt)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.date6)
        Me.GroupBox2.Controls.Add(Me.TextBox23)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Location = New System.Drawing.Point(26, 41)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(651, 351)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'instdate
        '
        Me.instdate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Amt204BindingSource, "duedate", True))
        Me.instdate.Location = New System.Drawing.Point(177, 251)
        Me.instdate.Mask = "00/00/0000"
        Me.instdate.Name = "instdate"
        Me.instdate.Size = New System.Drawing.Size(80, 20)
        Me.instdate.TabIndex = 8
        Me.instdate.ValidatingType = GetType(Date)
        '
        'Amt204BindingSource
        '
        Me.Amt204BindingSource.DataMember = "amt204"
        Me.Amt204BindingSource.DataSource = Me.Form204rDs
        '
        'Form204rDs
        '
        Me.Form204rDs.DataSetName = "form204rDs"
        Me.Form204rDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Snow
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DuedateDataGridViewTextBoxColumn, Me.InstamtDataGridViewTextBoxColumn, Me.AmtpaidDataGridViewTextBoxColumn, Me.NotinstamtDataGridViewTextBoxColumn, Me.AmtidDataGridViewTextBoxColumn, Me.Ret204idDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Amt204BindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(17, 124)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.Size = New System.Drawing.Size(535, 122)
        Me.DataGridView1.TabIndex = 8
        '
        'DuedateDataGridViewTextBoxColumn
        '
        Me.DuedateDataGridViewTextBoxColumn.DataPropertyName = "duedate"
        Me.DuedateDataGridViewTextBoxColumn.HeaderText = "DUE DATE"
        Me.DuedateDataGridViewTextBoxColumn.Name = "DuedateDataGridViewTextBoxColumn"
        '
        'InstamtDataGridViewTextBoxColumn
        '
        Me.InstamtDataGridViewTextBoxColumn.DataPropertyName = "instamt"
        Me.InstamtDataGridViewTextBoxColumn.HeaderText = "INSTALLMENT"
        Me.InstamtDataGridViewTextBoxColumn.Name = "InstamtDataGridViewTextBoxColumn"
        Me.InstamtDataGridViewTextBoxColumn.Width = 110
        '
        'AmtpaidDataGridViewTextBoxColumn
        '
        Me.AmtpaidDataGridViewTextBoxColumn.DataPropertyName = "amtpaid"
        Me.AmtpaidDataGridViewTextBoxColumn.HeaderText = "AMOUNT PAID"
        Me.AmtpaidDataGridViewTextBoxColumn.Name = "AmtpaidDataGridViewTextBoxColumn"
        Me.AmtpaidDataGridViewTextBoxColumn.Width = 110
        '
        'NotinstamtDataGridViewTextBoxColumn
        '
        Me.NotinstamtDataGridViewTextBoxColumn.DataPropertyName = "notinstamt"
        Me.NotinstamtDataGridViewTextBoxColumn.HeaderText = "REMAINING AMOUNT"
        Me.NotinstamtDataGridViewTextBoxColumn.Name = "NotinstamtDataGridViewTextBoxColumn"
        Me.NotinstamtDataGridViewTextBoxColumn.Width = 110
        '
        'AmtidDataGridViewTextBoxColumn
        '
        Me.AmtidDataGridViewTextBoxColumn.DataPropertyName = "amtid"
        Me.AmtidDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.AmtidDataGridViewTextBoxColumn.Name = "AmtidDataGridViewTextBoxColumn"
        Me.AmtidDataGridViewTextBoxColumn.Width = 60
        '
        'Ret204idDataGridViewTextBoxColumn
        '
        Me.Ret204idDataGridViewTextBoxColumn.DataPropertyName = "ret204id"
        Me.Ret204idDataGridViewTextBoxColumn.HeaderText = "RET ID"
        Me.Ret204idDataGridViewTextBoxColumn.MinimumWidth = 2
        Me.Ret204idDataGridViewTextBoxColumn.Name = "Ret204idDataGridViewTextBoxColumn"
        Me.Ret204idDataGridViewTextBoxColumn.Width = 2
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Blue
        Me.Button8.Location = New System.Drawing.Point(559, 186)
        Me.Button8.Margin = New System.Windows.Forms.Padding(0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(61, 32)
        Me.Button8.TabIndex = 47
        Me.Button8.Text = "F4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&REMOVE"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Blue
        Me.Button5.Location = New System.Drawing.Point(559, 218)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(61, 32)
        Me.Button5.TabIndex = 45
        Me.Button5.Text = "F10." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E&XIT"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Blue
        Me.Button4.Location = New System.Drawing.Point(559, 154)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(61, 32)
        Me.Button4.TabIndex = 44
        Me.Button4.Text = "F3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&MODIFY"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Blue
        Me.Button2.Location = New System.Drawing.Point(559, 122)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 32)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "F2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&ADD"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(309, 315)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 30)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "&UPDATE"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'remamt
        '
        Me.remamt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Amt204BindingSource, "notinstamt", True))
        Me.remamt.Location = New System.Drawing.Point(177, 325)
        Me.remamt.Name = "remamt"
        Me.remamt.Size = New System.Drawing.Size(104, 20)
        Me.remamt.TabIndex = 11
        Me.remamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'paidamt
        '
        Me.paidamt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Amt204BindingSource, "amtpaid", True))
        Me.paidamt.Location = New System.Drawing.Point(177, 300)
        Me.paidamt.Name = "paidamt"
        Me.paidamt.Size = New System.Drawing.Size(104, 20)
        Me.paidamt.TabIndex = 10
        Me.paidamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'instamt
        '
        Me.instamt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Amt204BindingSource, "instamt", True))
        Me.instamt.Location = New System.Drawing.Point(177, 275)
        Me.instamt.Name = "instamt"
        Me.instamt.Size = New System.Drawing.Size(104, 20)
        Me.instamt.TabIndex = 9
        Me.instamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(27, 328)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(118, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "REMAINING AMOUNT"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(27, 303)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "AMOUNT PAID"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(27, 278)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(132, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "INSTALLMENT AMOUNT"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(27, 255)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(114, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "INSTALLMENT DATE"
        '
        'date6
        '
        Me.date6.Location = New System.Drawing.Point(187, 251)
        Me.date6.Name = "date6"
        Me.date6.Size = New System.Drawing.Size(94, 20)
        Me.date6.TabIndex = 48
        '
        'TextBox23
        '
        Me.TextBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Amt204BindingSource, "amtid", True))
        Me.TextBox23.Location = New System.Drawing.Point(322, 317)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(38, 20)
        Me.TextBox23.TabIndex = 46
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.penlt12)
        Me.Panel5.Controls.Add(Me.int12)
        Me.Panel5.Controls.Add(Me.tx12)
        Me.Panel5.Controls.Add(Me.penlt11)
        Me.Panel5.Controls.Add(Me.int11)
        Me.Panel5.Controls.Add(Me.tx11)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Location = New System.Drawing.Point(6, 15)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(621, 106)
        Me.Panel5.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(246, 13)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(182, 13)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "NON AVAILMENT OF DEFERMENT"
        '
        'penlt12
        '
        Me.penlt12.Location = New System.Drawing.Point(468, 79)
        Me.penlt12.Name = "penlt12"
        Me.penlt12.Size = New System.Drawing.Size(104, 20)
        Me.penlt12.TabIndex = 7
        Me.penlt12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'int12
        '
        Me.int12.Location = New System.Drawing.Point(468, 57)
        Me.int12.Name = "int12"
        Me.int12.Size = New System.Drawing.Size(104, 20)
        Me.int12.TabIndex = 6
        Me.int12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tx12
        '
        Me.tx12.Location = New System.Drawing.Point(468, 35)
        Me.tx12.Name = "tx12"
        Me.tx12.Size = New System.Drawing.Size(104, 20)
        Me.tx12.TabIndex = 5
        Me.tx12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'penlt11
        '
        Me.penlt11.Location = New System.Drawing.Point(265, 79)
        Me.penlt11.Name = "penlt11"
        Me.penlt11.Size = New System.Drawing.Size(104, 20)
        Me.penlt11.TabIndex = 4
        Me.penlt11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'int11
        '
        Me.int11.Location = New System.Drawing.Point(265, 57)
        Me.int11.Name = "int11"
        Me.int11.Size = New System.Drawing.Size(104, 20)
        Me.int11.TabIndex = 3
        Me.int11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tx11
        '
        Me.tx11.Location = New System.Drawing.Point(265, 35)
        Me.tx11.Name = "tx11"
        Me.tx11.Size = New System.Drawing.Size(104, 20)
        Me.tx11.TabIndex = 2
        Me.tx11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label22.Location = New System.Drawing.Point(21, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(204, 13)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "AMOUNT PAYABLE ON ACCOUNT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(21, 38)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "(i)   TAX"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(21, 60)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 13)
        Me.Label24.TabIndex = 17
        Me.Label24.Text = "(ii)   INTEREST"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(439, 12)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(164, 13)
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "COMPLETION OF DEFERMENT"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(21, 82)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 13)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "(iii)   PENALTY"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Blue
        Me.Button6.Location = New System.Drawing.Point(593, 396)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(66, 26)
        Me.Button6.TabIndex = 16
        Me.Button6.Text = "E&XIT"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Blue
        Me.Button7.Location = New System.Drawing.Point(521, 396)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(66, 26)
        Me.Button7.TabIndex = 15
        Me.Button7.Text = "&SAVE"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(407, 402)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(104, 20)
        Me.TextBox24.TabIndex = 47
        Me.TextBox24.Visible = False
        '
        'Amt204TableAdapter
        '
        Me.Amt204TableAdapter.ClearBeforeFill = True
        '
        'UserControl11
        '
        Me.UserControl11.Location = New System.Drawing.Point(538, 406)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(8, 12)
        Me.UserControl11.TabIndex = 71
        '
        'UserControl12
        '
        Me.UserControl12.Location = New System.Drawing.Point(663, 402)
        Me.UserControl12.Name = "UserControl12"
        Me.UserControl12.Size = New System.Drawing.Size(14, 16)
        Me.UserControl12.TabIndex = 83
        '
        'Form204
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(677, 424)
        Me.ControlBox = False
        Me.Controls.Add(Me.UserControl12)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UserControl11)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "Form204"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Amt204BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Form204rDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tissue As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tissueno As System.Windows.Forms.TextBox
    Friend WithEvents availment As System.Windows.Forms.TextBox
    Friend WithEvents baldef As System.Windows.Forms.TextBox
    Friend WithEvents availtot As System.Windows.Forms.TextBox
    Friend WithEvents total As System.Windows.Forms.TextBox
    Friend WithEvents addamt As System.Windows.Forms.TextBox
    Friend WithEvents defamt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents penlt12 As System.Windows.Forms.TextBox
    Friend WithEvents int12 As System.Windows.Forms.TextBox
    Friend WithEvents tx12 As System.Windows.Forms.TextBox
    Friend WithEvents penlt11 As System.Windows.Forms.TextBox
    Friend WithEvents int11 As System.Windows.Forms.TextBox
    Friend WithEvents tx11 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents remamt As System.Windows.Forms.TextBox
    Friend WithEvents paidamt As System.Windows.Forms.TextBox
    Friend WithEvents instamt As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents date1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Form204rDs As MelviZa.form204rDs
    Friend WithEvents Amt204BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Amt204TableAdapter As MelviZa.form204rDsTableAdapters.amt204TableAdapter
    Friend WithEvents DuedateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InstamtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmtpaidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotinstamtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmtidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ret204idDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserControl11 As EscapeSeq.UserControl1
    Friend WithEvents tperfrom As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tissuedate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tperto As System.Windows.Forms.MaskedTextBox
    Friend WithEvents addamtdate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents instdate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents UserControl12 As EscapeSeq.UserControl1
End Class
