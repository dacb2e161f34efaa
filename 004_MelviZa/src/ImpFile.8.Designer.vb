<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImpFile
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SaleDs As MelviZa.SaleDs
    Friend WithEvents PurchaseDs As MelviZa.PurchaseDs
    Friend WithEvents SalecomDs As MelviZa.SalecomDs
    Friend WithEvents PurchcomDs As MelviZa.purchcomDs
    Friend WithEvents SalesTableAdapter As MelviZa.SaleDsTableAdapters.salesTableAdapter
    Friend WithEvents PurchaseTableAdapter As MelviZa.PurchaseDsTableAdapters.purchaseTableAdapter
    Friend WithEvents SalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PurchaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalescommBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PurchasecommBindingSource As System.Windows.Forms.BindingSource

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Purchase_commTableAdapter = New MelviZa.purchcomDsTableAdapters.purchase_commTableAdapter
        Me.Sales_commTableAdapter = New MelviZa.SalecomDsTableAdapters.sales_commTableAdapter
        Me.CommDs = New MelviZa.commDs
        Me.CommoditiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommoditiesTableAdapter = New MelviZa.commDsTableAdapters.commoditiesTableAdapter
        Me.CustomerDS = New MelviZa.customerDS
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerTableAdapter = New MelviZa.customerDSTableAdapters.customerTableAdapter
        Me.SupplierDS = New MelviZa.supplierDS
        Me.SupplierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SupplierTableAdapter = New MelviZa.supplierDSTableAdapters.supplierTableAdapter
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.ImpOptDs = New MelviZa.ImpOptDs
        Me.ImpOptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImpOptTableAdapter = New MelviZa.ImpOptDsTableAdapters.ImpOptTableAdapter
        Me.Button6 = New System.Windows.Forms.Button
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SaleDs = New MelviZa.SaleDs
        Me.PurchaseDs = New MelviZa.PurchaseDs
        Me.SalecomDs = New MelviZa.SalecomDs
        Me.PurchcomDs = New MelviZa.purchcomDs
        Me.SalesTableAdapter = New MelviZa.SaleDsTableAdapters.salesTableAdapter
        Me.PurchaseTableAdapter = New MelviZa.PurchaseDsTableAdapters.purchaseTableAdapter
        Me.SalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PurchaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalescommBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PurchasecommBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        '
        'CommDs
        '
        Me.CommDs.DataSetName = "commDs"
        Me.CommDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerDS
        '
        Me.CustomerDS.DataSetName = "customerDS"
        Me.CustomerDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SupplierDS
        '
        Me.SupplierDS.DataSetName = "supplierDS"
        Me.SupplierDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImpOptDs
        '
        Me.ImpOptDs.DataSetName = "ImpOptDs"
        Me.ImpOptDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SaleDs
        '
        Me.SaleDs.DataSetName = "SaleDs"
        Me.SaleDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PurchaseDs
        '
        Me.PurchaseDs.DataSetName = "PurchaseDs"
        Me.PurchaseDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalecomDs
        '
        Me.SalecomDs.DataSetName = "SalecomDs"
        Me.SalecomDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PurchcomDs
        '
        Me.PurchcomDs.DataSetName = "purchcomDs"
        Me.PurchcomDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Purchase_commTableAdapter
        '
        Me.Purchase_commTableAdapter.ClearBeforeFill = True
        '
        'Sales_commTableAdapter
        '
        Me.Sales_commTableAdapter.ClearBeforeFill = True
        '
        'CommoditiesBindingSource
        '
        Me.CommoditiesBindingSource.DataMember = "commodities"
        Me.CommoditiesBindingSource.DataSource = Me.CommDs
        '
        'CommoditiesTableAdapter
        '
        Me.CommoditiesTableAdapter.ClearBeforeFill = True
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "customer"
        Me.CustomerBindingSource.DataSource = Me.CustomerDS
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'SupplierBindingSource
        '
        Me.SupplierBindingSource.DataMember = "supplier"
        Me.SupplierBindingSource.DataSource = Me.SupplierDS
        '
        'SupplierTableAdapter
        '
        Me.SupplierTableAdapter.ClearBeforeFill = True
        '
        'ImpOptBindingSource
        '
        Me.ImpOptBindingSource.DataMember = "ImpOpt"
        Me.ImpOptBindingSource.DataSource = Me.ImpOptDs
        '
        'ImpOptTableAdapter
        '
        Me.ImpOptTableAdapter.ClearBeforeFill = True
        '
        'SalesTableAdapter
        '
        Me.SalesTableAdapter.ClearBeforeFill = True
        '
        'PurchaseTableAdapter
        '
        Me.PurchaseTableAdapter.ClearBeforeFill = True
        '
        'SalesBindingSource
        '
        Me.SalesBindingSource.DataMember = "sales"
        Me.SalesBindingSource.DataSource = Me.SaleDs
        '
        'PurchaseBindingSource
        '
        Me.PurchaseBindingSource.DataMember = "purchase"
        Me.PurchaseBindingSource.DataSource = Me.PurchaseDs
        '
        'SalescommBindingSource
        '
        Me.SalescommBindingSource.DataMember = "sales_comm"
        Me.SalescommBindingSource.DataSource = Me.SalecomDs
        '
        'PurchasecommBindingSource
        '
        Me.PurchasecommBindingSource.DataMember = "purchase_comm"
        Me.PurchasecommBindingSource.DataSource = Me.PurchcomDs
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Size = New System.Drawing.Size(200, 40)
        Me.Panel1.Name = "Panel1"
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(216, 8)
        Me.ComboBox2.Size = New System.Drawing.Size(180, 22)
        Me.ComboBox2.Name = "ComboBox2"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(404, 8)
        Me.TextBox1.Size = New System.Drawing.Size(180, 22)
        Me.TextBox1.Name = "TextBox1"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(592, 8)
        Me.ComboBox1.Size = New System.Drawing.Size(180, 22)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(8, 54)
        Me.Panel2.Size = New System.Drawing.Size(200, 40)
        Me.Panel2.Name = "Panel2"
        '
        'Purchase_commTableAdapter
        '
        '
        'Sales_commTableAdapter
        '
        '
        'CommDs
        '
        '
        'CommoditiesBindingSource
        '
        '
        'CommoditiesTableAdapter
        '
        '
        'CustomerDS
        '
        '
        'CustomerBindingSource
        '
        '
        'CustomerTableAdapter
        '
        '
        'SupplierDS
        '
        '
        'SupplierBindingSource
        '
        '
        'SupplierTableAdapter
        '
        '
        'OpenFileDialog1
        '
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(216, 54)
        Me.Label1.Size = New System.Drawing.Size(180, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = False
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(404, 54)
        Me.TextBox17.Size = New System.Drawing.Size(180, 22)
        Me.TextBox17.Name = "TextBox17"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(592, 54)
        Me.Label8.Size = New System.Drawing.Size(180, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = False
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(8, 100)
        Me.TextBox15.Size = New System.Drawing.Size(180, 22)
        Me.TextBox15.Name = "TextBox15"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(196, 100)
        Me.TextBox13.Size = New System.Drawing.Size(180, 22)
        Me.TextBox13.Name = "TextBox13"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(384, 100)
        Me.TextBox11.Size = New System.Drawing.Size(180, 22)
        Me.TextBox11.Name = "TextBox11"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(572, 100)
        Me.TextBox9.Size = New System.Drawing.Size(180, 22)
        Me.TextBox9.Name = "TextBox9"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(8, 128)
        Me.TextBox7.Size = New System.Drawing.Size(180, 22)
        Me.TextBox7.Name = "TextBox7"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(196, 128)
        Me.TextBox5.Size = New System.Drawing.Size(180, 22)
        Me.TextBox5.Name = "TextBox5"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(384, 128)
        Me.Label7.Size = New System.Drawing.Size(180, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(572, 128)
        Me.TextBox3.Size = New System.Drawing.Size(180, 22)
        Me.TextBox3.Name = "TextBox3"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 156)
        Me.Label6.Size = New System.Drawing.Size(180, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(196, 156)
        Me.Label9.Size = New System.Drawing.Size(180, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = False
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(384, 156)
        Me.CheckBox8.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Text = "CheckBox8"
        Me.CheckBox8.AutoSize = False
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(572, 156)
        Me.CheckBox7.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox7.AutoSize = False
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(8, 184)
        Me.CheckBox6.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.AutoSize = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(196, 184)
        Me.CheckBox5.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.AutoSize = False
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(384, 184)
        Me.CheckBox4.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.AutoSize = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(572, 184)
        Me.CheckBox3.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.AutoSize = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(8, 212)
        Me.CheckBox2.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.AutoSize = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(196, 212)
        Me.CheckBox1.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.AutoSize = False
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(384, 212)
        Me.Panel3.Size = New System.Drawing.Size(200, 40)
        Me.Panel3.Name = "Panel3"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(592, 212)
        Me.TextBox35.Size = New System.Drawing.Size(180, 22)
        Me.TextBox35.Name = "TextBox35"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(8, 258)
        Me.TextBox34.Size = New System.Drawing.Size(180, 22)
        Me.TextBox34.Name = "TextBox34"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(196, 258)
        Me.Button7.Size = New System.Drawing.Size(110, 28)
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "Button7"
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(314, 258)
        Me.CheckBox10.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Text = "CheckBox10"
        Me.CheckBox10.AutoSize = False
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(502, 258)
        Me.CheckBox9.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.AutoSize = False
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(8, 292)
        Me.CheckBox11.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Text = "CheckBox11"
        Me.CheckBox11.AutoSize = False
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(196, 292)
        Me.TextBox16.Size = New System.Drawing.Size(180, 22)
        Me.TextBox16.Name = "TextBox16"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(384, 292)
        Me.TextBox14.Size = New System.Drawing.Size(180, 22)
        Me.TextBox14.Name = "TextBox14"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(572, 292)
        Me.TextBox12.Size = New System.Drawing.Size(180, 22)
        Me.TextBox12.Name = "TextBox12"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(8, 320)
        Me.TextBox10.Size = New System.Drawing.Size(180, 22)
        Me.TextBox10.Name = "TextBox10"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(196, 320)
        Me.TextBox8.Size = New System.Drawing.Size(180, 22)
        Me.TextBox8.Name = "TextBox8"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(384, 320)
        Me.TextBox6.Size = New System.Drawing.Size(180, 22)
        Me.TextBox6.Name = "TextBox6"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(572, 320)
        Me.TextBox4.Size = New System.Drawing.Size(180, 22)
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(8, 348)
        Me.TextBox2.Size = New System.Drawing.Size(180, 22)
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(196, 348)
        Me.TextBox18.Size = New System.Drawing.Size(180, 22)
        Me.TextBox18.Name = "TextBox18"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(384, 348)
        Me.TextBox19.Size = New System.Drawing.Size(180, 22)
        Me.TextBox19.Name = "TextBox19"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(572, 348)
        Me.TextBox22.Size = New System.Drawing.Size(180, 22)
        Me.TextBox22.Name = "TextBox22"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(8, 376)
        Me.TextBox23.Size = New System.Drawing.Size(180, 22)
        Me.TextBox23.Name = "TextBox23"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(196, 376)
        Me.TextBox20.Size = New System.Drawing.Size(180, 22)
        Me.TextBox20.Name = "TextBox20"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(384, 376)
        Me.TextBox21.Size = New System.Drawing.Size(180, 22)
        Me.TextBox21.Name = "TextBox21"
        '
        'ImpOptDs
        '
        '
        'ImpOptBindingSource
        '
        '
        'ImpOptTableAdapter
        '
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(572, 376)
        Me.Button6.Size = New System.Drawing.Size(110, 28)
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "Button6"
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(8, 410)
        Me.CheckBox13.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Text = "CheckBox13"
        Me.CheckBox13.AutoSize = False
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(196, 410)
        Me.Panel4.Size = New System.Drawing.Size(200, 40)
        Me.Panel4.Name = "Panel4"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(404, 410)
        Me.Label15.Size = New System.Drawing.Size(180, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Label15"
        Me.Label15.AutoSize = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(592, 410)
        Me.Label14.Size = New System.Drawing.Size(180, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Label14"
        Me.Label14.AutoSize = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 456)
        Me.Label13.Size = New System.Drawing.Size(180, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Label13"
        Me.Label13.AutoSize = False
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(196, 456)
        Me.TextBox28.Size = New System.Drawing.Size(180, 22)
        Me.TextBox28.Name = "TextBox28"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(384, 456)
        Me.TextBox29.Size = New System.Drawing.Size(180, 22)
        Me.TextBox29.Name = "TextBox29"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(572, 456)
        Me.Label12.Size = New System.Drawing.Size(180, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Label12"
        Me.Label12.AutoSize = False
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(8, 484)
        Me.TextBox26.Size = New System.Drawing.Size(180, 22)
        Me.TextBox26.Name = "TextBox26"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(196, 484)
        Me.TextBox27.Size = New System.Drawing.Size(180, 22)
        Me.TextBox27.Name = "TextBox27"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(384, 484)
        Me.Label5.Size = New System.Drawing.Size(180, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = False
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(572, 484)
        Me.TextBox25.Size = New System.Drawing.Size(180, 22)
        Me.TextBox25.Name = "TextBox25"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(8, 512)
        Me.TextBox24.Size = New System.Drawing.Size(180, 22)
        Me.TextBox24.Name = "TextBox24"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(196, 512)
        Me.Label16.Size = New System.Drawing.Size(180, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Label16"
        Me.Label16.AutoSize = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(384, 512)
        Me.Button8.Size = New System.Drawing.Size(110, 28)
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "Button8"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(502, 512)
        Me.Button9.Size = New System.Drawing.Size(110, 28)
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Button9"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(620, 512)
        Me.Button1.Size = New System.Drawing.Size(110, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(8, 546)
        Me.Button2.Size = New System.Drawing.Size(110, 28)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(126, 546)
        Me.Button3.Size = New System.Drawing.Size(110, 28)
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Button3"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(244, 546)
        Me.Button4.Size = New System.Drawing.Size(110, 28)
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Button4"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(362, 546)
        Me.Button5.Size = New System.Drawing.Size(110, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "Button5"
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(480, 546)
        Me.CheckBox12.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Text = "CheckBox12"
        Me.CheckBox12.AutoSize = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 580)
        Me.Label3.Size = New System.Drawing.Size(180, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = False
        '
        'SaleDs
        '
        '
        'PurchaseDs
        '
        '
        'SalecomDs
        '
        '
        'PurchcomDs
        '
        '
        'SalesTableAdapter
        '
        '
        'PurchaseTableAdapter
        '
        '
        'SalesBindingSource
        '
        '
        'PurchaseBindingSource
        '
        '
        'SalescommBindingSource
        '
        '
        'PurchasecommBindingSource
        '
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.Label3)
        '
        'ImpFile
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(796, 626)
        Me.Name = "ImpFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IMPORT"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
