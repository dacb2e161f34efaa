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
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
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
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(620, 24)
        Me.Label1.Text = "IMPORT OF SALES / PURCHASE FROM A"
        Me.Label1.AutoSize = False
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(8, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(620, 300)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Text = "IMPORT OF"
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(140, 16)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 22)
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.Text = "FILE"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(140, 52)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(300, 22)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "MONTH"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(140, 88)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 22)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"PURCHASE", "SALES"})
        Me.ComboBox1.Items.AddRange(New Object() {"April", "May", "June", "July", "August", "September", "October", "November", "December", "January", "February", "March"})
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(448, 51)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 26)
        Me.Button1.Text = "BROWSE..."
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(140, 124)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(400, 22)
        Me.CheckBox12.Text = "DELETE THE PERIOD'S OLD RECORDS FIRST"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(16, 240)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(130, 30)
        Me.Button4.Text = "SETUP (F2)"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(164, 240)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(130, 30)
        Me.Button5.Text = "VIEW (F8)"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(312, 240)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 30)
        Me.Button2.Text = "IMPORT (F10)"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(460, 240)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 30)
        Me.Button3.Text = "CLOSE (Esc)"
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(8, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(620, 440)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(240, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 20)
        Me.Label6.Text = "FROM POSITION"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(240, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 20)
        Me.Label8.Text = "COLUMN NO."
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(240, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 20)
        Me.Label9.Text = "FIELD NAME"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(360, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 20)
        Me.Label7.Text = "LENGTH"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(16, 32)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox1.Text = "INVOICE NO."
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(240, 32)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(110, 22)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(360, 32)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(60, 22)
        Me.TextBox3.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(16, 58)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox2.Text = "DATE"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(240, 58)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(110, 22)
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(360, 58)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(60, 22)
        Me.TextBox5.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(16, 84)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox3.Text = "PARTY NAME"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(240, 84)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(110, 22)
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(360, 84)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(60, 22)
        Me.TextBox7.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(16, 110)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox4.Text = "R.C. NO."
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(240, 110)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(110, 22)
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(360, 110)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(60, 22)
        Me.TextBox9.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(16, 136)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox5.Text = "GOODS"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(240, 136)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(110, 22)
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(360, 136)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(60, 22)
        Me.TextBox11.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(16, 162)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox6.Text = "VALUE OF GOODS"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(240, 162)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(110, 22)
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(360, 162)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(60, 22)
        Me.TextBox13.Visible = False
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(16, 188)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox7.Text = "TAX"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(240, 188)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(110, 22)
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(360, 188)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(60, 22)
        Me.TextBox15.Visible = False
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(16, 214)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox8.Text = "TOTAL"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(240, 214)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(110, 22)
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(360, 214)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(60, 22)
        Me.TextBox17.Visible = False
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(16, 240)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox9.Text = "TAX (2)"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(240, 240)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(110, 22)
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(360, 240)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(60, 22)
        Me.TextBox19.Visible = False
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(16, 266)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox10.Text = "TAX (3)"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(240, 266)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(110, 22)
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(360, 266)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(60, 22)
        Me.TextBox21.Visible = False
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(16, 292)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(200, 22)
        Me.CheckBox11.Text = "TAX (4)"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(240, 292)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(110, 22)
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(360, 292)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(60, 22)
        Me.TextBox23.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(16, 322)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(420, 60)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(0, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(220, 20)
        Me.Label10.Text = "FIRST DATA LINE"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(224, 2)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(60, 22)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(0, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(220, 20)
        Me.Label11.Text = "LINES LEFT OUT AT THE END"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(224, 30)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(60, 22)
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(16, 390)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(130, 30)
        Me.Button9.Text = "DATE FORMAT"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(164, 390)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(130, 30)
        Me.Button6.Text = "EDIT FILE (F5)"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(312, 390)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(130, 30)
        Me.Button7.Text = "SAVE (F6)"
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(150, 120)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(340, 200)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(320, 20)
        Me.Label16.Text = "DATE OF THE FILE AS DAY / MONTH / YEAR"
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(320, 22)
        Me.CheckBox13.Text = "TAKE THE DATE FROM THESE PARTS"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(120, 60)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 20)
        Me.Label14.Text = "POSITION"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(220, 60)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 20)
        Me.Label15.Text = "LENGTH"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.Text = "DAY"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(120, 84)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(80, 22)
        Me.TextBox24.Enabled = False
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(220, 84)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(80, 22)
        Me.TextBox25.Enabled = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 115)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.Text = "MONTH"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(120, 112)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(80, 22)
        Me.TextBox26.Enabled = False
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(220, 112)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(80, 22)
        Me.TextBox27.Enabled = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 143)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.Text = "YEAR"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(120, 140)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(80, 22)
        Me.TextBox28.Enabled = False
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(220, 140)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(80, 22)
        Me.TextBox29.Enabled = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(8, 172)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 28)
        Me.Button8.Text = "OK"
        '
        'OpenFileDialog1
        '
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.TextBox34)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.TextBox35)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.CheckBox13)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.TextBox24)
        Me.Panel4.Controls.Add(Me.TextBox25)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.TextBox26)
        Me.Panel4.Controls.Add(Me.TextBox27)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.TextBox28)
        Me.Panel4.Controls.Add(Me.TextBox29)
        Me.Panel4.Controls.Add(Me.Button8)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Controls.Add(Me.TextBox4)
        Me.Panel2.Controls.Add(Me.TextBox5)
        Me.Panel2.Controls.Add(Me.CheckBox3)
        Me.Panel2.Controls.Add(Me.TextBox6)
        Me.Panel2.Controls.Add(Me.TextBox7)
        Me.Panel2.Controls.Add(Me.CheckBox4)
        Me.Panel2.Controls.Add(Me.TextBox8)
        Me.Panel2.Controls.Add(Me.TextBox9)
        Me.Panel2.Controls.Add(Me.CheckBox5)
        Me.Panel2.Controls.Add(Me.TextBox10)
        Me.Panel2.Controls.Add(Me.TextBox11)
        Me.Panel2.Controls.Add(Me.CheckBox6)
        Me.Panel2.Controls.Add(Me.TextBox12)
        Me.Panel2.Controls.Add(Me.TextBox13)
        Me.Panel2.Controls.Add(Me.CheckBox7)
        Me.Panel2.Controls.Add(Me.TextBox14)
        Me.Panel2.Controls.Add(Me.TextBox15)
        Me.Panel2.Controls.Add(Me.CheckBox8)
        Me.Panel2.Controls.Add(Me.TextBox16)
        Me.Panel2.Controls.Add(Me.TextBox17)
        Me.Panel2.Controls.Add(Me.CheckBox9)
        Me.Panel2.Controls.Add(Me.TextBox18)
        Me.Panel2.Controls.Add(Me.TextBox19)
        Me.Panel2.Controls.Add(Me.CheckBox10)
        Me.Panel2.Controls.Add(Me.TextBox20)
        Me.Panel2.Controls.Add(Me.TextBox21)
        Me.Panel2.Controls.Add(Me.CheckBox11)
        Me.Panel2.Controls.Add(Me.TextBox22)
        Me.Panel2.Controls.Add(Me.TextBox23)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CheckBox12)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        '
        'ImpFile
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(640, 490)
        Me.KeyPreview = True
        Me.Name = "ImpFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IMPORT"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
