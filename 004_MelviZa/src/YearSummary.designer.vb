Partial Class YearSummary
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.grid1 = New System.Windows.Forms.DataGridView
        Me.Check = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.dealer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TinnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaiddetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Paymentds = New MelviZa.Paymentds
        Me.AssessesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AssessesdsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assessesds = New MelviZa.Assessesds
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.fggrid1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button27 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Grid2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Button28 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button16 = New System.Windows.Forms.Button
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.grid10 = New System.Windows.Forms.DataGridView
        Me.con = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colname = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.QrybuildBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QryDS = New MelviZa.QryDS
        Me.value = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToVal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button18 = New System.Windows.Forms.Button
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label40 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.AssessesTableAdapter = New MelviZa.AssessesdsTableAdapters.AssessesTableAdapter
        Me.PaiddetTableAdapter = New MelviZa.PaymentdsTableAdapters.paiddetTableAdapter
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button14 = New System.Windows.Forms.Button
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.QrybuildTableAdapter = New MelviZa.QryDSTableAdapters.qrybuildTableAdapter
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Button25 = New System.Windows.Forms.Button
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Button26 = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button22 = New System.Windows.Forms.Button
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button23 = New System.Windows.Forms.Button
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button24 = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Button32 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button33 = New System.Windows.Forms.Button
        Me.UserControl11 = New EscapeSeq.UserControl1
        Me.Panel1.SuspendLayout()
        CType(Me.grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiddetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paymentds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssessesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssessesdsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assessesds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.fggrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.grid10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QrybuildBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QryDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(794, 57)
        Me.Panel1.TabIndex = 40
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(58, 33)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(109, 20)
        Me.CheckBox1.TabIndex = 117
        Me.CheckBox1.Text = "Select All"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 36)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(786, 13)
        Me.Label16.TabIndex = 44
        Me.Label16.Text = "SORTED ON"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Visible = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Button17.Location = New System.Drawing.Point(659, 8)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(90, 29)
        Me.Button17.TabIndex = 43
        Me.Button17.Text = "DESCRIPTION"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Red
        Me.Button4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(754, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(33, 29)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(5, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(785, 27)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "RETURN SUMMARY"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grid1
        '
        Me.grid1.AllowUserToAddRows = False
        Me.grid1.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        Me.grid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grid1.AutoGenerateColumns = False
        Me.grid1.BackgroundColor = System.Drawing.Color.FloralWhite
        Me.grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Check, Me.dealer, Me.TinnoDataGridViewTextBoxColumn, Me.Assessdate4DataGridViewTextBoxColumn, Me.Assessdate5DataGridViewTextBoxColumn, Me.Assessdate6DataGridViewTextBoxColumn, Me.Assessdate7DataGridViewTextBoxColumn, Me.Assessdate8DataGridViewTextBoxColumn, Me.Assessdate9DataGridViewTextBoxColumn, Me.Assessdate10DataGridViewTextBoxColumn, Me.Assessdate11DataGridViewTextBoxColumn, Me.Submitedby12DataGridViewTextBoxColumn, Me.Assessdate1DataGridViewTextBoxColumn, Me.Assessdate2DataGridViewTextBoxColumn, Me.Assessdate3DataGridViewTextBoxColumn})
        Me.grid1.DataSource = Me.PaiddetBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Snow
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grid1.DefaultCellStyle = DataGridViewCellStyle6
        Me.grid1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.grid1.Location = New System.Drawing.Point(3, 52)
        Me.grid1.Name = "grid1"
        Me.grid1.RowTemplate.Height = 21
        Me.grid1.ShowCellErrors = False
        Me.grid1.ShowRowErrors = False
        Me.grid1.Size = New System.Drawing.Size(789, 381)
        Me.grid1.TabIndex = 41
        '
        'Check
        '
        Me.Check.Frozen = True
        Me.Check.HeaderText = ""
        Me.Check.Name = "Check"
        Me.Check.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Check.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Check.Width = 40
        '
        'dealer
        '
        Me.dealer.DataPropertyName = "dealer"
        Me.dealer.Frozen = True
        Me.dealer.HeaderText = "Dealer Name"
        Me.dealer.Name = "dealer"
        Me.dealer.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dealer.Width = 200
        '
        'TinnoDataGridViewTextBoxColumn
        '
        Me.TinnoDataGridViewTextBoxColumn.DataPropertyName = "tinno"
        Me.TinnoDataGridViewTextBoxColumn.HeaderText = "Tin No."
        Me.TinnoDataGridViewTextBoxColumn.Name = "TinnoDataGridViewTextBoxColumn"
        '
        'Assessdate4DataGridViewTextBoxColumn
        '
        Me.Assessdate4DataGridViewTextBoxColumn.DataPropertyName = "assessdate4"
        DataGridViewCellStyle7.Format = "dd/MM/yyyy"
        Me.Assessdate4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.Assessdate4DataGridViewTextBoxColumn.HeaderText = "Date Of Return (April/April - June)"
        Me.Assessdate4DataGridViewTextBoxColumn.Name = "Assessdate4DataGridViewTextBoxColumn"
        Me.Assessdate4DataGridViewTextBoxColumn.Width = 90
        '
        'Assessdate5DataGridViewTextBoxColumn
        '
        Me.Assessdate5DataGridViewTextBoxColumn.DataPropertyName = "assessdate5"
        DataGridViewCellStyle8.Format = "dd/MM/yyyy"
        Me.Assessdate5DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.Assessdate5DataGridViewTextBoxColumn.HeaderText = "Date Of Return (May/July - September)"
        Me.Assessdate5DataGridViewTextBoxColumn.Name = "Assessdate5DataGridViewTextBoxColumn"
        Me.Assessdate5DataGridViewTextBoxColumn.Width = 90
        '
        'Assessdate6DataGridViewTextBoxColumn
        '
        Me.Assessdate6DataGridViewTextBoxColumn.DataPropertyName = "assessdate6"
        DataGridViewCellStyle9.Format = "dd/MM/yyyy"
        Me.Assessdate6DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.Assessdate6DataGridViewTextBoxColumn.HeaderText = "Date Of Return (June/October - December)"
        Me.Assessdate6DataGridViewTextBoxColumn.Name = "Assessdate6DataGridViewTextBoxColumn"
        Me.Assessdate6DataGridViewTextBoxColumn.Width = 90
        '
        'Assessdate7DataGridViewTextBoxColumn
        '
        Me.Assessdate7DataGridViewTextBoxColumn.DataPropertyName = "assessdate7"
        DataGridViewCellStyle10.Format = "dd/MM/yyyy"
        Me.Assessdate7DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.Assessdate7DataGridViewTextBoxColumn.HeaderText = "Date Of Return (July/January - March)"
        Me.Assessdate7DataGridViewTextBoxColumn.Name = "Assessdate7DataGridViewTextBoxColumn"
        Me.Assessdate7DataGridViewTextBoxColumn.Width = 90
        '
        'Assessdate8DataGridViewTextBoxColumn
        '
        Me.Assessdate8DataGridViewTextBoxColumn.DataPropertyName = "assessdate8"
        DataGridViewCellStyle11.Format = "dd/MM/yyyy"
        Me.Assessdate8DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.Assessdate8DataGridViewTextBoxColumn.HeaderText = "Date Of Return (August)"
        Me.Assessdate8DataGridViewTextBoxColumn.Name = "Assessdate8DataGridViewTextBoxColumn"
        Me.Assessdate8DataGridViewTextBoxColumn.Width = 90
        '
        'Assessdate9DataGridViewTextBoxColumn
        '
        Me.Assessdate9DataGridViewTextBoxColumn.DataPropertyName = "assessdate9"
        DataGridViewCellStyle12.Format = "dd/MM/yyyy"
        Me.Assessdate9DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.Assessdate9DataGridViewTextBoxColumn.HeaderText = "Date Of Return (September)"
        Me.Assessdate9DataGridViewTextBoxColumn.Name = "Assessdate9DataGridViewTextBoxColumn"
        Me.Assessdate9DataGridViewTextBoxColumn.Width = 90
        '
        'Assessdate10DataGridViewTextBoxColumn
        '
        Me.Assessdate10DataGridViewTextBoxColumn.DataPropertyName = "assessdate10"
        DataGridViewCellStyle13.Format = "dd/MM/yyyy"
        Me.Assessdate10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.Assessdate10DataGridViewTextBoxColumn.HeaderText = "Date Of Return (October)"
        Me.Assessdate10DataGridViewTextBoxColumn.Name = "Assessdate10DataGridViewTextBoxColumn"
        Me.Assessdate10DataGridViewTextBoxColumn.Width = 90
        '
        'Assessdate11DataGridViewTextBoxColumn
        '
        Me.Assessdate11DataGridViewTextBoxColumn.DataPropertyName = "assessdate11"
        DataGridViewCellStyle14.Format = "dd/MM/yyyy"
        Me.Assessdate11DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.Assessdate11DataGridViewTextBoxColumn.HeaderText = "Date Of Return (November)"
        Me.Assessdate11DataGridViewTextBoxColumn.Name = "Assessdate11DataGridViewTextBoxColumn"
        Me.Assessdate11DataGridViewTextBoxColumn.Width = 90
        '
        'Submitedby12DataGridViewTextBoxColumn
        '
        Me.Submitedby12DataGridViewTextBoxColumn.DataPropertyName = "submitedby12"
        DataGridViewCellStyle2.Format = "dd/MM/yyyy"
        Me.Submitedby12DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.Submitedby12DataGridViewTextBoxColumn.HeaderText = "Date Of Return (December)"
        Me.Submitedby12DataGridViewTextBoxColumn.Name = "Submitedby12DataGridViewTextBoxColumn"
        Me.Submitedby12DataGridViewTextBoxColumn.Width = 90
        '
        'Assessdate1DataGridViewTextBoxColumn
        '
        Me.Assessdate1DataGridViewTextBoxColumn.DataPropertyName = "assessdate1"
        DataGridViewCellStyle3.Format = "dd/MM/yyyy"
        Me.Assessdate1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.Assessdate1DataGridViewTextBoxColumn.HeaderText = "Date Of Return (January)"
        Me.Assessdate1DataGridViewTextBoxColumn.Name = "Assessdate1DataGridViewTextBoxColumn"
        Me.Assessdate1DataGridViewTextBoxColumn.Width = 90
        '
        'Assessdate2DataGridViewTextBoxColumn
        '
        Me.Assessdate2DataGridViewTextBoxColumn.DataPropertyName = "assessdate2"
        DataGridViewCellStyle4.Format = "dd/MM/yyyy"
        Me.Assessdate2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.Assessdate2DataGridViewTextBoxColumn.HeaderText = "Date Of Return (February)"
        Me.Assessdate2DataGridViewTextBoxColumn.Name = "Assessdate2DataGridViewTextBoxColumn"
        Me.Assessdate2DataGridViewTextBoxColumn.Width = 90
        '
        'Assessdate3DataGridViewTextBoxColumn
        '
        Me.Assessdate3DataGridViewTextBoxColumn.DataPropertyName = "assessdate3"
        DataGridViewCellStyle5.Format = "dd/MM/yyyy"
        Me.Assessdate3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.Assessdate3DataGridViewTextBoxColumn.HeaderText = "Date Of Return (March)"
        Me.Assessdate3DataGridViewTextBoxColumn.Name = "Assessdate3DataGridViewTextBoxColumn"
        Me.Assessdate3DataGridViewTextBoxColumn.Width = 90
        '
        'PaiddetBindingSource
        '
        Me.PaiddetBindingSource.DataMember = "paiddet"
        Me.PaiddetBindingSource.DataSource = Me.Paymentds
        '
        'Paymentds
        '
        Me.Paymentds.DataSetName = "Paymentds"
        Me.Paymentds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AssessesBindingSource
        '
        Me.AssessesBindingSource.DataMember = "Assesses"
        Me.AssessesBindingSource.DataSource = Me.Assessesds
        '
        'AssessesdsBindingSource
        '
        Me.AssessesdsBindingSource.DataSource = Me.Assessesds
        Me.AssessesdsBindingSource.Position = 0
        '
        'Assessesds
        '
        Me.Assessesds.DataSetName = "Assessesds"
        Me.Assessesds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Lavender
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Maroon
        Me.Button1.Location = New System.Drawing.Point(720, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 51)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "&PRINT REPORT"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.MintCream
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.CheckBox3)
        Me.Panel2.Controls.Add(Me.TextBox16)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.TextBox10)
        Me.Panel2.Controls.Add(Me.TextBox9)
        Me.Panel2.Controls.Add(Me.fggrid1)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Location = New System.Drawing.Point(112, 63)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(373, 425)
        Me.Panel2.TabIndex = 43
        Me.Panel2.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(217, 358)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(106, 20)
        Me.CheckBox3.TabIndex = 51
        Me.CheckBox3.Text = "LandScape"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(112, 358)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(60, 20)
        Me.TextBox16.TabIndex = 50
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(9, 360)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 16)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "Page Length"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(11, 329)
        Me.TextBox10.MaxLength = 78
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(342, 20)
        Me.TextBox10.TabIndex = 48
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(11, 307)
        Me.TextBox9.MaxLength = 78
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(342, 20)
        Me.TextBox9.TabIndex = 47
        '
        'fggrid1
        '
        Me.fggrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fggrid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.fggrid1.Location = New System.Drawing.Point(10, 40)
        Me.fggrid1.Name = "fggrid1"
        Me.fggrid1.Size = New System.Drawing.Size(343, 224)
        Me.fggrid1.TabIndex = 46
        '
        'Column1
        '
        Me.Column1.HeaderText = "Check \/ To Print"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Width = 60
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column Names"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 225
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(11, 284)
        Me.TextBox1.MaxLength = 78
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(342, 20)
        Me.TextBox1.TabIndex = 45
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 268)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "ENTER REPORT TITLE"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Thistle
        Me.Button3.Location = New System.Drawing.Point(260, 395)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(93, 26)
        Me.Button3.TabIndex = 43
        Me.Button3.Text = "Continue"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.MintCream
        Me.Panel3.Controls.Add(Me.Button27)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(11, 7)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(354, 27)
        Me.Panel3.TabIndex = 41
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Thistle
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(323, 0)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(28, 26)
        Me.Button27.TabIndex = 49
        Me.Button27.Text = "X"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.MintCream
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(4, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(233, 19)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "SELECT COLUMNS TO PRINT"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(756, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 25)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(320, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "RETURN SUMMARY"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Bisque
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Grid2)
        Me.Panel5.Controls.Add(Me.ComboBox3)
        Me.Panel5.Controls.Add(Me.Button8)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Location = New System.Drawing.Point(300, 78)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(487, 411)
        Me.Panel5.TabIndex = 47
        Me.Panel5.Visible = False
        '
        'Grid2
        '
        Me.Grid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn1, Me.Column3})
        Me.Grid2.Location = New System.Drawing.Point(10, 35)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(463, 328)
        Me.Grid2.TabIndex = 46
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Check \/ To Print"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Column Names"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 150
        '
        'Column3
        '
        Me.Column3.HeaderText = "Title Value"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 200
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Business Name", "Tin No", "File No", "Owner name", "ID", "Status", "Type", "Tin Date", "CST No", "CST Date", "Area", "Mobile", "Pan no", "Enroll", "Regno", "IsLumpsum", "Juridiction", "First Phone No", "Second Phone No", "City", "Email Id", "Website"})
        Me.ComboBox3.Location = New System.Drawing.Point(-27, 171)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(163, 21)
        Me.ComboBox3.TabIndex = 112
        Me.ComboBox3.Visible = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FloralWhite
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(381, 369)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(64, 36)
        Me.Button8.TabIndex = 43
        Me.Button8.Text = "OK"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Bisque
        Me.Panel6.Controls.Add(Me.Button28)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Button9)
        Me.Panel6.Location = New System.Drawing.Point(10, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(463, 29)
        Me.Panel6.TabIndex = 41
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Thistle
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(435, 2)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(28, 26)
        Me.Button28.TabIndex = 50
        Me.Button28.Text = "X"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(3, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(294, 19)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "SELECT COLUMNS TO VIEW IN GRID"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Red
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(756, 5)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(33, 25)
        Me.Button9.TabIndex = 5
        Me.Button9.Text = "X"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(47, 13)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(35, 32)
        Me.Button5.TabIndex = 44
        Me.Button5.Text = ">>"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(8, 13)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(35, 32)
        Me.Button6.TabIndex = 45
        Me.Button6.Text = "<<"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Linen
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button16)
        Me.Panel4.Controls.Add(Me.TextBox7)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Button7)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.TextBox6)
        Me.Panel4.Controls.Add(Me.TextBox5)
        Me.Panel4.Controls.Add(Me.TextBox4)
        Me.Panel4.Controls.Add(Me.TextBox3)
        Me.Panel4.Controls.Add(Me.TextBox2)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.DateTimePicker1)
        Me.Panel4.Controls.Add(Me.DateTimePicker2)
        Me.Panel4.Location = New System.Drawing.Point(120, 138)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(559, 268)
        Me.Panel4.TabIndex = 46
        Me.Panel4.Visible = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Red
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(519, 3)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(33, 25)
        Me.Button16.TabIndex = 6
        Me.Button16.Text = "X"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(272, 24)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(107, 20)
        Me.TextBox7.TabIndex = 47
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(48, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 16)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Date of Return"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(478, 220)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(64, 36)
        Me.Button7.TabIndex = 44
        Me.Button7.Text = "OK"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(218, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 16)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Month"
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(272, 195)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(107, 20)
        Me.TextBox6.TabIndex = 11
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(272, 159)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(178, 20)
        Me.TextBox5.TabIndex = 10
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(272, 125)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(178, 20)
        Me.TextBox4.TabIndex = 9
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(272, 89)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(178, 20)
        Me.TextBox3.TabIndex = 8
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(272, 55)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(178, 20)
        Me.TextBox2.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(48, 199)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(169, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Assessment Order Date:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(48, 163)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(154, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Assessment Order No."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(48, 129)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 16)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Juridiction"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(48, 93)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Submitted By"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(48, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(154, 16)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Acknowledgement No."
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(272, 194)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(127, 20)
        Me.DateTimePicker1.TabIndex = 45
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(272, 24)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(127, 20)
        Me.DateTimePicker2.TabIndex = 48
        Me.DateTimePicker2.Value = New Date(2006, 8, 12, 0, 0, 0, 0)
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(86, 13)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(119, 32)
        Me.Button11.TabIndex = 48
        Me.Button11.Text = "DISPLAY &COLUMNS"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Lavender
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Maroon
        Me.Button10.Location = New System.Drawing.Point(658, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(62, 53)
        Me.Button10.TabIndex = 49
        Me.Button10.Text = "SET &QUERY"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.CheckBox2)
        Me.Panel7.Controls.Add(Me.grid10)
        Me.Panel7.Controls.Add(Me.Button18)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.Button12)
        Me.Panel7.Location = New System.Drawing.Point(3, 304)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(785, 190)
        Me.Panel7.TabIndex = 102
        Me.Panel7.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(666, 14)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(115, 17)
        Me.CheckBox2.TabIndex = 76
        Me.CheckBox2.Text = "Selected Only"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'grid10
        '
        Me.grid10.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.grid10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grid10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.con, Me.colname, Me.value, Me.ToVal})
        Me.grid10.Location = New System.Drawing.Point(8, 38)
        Me.grid10.Name = "grid10"
        Me.grid10.Size = New System.Drawing.Size(708, 148)
        Me.grid10.TabIndex = 73
        '
        'con
        '
        Me.con.HeaderText = "Condition"
        Me.con.Items.AddRange(New Object() {"AND", "OR"})
        Me.con.Name = "con"
        '
        'colname
        '
        Me.colname.DataSource = Me.QrybuildBindingSource
        Me.colname.DisplayMember = "fld"
        Me.colname.HeaderText = "Column Name"
        Me.colname.Name = "colname"
        Me.colname.Width = 250
        '
        'QrybuildBindingSource
        '
        Me.QrybuildBindingSource.DataMember = "qrybuild"
        Me.QrybuildBindingSource.DataSource = Me.QryDS
        '
        'QryDS
        '
        Me.QryDS.DataSetName = "QryDS"
        Me.QryDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'value
        '
        Me.value.HeaderText = "From Value"
        Me.value.Name = "value"
        Me.value.Width = 150
        '
        'ToVal
        '
        Me.ToVal.HeaderText = "To Value"
        Me.ToVal.Name = "ToVal"
        Me.ToVal.Width = 150
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(718, 119)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(58, 33)
        Me.Button18.TabIndex = 75
        Me.Button18.Text = "Cancel"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Panel8.Controls.Add(Me.Label40)
        Me.Panel8.Location = New System.Drawing.Point(254, 4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(144, 20)
        Me.Panel8.TabIndex = 74
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(14, 1)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(118, 15)
        Me.Label40.TabIndex = 42
        Me.Label40.Text = "QUERY BUILDER"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(718, 153)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(58, 33)
        Me.Button12.TabIndex = 70
        Me.Button12.Text = "OK"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(532, 21)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(53, 35)
        Me.Button13.TabIndex = 103
        Me.Button13.Text = "SHOW ALL"
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Visible = False
        '
        'AssessesTableAdapter
        '
        Me.AssessesTableAdapter.ClearBeforeFill = True
        '
        'PaiddetTableAdapter
        '
        Me.PaiddetTableAdapter.ClearBeforeFill = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(8, 40)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(89, 13)
        Me.Label49.TabIndex = 107
        Me.Label49.Text = "Dealer Search"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(109, 38)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(198, 20)
        Me.TextBox29.TabIndex = 105
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.PaiddetBindingSource
        Me.ComboBox1.DisplayMember = "dealer"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(262, 41)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(21, 21)
        Me.ComboBox1.TabIndex = 108
        Me.ComboBox1.Visible = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Lavender
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Maroon
        Me.Button14.Location = New System.Drawing.Point(586, 3)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(72, 53)
        Me.Button14.TabIndex = 109
        Me.Button14.Text = "&SAVE REPORT DETAIL"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label13)
        Me.Panel9.Controls.Add(Me.Panel14)
        Me.Panel9.Controls.Add(Me.Button21)
        Me.Panel9.Controls.Add(Me.Button20)
        Me.Panel9.Controls.Add(Me.Button15)
        Me.Panel9.Controls.Add(Me.Button19)
        Me.Panel9.Location = New System.Drawing.Point(122, 90)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(574, 358)
        Me.Panel9.TabIndex = 110
        Me.Panel9.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(498, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 16)
        Me.Label13.TabIndex = 51
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.MistyRose
        Me.Panel14.Controls.Add(Me.CheckBox4)
        Me.Panel14.Controls.Add(Me.TextBox17)
        Me.Panel14.Controls.Add(Me.Label23)
        Me.Panel14.Controls.Add(Me.TextBox8)
        Me.Panel14.Controls.Add(Me.Label15)
        Me.Panel14.Controls.Add(Me.Label14)
        Me.Panel14.Controls.Add(Me.TextBox12)
        Me.Panel14.Controls.Add(Me.TextBox13)
        Me.Panel14.Controls.Add(Me.Label19)
        Me.Panel14.Controls.Add(Me.Label20)
        Me.Panel14.Controls.Add(Me.DateTimePicker4)
        Me.Panel14.Location = New System.Drawing.Point(69, 120)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(426, 224)
        Me.Panel14.TabIndex = 54
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(290, 182)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(106, 20)
        Me.CheckBox4.TabIndex = 54
        Me.CheckBox4.Text = "LandScape"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(187, 182)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(60, 20)
        Me.TextBox17.TabIndex = 53
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(21, 183)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(98, 16)
        Me.Label23.TabIndex = 52
        Me.Label23.Text = "Page Length"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(187, 112)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(212, 53)
        Me.TextBox8.TabIndex = 50
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(21, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 16)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "DESCRIPTION"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(21, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(102, 16)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "REPORT TITLE"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(187, 48)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(178, 20)
        Me.TextBox12.TabIndex = 8
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(187, 14)
        Me.TextBox13.MaxLength = 39
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(178, 20)
        Me.TextBox13.TabIndex = 7
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(21, 84)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(155, 16)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "DATE OF GENERATION"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(21, 52)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(107, 16)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "GENERATED BY"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4.Location = New System.Drawing.Point(187, 82)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(87, 20)
        Me.DateTimePicker4.TabIndex = 48
        Me.DateTimePicker4.Value = New Date(2006, 8, 12, 0, 0, 0, 0)
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.PaleVioletRed
        Me.Button21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button21.Location = New System.Drawing.Point(69, 22)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(429, 36)
        Me.Button21.TabIndex = 53
        Me.Button21.Text = "SAVE AS A NEW REPORT"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.PaleVioletRed
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button20.Location = New System.Drawing.Point(66, 70)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(429, 36)
        Me.Button20.TabIndex = 52
        Me.Button20.Text = "SAVE MODIFICATION IN ORIGINAL REPORT"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.LightSalmon
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button15.Location = New System.Drawing.Point(500, 301)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(52, 42)
        Me.Button15.TabIndex = 44
        Me.Button15.Text = "SAVE"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.LightSalmon
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button19.Location = New System.Drawing.Point(547, -1)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(26, 25)
        Me.Button19.TabIndex = 51
        Me.Button19.Text = "&X"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"ID", "DEALER NAME", "TYPE", "TIN NO.", "ACKNOWLEDGEMENT NO. (JANUARY)", "SUBMITTED BY (JANUARY)", "DUE DATE (JANUARY)", "JURIDICTION (JANUARY)", "PURCHASE TURNOVER (JANUARY)", "SALES TURNOVER (JANUARY)", "TAX PAYABLE (JANUARY)", "TAX CREDIT (JANUARY)", "NET TAX (JANUARY)", "TAX PAID (JANUARY)", "ORDER NO. (JANUARY)", "ORDER DATE (JANUARY)", "DATE OF RETURN (JANUARY)", "ACKNOWLEDGEMENT NO. (FEBRUARY)", "SUBMITTED BY (FEBRUARY)", "DUE DATE (FEBRUARY)", "JURIDICTION (FEBRUARY)", "PURCHASE TURNOVER (FEBRUARY)", "SALES TURNOVER (FEBRUARY)", "TAX PAYABLE (FEBRUARY)", "TAX CREDIT (FEBRUARY)", "NET TAX (FEBRUARY)", "TAX PAID (FEBRUARY)", "ORDER NO. (FEBRUARY)", "ORDER DATE (FEBRUARY)", "DATE OF RETURN (FEBRUARY)", "ACKNOWLEDGEMENT NO. (MARCH)", "SUBMITTED BY (MARCH)", "DUE DATE (MARCH)", "JURIDICTION (MARCH)", "PURCHASE TURNOVER (MARCH)", "SALES TURNOVER (MARCH)", "TAX PAYABLE (MARCH)", "TAX CREDIT (MARCH)", "NET TAX (MARCH)", "TAX PAID (MARCH)", "ORDER NO. (MARCH)", "ORDER DATE (MARCH)", "DATE OF RETURN (MARCH)", "ACKNOWLEDGEMENT NO. (APRIL/APRIL - JUNE)", "SUBMITTED BY (APRIL/APRIL - JUNE)", "DUE DATE (APRIL/APRIL - JUNE)", "JURIDICTION (APRIL/APRIL - JUNE)", "PURCHASE TURNOVER (APRIL/APRIL - JUNE)", "SALES TURNOVER (APRIL/APRIL - JUNE)", "TAX PAYABLE (APRIL/APRIL - JUNE)", "TAX CREDIT (APRIL/APRIL - JUNE)", "NET TAX (APRIL/APRIL - JUNE)", "TAX PAID (APRIL/APRIL - JUNE)", "ORDER NO. (APRIL/APRIL - JUNE)", "ORDER DATE (APRIL/APRIL - JUNE)", "DATE OF RETURN (APRIL/APRIL - JUNE)", "ACKNOWLEDGEMENT NO. (MAY/JULY - SEPTEMBER)", "SUBMITTED BY (MAY/JULY - SEPTEMBER)", "DUE DATE (MAY/JULY - SEPTEMBER)", "JURIDICTION (MAY/JULY - SEPTEMBER)", "PURCHASE TURNOVER (MAY/JULY - SEPTEMBER)", "SALES TURNOVER (MAY/JULY - SEPTEMBER)", "TAX PAYABLE (MAY/JULY - SEPTEMBER)", "TAX CREDIT (MAY/JULY - SEPTEMBER)", "NET TAX (MAY/JULY - SEPTEMBER)", "TAX PAID (MAY/JULY - SEPTEMBER)", "ORDER NO. (MAY/JULY - SEPTEMBER)", "ORDER DATE (MAY/JULY - SEPTEMBER)", "DATE OF RETURN (MAY/JULY - SEPTEMBER)", "ACKNOWLEDGEMENT NO. (JUNE/OCTOBER - DECEMBER)", "SUBMITTED BY (JUNE/OCTOBER - DECEMBER)", "DUE DATE (JUNE/OCTOBER - DECEMBER)", "JURIDICTION (JUNE/OCTOBER - DECEMBER)", "PURCHASE TURNOVER (JUNE/OCTOBER - DECEMBER)", "SALES TURNOVER (JUNE/OCTOBER - DECEMBER)", "TAX PAYABLE (JUNE/OCTOBER - DECEMBER)", "TAX CREDIT (JUNE/OCTOBER - DECEMBER)", "NET TAX (JUNE/OCTOBER - DECEMBER)", "TAX PAID (JUNE/OCTOBER - DECEMBER)", "ORDER NO. (JUNE/OCTOBER - DECEMBER)", "ORDER DATE (JUNE/OCTOBER - DECEMBER)", "DATE OF RETURN (JUNE/OCTOBER - DECEMBER)", "ACKNOWLEDGEMENT NO. (JULY/JANUARY - MARCH)", "SUBMITTED BY (JULY/JANUARY - MARCH)", "DUE DATE (JULY/JANUARY - MARCH)", "JURIDICTION (JULY/JANUARY - MARCH)", "PURCHASE TURNOVER (JULY/JANUARY - MARCH)", "SALES TURNOVER (JULY/JANUARY - MARCH)", "TAX PAYABLE (JULY/JANUARY - MARCH)", "TAX CREDIT (JULY/JANUARY - MARCH)", "NET TAX (JULY/JANUARY - MARCH)", "TAX PAID (JULY/JANUARY - MARCH)", "ORDER NO. (JULY/JANUARY - MARCH)", "ORDER DATE (JULY/JANUARY - MARCH)", "DATE OF RETURN (JULY/JANUARY - MARCH)", "ACKNOWLEDGEMENT NO. (AUGUST)", "SUBMITTED BY (AUGUST)", "DUE DATE (AUGUST)", "JURIDICTION (AUGUST)", "PURCHASE TURNOVER (AUGUST)", "SALES TURNOVER (AUGUST)", "TAX PAYABLE (AUGUST)", "TAX CREDIT (AUGUST)", "NET TAX (AUGUST)", "TAX PAID (AUGUST)", "ORDER NO. (AUGUST)", "ORDER DATE (AUGUST)", "DATE OF RETURN (AUGUST)", "ACKNOWLEDGEMENT NO. (SEPTEMBER)", "SUBMITTED BY (SEPTEMBER)", "DUE DATE (SEPTEMBER)", "JURIDICTION (SEPTEMBER)", "PURCHASE TURNOVER (SEPTEMBER)", "SALES TURNOVER (SEPTEMBER)", "TAX PAYABLE (SEPTEMBER)", "TAX CREDIT (SEPTEMBER)", "NET TAX (SEPTEMBER)", "TAX PAID (SEPTEMBER)", "ORDER NO. (SEPTEMBER)", "ORDER DATE (SEPTEMBER)", "DATE OF RETURN (SEPTEMBER)", "ACKNOWLEDGEMENT NO. (OCTOBER)", "SUBMITTED BY (OCTOBER)", "DUE DATE (OCTOBER)", "JURIDICTION (OCTOBER)", "PURCHASE TURNOVER (OCTOBER)", "SALES TURNOVER (OCTOBER)", "TAX PAYABLE (OCTOBER)", "TAX CREDIT (OCTOBER)", "NET TAX (OCTOBER)", "TAX PAID (OCTOBER)", "ORDER NO. (OCTOBER)", "ORDER DATE (OCTOBER)", "DATE OF RETURN (OCTOBER)", "ACKNOWLEDGEMENT NO. (NOVEMBER)", "SUBMITTED BY (NOVEMBER)", "DUE DATE (NOVEMBER)", "JURIDICTION (NOVEMBER)", "PURCHASE TURNOVER (NOVEMBER)", "SALES TURNOVER (NOVEMBER)", "TAX PAYABLE (NOVEMBER)", "TAX CREDIT (NOVEMBER)", "NET TAX (NOVEMBER)", "TAX PAID (NOVEMBER)", "ORDER NO. (NOVEMBER)", "ORDER DATE (NOVEMBER)", "DATE OF RETURN (NOVEMBER)", "ACKNOWLEDGEMENT NO. (DECEMBER)", "SUBMITTED BY (DECEMBER)", "DUE DATE (DECEMBER)", "JURIDICTION (DECEMBER)", "PURCHASE TURNOVER (DECEMBER)", "SALES TURNOVER (DECEMBER)", "TAX PAYABLE (DECEMBER)", "TAX CREDIT (DECEMBER)", "NET TAX (DECEMBER)", "TAX PAID (DECEMBER)", "ORDER NO. (DECEMBER)", "ORDER DATE (DECEMBER)", "DATE OF RETURN (DECEMBER)", "ISLUMPSUM"})
        Me.ComboBox2.Location = New System.Drawing.Point(315, 238)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(163, 21)
        Me.ComboBox2.TabIndex = 111
        Me.ComboBox2.Visible = False
        '
        'QrybuildTableAdapter
        '
        Me.QrybuildTableAdapter.ClearBeforeFill = True
        '
        'ComboBox4
        '
        Me.ComboBox4.DataSource = Me.AssessesBindingSource
        Me.ComboBox4.DisplayMember = "Aname"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(235, 40)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(21, 21)
        Me.ComboBox4.TabIndex = 112
        Me.ComboBox4.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaiddetBindingSource, "dealer", True))
        Me.TextBox11.Enabled = False
        Me.TextBox11.Location = New System.Drawing.Point(9, 12)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(256, 20)
        Me.TextBox11.TabIndex = 113
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AssessesBindingSource, "Aname", True))
        Me.TextBox14.Enabled = False
        Me.TextBox14.Location = New System.Drawing.Point(9, 12)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(298, 20)
        Me.TextBox14.TabIndex = 114
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Button25)
        Me.Panel10.Controls.Add(Me.TextBox15)
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Location = New System.Drawing.Point(278, 143)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(356, 141)
        Me.Panel10.TabIndex = 115
        Me.Panel10.Visible = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Linen
        Me.Button25.Location = New System.Drawing.Point(289, 94)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(64, 36)
        Me.Button25.TabIndex = 52
        Me.Button25.Text = "SAVE"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(20, 46)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(234, 84)
        Me.TextBox15.TabIndex = 43
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel11.Controls.Add(Me.Button26)
        Me.Panel11.Controls.Add(Me.Label17)
        Me.Panel11.Controls.Add(Me.Button22)
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(354, 34)
        Me.Panel11.TabIndex = 42
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.SaddleBrown
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(320, 6)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(33, 25)
        Me.Button26.TabIndex = 48
        Me.Button26.Text = "X"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(81, 11)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(118, 19)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "DESCRIPTION"
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Red
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(756, 5)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(33, 25)
        Me.Button22.TabIndex = 5
        Me.Button22.Text = "X"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Panel12.Controls.Add(Me.ComboBox5)
        Me.Panel12.Controls.Add(Me.DataGridView1)
        Me.Panel12.Controls.Add(Me.Button23)
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Location = New System.Drawing.Point(496, 156)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(282, 411)
        Me.Panel12.TabIndex = 47
        Me.Panel12.Visible = False
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Business Name", "Tin No", "File No", "Owner name", "ID", "Status", "Type", "Tin Date", "CST No", "CST Date", "Area", "Mobile", "Pan no", "Enroll", "Regno", "IsLumpsum", "Juridiction", "First Phone No", "Second Phone No", "City", "Email Id", "Website"})
        Me.ComboBox5.Location = New System.Drawing.Point(-27, 171)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(163, 21)
        Me.ComboBox5.TabIndex = 112
        Me.ComboBox5.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn2})
        Me.DataGridView1.Location = New System.Drawing.Point(3, 38)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(276, 328)
        Me.DataGridView1.TabIndex = 46
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Check \/ To Print"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Column Names"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 225
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(215, 372)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(64, 36)
        Me.Button23.TabIndex = 43
        Me.Button23.Text = "OK"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Linen
        Me.Panel13.Controls.Add(Me.Label21)
        Me.Panel13.Controls.Add(Me.Button24)
        Me.Panel13.Controls.Add(Me.Label22)
        Me.Panel13.Location = New System.Drawing.Point(4, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(275, 34)
        Me.Panel13.TabIndex = 41
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(20, 9)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(240, 16)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "SELECT COLUMNS TO VIEW IN GRID"
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Red
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(756, 5)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(33, 25)
        Me.Button24.TabIndex = 5
        Me.Button24.Text = "X"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(320, 9)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(130, 16)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "RETURN SUMMARY"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label49)
        Me.Panel15.Controls.Add(Me.TextBox14)
        Me.Panel15.Controls.Add(Me.TextBox11)
        Me.Panel15.Controls.Add(Me.ComboBox4)
        Me.Panel15.Controls.Add(Me.ComboBox1)
        Me.Panel15.Controls.Add(Me.Button1)
        Me.Panel15.Controls.Add(Me.Button32)
        Me.Panel15.Controls.Add(Me.Button13)
        Me.Panel15.Controls.Add(Me.TextBox29)
        Me.Panel15.Controls.Add(Me.Button10)
        Me.Panel15.Controls.Add(Me.GroupBox2)
        Me.Panel15.Controls.Add(Me.GroupBox1)
        Me.Panel15.Controls.Add(Me.Button14)
        Me.Panel15.Controls.Add(Me.Button33)
        Me.Panel15.Location = New System.Drawing.Point(3, 434)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(789, 67)
        Me.Panel15.TabIndex = 116
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.AliceBlue
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.Maroon
        Me.Button32.Location = New System.Drawing.Point(532, 21)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(53, 35)
        Me.Button32.TabIndex = 103
        Me.Button32.Text = "SHOW ALL"
        Me.Button32.UseVisualStyleBackColor = False
        Me.Button32.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button29)
        Me.GroupBox2.Controls.Add(Me.Button30)
        Me.GroupBox2.Controls.Add(Me.Button31)
        Me.GroupBox2.Location = New System.Drawing.Point(321, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(210, 53)
        Me.GroupBox2.TabIndex = 115
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "COLUMN MOVEMENT && SELECTION"
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button29.Location = New System.Drawing.Point(86, 14)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(119, 35)
        Me.Button29.TabIndex = 48
        Me.Button29.Text = "DISPLAY &COLUMNS"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.Sienna
        Me.Button30.Location = New System.Drawing.Point(47, 14)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(35, 35)
        Me.Button30.TabIndex = 44
        Me.Button30.Text = ">>"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.Sienna
        Me.Button31.Location = New System.Drawing.Point(8, 14)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(35, 35)
        Me.Button31.TabIndex = 45
        Me.Button31.Text = "<<"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Location = New System.Drawing.Point(321, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(210, 53)
        Me.GroupBox1.TabIndex = 115
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "COLUMN MOVEMENT && SELECTION"
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.LightBlue
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.Maroon
        Me.Button33.Location = New System.Drawing.Point(593, 22)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(62, 27)
        Me.Button33.TabIndex = 116
        Me.Button33.Text = "E-MAIL"
        Me.Button33.UseVisualStyleBackColor = False
        Me.Button33.Visible = False
        '
        'UserControl11
        '
        Me.UserControl11.Location = New System.Drawing.Point(14, 71)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(12, 12)
        Me.UserControl11.TabIndex = 118
        '
        'YearSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(794, 498)
        Me.ControlBox = False
        Me.Controls.Add(Me.grid1)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.UserControl11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "YearSummary"
        Me.Panel1.ResumeLayout(False)
        CType(Me.grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiddetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paymentds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssessesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssessesdsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assessesds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.fggrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.grid10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QrybuildBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
