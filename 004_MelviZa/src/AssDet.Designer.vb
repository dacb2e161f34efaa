Partial Class AssDet
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.RecId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dealer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tinno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.totval = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TinnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessno1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duedate1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Juridiction1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessno2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duedate2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Juridiction2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessno3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duedate3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Juridiction3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessno4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duedate4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Juridiction4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessno5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duedate5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Juridiction5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessno6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duedate6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Juridiction6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessno7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duedate7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Juridiction7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessno8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duedate8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Juridiction8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessno9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duedate9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Juridiction9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessno10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duedate10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Juridiction10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessno11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duedate11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Juridiction11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessno12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Assessdate12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Submitedby12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duedate12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Juridiction12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DealerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderno1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderdt1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purch1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpay1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxcredit1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nettax1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpaid1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderno2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderdt2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purch2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpay2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxcredit2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nettax2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpaid2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderno3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderdt3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purch3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpay3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxcredit3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nettax3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpaid3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderno4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderdt4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purch4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpay4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxcredit4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nettax4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpaid4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderno5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderdt5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purch5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpay5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxcredit5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nettax5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpaid5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderno6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderdt6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purch6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpay6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxcredit6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nettax6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpaid6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderno7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderdt7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purch7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpay7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxcredit7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nettax7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpaid7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderno8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderdt8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purch8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpay8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxcredit8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nettax8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpaid8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderno9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderdt9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purch9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpay9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxcredit9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nettax9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpaid9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderno10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderdt10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purch10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpay10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxcredit10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nettax10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpaid10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderno11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderdt11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purch11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpay11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxcredit11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nettax11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpaid11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderno12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Orderdt12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purch12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sales12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpay12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxcredit12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nettax12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Taxpaid12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ISLumpsumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stover1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stover2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stover3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stover4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stover5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stover6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stover7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stover8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stover9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stover10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stover11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stover12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ptover1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ptover2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ptover3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ptover4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ptover5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ptover6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ptover7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ptover8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ptover9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ptover10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ptover11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ptover12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTtover1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTtover2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTtover3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTtover4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTtover5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTtover6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTtover7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTtover8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTtover9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTtover10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTtover11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTtover12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTPay1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTPay2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTPay3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTPay4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTPay5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTPay6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTPay7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTPay8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTPay9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTPay10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTPay11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CSTPay12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Lumpsum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaiddetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Paymentds = New MelviZa.Paymentds
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.PaiddetTableAdapter = New MelviZa.PaymentdsTableAdapters.paiddetTableAdapter
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaiddetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paymentds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Honeydew
        Me.Button1.Location = New System.Drawing.Point(708, 530)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 62)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "&PRINT"
        Me.Button1.UseVisualStyleBackColor = False
        'DataGridView3
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.RosyBrown
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView3.ColumnHeadersHeight = 45
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.RecId, Me.dealer, Me.tinno, Me.totval, Me.TinnoDataGridViewTextBoxColumn, Me.Assessno1DataGridViewTextBoxColumn, Me.Assessdate1DataGridViewTextBoxColumn, Me.Submitedby1DataGridViewTextBoxColumn, Me.Duedate1DataGridViewTextBoxColumn, Me.Juridiction1DataGridViewTextBoxColumn, Me.Assessno2DataGridViewTextBoxColumn, Me.Assessdate2DataGridViewTextBoxColumn, Me.Submitedby2DataGridViewTextBoxColumn, Me.Duedate2DataGridViewTextBoxColumn, Me.Juridiction2DataGridViewTextBoxColumn, Me.Assessno3DataGridViewTextBoxColumn, Me.Assessdate3DataGridViewTextBoxColumn, Me.Submitedby3DataGridViewTextBoxColumn, Me.Duedate3DataGridViewTextBoxColumn, Me.Juridiction3DataGridViewTextBoxColumn, Me.Assessno4DataGridViewTextBoxColumn, Me.Assessdate4DataGridViewTextBoxColumn, Me.Submitedby4DataGridViewTextBoxColumn, Me.Duedate4DataGridViewTextBoxColumn, Me.Juridiction4DataGridViewTextBoxColumn, Me.Assessno5DataGridViewTextBoxColumn, Me.Assessdate5DataGridViewTextBoxColumn, Me.Submitedby5DataGridViewTextBoxColumn, Me.Duedate5DataGridViewTextBoxColumn, Me.Juridiction5DataGridViewTextBoxColumn, Me.Assessno6DataGridViewTextBoxColumn, Me.Assessdate6DataGridViewTextBoxColumn, Me.Submitedby6DataGridViewTextBoxColumn, Me.Duedate6DataGridViewTextBoxColumn, Me.Juridiction6DataGridViewTextBoxColumn, Me.Assessno7DataGridViewTextBoxColumn, Me.Assessdate7DataGridViewTextBoxColumn, Me.Submitedby7DataGridViewTextBoxColumn, Me.Duedate7DataGridViewTextBoxColumn, Me.Juridiction7DataGridViewTextBoxColumn, Me.Assessno8DataGridViewTextBoxColumn, Me.Assessdate8DataGridViewTextBoxColumn, Me.Submitedby8DataGridViewTextBoxColumn, Me.Duedate8DataGridViewTextBoxColumn, Me.Juridiction8DataGridViewTextBoxColumn, Me.Assessno9DataGridViewTextBoxColumn, Me.Assessdate9DataGridViewTextBoxColumn, Me.Submitedby9DataGridViewTextBoxColumn, Me.Duedate9DataGridViewTextBoxColumn, Me.Juridiction9DataGridViewTextBoxColumn, Me.Assessno10DataGridViewTextBoxColumn, Me.Assessdate10DataGridViewTextBoxColumn, Me.Submitedby10DataGridViewTextBoxColumn, Me.Duedate10DataGridViewTextBoxColumn, Me.Juridiction10DataGridViewTextBoxColumn, Me.Assessno11DataGridViewTextBoxColumn, Me.Assessdate11DataGridViewTextBoxColumn, Me.Submitedby11DataGridViewTextBoxColumn, Me.Duedate11DataGridViewTextBoxColumn, Me.Juridiction11DataGridViewTextBoxColumn, Me.Assessno12DataGridViewTextBoxColumn, Me.Assessdate12DataGridViewTextBoxColumn, Me.Submitedby12DataGridViewTextBoxColumn, Me.Duedate12DataGridViewTextBoxColumn, Me.Juridiction12DataGridViewTextBoxColumn, Me.DealerDataGridViewTextBoxColumn, Me.Orderno1DataGridViewTextBoxColumn, Me.Orderdt1DataGridViewTextBoxColumn, Me.Purch1DataGridViewTextBoxColumn, Me.Sales1DataGridViewTextBoxColumn, Me.Taxpay1DataGridViewTextBoxColumn, Me.Taxcredit1DataGridViewTextBoxColumn, Me.Nettax1DataGridViewTextBoxColumn, Me.Taxpaid1DataGridViewTextBoxColumn, Me.Orderno2DataGridViewTextBoxColumn, Me.Orderdt2DataGridViewTextBoxColumn, Me.Purch2DataGridViewTextBoxColumn, Me.Sales2DataGridViewTextBoxColumn, Me.Taxpay2DataGridViewTextBoxColumn, Me.Taxcredit2DataGridViewTextBoxColumn, Me.Nettax2DataGridViewTextBoxColumn, Me.Taxpaid2DataGridViewTextBoxColumn, Me.Orderno3DataGridViewTextBoxColumn, Me.Orderdt3DataGridViewTextBoxColumn, Me.Purch3DataGridViewTextBoxColumn, Me.Sales3DataGridViewTextBoxColumn, Me.Taxpay3DataGridViewTextBoxColumn, Me.Taxcredit3DataGridViewTextBoxColumn, Me.Nettax3DataGridViewTextBoxColumn, Me.Taxpaid3DataGridViewTextBoxColumn, Me.Orderno4DataGridViewTextBoxColumn, Me.Orderdt4DataGridViewTextBoxColumn, Me.Purch4DataGridViewTextBoxColumn, Me.Sales4DataGridViewTextBoxColumn, Me.Taxpay4DataGridViewTextBoxColumn, Me.Taxcredit4DataGridViewTextBoxColumn, Me.Nettax4DataGridViewTextBoxColumn, Me.Taxpaid4DataGridViewTextBoxColumn, Me.Orderno5DataGridViewTextBoxColumn, Me.Orderdt5DataGridViewTextBoxColumn, Me.Purch5DataGridViewTextBoxColumn, Me.Sales5DataGridViewTextBoxColumn, Me.Taxpay5DataGridViewTextBoxColumn, Me.Taxcredit5DataGridViewTextBoxColumn, Me.Nettax5DataGridViewTextBoxColumn, Me.Taxpaid5DataGridViewTextBoxColumn, Me.Orderno6DataGridViewTextBoxColumn, Me.Orderdt6DataGridViewTextBoxColumn, Me.Purch6DataGridViewTextBoxColumn, Me.Sales6DataGridViewTextBoxColumn, Me.Taxpay6DataGridViewTextBoxColumn, Me.Taxcredit6DataGridViewTextBoxColumn, Me.Nettax6DataGridViewTextBoxColumn, Me.Taxpaid6DataGridViewTextBoxColumn, Me.Orderno7DataGridViewTextBoxColumn, Me.Orderdt7DataGridViewTextBoxColumn, Me.Purch7DataGridViewTextBoxColumn, Me.Sales7DataGridViewTextBoxColumn, Me.Taxpay7DataGridViewTextBoxColumn, Me.Taxcredit7DataGridViewTextBoxColumn, Me.Nettax7DataGridViewTextBoxColumn, Me.Taxpaid7DataGridViewTextBoxColumn, Me.Orderno8DataGridViewTextBoxColumn, Me.Orderdt8DataGridViewTextBoxColumn, Me.Purch8DataGridViewTextBoxColumn, Me.Sales8DataGridViewTextBoxColumn, Me.Taxpay8DataGridViewTextBoxColumn, Me.Taxcredit8DataGridViewTextBoxColumn, Me.Nettax8DataGridViewTextBoxColumn, Me.Taxpaid8DataGridViewTextBoxColumn, Me.Orderno9DataGridViewTextBoxColumn, Me.Orderdt9DataGridViewTextBoxColumn, Me.Purch9DataGridViewTextBoxColumn, Me.Sales9DataGridViewTextBoxColumn, Me.Taxpay9DataGridViewTextBoxColumn, Me.Taxcredit9DataGridViewTextBoxColumn, Me.Nettax9DataGridViewTextBoxColumn, Me.Taxpaid9DataGridViewTextBoxColumn, Me.Orderno10DataGridViewTextBoxColumn, Me.Orderdt10DataGridViewTextBoxColumn, Me.Purch10DataGridViewTextBoxColumn, Me.Sales10DataGridViewTextBoxColumn, Me.Taxpay10DataGridViewTextBoxColumn, Me.Taxcredit10DataGridViewTextBoxColumn, Me.Nettax10DataGridViewTextBoxColumn, Me.Taxpaid10DataGridViewTextBoxColumn, Me.Orderno11DataGridViewTextBoxColumn, Me.Orderdt11DataGridViewTextBoxColumn, Me.Purch11DataGridViewTextBoxColumn, Me.Sales11DataGridViewTextBoxColumn, Me.Taxpay11DataGridViewTextBoxColumn, Me.Taxcredit11DataGridViewTextBoxColumn, Me.Nettax11DataGridViewTextBoxColumn, Me.Taxpaid11DataGridViewTextBoxColumn, Me.Orderno12DataGridViewTextBoxColumn, Me.Orderdt12DataGridViewTextBoxColumn, Me.Purch12DataGridViewTextBoxColumn, Me.Sales12DataGridViewTextBoxColumn, Me.Taxpay12DataGridViewTextBoxColumn, Me.Taxcredit12DataGridViewTextBoxColumn, Me.Nettax12DataGridViewTextBoxColumn, Me.Taxpaid12DataGridViewTextBoxColumn, Me.ISLumpsumDataGridViewTextBoxColumn, Me.Stover1DataGridViewTextBoxColumn, Me.Stover2DataGridViewTextBoxColumn, Me.Stover3DataGridViewTextBoxColumn, Me.Stover4DataGridViewTextBoxColumn, Me.Stover5DataGridViewTextBoxColumn, Me.Stover6DataGridViewTextBoxColumn, Me.Stover7DataGridViewTextBoxColumn, Me.Stover8DataGridViewTextBoxColumn, Me.Stover9DataGridViewTextBoxColumn, Me.Stover10DataGridViewTextBoxColumn, Me.Stover11DataGridViewTextBoxColumn, Me.Stover12DataGridViewTextBoxColumn, Me.Ptover1DataGridViewTextBoxColumn, Me.Ptover2DataGridViewTextBoxColumn, Me.Ptover3DataGridViewTextBoxColumn, Me.Ptover4DataGridViewTextBoxColumn, Me.Ptover5DataGridViewTextBoxColumn, Me.Ptover6DataGridViewTextBoxColumn, Me.Ptover7DataGridViewTextBoxColumn, Me.Ptover8DataGridViewTextBoxColumn, Me.Ptover9DataGridViewTextBoxColumn, Me.Ptover10DataGridViewTextBoxColumn, Me.Ptover11DataGridViewTextBoxColumn, Me.Ptover12DataGridViewTextBoxColumn, Me.CSTtover1DataGridViewTextBoxColumn, Me.CSTtover2DataGridViewTextBoxColumn, Me.CSTtover3DataGridViewTextBoxColumn, Me.CSTtover4DataGridViewTextBoxColumn, Me.CSTtover5DataGridViewTextBoxColumn, Me.CSTtover6DataGridViewTextBoxColumn, Me.CSTtover7DataGridViewTextBoxColumn, Me.CSTtover8DataGridViewTextBoxColumn, Me.CSTtover9DataGridViewTextBoxColumn, Me.CSTtover10DataGridViewTextBoxColumn, Me.CSTtover11DataGridViewTextBoxColumn, Me.CSTtover12DataGridViewTextBoxColumn, Me.CSTPay1DataGridViewTextBoxColumn, Me.CSTPay2DataGridViewTextBoxColumn, Me.CSTPay3DataGridViewTextBoxColumn, Me.CSTPay4DataGridViewTextBoxColumn, Me.CSTPay5DataGridViewTextBoxColumn, Me.CSTPay6DataGridViewTextBoxColumn, Me.CSTPay7DataGridViewTextBoxColumn, Me.CSTPay8DataGridViewTextBoxColumn, Me.CSTPay9DataGridViewTextBoxColumn, Me.CSTPay10DataGridViewTextBoxColumn, Me.CSTPay11DataGridViewTextBoxColumn, Me.CSTPay12DataGridViewTextBoxColumn, Me.ColType, Me.Lumpsum})
        Me.DataGridView3.DataSource = Me.PaiddetBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView3.Location = New System.Drawing.Point(8, 49)
        Me.DataGridView3.Name = "DataGridView3"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView3.RowHeadersWidth = 40
        Me.DataGridView3.RowTemplate.Height = 20
        Me.DataGridView3.Size = New System.Drawing.Size(783, 475)
        Me.DataGridView3.TabIndex = 4
        'Column1
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 40
        'RecId
        Me.RecId.DataPropertyName = "id"
        Me.RecId.Frozen = True
        Me.RecId.HeaderText = "ID"
        Me.RecId.Name = "RecId"
        Me.RecId.ReadOnly = True
        Me.RecId.Width = 50
        'dealer
        Me.dealer.DataPropertyName = "dealer"
        Me.dealer.Frozen = True
        Me.dealer.HeaderText = "DEALER NAME"
        Me.dealer.Name = "dealer"
        Me.dealer.ReadOnly = True
        Me.dealer.Width = 200
        'tinno
        Me.tinno.DataPropertyName = "tinno"
        Me.tinno.Frozen = True
        Me.tinno.HeaderText = "TIN NO."
        Me.tinno.Name = "tinno"
        Me.tinno.ReadOnly = True
        Me.tinno.Width = 80
        'totval
        Me.totval.HeaderText = "TOTAL"
        Me.totval.Name = "totval"
        Me.totval.Visible = False
        Me.totval.Width = 80
        'TinnoDataGridViewTextBoxColumn
        Me.TinnoDataGridViewTextBoxColumn.DataPropertyName = "tinno"
        Me.TinnoDataGridViewTextBoxColumn.HeaderText = "tinno"
        Me.TinnoDataGridViewTextBoxColumn.Name = "TinnoDataGridViewTextBoxColumn"
        'Assessno1DataGridViewTextBoxColumn
        Me.Assessno1DataGridViewTextBoxColumn.DataPropertyName = "assessno1"
        Me.Assessno1DataGridViewTextBoxColumn.HeaderText = "assessno1"
        Me.Assessno1DataGridViewTextBoxColumn.Name = "Assessno1DataGridViewTextBoxColumn"
        'Assessdate1DataGridViewTextBoxColumn
        Me.Assessdate1DataGridViewTextBoxColumn.DataPropertyName = "assessdate1"
        Me.Assessdate1DataGridViewTextBoxColumn.HeaderText = "assessdate1"
        Me.Assessdate1DataGridViewTextBoxColumn.Name = "Assessdate1DataGridViewTextBoxColumn"
        'Submitedby1DataGridViewTextBoxColumn
        Me.Submitedby1DataGridViewTextBoxColumn.DataPropertyName = "submitedby1"
        Me.Submitedby1DataGridViewTextBoxColumn.HeaderText = "submitedby1"
        Me.Submitedby1DataGridViewTextBoxColumn.Name = "Submitedby1DataGridViewTextBoxColumn"
        'Duedate1DataGridViewTextBoxColumn
        Me.Duedate1DataGridViewTextBoxColumn.DataPropertyName = "duedate1"
        Me.Duedate1DataGridViewTextBoxColumn.HeaderText = "duedate1"
        Me.Duedate1DataGridViewTextBoxColumn.Name = "Duedate1DataGridViewTextBoxColumn"
        'Juridiction1DataGridViewTextBoxColumn
        Me.Juridiction1DataGridViewTextBoxColumn.DataPropertyName = "juridiction1"
        Me.Juridiction1DataGridViewTextBoxColumn.HeaderText = "juridiction1"
        Me.Juridiction1DataGridViewTextBoxColumn.Name = "Juridiction1DataGridViewTextBoxColumn"
        'Assessno2DataGridViewTextBoxColumn
        Me.Assessno2DataGridViewTextBoxColumn.DataPropertyName = "assessno2"
        Me.Assessno2DataGridViewTextBoxColumn.HeaderText = "assessno2"
        Me.Assessno2DataGridViewTextBoxColumn.Name = "Assessno2DataGridViewTextBoxColumn"
        'Assessdate2DataGridViewTextBoxColumn
        Me.Assessdate2DataGridViewTextBoxColumn.DataPropertyName = "assessdate2"
        Me.Assessdate2DataGridViewTextBoxColumn.HeaderText = "assessdate2"
        Me.Assessdate2DataGridViewTextBoxColumn.Name = "Assessdate2DataGridViewTextBoxColumn"
        'Submitedby2DataGridViewTextBoxColumn
        Me.Submitedby2DataGridViewTextBoxColumn.DataPropertyName = "submitedby2"
        Me.Submitedby2DataGridViewTextBoxColumn.HeaderText = "submitedby2"
        Me.Submitedby2DataGridViewTextBoxColumn.Name = "Submitedby2DataGridViewTextBoxColumn"
        'Duedate2DataGridViewTextBoxColumn
        Me.Duedate2DataGridViewTextBoxColumn.DataPropertyName = "duedate2"
        Me.Duedate2DataGridViewTextBoxColumn.HeaderText = "duedate2"
        Me.Duedate2DataGridViewTextBoxColumn.Name = "Duedate2DataGridViewTextBoxColumn"
        'Juridiction2DataGridViewTextBoxColumn
        Me.Juridiction2DataGridViewTextBoxColumn.DataPropertyName = "juridiction2"
        Me.Juridiction2DataGridViewTextBoxColumn.HeaderText = "juridiction2"
        Me.Juridiction2DataGridViewTextBoxColumn.Name = "Juridiction2DataGridViewTextBoxColumn"
        'Assessno3DataGridViewTextBoxColumn
        Me.Assessno3DataGridViewTextBoxColumn.DataPropertyName = "assessno3"
        Me.Assessno3DataGridViewTextBoxColumn.HeaderText = "assessno3"
        Me.Assessno3DataGridViewTextBoxColumn.Name = "Assessno3DataGridViewTextBoxColumn"
        'Assessdate3DataGridViewTextBoxColumn
        Me.Assessdate3DataGridViewTextBoxColumn.DataPropertyName = "assessdate3"
        Me.Assessdate3DataGridViewTextBoxColumn.HeaderText = "assessdate3"
        Me.Assessdate3DataGridViewTextBoxColumn.Name = "Assessdate3DataGridViewTextBoxColumn"
        'Submitedby3DataGridViewTextBoxColumn
        Me.Submitedby3DataGridViewTextBoxColumn.DataPropertyName = "submitedby3"
        Me.Submitedby3DataGridViewTextBoxColumn.HeaderText = "submitedby3"
        Me.Submitedby3DataGridViewTextBoxColumn.Name = "Submitedby3DataGridViewTextBoxColumn"
        'Duedate3DataGridViewTextBoxColumn
        Me.Duedate3DataGridViewTextBoxColumn.DataPropertyName = "duedate3"
        Me.Duedate3DataGridViewTextBoxColumn.HeaderText = "duedate3"
        Me.Duedate3DataGridViewTextBoxColumn.Name = "Duedate3DataGridViewTextBoxColumn"
        'Juridiction3DataGridViewTextBoxColumn
        Me.Juridiction3DataGridViewTextBoxColumn.DataPropertyName = "juridiction3"
        Me.Juridiction3DataGridViewTextBoxColumn.HeaderText = "juridiction3"
        Me.Juridiction3DataGridViewTextBoxColumn.Name = "Juridiction3DataGridViewTextBoxColumn"
        'Assessno4DataGridViewTextBoxColumn
        Me.Assessno4DataGridViewTextBoxColumn.DataPropertyName = "assessno4"
        Me.Assessno4DataGridViewTextBoxColumn.HeaderText = "assessno4"
        Me.Assessno4DataGridViewTextBoxColumn.Name = "Assessno4DataGridViewTextBoxColumn"
        'Assessdate4DataGridViewTextBoxColumn
        Me.Assessdate4DataGridViewTextBoxColumn.DataPropertyName = "assessdate4"
        Me.Assessdate4DataGridViewTextBoxColumn.HeaderText = "assessdate4"
        Me.Assessdate4DataGridViewTextBoxColumn.Name = "Assessdate4DataGridViewTextBoxColumn"
        'Submitedby4DataGridViewTextBoxColumn
        Me.Submitedby4DataGridViewTextBoxColumn.DataPropertyName = "submitedby4"
        Me.Submitedby4DataGridViewTextBoxColumn.HeaderText = "submitedby4"
        Me.Submitedby4DataGridViewTextBoxColumn.Name = "Submitedby4DataGridViewTextBoxColumn"
        'Duedate4DataGridViewTextBoxColumn
        Me.Duedate4DataGridViewTextBoxColumn.DataPropertyName = "duedate4"
        Me.Duedate4DataGridViewTextBoxColumn.HeaderText = "duedate4"
        Me.Duedate4DataGridViewTextBoxColumn.Name = "Duedate4DataGridViewTextBoxColumn"
        'Juridiction4DataGridViewTextBoxColumn
        Me.Juridiction4DataGridViewTextBoxColumn.DataPropertyName = "juridiction4"
        Me.Juridiction4DataGridViewTextBoxColumn.HeaderText = "juridiction4"
        Me.Juridiction4DataGridViewTextBoxColumn.Name = "Juridiction4DataGridViewTextBoxColumn"
        'Assessno5DataGridViewTextBoxColumn
        Me.Assessno5DataGridViewTextBoxColumn.DataPropertyName = "assessno5"
        Me.Assessno5DataGridViewTextBoxColumn.HeaderText = "assessno5"
        Me.Assessno5DataGridViewTextBoxColumn.Name = "Assessno5DataGridViewTextBoxColumn"
        'Assessdate5DataGridViewTextBoxColumn
        Me.Assessdate5DataGridViewTextBoxColumn.DataPropertyName = "assessdate5"
        Me.Assessdate5DataGridViewTextBoxColumn.HeaderText = "assessdate5"
        Me.Assessdate5DataGridViewTextBoxColumn.Name = "Assessdate5DataGridViewTextBoxColumn"
        'Submitedby5DataGridViewTextBoxColumn
        Me.Submitedby5DataGridViewTextBoxColumn.DataPropertyName = "submitedby5"
        Me.Submitedby5DataGridViewTextBoxColumn.HeaderText = "submitedby5"
        Me.Submitedby5DataGridViewTextBoxColumn.Name = "Submitedby5DataGridViewTextBoxColumn"
        'Duedate5DataGridViewTextBoxColumn
        Me.Duedate5DataGridViewTextBoxColumn.DataPropertyName = "duedate5"
        Me.Duedate5DataGridViewTextBoxColumn.HeaderText = "duedate5"
        Me.Duedate5DataGridViewTextBoxColumn.Name = "Duedate5DataGridViewTextBoxColumn"
        'Juridiction5DataGridViewTextBoxColumn
        Me.Juridiction5DataGridViewTextBoxColumn.DataPropertyName = "juridiction5"
        Me.Juridiction5DataGridViewTextBoxColumn.HeaderText = "juridiction5"
        Me.Juridiction5DataGridViewTextBoxColumn.Name = "Juridiction5DataGridViewTextBoxColumn"
        'Assessno6DataGridViewTextBoxColumn
        Me.Assessno6DataGridViewTextBoxColumn.DataPropertyName = "assessno6"
        Me.Assessno6DataGridViewTextBoxColumn.HeaderText = "assessno6"
        Me.Assessno6DataGridViewTextBoxColumn.Name = "Assessno6DataGridViewTextBoxColumn"
        'Assessdate6DataGridViewTextBoxColumn
        Me.Assessdate6DataGridViewTextBoxColumn.DataPropertyName = "assessdate6"
        Me.Assessdate6DataGridViewTextBoxColumn.HeaderText = "assessdate6"
        Me.Assessdate6DataGridViewTextBoxColumn.Name = "Assessdate6DataGridViewTextBoxColumn"
        'Submitedby6DataGridViewTextBoxColumn
        Me.Submitedby6DataGridViewTextBoxColumn.DataPropertyName = "submitedby6"
        Me.Submitedby6DataGridViewTextBoxColumn.HeaderText = "submitedby6"
        Me.Submitedby6DataGridViewTextBoxColumn.Name = "Submitedby6DataGridViewTextBoxColumn"
        'Duedate6DataGridViewTextBoxColumn
        Me.Duedate6DataGridViewTextBoxColumn.DataPropertyName = "duedate6"
        Me.Duedate6DataGridViewTextBoxColumn.HeaderText = "duedate6"
        Me.Duedate6DataGridViewTextBoxColumn.Name = "Duedate6DataGridViewTextBoxColumn"
        'Juridiction6DataGridViewTextBoxColumn
        Me.Juridiction6DataGridViewTextBoxColumn.DataPropertyName = "juridiction6"
        Me.Juridiction6DataGridViewTextBoxColumn.HeaderText = "juridiction6"
        Me.Juridiction6DataGridViewTextBoxColumn.Name = "Juridiction6DataGridViewTextBoxColumn"
        'Assessno7DataGridViewTextBoxColumn
        Me.Assessno7DataGridViewTextBoxColumn.DataPropertyName = "assessno7"
        Me.Assessno7DataGridViewTextBoxColumn.HeaderText = "assessno7"
        Me.Assessno7DataGridViewTextBoxColumn.Name = "Assessno7DataGridViewTextBoxColumn"
        'Assessdate7DataGridViewTextBoxColumn
        Me.Assessdate7DataGridViewTextBoxColumn.DataPropertyName = "assessdate7"
        Me.Assessdate7DataGridViewTextBoxColumn.HeaderText = "assessdate7"
        Me.Assessdate7DataGridViewTextBoxColumn.Name = "Assessdate7DataGridViewTextBoxColumn"
        'Submitedby7DataGridViewTextBoxColumn
        Me.Submitedby7DataGridViewTextBoxColumn.DataPropertyName = "submitedby7"
        Me.Submitedby7DataGridViewTextBoxColumn.HeaderText = "submitedby7"
        Me.Submitedby7DataGridViewTextBoxColumn.Name = "Submitedby7DataGridViewTextBoxColumn"
        'Duedate7DataGridViewTextBoxColumn
        Me.Duedate7DataGridViewTextBoxColumn.DataPropertyName = "duedate7"
        Me.Duedate7DataGridViewTextBoxColumn.HeaderText = "duedate7"
        Me.Duedate7DataGridViewTextBoxColumn.Name = "Duedate7DataGridViewTextBoxColumn"
        'Juridiction7DataGridViewTextBoxColumn
        Me.Juridiction7DataGridViewTextBoxColumn.DataPropertyName = "juridiction7"
        Me.Juridiction7DataGridViewTextBoxColumn.HeaderText = "juridiction7"
        Me.Juridiction7DataGridViewTextBoxColumn.Name = "Juridiction7DataGridViewTextBoxColumn"
        'Assessno8DataGridViewTextBoxColumn
        Me.Assessno8DataGridViewTextBoxColumn.DataPropertyName = "assessno8"
        Me.Assessno8DataGridViewTextBoxColumn.HeaderText = "assessno8"
        Me.Assessno8DataGridViewTextBoxColumn.Name = "Assessno8DataGridViewTextBoxColumn"
        'Assessdate8DataGridViewTextBoxColumn
        Me.Assessdate8DataGridViewTextBoxColumn.DataPropertyName = "assessdate8"
        Me.Assessdate8DataGridViewTextBoxColumn.HeaderText = "assessdate8"
        Me.Assessdate8DataGridViewTextBoxColumn.Name = "Assessdate8DataGridViewTextBoxColumn"
        'Submitedby8DataGridViewTextBoxColumn
        Me.Submitedby8DataGridViewTextBoxColumn.DataPropertyName = "submitedby8"
        Me.Submitedby8DataGridViewTextBoxColumn.HeaderText = "submitedby8"
        Me.Submitedby8DataGridViewTextBoxColumn.Name = "Submitedby8DataGridViewTextBoxColumn"
        'Duedate8DataGridViewTextBoxColumn
        Me.Duedate8DataGridViewTextBoxColumn.DataPropertyName = "duedate8"
        Me.Duedate8DataGridViewTextBoxColumn.HeaderText = "duedate8"
        Me.Duedate8DataGridViewTextBoxColumn.Name = "Duedate8DataGridViewTextBoxColumn"
        'Juridiction8DataGridViewTextBoxColumn
        Me.Juridiction8DataGridViewTextBoxColumn.DataPropertyName = "juridiction8"
        Me.Juridiction8DataGridViewTextBoxColumn.HeaderText = "juridiction8"
        Me.Juridiction8DataGridViewTextBoxColumn.Name = "Juridiction8DataGridViewTextBoxColumn"
        'Assessno9DataGridViewTextBoxColumn
        Me.Assessno9DataGridViewTextBoxColumn.DataPropertyName = "assessno9"
        Me.Assessno9DataGridViewTextBoxColumn.HeaderText = "assessno9"
        Me.Assessno9DataGridViewTextBoxColumn.Name = "Assessno9DataGridViewTextBoxColumn"
        'Assessdate9DataGridViewTextBoxColumn
        Me.Assessdate9DataGridViewTextBoxColumn.DataPropertyName = "assessdate9"
        Me.Assessdate9DataGridViewTextBoxColumn.HeaderText = "assessdate9"
        Me.Assessdate9DataGridViewTextBoxColumn.Name = "Assessdate9DataGridViewTextBoxColumn"
        'Submitedby9DataGridViewTextBoxColumn
        Me.Submitedby9DataGridViewTextBoxColumn.DataPropertyName = "submitedby9"
        Me.Submitedby9DataGridViewTextBoxColumn.HeaderText = "submitedby9"
        Me.Submitedby9DataGridViewTextBoxColumn.Name = "Submitedby9DataGridViewTextBoxColumn"
        'Duedate9DataGridViewTextBoxColumn
        Me.Duedate9DataGridViewTextBoxColumn.DataPropertyName = "duedate9"
        Me.Duedate9DataGridViewTextBoxColumn.HeaderText = "duedate9"
        Me.Duedate9DataGridViewTextBoxColumn.Name = "Duedate9DataGridViewTextBoxColumn"
        'Juridiction9DataGridViewTextBoxColumn
        Me.Juridiction9DataGridViewTextBoxColumn.DataPropertyName = "juridiction9"
        Me.Juridiction9DataGridViewTextBoxColumn.HeaderText = "juridiction9"
        Me.Juridiction9DataGridViewTextBoxColumn.Name = "Juridiction9DataGridViewTextBoxColumn"
        'Assessno10DataGridViewTextBoxColumn
        Me.Assessno10DataGridViewTextBoxColumn.DataPropertyName = "assessno10"
        Me.Assessno10DataGridViewTextBoxColumn.HeaderText = "assessno10"
        Me.Assessno10DataGridViewTextBoxColumn.Name = "Assessno10DataGridViewTextBoxColumn"
        'Assessdate10DataGridViewTextBoxColumn
        Me.Assessdate10DataGridViewTextBoxColumn.DataPropertyName = "assessdate10"
        Me.Assessdate10DataGridViewTextBoxColumn.HeaderText = "assessdate10"
        Me.Assessdate10DataGridViewTextBoxColumn.Name = "Assessdate10DataGridViewTextBoxColumn"
        'Submitedby10DataGridViewTextBoxColumn
        Me.Submitedby10DataGridViewTextBoxColumn.DataPropertyName = "submitedby10"
        Me.Submitedby10DataGridViewTextBoxColumn.HeaderText = "submitedby10"
        Me.Submitedby10DataGridViewTextBoxColumn.Name = "Submitedby10DataGridViewTextBoxColumn"
        'Duedate10DataGridViewTextBoxColumn
        Me.Duedate10DataGridViewTextBoxColumn.DataPropertyName = "duedate10"
        Me.Duedate10DataGridViewTextBoxColumn.HeaderText = "duedate10"
        Me.Duedate10DataGridViewTextBoxColumn.Name = "Duedate10DataGridViewTextBoxColumn"
        'Juridiction10DataGridViewTextBoxColumn
        Me.Juridiction10DataGridViewTextBoxColumn.DataPropertyName = "juridiction10"
        Me.Juridiction10DataGridViewTextBoxColumn.HeaderText = "juridiction10"
        Me.Juridiction10DataGridViewTextBoxColumn.Name = "Juridiction10DataGridViewTextBoxColumn"
        'Assessno11DataGridViewTextBoxColumn
        Me.Assessno11DataGridViewTextBoxColumn.DataPropertyName = "assessno11"
        Me.Assessno11DataGridViewTextBoxColumn.HeaderText = "assessno11"
        Me.Assessno11DataGridViewTextBoxColumn.Name = "Assessno11DataGridViewTextBoxColumn"
        'Assessdate11DataGridViewTextBoxColumn
        Me.Assessdate11DataGridViewTextBoxColumn.DataPropertyName = "assessdate11"
        Me.Assessdate11DataGridViewTextBoxColumn.HeaderText = "assessdate11"
        Me.Assessdate11DataGridViewTextBoxColumn.Name = "Assessdate11DataGridViewTextBoxColumn"
        'Submitedby11DataGridViewTextBoxColumn
        Me.Submitedby11DataGridViewTextBoxColumn.DataPropertyName = "submitedby11"
        Me.Submitedby11DataGridViewTextBoxColumn.HeaderText = "submitedby11"
        Me.Submitedby11DataGridViewTextBoxColumn.Name = "Submitedby11DataGridViewTextBoxColumn"
        'Duedate11DataGridViewTextBoxColumn
        Me.Duedate11DataGridViewTextBoxColumn.DataPropertyName = "duedate11"
        Me.Duedate11DataGridViewTextBoxColumn.HeaderText = "duedate11"
        Me.Duedate11DataGridViewTextBoxColumn.Name = "Duedate11DataGridViewTextBoxColumn"
        'Juridiction11DataGridViewTextBoxColumn
        Me.Juridiction11DataGridViewTextBoxColumn.DataPropertyName = "juridiction11"
        Me.Juridiction11DataGridViewTextBoxColumn.HeaderText = "juridiction11"
        Me.Juridiction11DataGridViewTextBoxColumn.Name = "Juridiction11DataGridViewTextBoxColumn"
        'Assessno12DataGridViewTextBoxColumn
        Me.Assessno12DataGridViewTextBoxColumn.DataPropertyName = "assessno12"
        Me.Assessno12DataGridViewTextBoxColumn.HeaderText = "assessno12"
        Me.Assessno12DataGridViewTextBoxColumn.Name = "Assessno12DataGridViewTextBoxColumn"
        'Assessdate12DataGridViewTextBoxColumn
        Me.Assessdate12DataGridViewTextBoxColumn.DataPropertyName = "assessdate12"
        Me.Assessdate12DataGridViewTextBoxColumn.HeaderText = "assessdate12"
        Me.Assessdate12DataGridViewTextBoxColumn.Name = "Assessdate12DataGridViewTextBoxColumn"
        'Submitedby12DataGridViewTextBoxColumn
        Me.Submitedby12DataGridViewTextBoxColumn.DataPropertyName = "submitedby12"
        Me.Submitedby12DataGridViewTextBoxColumn.HeaderText = "submitedby12"
        Me.Submitedby12DataGridViewTextBoxColumn.Name = "Submitedby12DataGridViewTextBoxColumn"
        'Duedate12DataGridViewTextBoxColumn
        Me.Duedate12DataGridViewTextBoxColumn.DataPropertyName = "duedate12"
        Me.Duedate12DataGridViewTextBoxColumn.HeaderText = "duedate12"
        Me.Duedate12DataGridViewTextBoxColumn.Name = "Duedate12DataGridViewTextBoxColumn"
        'Juridiction12DataGridViewTextBoxColumn
        Me.Juridiction12DataGridViewTextBoxColumn.DataPropertyName = "juridiction12"
        Me.Juridiction12DataGridViewTextBoxColumn.HeaderText = "juridiction12"
        Me.Juridiction12DataGridViewTextBoxColumn.Name = "Juridiction12DataGridViewTextBoxColumn"
        'DealerDataGridViewTextBoxColumn
        Me.DealerDataGridViewTextBoxColumn.DataPropertyName = "dealer"
        Me.DealerDataGridViewTextBoxColumn.HeaderText = "dealer"
        Me.DealerDataGridViewTextBoxColumn.Name = "DealerDataGridViewTextBoxColumn"
        'Orderno1DataGridViewTextBoxColumn
        Me.Orderno1DataGridViewTextBoxColumn.DataPropertyName = "orderno1"
        Me.Orderno1DataGridViewTextBoxColumn.HeaderText = "orderno1"
        Me.Orderno1DataGridViewTextBoxColumn.Name = "Orderno1DataGridViewTextBoxColumn"
        'Orderdt1DataGridViewTextBoxColumn
        Me.Orderdt1DataGridViewTextBoxColumn.DataPropertyName = "orderdt1"
        Me.Orderdt1DataGridViewTextBoxColumn.HeaderText = "orderdt1"
        Me.Orderdt1DataGridViewTextBoxColumn.Name = "Orderdt1DataGridViewTextBoxColumn"
        'Purch1DataGridViewTextBoxColumn
        Me.Purch1DataGridViewTextBoxColumn.DataPropertyName = "purch1"
        Me.Purch1DataGridViewTextBoxColumn.HeaderText = "purch1"
        Me.Purch1DataGridViewTextBoxColumn.Name = "Purch1DataGridViewTextBoxColumn"
        'Sales1DataGridViewTextBoxColumn
        Me.Sales1DataGridViewTextBoxColumn.DataPropertyName = "sales1"
        Me.Sales1DataGridViewTextBoxColumn.HeaderText = "sales1"
        Me.Sales1DataGridViewTextBoxColumn.Name = "Sales1DataGridViewTextBoxColumn"
        'Taxpay1DataGridViewTextBoxColumn
        Me.Taxpay1DataGridViewTextBoxColumn.DataPropertyName = "taxpay1"
        Me.Taxpay1DataGridViewTextBoxColumn.HeaderText = "taxpay1"
        Me.Taxpay1DataGridViewTextBoxColumn.Name = "Taxpay1DataGridViewTextBoxColumn"
        'Taxcredit1DataGridViewTextBoxColumn
        Me.Taxcredit1DataGridViewTextBoxColumn.DataPropertyName = "taxcredit1"
        Me.Taxcredit1DataGridViewTextBoxColumn.HeaderText = "taxcredit1"
        Me.Taxcredit1DataGridViewTextBoxColumn.Name = "Taxcredit1DataGridViewTextBoxColumn"
        'Nettax1DataGridViewTextBoxColumn
        Me.Nettax1DataGridViewTextBoxColumn.DataPropertyName = "nettax1"
        Me.Nettax1DataGridViewTextBoxColumn.HeaderText = "nettax1"
        Me.Nettax1DataGridViewTextBoxColumn.Name = "Nettax1DataGridViewTextBoxColumn"
        'Taxpaid1DataGridViewTextBoxColumn
        Me.Taxpaid1DataGridViewTextBoxColumn.DataPropertyName = "taxpaid1"
        Me.Taxpaid1DataGridViewTextBoxColumn.HeaderText = "taxpaid1"
        Me.Taxpaid1DataGridViewTextBoxColumn.Name = "Taxpaid1DataGridViewTextBoxColumn"
        'Orderno2DataGridViewTextBoxColumn
        Me.Orderno2DataGridViewTextBoxColumn.DataPropertyName = "orderno2"
        Me.Orderno2DataGridViewTextBoxColumn.HeaderText = "orderno2"
        Me.Orderno2DataGridViewTextBoxColumn.Name = "Orderno2DataGridViewTextBoxColumn"
        'Orderdt2DataGridViewTextBoxColumn
        Me.Orderdt2DataGridViewTextBoxColumn.DataPropertyName = "orderdt2"
        Me.Orderdt2DataGridViewTextBoxColumn.HeaderText = "orderdt2"
        Me.Orderdt2DataGridViewTextBoxColumn.Name = "Orderdt2DataGridViewTextBoxColumn"
        'Purch2DataGridViewTextBoxColumn
        Me.Purch2DataGridViewTextBoxColumn.DataPropertyName = "purch2"
        Me.Purch2DataGridViewTextBoxColumn.HeaderText = "purch2"
        Me.Purch2DataGridViewTextBoxColumn.Name = "Purch2DataGridViewTextBoxColumn"
        'Sales2DataGridViewTextBoxColumn
        Me.Sales2DataGridViewTextBoxColumn.DataPropertyName = "sales2"
        Me.Sales2DataGridViewTextBoxColumn.HeaderText = "sales2"
        Me.Sales2DataGridViewTextBoxColumn.Name = "Sales2DataGridViewTextBoxColumn"
        'Taxpay2DataGridViewTextBoxColumn
        Me.Taxpay2DataGridViewTextBoxColumn.DataPropertyName = "taxpay2"
        Me.Taxpay2DataGridViewTextBoxColumn.HeaderText = "taxpay2"
        Me.Taxpay2DataGridViewTextBoxColumn.Name = "Taxpay2DataGridViewTextBoxColumn"
        'Taxcredit2DataGridViewTextBoxColumn
        Me.Taxcredit2DataGridViewTextBoxColumn.DataPropertyName = "taxcredit2"
        Me.Taxcredit2DataGridViewTextBoxColumn.HeaderText = "taxcredit2"
        Me.Taxcredit2DataGridViewTextBoxColumn.Name = "Taxcredit2DataGridViewTextBoxColumn"
        'Nettax2DataGridViewTextBoxColumn
        Me.Nettax2DataGridViewTextBoxColumn.DataPropertyName = "nettax2"
        Me.Nettax2DataGridViewTextBoxColumn.HeaderText = "nettax2"
        Me.Nettax2DataGridViewTextBoxColumn.Name = "Nettax2DataGridViewTextBoxColumn"
        'Taxpaid2DataGridViewTextBoxColumn
        Me.Taxpaid2DataGridViewTextBoxColumn.DataPropertyName = "taxpaid2"
        Me.Taxpaid2DataGridViewTextBoxColumn.HeaderText = "taxpaid2"
        Me.Taxpaid2DataGridViewTextBoxColumn.Name = "Taxpaid2DataGridViewTextBoxColumn"
        'Orderno3DataGridViewTextBoxColumn
        Me.Orderno3DataGridViewTextBoxColumn.DataPropertyName = "orderno3"
        Me.Orderno3DataGridViewTextBoxColumn.HeaderText = "orderno3"
        Me.Orderno3DataGridViewTextBoxColumn.Name = "Orderno3DataGridViewTextBoxColumn"
        'Orderdt3DataGridViewTextBoxColumn
        Me.Orderdt3DataGridViewTextBoxColumn.DataPropertyName = "orderdt3"
        Me.Orderdt3DataGridViewTextBoxColumn.HeaderText = "orderdt3"
        Me.Orderdt3DataGridViewTextBoxColumn.Name = "Orderdt3DataGridViewTextBoxColumn"
        'Purch3DataGridViewTextBoxColumn
        Me.Purch3DataGridViewTextBoxColumn.DataPropertyName = "purch3"
        Me.Purch3DataGridViewTextBoxColumn.HeaderText = "purch3"
        Me.Purch3DataGridViewTextBoxColumn.Name = "Purch3DataGridViewTextBoxColumn"
        'Sales3DataGridViewTextBoxColumn
        Me.Sales3DataGridViewTextBoxColumn.DataPropertyName = "sales3"
        Me.Sales3DataGridViewTextBoxColumn.HeaderText = "sales3"
        Me.Sales3DataGridViewTextBoxColumn.Name = "Sales3DataGridViewTextBoxColumn"
        'Taxpay3DataGridViewTextBoxColumn
        Me.Taxpay3DataGridViewTextBoxColumn.DataPropertyName = "taxpay3"
        Me.Taxpay3DataGridViewTextBoxColumn.HeaderText = "taxpay3"
        Me.Taxpay3DataGridViewTextBoxColumn.Name = "Taxpay3DataGridViewTextBoxColumn"
        'Taxcredit3DataGridViewTextBoxColumn
        Me.Taxcredit3DataGridViewTextBoxColumn.DataPropertyName = "taxcredit3"
        Me.Taxcredit3DataGridViewTextBoxColumn.HeaderText = "taxcredit3"
        Me.Taxcredit3DataGridViewTextBoxColumn.Name = "Taxcredit3DataGridViewTextBoxColumn"
        'Nettax3DataGridViewTextBoxColumn
        Me.Nettax3DataGridViewTextBoxColumn.DataPropertyName = "nettax3"
        Me.Nettax3DataGridViewTextBoxColumn.HeaderText = "nettax3"
        Me.Nettax3DataGridViewTextBoxColumn.Name = "Nettax3DataGridViewTextBoxColumn"
        'Taxpaid3DataGridViewTextBoxColumn
        Me.Taxpaid3DataGridViewTextBoxColumn.DataPropertyName = "taxpaid3"
        Me.Taxpaid3DataGridViewTextBoxColumn.HeaderText = "taxpaid3"
        Me.Taxpaid3DataGridViewTextBoxColumn.Name = "Taxpaid3DataGridViewTextBoxColumn"
        'Orderno4DataGridViewTextBoxColumn
        Me.Orderno4DataGridViewTextBoxColumn.DataPropertyName = "orderno4"
        Me.Orderno4DataGridViewTextBoxColumn.HeaderText = "orderno4"
        Me.Orderno4DataGridViewTextBoxColumn.Name = "Orderno4DataGridViewTextBoxColumn"
        'Orderdt4DataGridViewTextBoxColumn
        Me.Orderdt4DataGridViewTextBoxColumn.DataPropertyName = "orderdt4"
        Me.Orderdt4DataGridViewTextBoxColumn.HeaderText = "orderdt4"
        Me.Orderdt4DataGridViewTextBoxColumn.Name = "Orderdt4DataGridViewTextBoxColumn"
        'Purch4DataGridViewTextBoxColumn
        Me.Purch4DataGridViewTextBoxColumn.DataPropertyName = "purch4"
        Me.Purch4DataGridViewTextBoxColumn.HeaderText = "purch4"
        Me.Purch4DataGridViewTextBoxColumn.Name = "Purch4DataGridViewTextBoxColumn"
        'Sales4DataGridViewTextBoxColumn
        Me.Sales4DataGridViewTextBoxColumn.DataPropertyName = "sales4"
        Me.Sales4DataGridViewTextBoxColumn.HeaderText = "sales4"
        Me.Sales4DataGridViewTextBoxColumn.Name = "Sales4DataGridViewTextBoxColumn"
        'Taxpay4DataGridViewTextBoxColumn
        Me.Taxpay4DataGridViewTextBoxColumn.DataPropertyName = "taxpay4"
        Me.Taxpay4DataGridViewTextBoxColumn.HeaderText = "taxpay4"
        Me.Taxpay4DataGridViewTextBoxColumn.Name = "Taxpay4DataGridViewTextBoxColumn"
        'Taxcredit4DataGridViewTextBoxColumn
        Me.Taxcredit4DataGridViewTextBoxColumn.DataPropertyName = "taxcredit4"
        Me.Taxcredit4DataGridViewTextBoxColumn.HeaderText = "taxcredit4"
        Me.Taxcredit4DataGridViewTextBoxColumn.Name = "Taxcredit4DataGridViewTextBoxColumn"
        'Nettax4DataGridViewTextBoxColumn
        Me.Nettax4DataGridViewTextBoxColumn.DataPropertyName = "nettax4"
        Me.Nettax4DataGridViewTextBoxColumn.HeaderText = "nettax4"
        Me.Nettax4DataGridViewTextBoxColumn.Name = "Nettax4DataGridViewTextBoxColumn"
        'Taxpaid4DataGridViewTextBoxColumn
        Me.Taxpaid4DataGridViewTextBoxColumn.DataPropertyName = "taxpaid4"
        Me.Taxpaid4DataGridViewTextBoxColumn.HeaderText = "taxpaid4"
        Me.Taxpaid4DataGridViewTextBoxColumn.Name = "Taxpaid4DataGridViewTextBoxColumn"
        'Orderno5DataGridViewTextBoxColumn
        Me.Orderno5DataGridViewTextBoxColumn.DataPropertyName = "orderno5"
        Me.Orderno5DataGridViewTextBoxColumn.HeaderText = "orderno5"
        Me.Orderno5DataGridViewTextBoxColumn.Name = "Orderno5DataGridViewTextBoxColumn"
        'Orderdt5DataGridViewTextBoxColumn
        Me.Orderdt5DataGridViewTextBoxColumn.DataPropertyName = "orderdt5"
        Me.Orderdt5DataGridViewTextBoxColumn.HeaderText = "orderdt5"
        Me.Orderdt5DataGridViewTextBoxColumn.Name = "Orderdt5DataGridViewTextBoxColumn"
        'Purch5DataGridViewTextBoxColumn
        Me.Purch5DataGridViewTextBoxColumn.DataPropertyName = "purch5"
        Me.Purch5DataGridViewTextBoxColumn.HeaderText = "purch5"
        Me.Purch5DataGridViewTextBoxColumn.Name = "Purch5DataGridViewTextBoxColumn"
        'Sales5DataGridViewTextBoxColumn
        Me.Sales5DataGridViewTextBoxColumn.DataPropertyName = "sales5"
        Me.Sales5DataGridViewTextBoxColumn.HeaderText = "sales5"
        Me.Sales5DataGridViewTextBoxColumn.Name = "Sales5DataGridViewTextBoxColumn"
        'Taxpay5DataGridViewTextBoxColumn
        Me.Taxpay5DataGridViewTextBoxColumn.DataPropertyName = "taxpay5"
        Me.Taxpay5DataGridViewTextBoxColumn.HeaderText = "taxpay5"
        Me.Taxpay5DataGridViewTextBoxColumn.Name = "Taxpay5DataGridViewTextBoxColumn"
        'Taxcredit5DataGridViewTextBoxColumn
        Me.Taxcredit5DataGridViewTextBoxColumn.DataPropertyName = "taxcredit5"
        Me.Taxcredit5DataGridViewTextBoxColumn.HeaderText = "taxcredit5"
        Me.Taxcredit5DataGridViewTextBoxColumn.Name = "Taxcredit5DataGridViewTextBoxColumn"
        'Nettax5DataGridViewTextBoxColumn
        Me.Nettax5DataGridViewTextBoxColumn.DataPropertyName = "nettax5"
        Me.Nettax5DataGridViewTextBoxColumn.HeaderText = "nettax5"
        Me.Nettax5DataGridViewTextBoxColumn.Name = "Nettax5DataGridViewTextBoxColumn"
        'Taxpaid5DataGridViewTextBoxColumn
        Me.Taxpaid5DataGridViewTextBoxColumn.DataPropertyName = "taxpaid5"
        Me.Taxpaid5DataGridViewTextBoxColumn.HeaderText = "taxpaid5"
        Me.Taxpaid5DataGridViewTextBoxColumn.Name = "Taxpaid5DataGridViewTextBoxColumn"
        'Orderno6DataGridViewTextBoxColumn
        Me.Orderno6DataGridViewTextBoxColumn.DataPropertyName = "orderno6"
        Me.Orderno6DataGridViewTextBoxColumn.HeaderText = "orderno6"
        Me.Orderno6DataGridViewTextBoxColumn.Name = "Orderno6DataGridViewTextBoxColumn"
        'Orderdt6DataGridViewTextBoxColumn
        Me.Orderdt6DataGridViewTextBoxColumn.DataPropertyName = "orderdt6"
        Me.Orderdt6DataGridViewTextBoxColumn.HeaderText = "orderdt6"
        Me.Orderdt6DataGridViewTextBoxColumn.Name = "Orderdt6DataGridViewTextBoxColumn"
        'Purch6DataGridViewTextBoxColumn
        Me.Purch6DataGridViewTextBoxColumn.DataPropertyName = "purch6"
        Me.Purch6DataGridViewTextBoxColumn.HeaderText = "purch6"
        Me.Purch6DataGridViewTextBoxColumn.Name = "Purch6DataGridViewTextBoxColumn"
        'Sales6DataGridViewTextBoxColumn
        Me.Sales6DataGridViewTextBoxColumn.DataPropertyName = "sales6"
        Me.Sales6DataGridViewTextBoxColumn.HeaderText = "sales6"
        Me.Sales6DataGridViewTextBoxColumn.Name = "Sales6DataGridViewTextBoxColumn"
        'Taxpay6DataGridViewTextBoxColumn
        Me.Taxpay6DataGridViewTextBoxColumn.DataPropertyName = "taxpay6"
        Me.Taxpay6DataGridViewTextBoxColumn.HeaderText = "taxpay6"
        Me.Taxpay6DataGridViewTextBoxColumn.Name = "Taxpay6DataGridViewTextBoxColumn"
        'Taxcredit6DataGridViewTextBoxColumn
        Me.Taxcredit6DataGridViewTextBoxColumn.DataPropertyName = "taxcredit6"
        Me.Taxcredit6DataGridViewTextBoxColumn.HeaderText = "taxcredit6"
        Me.Taxcredit6DataGridViewTextBoxColumn.Name = "Taxcredit6DataGridViewTextBoxColumn"
        'Nettax6DataGridViewTextBoxColumn
        Me.Nettax6DataGridViewTextBoxColumn.DataPropertyName = "nettax6"
        Me.Nettax6DataGridViewTextBoxColumn.HeaderText = "nettax6"
        Me.Nettax6DataGridViewTextBoxColumn.Name = "Nettax6DataGridViewTextBoxColumn"
        'Taxpaid6DataGridViewTextBoxColumn
        Me.Taxpaid6DataGridViewTextBoxColumn.DataPropertyName = "taxpaid6"
        Me.Taxpaid6DataGridViewTextBoxColumn.HeaderText = "taxpaid6"
        Me.Taxpaid6DataGridViewTextBoxColumn.Name = "Taxpaid6DataGridViewTextBoxColumn"
        'Orderno7DataGridViewTextBoxColumn
        Me.Orderno7DataGridViewTextBoxColumn.DataPropertyName = "orderno7"
        Me.Orderno7DataGridViewTextBoxColumn.HeaderText = "orderno7"
        Me.Orderno7DataGridViewTextBoxColumn.Name = "Orderno7DataGridViewTextBoxColumn"
        'Orderdt7DataGridViewTextBoxColumn
        Me.Orderdt7DataGridViewTextBoxColumn.DataPropertyName = "orderdt7"
        Me.Orderdt7DataGridViewTextBoxColumn.HeaderText = "orderdt7"
        Me.Orderdt7DataGridViewTextBoxColumn.Name = "Orderdt7DataGridViewTextBoxColumn"
        'Purch7DataGridViewTextBoxColumn
        Me.Purch7DataGridViewTextBoxColumn.DataPropertyName = "purch7"
        Me.Purch7DataGridViewTextBoxColumn.HeaderText = "purch7"
        Me.Purch7DataGridViewTextBoxColumn.Name = "Purch7DataGridViewTextBoxColumn"
        'Sales7DataGridViewTextBoxColumn
        Me.Sales7DataGridViewTextBoxColumn.DataPropertyName = "sales7"
        Me.Sales7DataGridViewTextBoxColumn.HeaderText = "sales7"
        Me.Sales7DataGridViewTextBoxColumn.Name = "Sales7DataGridViewTextBoxColumn"
        'Taxpay7DataGridViewTextBoxColumn
        Me.Taxpay7DataGridViewTextBoxColumn.DataPropertyName = "taxpay7"
        Me.Taxpay7DataGridViewTextBoxColumn.HeaderText = "taxpay7"
        Me.Taxpay7DataGridViewTextBoxColumn.Name = "Taxpay7DataGridViewTextBoxColumn"
        'Taxcredit7DataGridViewTextBoxColumn
        Me.Taxcredit7DataGridViewTextBoxColumn.DataPropertyName = "taxcredit7"
        Me.Taxcredit7DataGridViewTextBoxColumn.HeaderText = "taxcredit7"
        Me.Taxcredit7DataGridViewTextBoxColumn.Name = "Taxcredit7DataGridViewTextBoxColumn"
        'Nettax7DataGridViewTextBoxColumn
        Me.Nettax7DataGridViewTextBoxColumn.DataPropertyName = "nettax7"
        Me.Nettax7DataGridViewTextBoxColumn.HeaderText = "nettax7"
        Me.Nettax7DataGridViewTextBoxColumn.Name = "Nettax7DataGridViewTextBoxColumn"
        'Taxpaid7DataGridViewTextBoxColumn
        Me.Taxpaid7DataGridViewTextBoxColumn.DataPropertyName = "taxpaid7"
        Me.Taxpaid7DataGridViewTextBoxColumn.HeaderText = "taxpaid7"
        Me.Taxpaid7DataGridViewTextBoxColumn.Name = "Taxpaid7DataGridViewTextBoxColumn"
        'Orderno8DataGridViewTextBoxColumn
        Me.Orderno8DataGridViewTextBoxColumn.DataPropertyName = "orderno8"
        Me.Orderno8DataGridViewTextBoxColumn.HeaderText = "orderno8"
        Me.Orderno8DataGridViewTextBoxColumn.Name = "Orderno8DataGridViewTextBoxColumn"
        'Orderdt8DataGridViewTextBoxColumn
        Me.Orderdt8DataGridViewTextBoxColumn.DataPropertyName = "orderdt8"
        Me.Orderdt8DataGridViewTextBoxColumn.HeaderText = "orderdt8"
        Me.Orderdt8DataGridViewTextBoxColumn.Name = "Orderdt8DataGridViewTextBoxColumn"
        'Purch8DataGridViewTextBoxColumn
        Me.Purch8DataGridViewTextBoxColumn.DataPropertyName = "purch8"
        Me.Purch8DataGridViewTextBoxColumn.HeaderText = "purch8"
        Me.Purch8DataGridViewTextBoxColumn.Name = "Purch8DataGridViewTextBoxColumn"
        'Sales8DataGridViewTextBoxColumn
        Me.Sales8DataGridViewTextBoxColumn.DataPropertyName = "sales8"
        Me.Sales8DataGridViewTextBoxColumn.HeaderText = "sales8"
        Me.Sales8DataGridViewTextBoxColumn.Name = "Sales8DataGridViewTextBoxColumn"
        'Taxpay8DataGridViewTextBoxColumn
        Me.Taxpay8DataGridViewTextBoxColumn.DataPropertyName = "taxpay8"
        Me.Taxpay8DataGridViewTextBoxColumn.HeaderText = "taxpay8"
        Me.Taxpay8DataGridViewTextBoxColumn.Name = "Taxpay8DataGridViewTextBoxColumn"
        'Taxcredit8DataGridViewTextBoxColumn
        Me.Taxcredit8DataGridViewTextBoxColumn.DataPropertyName = "taxcredit8"
        Me.Taxcredit8DataGridViewTextBoxColumn.HeaderText = "taxcredit8"
        Me.Taxcredit8DataGridViewTextBoxColumn.Name = "Taxcredit8DataGridViewTextBoxColumn"
        'Nettax8DataGridViewTextBoxColumn
        Me.Nettax8DataGridViewTextBoxColumn.DataPropertyName = "nettax8"
        Me.Nettax8DataGridViewTextBoxColumn.HeaderText = "nettax8"
        Me.Nettax8DataGridViewTextBoxColumn.Name = "Nettax8DataGridViewTextBoxColumn"
        'Taxpaid8DataGridViewTextBoxColumn
        Me.Taxpaid8DataGridViewTextBoxColumn.DataPropertyName = "taxpaid8"
        Me.Taxpaid8DataGridViewTextBoxColumn.HeaderText = "taxpaid8"
        Me.Taxpaid8DataGridViewTextBoxColumn.Name = "Taxpaid8DataGridViewTextBoxColumn"
        'Orderno9DataGridViewTextBoxColumn
        Me.Orderno9DataGridViewTextBoxColumn.DataPropertyName = "orderno9"
        Me.Orderno9DataGridViewTextBoxColumn.HeaderText = "orderno9"
        Me.Orderno9DataGridViewTextBoxColumn.Name = "Orderno9DataGridViewTextBoxColumn"
        'Orderdt9DataGridViewTextBoxColumn
        Me.Orderdt9DataGridViewTextBoxColumn.DataPropertyName = "orderdt9"
        Me.Orderdt9DataGridViewTextBoxColumn.HeaderText = "orderdt9"
        Me.Orderdt9DataGridViewTextBoxColumn.Name = "Orderdt9DataGridViewTextBoxColumn"
        'Purch9DataGridViewTextBoxColumn
        Me.Purch9DataGridViewTextBoxColumn.DataPropertyName = "purch9"
        Me.Purch9DataGridViewTextBoxColumn.HeaderText = "purch9"
        Me.Purch9DataGridViewTextBoxColumn.Name = "Purch9DataGridViewTextBoxColumn"
        'Sales9DataGridViewTextBoxColumn
        Me.Sales9DataGridViewTextBoxColumn.DataPropertyName = "sales9"
        Me.Sales9DataGridViewTextBoxColumn.HeaderText = "sales9"
        Me.Sales9DataGridViewTextBoxColumn.Name = "Sales9DataGridViewTextBoxColumn"
        'Taxpay9DataGridViewTextBoxColumn
        Me.Taxpay9DataGridViewTextBoxColumn.DataPropertyName = "taxpay9"
        Me.Taxpay9DataGridViewTextBoxColumn.HeaderText = "taxpay9"
        Me.Taxpay9DataGridViewTextBoxColumn.Name = "Taxpay9DataGridViewTextBoxColumn"
        'Taxcredit9DataGridViewTextBoxColumn
        Me.Taxcredit9DataGridViewTextBoxColumn.DataPropertyName = "taxcredit9"
        Me.Taxcredit9DataGridViewTextBoxColumn.HeaderText = "taxcredit9"
        Me.Taxcredit9DataGridViewTextBoxColumn.Name = "Taxcredit9DataGridViewTextBoxColumn"
        'Nettax9DataGridViewTextBoxColumn
        Me.Nettax9DataGridViewTextBoxColumn.DataPropertyName = "nettax9"
        Me.Nettax9DataGridViewTextBoxColumn.HeaderText = "nettax9"
        Me.Nettax9DataGridViewTextBoxColumn.Name = "Nettax9DataGridViewTextBoxColumn"
        'Taxpaid9DataGridViewTextBoxColumn
        Me.Taxpaid9DataGridViewTextBoxColumn.DataPropertyName = "taxpaid9"
        Me.Taxpaid9DataGridViewTextBoxColumn.HeaderText = "taxpaid9"
        Me.Taxpaid9DataGridViewTextBoxColumn.Name = "Taxpaid9DataGridViewTextBoxColumn"
        'Orderno10DataGridViewTextBoxColumn
        Me.Orderno10DataGridViewTextBoxColumn.DataPropertyName = "orderno10"
        Me.Orderno10DataGridViewTextBoxColumn.HeaderText = "orderno10"
        Me.Orderno10DataGridViewTextBoxColumn.Name = "Orderno10DataGridViewTextBoxColumn"
        'Orderdt10DataGridViewTextBoxColumn
        Me.Orderdt10DataGridViewTextBoxColumn.DataPropertyName = "orderdt10"
        Me.Orderdt10DataGridViewTextBoxColumn.HeaderText = "orderdt10"
        Me.Orderdt10DataGridViewTextBoxColumn.Name = "Orderdt10DataGridViewTextBoxColumn"
        'Purch10DataGridViewTextBoxColumn
        Me.Purch10DataGridViewTextBoxColumn.DataPropertyName = "purch10"
        Me.Purch10DataGridViewTextBoxColumn.HeaderText = "purch10"
        Me.Purch10DataGridViewTextBoxColumn.Name = "Purch10DataGridViewTextBoxColumn"
        'Sales10DataGridViewTextBoxColumn
        Me.Sales10DataGridViewTextBoxColumn.DataPropertyName = "sales10"
        Me.Sales10DataGridViewTextBoxColumn.HeaderText = "sales10"
        Me.Sales10DataGridViewTextBoxColumn.Name = "Sales10DataGridViewTextBoxColumn"
        'Taxpay10DataGridViewTextBoxColumn
        Me.Taxpay10DataGridViewTextBoxColumn.DataPropertyName = "taxpay10"
        Me.Taxpay10DataGridViewTextBoxColumn.HeaderText = "taxpay10"
        Me.Taxpay10DataGridViewTextBoxColumn.Name = "Taxpay10DataGridViewTextBoxColumn"
        'Taxcredit10DataGridViewTextBoxColumn
        Me.Taxcredit10DataGridViewTextBoxColumn.DataPropertyName = "taxcredit10"
        Me.Taxcredit10DataGridViewTextBoxColumn.HeaderText = "taxcredit10"
        Me.Taxcredit10DataGridViewTextBoxColumn.Name = "Taxcredit10DataGridViewTextBoxColumn"
        'Nettax10DataGridViewTextBoxColumn
        Me.Nettax10DataGridViewTextBoxColumn.DataPropertyName = "nettax10"
        Me.Nettax10DataGridViewTextBoxColumn.HeaderText = "nettax10"
        Me.Nettax10DataGridViewTextBoxColumn.Name = "Nettax10DataGridViewTextBoxColumn"
        'Taxpaid10DataGridViewTextBoxColumn
        Me.Taxpaid10DataGridViewTextBoxColumn.DataPropertyName = "taxpaid10"
        Me.Taxpaid10DataGridViewTextBoxColumn.HeaderText = "taxpaid10"
        Me.Taxpaid10DataGridViewTextBoxColumn.Name = "Taxpaid10DataGridViewTextBoxColumn"
        'Orderno11DataGridViewTextBoxColumn
        Me.Orderno11DataGridViewTextBoxColumn.DataPropertyName = "orderno11"
        Me.Orderno11DataGridViewTextBoxColumn.HeaderText = "orderno11"
        Me.Orderno11DataGridViewTextBoxColumn.Name = "Orderno11DataGridViewTextBoxColumn"
        'Orderdt11DataGridViewTextBoxColumn
        Me.Orderdt11DataGridViewTextBoxColumn.DataPropertyName = "orderdt11"
        Me.Orderdt11DataGridViewTextBoxColumn.HeaderText = "orderdt11"
        Me.Orderdt11DataGridViewTextBoxColumn.Name = "Orderdt11DataGridViewTextBoxColumn"
        'Purch11DataGridViewTextBoxColumn
        Me.Purch11DataGridViewTextBoxColumn.DataPropertyName = "purch11"
        Me.Purch11DataGridViewTextBoxColumn.HeaderText = "purch11"
        Me.Purch11DataGridViewTextBoxColumn.Name = "Purch11DataGridViewTextBoxColumn"
        'Sales11DataGridViewTextBoxColumn
        Me.Sales11DataGridViewTextBoxColumn.DataPropertyName = "sales11"
        Me.Sales11DataGridViewTextBoxColumn.HeaderText = "sales11"
        Me.Sales11DataGridViewTextBoxColumn.Name = "Sales11DataGridViewTextBoxColumn"
        'Taxpay11DataGridViewTextBoxColumn
        Me.Taxpay11DataGridViewTextBoxColumn.DataPropertyName = "taxpay11"
        Me.Taxpay11DataGridViewTextBoxColumn.HeaderText = "taxpay11"
        Me.Taxpay11DataGridViewTextBoxColumn.Name = "Taxpay11DataGridViewTextBoxColumn"
        'Taxcredit11DataGridViewTextBoxColumn
        Me.Taxcredit11DataGridViewTextBoxColumn.DataPropertyName = "taxcredit11"
        Me.Taxcredit11DataGridViewTextBoxColumn.HeaderText = "taxcredit11"
        Me.Taxcredit11DataGridViewTextBoxColumn.Name = "Taxcredit11DataGridViewTextBoxColumn"
        'Nettax11DataGridViewTextBoxColumn
        Me.Nettax11DataGridViewTextBoxColumn.DataPropertyName = "nettax11"
        Me.Nettax11DataGridViewTextBoxColumn.HeaderText = "nettax11"
        Me.Nettax11DataGridViewTextBoxColumn.Name = "Nettax11DataGridViewTextBoxColumn"
        'Taxpaid11DataGridViewTextBoxColumn
        Me.Taxpaid11DataGridViewTextBoxColumn.DataPropertyName = "taxpaid11"
        Me.Taxpaid11DataGridViewTextBoxColumn.HeaderText = "taxpaid11"
        Me.Taxpaid11DataGridViewTextBoxColumn.Name = "Taxpaid11DataGridViewTextBoxColumn"
        'Orderno12DataGridViewTextBoxColumn
        Me.Orderno12DataGridViewTextBoxColumn.DataPropertyName = "orderno12"
        Me.Orderno12DataGridViewTextBoxColumn.HeaderText = "orderno12"
        Me.Orderno12DataGridViewTextBoxColumn.Name = "Orderno12DataGridViewTextBoxColumn"
        'Orderdt12DataGridViewTextBoxColumn
        Me.Orderdt12DataGridViewTextBoxColumn.DataPropertyName = "orderdt12"
        Me.Orderdt12DataGridViewTextBoxColumn.HeaderText = "orderdt12"
        Me.Orderdt12DataGridViewTextBoxColumn.Name = "Orderdt12DataGridViewTextBoxColumn"
        'Purch12DataGridViewTextBoxColumn
        Me.Purch12DataGridViewTextBoxColumn.DataPropertyName = "purch12"
        Me.Purch12DataGridViewTextBoxColumn.HeaderText = "purch12"
        Me.Purch12DataGridViewTextBoxColumn.Name = "Purch12DataGridViewTextBoxColumn"
        'Sales12DataGridViewTextBoxColumn
        Me.Sales12DataGridViewTextBoxColumn.DataPropertyName = "sales12"
        Me.Sales12DataGridViewTextBoxColumn.HeaderText = "sales12"
        Me.Sales12DataGridViewTextBoxColumn.Name = "Sales12DataGridViewTextBoxColumn"
        'Taxpay12DataGridViewTextBoxColumn
        Me.Taxpay12DataGridViewTextBoxColumn.DataPropertyName = "taxpay12"
        Me.Taxpay12DataGridViewTextBoxColumn.HeaderText = "taxpay12"
        Me.Taxpay12DataGridViewTextBoxColumn.Name = "Taxpay12DataGridViewTextBoxColumn"
        'Taxcredit12DataGridViewTextBoxColumn
        Me.Taxcredit12DataGridViewTextBoxColumn.DataPropertyName = "taxcredit12"
        Me.Taxcredit12DataGridViewTextBoxColumn.HeaderText = "taxcredit12"
        Me.Taxcredit12DataGridViewTextBoxColumn.Name = "Taxcredit12DataGridViewTextBoxColumn"
        'Nettax12DataGridViewTextBoxColumn
        Me.Nettax12DataGridViewTextBoxColumn.DataPropertyName = "nettax12"
        Me.Nettax12DataGridViewTextBoxColumn.HeaderText = "nettax12"
        Me.Nettax12DataGridViewTextBoxColumn.Name = "Nettax12DataGridViewTextBoxColumn"
        'Taxpaid12DataGridViewTextBoxColumn
        Me.Taxpaid12DataGridViewTextBoxColumn.DataPropertyName = "taxpaid12"
        Me.Taxpaid12DataGridViewTextBoxColumn.HeaderText = "taxpaid12"
        Me.Taxpaid12DataGridViewTextBoxColumn.Name = "Taxpaid12DataGridViewTextBoxColumn"
        'ISLumpsumDataGridViewTextBoxColumn
        Me.ISLumpsumDataGridViewTextBoxColumn.DataPropertyName = "ISLumpsum"
        Me.ISLumpsumDataGridViewTextBoxColumn.HeaderText = "ISLumpsum"
        Me.ISLumpsumDataGridViewTextBoxColumn.Name = "ISLumpsumDataGridViewTextBoxColumn"
        'Stover1DataGridViewTextBoxColumn
        Me.Stover1DataGridViewTextBoxColumn.DataPropertyName = "Stover1"
        Me.Stover1DataGridViewTextBoxColumn.HeaderText = "Stover1"
        Me.Stover1DataGridViewTextBoxColumn.Name = "Stover1DataGridViewTextBoxColumn"
        'Stover2DataGridViewTextBoxColumn
        Me.Stover2DataGridViewTextBoxColumn.DataPropertyName = "Stover2"
        Me.Stover2DataGridViewTextBoxColumn.HeaderText = "Stover2"
        Me.Stover2DataGridViewTextBoxColumn.Name = "Stover2DataGridViewTextBoxColumn"
        'Stover3DataGridViewTextBoxColumn
        Me.Stover3DataGridViewTextBoxColumn.DataPropertyName = "Stover3"
        Me.Stover3DataGridViewTextBoxColumn.HeaderText = "Stover3"
        Me.Stover3DataGridViewTextBoxColumn.Name = "Stover3DataGridViewTextBoxColumn"
        'Stover4DataGridViewTextBoxColumn
        Me.Stover4DataGridViewTextBoxColumn.DataPropertyName = "Stover4"
        Me.Stover4DataGridViewTextBoxColumn.HeaderText = "Stover4"
        Me.Stover4DataGridViewTextBoxColumn.Name = "Stover4DataGridViewTextBoxColumn"
        'Stover5DataGridViewTextBoxColumn
        Me.Stover5DataGridViewTextBoxColumn.DataPropertyName = "Stover5"
        Me.Stover5DataGridViewTextBoxColumn.HeaderText = "Stover5"
        Me.Stover5DataGridViewTextBoxColumn.Name = "Stover5DataGridViewTextBoxColumn"
        'Stover6DataGridViewTextBoxColumn
        Me.Stover6DataGridViewTextBoxColumn.DataPropertyName = "Stover6"
        Me.Stover6DataGridViewTextBoxColumn.HeaderText = "Stover6"
        Me.Stover6DataGridViewTextBoxColumn.Name = "Stover6DataGridViewTextBoxColumn"
        'Stover7DataGridViewTextBoxColumn
        Me.Stover7DataGridViewTextBoxColumn.DataPropertyName = "Stover7"
        Me.Stover7DataGridViewTextBoxColumn.HeaderText = "Stover7"
        Me.Stover7DataGridViewTextBoxColumn.Name = "Stover7DataGridViewTextBoxColumn"
        'Stover8DataGridViewTextBoxColumn
        Me.Stover8DataGridViewTextBoxColumn.DataPropertyName = "Stover8"
        Me.Stover8DataGridViewTextBoxColumn.HeaderText = "Stover8"
        Me.Stover8DataGridViewTextBoxColumn.Name = "Stover8DataGridViewTextBoxColumn"
        'Stover9DataGridViewTextBoxColumn
        Me.Stover9DataGridViewTextBoxColumn.DataPropertyName = "Stover9"
        Me.Stover9DataGridViewTextBoxColumn.HeaderText = "Stover9"
        Me.Stover9DataGridViewTextBoxColumn.Name = "Stover9DataGridViewTextBoxColumn"
        'Stover10DataGridViewTextBoxColumn
        Me.Stover10DataGridViewTextBoxColumn.DataPropertyName = "Stover10"
        Me.Stover10DataGridViewTextBoxColumn.HeaderText = "Stover10"
        Me.Stover10DataGridViewTextBoxColumn.Name = "Stover10DataGridViewTextBoxColumn"
        'Stover11DataGridViewTextBoxColumn
        Me.Stover11DataGridViewTextBoxColumn.DataPropertyName = "Stover11"
        Me.Stover11DataGridViewTextBoxColumn.HeaderText = "Stover11"
        Me.Stover11DataGridViewTextBoxColumn.Name = "Stover11DataGridViewTextBoxColumn"
        'Stover12DataGridViewTextBoxColumn
        Me.Stover12DataGridViewTextBoxColumn.DataPropertyName = "Stover12"
        Me.Stover12DataGridViewTextBoxColumn.HeaderText = "Stover12"
        Me.Stover12DataGridViewTextBoxColumn.Name = "Stover12DataGridViewTextBoxColumn"
        'Ptover1DataGridViewTextBoxColumn
        Me.Ptover1DataGridViewTextBoxColumn.DataPropertyName = "Ptover1"
        Me.Ptover1DataGridViewTextBoxColumn.HeaderText = "Ptover1"
        Me.Ptover1DataGridViewTextBoxColumn.Name = "Ptover1DataGridViewTextBoxColumn"
        'Ptover2DataGridViewTextBoxColumn
        Me.Ptover2DataGridViewTextBoxColumn.DataPropertyName = "Ptover2"
        Me.Ptover2DataGridViewTextBoxColumn.HeaderText = "Ptover2"
        Me.Ptover2DataGridViewTextBoxColumn.Name = "Ptover2DataGridViewTextBoxColumn"
        'Ptover3DataGridViewTextBoxColumn
        Me.Ptover3DataGridViewTextBoxColumn.DataPropertyName = "Ptover3"
        Me.Ptover3DataGridViewTextBoxColumn.HeaderText = "Ptover3"
        Me.Ptover3DataGridViewTextBoxColumn.Name = "Ptover3DataGridViewTextBoxColumn"
        'Ptover4DataGridViewTextBoxColumn
        Me.Ptover4DataGridViewTextBoxColumn.DataPropertyName = "Ptover4"
        Me.Ptover4DataGridViewTextBoxColumn.HeaderText = "Ptover4"
        Me.Ptover4DataGridViewTextBoxColumn.Name = "Ptover4DataGridViewTextBoxColumn"
        'Ptover5DataGridViewTextBoxColumn
        Me.Ptover5DataGridViewTextBoxColumn.DataPropertyName = "Ptover5"
        Me.Ptover5DataGridViewTextBoxColumn.HeaderText = "Ptover5"
        Me.Ptover5DataGridViewTextBoxColumn.Name = "Ptover5DataGridViewTextBoxColumn"
        'Ptover6DataGridViewTextBoxColumn
        Me.Ptover6DataGridViewTextBoxColumn.DataPropertyName = "Ptover6"
        Me.Ptover6DataGridViewTextBoxColumn.HeaderText = "Ptover6"
        Me.Ptover6DataGridViewTextBoxColumn.Name = "Ptover6DataGridViewTextBoxColumn"
        'Ptover7DataGridViewTextBoxColumn
        Me.Ptover7DataGridViewTextBoxColumn.DataPropertyName = "Ptover7"
        Me.Ptover7DataGridViewTextBoxColumn.HeaderText = "Ptover7"
        Me.Ptover7DataGridViewTextBoxColumn.Name = "Ptover7DataGridViewTextBoxColumn"
        'Ptover8DataGridViewTextBoxColumn
        Me.Ptover8DataGridViewTextBoxColumn.DataPropertyName = "Ptover8"
        Me.Ptover8DataGridViewTextBoxColumn.HeaderText = "Ptover8"
        Me.Ptover8DataGridViewTextBoxColumn.Name = "Ptover8DataGridViewTextBoxColumn"
        'Ptover9DataGridViewTextBoxColumn
        Me.Ptover9DataGridViewTextBoxColumn.DataPropertyName = "Ptover9"
        Me.Ptover9DataGridViewTextBoxColumn.HeaderText = "Ptover9"
        Me.Ptover9DataGridViewTextBoxColumn.Name = "Ptover9DataGridViewTextBoxColumn"
        'Ptover10DataGridViewTextBoxColumn
        Me.Ptover10DataGridViewTextBoxColumn.DataPropertyName = "Ptover10"
        Me.Ptover10DataGridViewTextBoxColumn.HeaderText = "Ptover10"
        Me.Ptover10DataGridViewTextBoxColumn.Name = "Ptover10DataGridViewTextBoxColumn"
        'Ptover11DataGridViewTextBoxColumn
        Me.Ptover11DataGridViewTextBoxColumn.DataPropertyName = "Ptover11"
        Me.Ptover11DataGridViewTextBoxColumn.HeaderText = "Ptover11"
        Me.Ptover11DataGridViewTextBoxColumn.Name = "Ptover11DataGridViewTextBoxColumn"
        'Ptover12DataGridViewTextBoxColumn
        Me.Ptover12DataGridViewTextBoxColumn.DataPropertyName = "Ptover12"
        Me.Ptover12DataGridViewTextBoxColumn.HeaderText = "Ptover12"
        Me.Ptover12DataGridViewTextBoxColumn.Name = "Ptover12DataGridViewTextBoxColumn"
        'CSTtover1DataGridViewTextBoxColumn
        Me.CSTtover1DataGridViewTextBoxColumn.DataPropertyName = "CSTtover1"
        Me.CSTtover1DataGridViewTextBoxColumn.HeaderText = "CSTtover1"
        Me.CSTtover1DataGridViewTextBoxColumn.Name = "CSTtover1DataGridViewTextBoxColumn"
        'CSTtover2DataGridViewTextBoxColumn
        Me.CSTtover2DataGridViewTextBoxColumn.DataPropertyName = "CSTtover2"
        Me.CSTtover2DataGridViewTextBoxColumn.HeaderText = "CSTtover2"
        Me.CSTtover2DataGridViewTextBoxColumn.Name = "CSTtover2DataGridViewTextBoxColumn"
        'CSTtover3DataGridViewTextBoxColumn
        Me.CSTtover3DataGridViewTextBoxColumn.DataPropertyName = "CSTtover3"
        Me.CSTtover3DataGridViewTextBoxColumn.HeaderText = "CSTtover3"
        Me.CSTtover3DataGridViewTextBoxColumn.Name = "CSTtover3DataGridViewTextBoxColumn"
        'CSTtover4DataGridViewTextBoxColumn
        Me.CSTtover4DataGridViewTextBoxColumn.DataPropertyName = "CSTtover4"
        Me.CSTtover4DataGridViewTextBoxColumn.HeaderText = "CSTtover4"
        Me.CSTtover4DataGridViewTextBoxColumn.Name = "CSTtover4DataGridViewTextBoxColumn"
        'CSTtover5DataGridViewTextBoxColumn
        Me.CSTtover5DataGridViewTextBoxColumn.DataPropertyName = "CSTtover5"
        Me.CSTtover5DataGridViewTextBoxColumn.HeaderText = "CSTtover5"
        Me.CSTtover5DataGridViewTextBoxColumn.Name = "CSTtover5DataGridViewTextBoxColumn"
        'CSTtover6DataGridViewTextBoxColumn
        Me.CSTtover6DataGridViewTextBoxColumn.DataPropertyName = "CSTtover6"
        Me.CSTtover6DataGridViewTextBoxColumn.HeaderText = "CSTtover6"
        Me.CSTtover6DataGridViewTextBoxColumn.Name = "CSTtover6DataGridViewTextBoxColumn"
        'CSTtover7DataGridViewTextBoxColumn
        Me.CSTtover7DataGridViewTextBoxColumn.DataPropertyName = "CSTtover7"
        Me.CSTtover7DataGridViewTextBoxColumn.HeaderText = "CSTtover7"
        Me.CSTtover7DataGridViewTextBoxColumn.Name = "CSTtover7DataGridViewTextBoxColumn"
        'CSTtover8DataGridViewTextBoxColumn
        Me.CSTtover8DataGridViewTextBoxColumn.DataPropertyName = "CSTtover8"
        Me.CSTtover8DataGridViewTextBoxColumn.HeaderText = "CSTtover8"
        Me.CSTtover8DataGridViewTextBoxColumn.Name = "CSTtover8DataGridViewTextBoxColumn"
        'CSTtover9DataGridViewTextBoxColumn
        Me.CSTtover9DataGridViewTextBoxColumn.DataPropertyName = "CSTtover9"
        Me.CSTtover9DataGridViewTextBoxColumn.HeaderText = "CSTtover9"
        Me.CSTtover9DataGridViewTextBoxColumn.Name = "CSTtover9DataGridViewTextBoxColumn"
        'CSTtover10DataGridViewTextBoxColumn
        Me.CSTtover10DataGridViewTextBoxColumn.DataPropertyName = "CSTtover10"
        Me.CSTtover10DataGridViewTextBoxColumn.HeaderText = "CSTtover10"
        Me.CSTtover10DataGridViewTextBoxColumn.Name = "CSTtover10DataGridViewTextBoxColumn"
        'CSTtover11DataGridViewTextBoxColumn
        Me.CSTtover11DataGridViewTextBoxColumn.DataPropertyName = "CSTtover11"
        Me.CSTtover11DataGridViewTextBoxColumn.HeaderText = "CSTtover11"
        Me.CSTtover11DataGridViewTextBoxColumn.Name = "CSTtover11DataGridViewTextBoxColumn"
        'CSTtover12DataGridViewTextBoxColumn
        Me.CSTtover12DataGridViewTextBoxColumn.DataPropertyName = "CSTtover12"
        Me.CSTtover12DataGridViewTextBoxColumn.HeaderText = "CSTtover12"
        Me.CSTtover12DataGridViewTextBoxColumn.Name = "CSTtover12DataGridViewTextBoxColumn"
        'CSTPay1DataGridViewTextBoxColumn
        Me.CSTPay1DataGridViewTextBoxColumn.DataPropertyName = "CSTPay1"
        Me.CSTPay1DataGridViewTextBoxColumn.HeaderText = "CSTPay1"
        Me.CSTPay1DataGridViewTextBoxColumn.Name = "CSTPay1DataGridViewTextBoxColumn"
        'CSTPay2DataGridViewTextBoxColumn
        Me.CSTPay2DataGridViewTextBoxColumn.DataPropertyName = "CSTPay2"
        Me.CSTPay2DataGridViewTextBoxColumn.HeaderText = "CSTPay2"
        Me.CSTPay2DataGridViewTextBoxColumn.Name = "CSTPay2DataGridViewTextBoxColumn"
        'CSTPay3DataGridViewTextBoxColumn
        Me.CSTPay3DataGridViewTextBoxColumn.DataPropertyName = "CSTPay3"
        Me.CSTPay3DataGridViewTextBoxColumn.HeaderText = "CSTPay3"
        Me.CSTPay3DataGridViewTextBoxColumn.Name = "CSTPay3DataGridViewTextBoxColumn"
        'CSTPay4DataGridViewTextBoxColumn
        Me.CSTPay4DataGridViewTextBoxColumn.DataPropertyName = "CSTPay4"
        Me.CSTPay4DataGridViewTextBoxColumn.HeaderText = "CSTPay4"
        Me.CSTPay4DataGridViewTextBoxColumn.Name = "CSTPay4DataGridViewTextBoxColumn"
        'CSTPay5DataGridViewTextBoxColumn
        Me.CSTPay5DataGridViewTextBoxColumn.DataPropertyName = "CSTPay5"
        Me.CSTPay5DataGridViewTextBoxColumn.HeaderText = "CSTPay5"
        Me.CSTPay5DataGridViewTextBoxColumn.Name = "CSTPay5DataGridViewTextBoxColumn"
        'CSTPay6DataGridViewTextBoxColumn
        Me.CSTPay6DataGridViewTextBoxColumn.DataPropertyName = "CSTPay6"
        Me.CSTPay6DataGridViewTextBoxColumn.HeaderText = "CSTPay6"
        Me.CSTPay6DataGridViewTextBoxColumn.Name = "CSTPay6DataGridViewTextBoxColumn"
        'CSTPay7DataGridViewTextBoxColumn
        Me.CSTPay7DataGridViewTextBoxColumn.DataPropertyName = "CSTPay7"
        Me.CSTPay7DataGridViewTextBoxColumn.HeaderText = "CSTPay7"
        Me.CSTPay7DataGridViewTextBoxColumn.Name = "CSTPay7DataGridViewTextBoxColumn"
        'CSTPay8DataGridViewTextBoxColumn
        Me.CSTPay8DataGridViewTextBoxColumn.DataPropertyName = "CSTPay8"
        Me.CSTPay8DataGridViewTextBoxColumn.HeaderText = "CSTPay8"
        Me.CSTPay8DataGridViewTextBoxColumn.Name = "CSTPay8DataGridViewTextBoxColumn"
        'CSTPay9DataGridViewTextBoxColumn
        Me.CSTPay9DataGridViewTextBoxColumn.DataPropertyName = "CSTPay9"
        Me.CSTPay9DataGridViewTextBoxColumn.HeaderText = "CSTPay9"
        Me.CSTPay9DataGridViewTextBoxColumn.Name = "CSTPay9DataGridViewTextBoxColumn"
        'CSTPay10DataGridViewTextBoxColumn
        Me.CSTPay10DataGridViewTextBoxColumn.DataPropertyName = "CSTPay10"
        Me.CSTPay10DataGridViewTextBoxColumn.HeaderText = "CSTPay10"
        Me.CSTPay10DataGridViewTextBoxColumn.Name = "CSTPay10DataGridViewTextBoxColumn"
        'CSTPay11DataGridViewTextBoxColumn
        Me.CSTPay11DataGridViewTextBoxColumn.DataPropertyName = "CSTPay11"
        Me.CSTPay11DataGridViewTextBoxColumn.HeaderText = "CSTPay11"
        Me.CSTPay11DataGridViewTextBoxColumn.Name = "CSTPay11DataGridViewTextBoxColumn"
        'CSTPay12DataGridViewTextBoxColumn
        Me.CSTPay12DataGridViewTextBoxColumn.DataPropertyName = "CSTPay12"
        Me.CSTPay12DataGridViewTextBoxColumn.HeaderText = "CSTPay12"
        Me.CSTPay12DataGridViewTextBoxColumn.Name = "CSTPay12DataGridViewTextBoxColumn"
        'ColType
        Me.ColType.DataPropertyName = "type"
        Me.ColType.HeaderText = "TYPE"
        Me.ColType.Name = "ColType"
        'Lumpsum
        Me.Lumpsum.DataPropertyName = "Lumpsum"
        Me.Lumpsum.HeaderText = "Lumpsum"
        Me.Lumpsum.Name = "Lumpsum"
        'PaiddetBindingSource
        Me.PaiddetBindingSource.DataMember = "paiddet"
        Me.PaiddetBindingSource.DataSource = Me.Paymentds
        'Paymentds
        Me.Paymentds.DataSetName = "Paymentds"
        Me.Paymentds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.DarkSalmon
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(798, 26)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "RETURN DETAILS OF DEALERS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label2.Location = New System.Drawing.Point(0, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(798, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "MONTH"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ComboBox1
        Me.ComboBox1.DataSource = Me.PaiddetBindingSource
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(452, 530)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(22, 21)
        Me.ComboBox1.TabIndex = 7
        Me.ComboBox1.Visible = False
        'TextBox1
        Me.TextBox1.BackColor = System.Drawing.Color.MistyRose
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TextBox1.Location = New System.Drawing.Point(81, 566)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(312, 20)
        Me.TextBox1.TabIndex = 8
        'Button6
        Me.Button6.BackColor = System.Drawing.Color.Red
        Me.Button6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(774, -1)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(24, 26)
        Me.Button6.TabIndex = 10
        Me.Button6.Text = "X"
        Me.Button6.UseVisualStyleBackColor = False
        'CheckBox1
        Me.CheckBox1.BackColor = System.Drawing.Color.White
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(18, 28)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(85, 20)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.Text = "Select All"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.Tan
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(531, 530)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(260, 62)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "&R E M O V E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Unwanted or Duplicate Entries)"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        'PaiddetTableAdapter
        Me.PaiddetTableAdapter.ClearBeforeFill = True
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label3.Location = New System.Drawing.Point(10, 568)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 15)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "SEARCH"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'AssDet
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FloralWhite
        Me.ClientSize = New System.Drawing.Size(798, 598)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.ForeColor = System.Drawing.SystemColors.Desktop
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "AssDet"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaiddetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paymentds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
