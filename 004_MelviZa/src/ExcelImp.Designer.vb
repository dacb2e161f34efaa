<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExcelImp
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
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.SalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaleDs = New MelviZa.SaleDs
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDS = New MelviZa.customerDS
        Me.SalescommBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalecomDs = New MelviZa.SalecomDs
        Me.SalesTableAdapter = New MelviZa.SaleDsTableAdapters.salesTableAdapter
        Me.CustomerTableAdapter = New MelviZa.customerDSTableAdapters.customerTableAdapter
        Me.Sales_commTableAdapter = New MelviZa.SalecomDsTableAdapters.sales_commTableAdapter
        Me.PurchaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PurchaseDs = New MelviZa.PurchaseDs
        Me.SupplierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SupplierDS = New MelviZa.supplierDS
        Me.PurchasecommBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PurchcomDs = New MelviZa.purchcomDs
        Me.PurchaseTableAdapter = New MelviZa.PurchaseDsTableAdapters.purchaseTableAdapter
        Me.SupplierTableAdapter = New MelviZa.supplierDSTableAdapters.supplierTableAdapter
        Me.Purchase_commTableAdapter = New MelviZa.purchcomDsTableAdapters.purchase_commTableAdapter
        Me.CommoditiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommDs = New MelviZa.commDs
        Me.CommoditiesTableAdapter = New MelviZa.commDsTableAdapters.commoditiesTableAdapter
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        CType(Me.SalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalescommBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalecomDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchasecommBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchcomDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommoditiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommDs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"APRIL", "MAY", "JUNE", "JULY", "AUGUST", "SEPTEMBER", "OCTOBER", "NOVEMBER", "DECEMBER", "JANUARY", "FEBRUARY", "MARCH"})
        Me.ComboBox1.Location = New System.Drawing.Point(110, 91)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(141, 26)
        Me.ComboBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "MONTH"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(25, 148)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(333, 24)
        Me.TextBox1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Excel File Name"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(364, 148)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 24)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Browse"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(276, 185)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(138, 56)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "PROCEED >>"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightCoral
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(-1, -1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(428, 41)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "DATA IMPORT"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(22, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "DATA"
        '
        'ComboBox2
        '
        Me.ComboBox2.AllowDrop = True
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"PURCHASE", "SALES"})
        Me.ComboBox2.Location = New System.Drawing.Point(110, 54)
        Me.ComboBox2.MaxDropDownItems = 2
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 26)
        Me.ComboBox2.TabIndex = 0
        '
        'SalesBindingSource
        '
        Me.SalesBindingSource.DataMember = "sales"
        Me.SalesBindingSource.DataSource = Me.SaleDs
        '
        'SaleDs
        '
        Me.SaleDs.DataSetName = "SaleDs"
        Me.SaleDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "customer"
        Me.CustomerBindingSource.DataSource = Me.CustomerDS
        '
        'CustomerDS
        '
        Me.CustomerDS.DataSetName = "customerDS"
        Me.CustomerDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalescommBindingSource
        '
        Me.SalescommBindingSource.DataMember = "sales_comm"
        Me.SalescommBindingSource.DataSource = Me.SalecomDs
        '
        'SalecomDs
        '
        Me.SalecomDs.DataSetName = "SalecomDs"
        Me.SalecomDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalesTableAdapter
        '
        Me.SalesTableAdapter.ClearBeforeFill = True
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'Sales_commTableAdapter
        '
        Me.Sales_commTableAdapter.ClearBeforeFill = True
        '
        'PurchaseBindingSource
        '
        Me.PurchaseBindingSource.DataMember = "purchase"
        Me.PurchaseBindingSource.DataSource = Me.PurchaseDs
        '
        'PurchaseDs
        '
        Me.PurchaseDs.DataSetName = "PurchaseDs"
        Me.PurchaseDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SupplierBindingSource
        '
        Me.SupplierBindingSource.DataMember = "supplier"
        Me.SupplierBindingSource.DataSource = Me.SupplierDS
        '
        'SupplierDS
        '
        Me.SupplierDS.DataSetName = "supplierDS"
        Me.SupplierDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PurchasecommBindingSource
        '
        Me.PurchasecommBindingSource.DataMember = "purchase_comm"
        Me.PurchasecommBindingSource.DataSource = Me.PurchcomDs
        '
        'PurchcomDs
        '
        Me.PurchcomDs.DataSetName = "purchcomDs"
        Me.PurchcomDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PurchaseTableAdapter
        '
        Me.PurchaseTableAdapter.ClearBeforeFill = True
        '
        'SupplierTableAdapter
        '
        Me.SupplierTableAdapter.ClearBeforeFill = True
        '
        'Purchase_commTableAdapter
        '
        Me.Purchase_commTableAdapter.ClearBeforeFill = True
        '
        'CommoditiesBindingSource
        '
        Me.CommoditiesBindingSource.DataMember = "commodities"
        Me.CommoditiesBindingSource.DataSource = Me.CommDs
        '
        'CommDs
        '
        Me.CommDs.DataSetName = "commDs"
        Me.CommDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CommoditiesTableAdapter
        '
        Me.CommoditiesTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(293, 199)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 22)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Please Wait"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.LightCoral
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(300, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 12)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "(from MELVIZA excel sheet)"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Red
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(401, -2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 22)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "X"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ExcelImp
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(426, 253)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ExcelImp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.SalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalescommBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalecomDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchasecommBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchcomDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommoditiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommDs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents SalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerDS As MelviZa.customerDS
    Friend WithEvents SalescommBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalecomDs As MelviZa.SalecomDs
    Friend WithEvents SalesTableAdapter As MelviZa.SaleDsTableAdapters.salesTableAdapter
    Friend WithEvents CustomerTableAdapter As MelviZa.customerDSTableAdapters.customerTableAdapter
    Friend WithEvents Sales_commTableAdapter As MelviZa.SalecomDsTableAdapters.sales_commTableAdapter
    Friend WithEvents PurchaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PurchaseDs As MelviZa.PurchaseDs
    Friend WithEvents SupplierBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SupplierDS As MelviZa.supplierDS
    Friend WithEvents PurchasecommBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PurchcomDs As MelviZa.purchcomDs
    Friend WithEvents PurchaseTableAdapter As MelviZa.PurchaseDsTableAdapters.purchaseTableAdapter
    Friend WithEvents SupplierTableAdapter As MelviZa.supplierDSTableAdapters.supplierTableAdapter
    Friend WithEvents Purchase_commTableAdapter As MelviZa.purchcomDsTableAdapters.purchase_commTableAdapter
    Friend WithEvents CommoditiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommDs As MelviZa.commDs
    Friend WithEvents CommoditiesTableAdapter As MelviZa.commDsTableAdapters.commoditiesTableAdapter
    Friend WithEvents SaleDs As MelviZa.SaleDs
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
