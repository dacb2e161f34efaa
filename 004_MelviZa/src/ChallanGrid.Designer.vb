<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChallanGrid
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ChallanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChallanDS = New MelviZa.ChallanDS
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ChallannoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaymentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PurchtaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LumptaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PenaltyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InterestDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxsec13DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BanknameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BranchnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxdeducDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DepositsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompositionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SurchargeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FeesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FromdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.todate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ChallanidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ChallanTableAdapter = New MelviZa.ChallanDSTableAdapters.challanTableAdapter
        Me.UserControl11 = New EscapeSeq.UserControl1
        Me.GroupBox1.SuspendLayout()
        CType(Me.ChallanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChallanDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(175, 316)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(332, 67)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(247, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(74, 50)
        Me.Button4.TabIndex = 36
        Me.Button4.Text = "ESC." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E&XIT"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(89, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(74, 50)
        Me.Button3.TabIndex = 38
        Me.Button3.Text = "F3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&MODIFY"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(168, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(74, 50)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "F4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&REMOVE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(10, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(74, 50)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "F2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&NEW"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChallanBindingSource, "challanid", True))
        Me.TextBox1.Location = New System.Drawing.Point(280, 37)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(8, 20)
        Me.TextBox1.TabIndex = 4
        '
        'ChallanBindingSource
        '
        Me.ChallanBindingSource.DataMember = "challan"
        Me.ChallanBindingSource.DataSource = Me.ChallanDS
        '
        'ChallanDS
        '
        Me.ChallanDS.DataSetName = "ChallanDS"
        Me.ChallanDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.MistyRose
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateDataGridViewTextBoxColumn, Me.ChallannoDataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn, Me.PaymentDataGridViewTextBoxColumn, Me.PurchtaxDataGridViewTextBoxColumn, Me.LumptaxDataGridViewTextBoxColumn, Me.PenaltyDataGridViewTextBoxColumn, Me.InterestDataGridViewTextBoxColumn, Me.Taxsec13DataGridViewTextBoxColumn, Me.BanknameDataGridViewTextBoxColumn, Me.BranchnameDataGridViewTextBoxColumn, Me.TaxdeducDataGridViewTextBoxColumn, Me.DepositsDataGridViewTextBoxColumn, Me.CostDataGridViewTextBoxColumn, Me.CompositionDataGridViewTextBoxColumn, Me.SurchargeDataGridViewTextBoxColumn, Me.FeesDataGridViewTextBoxColumn, Me.FromdateDataGridViewTextBoxColumn, Me.todate, Me.ChallanidDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ChallanBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(12, 8)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersWidth = 20
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.RowTemplate.Height = 30
        Me.DataGridView1.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.Size = New System.Drawing.Size(661, 307)
        Me.DataGridView1.TabIndex = 3
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "date"
        Me.DateDataGridViewTextBoxColumn.Frozen = True
        Me.DateDataGridViewTextBoxColumn.HeaderText = "DATE OF CHALLAN"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.Width = 80
        '
        'ChallannoDataGridViewTextBoxColumn
        '
        Me.ChallannoDataGridViewTextBoxColumn.DataPropertyName = "challanno"
        Me.ChallannoDataGridViewTextBoxColumn.Frozen = True
        Me.ChallannoDataGridViewTextBoxColumn.HeaderText = "CHALLAN NO."
        Me.ChallannoDataGridViewTextBoxColumn.Name = "ChallannoDataGridViewTextBoxColumn"
        Me.ChallannoDataGridViewTextBoxColumn.Width = 70
        '
        'TotalDataGridViewTextBoxColumn
        '
        Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "total"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.TotalDataGridViewTextBoxColumn.Frozen = True
        Me.TotalDataGridViewTextBoxColumn.HeaderText = "AMOUNT OF CHALLAN"
        Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
        Me.TotalDataGridViewTextBoxColumn.Width = 80
        '
        'PaymentDataGridViewTextBoxColumn
        '
        Me.PaymentDataGridViewTextBoxColumn.DataPropertyName = "payment"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PaymentDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.PaymentDataGridViewTextBoxColumn.HeaderText = "PAYABLE TAX"
        Me.PaymentDataGridViewTextBoxColumn.Name = "PaymentDataGridViewTextBoxColumn"
        Me.PaymentDataGridViewTextBoxColumn.Width = 80
        '
        'PurchtaxDataGridViewTextBoxColumn
        '
        Me.PurchtaxDataGridViewTextBoxColumn.DataPropertyName = "purchtax"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PurchtaxDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.PurchtaxDataGridViewTextBoxColumn.HeaderText = "PURCHASE TAX"
        Me.PurchtaxDataGridViewTextBoxColumn.Name = "PurchtaxDataGridViewTextBoxColumn"
        Me.PurchtaxDataGridViewTextBoxColumn.Width = 80
        '
        'LumptaxDataGridViewTextBoxColumn
        '
        Me.LumptaxDataGridViewTextBoxColumn.DataPropertyName = "lumptax"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.LumptaxDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.LumptaxDataGridViewTextBoxColumn.HeaderText = "LUMPSUM TAX"
        Me.LumptaxDataGridViewTextBoxColumn.Name = "LumptaxDataGridViewTextBoxColumn"
        Me.LumptaxDataGridViewTextBoxColumn.Width = 80
        '
        'PenaltyDataGridViewTextBoxColumn
        '
        Me.PenaltyDataGridViewTextBoxColumn.DataPropertyName = "penalty"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PenaltyDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.PenaltyDataGridViewTextBoxColumn.HeaderText = "PENALTY"
        Me.PenaltyDataGridViewTextBoxColumn.Name = "PenaltyDataGridViewTextBoxColumn"
        Me.PenaltyDataGridViewTextBoxColumn.Width = 80
        '
        'InterestDataGridViewTextBoxColumn
        '
        Me.InterestDataGridViewTextBoxColumn.DataPropertyName = "interest"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.InterestDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.InterestDataGridViewTextBoxColumn.HeaderText = "INTEREST"
        Me.InterestDataGridViewTextBoxColumn.Name = "InterestDataGridViewTextBoxColumn"
        Me.InterestDataGridViewTextBoxColumn.Width = 80
        '
        'Taxsec13DataGridViewTextBoxColumn
        '
        Me.Taxsec13DataGridViewTextBoxColumn.DataPropertyName = "taxsec13"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Taxsec13DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.Taxsec13DataGridViewTextBoxColumn.HeaderText = "TAX SEC 13"
        Me.Taxsec13DataGridViewTextBoxColumn.Name = "Taxsec13DataGridViewTextBoxColumn"
        Me.Taxsec13DataGridViewTextBoxColumn.Width = 80
        '
        'BanknameDataGridViewTextBoxColumn
        '
        Me.BanknameDataGridViewTextBoxColumn.DataPropertyName = "bankname"
        Me.BanknameDataGridViewTextBoxColumn.HeaderText = "BANK NAME"
        Me.BanknameDataGridViewTextBoxColumn.Name = "BanknameDataGridViewTextBoxColumn"
        Me.BanknameDataGridViewTextBoxColumn.Width = 160
        '
        'BranchnameDataGridViewTextBoxColumn
        '
        Me.BranchnameDataGridViewTextBoxColumn.DataPropertyName = "branchname"
        Me.BranchnameDataGridViewTextBoxColumn.HeaderText = "BRANCH NAME"
        Me.BranchnameDataGridViewTextBoxColumn.Name = "BranchnameDataGridViewTextBoxColumn"
        Me.BranchnameDataGridViewTextBoxColumn.Width = 160
        '
        'TaxdeducDataGridViewTextBoxColumn
        '
        Me.TaxdeducDataGridViewTextBoxColumn.DataPropertyName = "taxdeduc"
        Me.TaxdeducDataGridViewTextBoxColumn.HeaderText = "TAX DEDUCTED"
        Me.TaxdeducDataGridViewTextBoxColumn.Name = "TaxdeducDataGridViewTextBoxColumn"
        '
        'DepositsDataGridViewTextBoxColumn
        '
        Me.DepositsDataGridViewTextBoxColumn.DataPropertyName = "deposits"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DepositsDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.DepositsDataGridViewTextBoxColumn.HeaderText = "DEPOSITS"
        Me.DepositsDataGridViewTextBoxColumn.Name = "DepositsDataGridViewTextBoxColumn"
        '
        'CostDataGridViewTextBoxColumn
        '
        Me.CostDataGridViewTextBoxColumn.DataPropertyName = "cost"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CostDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.CostDataGridViewTextBoxColumn.HeaderText = "TRIBUNAL COST"
        Me.CostDataGridViewTextBoxColumn.Name = "CostDataGridViewTextBoxColumn"
        '
        'CompositionDataGridViewTextBoxColumn
        '
        Me.CompositionDataGridViewTextBoxColumn.DataPropertyName = "composition"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CompositionDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.CompositionDataGridViewTextBoxColumn.HeaderText = "COMPOSITION"
        Me.CompositionDataGridViewTextBoxColumn.Name = "CompositionDataGridViewTextBoxColumn"
        '
        'SurchargeDataGridViewTextBoxColumn
        '
        Me.SurchargeDataGridViewTextBoxColumn.DataPropertyName = "surcharge"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SurchargeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.SurchargeDataGridViewTextBoxColumn.HeaderText = "SURCHARGE"
        Me.SurchargeDataGridViewTextBoxColumn.Name = "SurchargeDataGridViewTextBoxColumn"
        '
        'FeesDataGridViewTextBoxColumn
        '
        Me.FeesDataGridViewTextBoxColumn.DataPropertyName = "fees"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FeesDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.FeesDataGridViewTextBoxColumn.HeaderText = "FEES"
        Me.FeesDataGridViewTextBoxColumn.Name = "FeesDataGridViewTextBoxColumn"
        '
        'FromdateDataGridViewTextBoxColumn
        '
        Me.FromdateDataGridViewTextBoxColumn.DataPropertyName = "fromdate"
        Me.FromdateDataGridViewTextBoxColumn.HeaderText = "FROM DATE"
        Me.FromdateDataGridViewTextBoxColumn.Name = "FromdateDataGridViewTextBoxColumn"
        '
        'todate
        '
        Me.todate.DataPropertyName = "todate"
        Me.todate.HeaderText = "TO DATE"
        Me.todate.Name = "todate"
        '
        'ChallanidDataGridViewTextBoxColumn
        '
        Me.ChallanidDataGridViewTextBoxColumn.DataPropertyName = "challanid"
        Me.ChallanidDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.ChallanidDataGridViewTextBoxColumn.Name = "ChallanidDataGridViewTextBoxColumn"
        '
        'ChallanTableAdapter
        '
        Me.ChallanTableAdapter.ClearBeforeFill = True
        '
        'UserControl11
        '
        Me.UserControl11.Location = New System.Drawing.Point(468, 359)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(10, 20)
        Me.UserControl11.TabIndex = 4
        '
        'ChallanGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(685, 385)
        Me.ControlBox = False
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.UserControl11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ChallanGrid"
        Me.Text = "Challan"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ChallanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChallanDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ChallanDS As MelviZa.ChallanDS
    Friend WithEvents ChallanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChallanTableAdapter As MelviZa.ChallanDSTableAdapters.challanTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChallannoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PurchtaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LumptaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PenaltyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InterestDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Taxsec13DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BanknameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxdeducDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepositsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompositionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SurchargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents todate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChallanidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserControl11 As EscapeSeq.UserControl1
End Class
