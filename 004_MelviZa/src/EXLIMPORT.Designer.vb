<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EXLIMPORT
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
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaleDs1 = New MelviZa.SaleDs
        Me.SalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesTableAdapter = New MelviZa.SaleDsTableAdapters.salesTableAdapter
        Me.SalecomDs = New MelviZa.SalecomDs
        Me.SalescommBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sales_commTableAdapter = New MelviZa.SalecomDsTableAdapters.sales_commTableAdapter
        Me.CommDs = New MelviZa.commDs
        Me.CommoditiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommoditiesTableAdapter = New MelviZa.commDsTableAdapters.commoditiesTableAdapter
        Me.CustomerDS = New MelviZa.customerDS
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerTableAdapter = New MelviZa.customerDSTableAdapters.customerTableAdapter
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.PurchaseDs = New MelviZa.PurchaseDs
        Me.PurchaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PurchaseTableAdapter = New MelviZa.PurchaseDsTableAdapters.purchaseTableAdapter
        Me.PurchcomDs = New MelviZa.purchcomDs
        Me.PurchasecommBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Purchase_commTableAdapter = New MelviZa.purchcomDsTableAdapters.purchase_commTableAdapter
        Me.SupplierDS = New MelviZa.supplierDS
        Me.SupplierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SupplierTableAdapter = New MelviZa.supplierDSTableAdapters.supplierTableAdapter
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        CType(Me.SaleDs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalecomDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalescommBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommoditiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchcomDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchasecommBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(290, 212)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(140, 52)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "&PROCEED >>"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Bisque
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.DarkRed
        Me.Button1.Location = New System.Drawing.Point(370, 171)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 24)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Browse"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(30, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 18)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Excel File Name"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(33, 171)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(331, 21)
        Me.TextBox1.TabIndex = 1
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'SaleDs1
        '
        Me.SaleDs1.DataSetName = "SaleDs"
        Me.SaleDs1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalesBindingSource
        '
        Me.SalesBindingSource.DataMember = "sales"
        Me.SalesBindingSource.DataSource = Me.SaleDs1
        '
        'SalesTableAdapter
        '
        Me.SalesTableAdapter.ClearBeforeFill = True
        '
        'SalecomDs
        '
        Me.SalecomDs.DataSetName = "SalecomDs"
        Me.SalecomDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalescommBindingSource
        '
        Me.SalescommBindingSource.DataMember = "sales_comm"
        Me.SalescommBindingSource.DataSource = Me.SalecomDs
        '
        'Sales_commTableAdapter
        '
        Me.Sales_commTableAdapter.ClearBeforeFill = True
        '
        'CommDs
        '
        Me.CommDs.DataSetName = "commDs"
        Me.CommDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'CustomerDS
        '
        Me.CustomerDS.DataSetName = "customerDS"
        Me.CustomerDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(30, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 18)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "DATA"
        '
        'ComboBox2
        '
        Me.ComboBox2.AllowDrop = True
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"PURCHASE", "SALES"})
        Me.ComboBox2.Location = New System.Drawing.Point(128, 72)
        Me.ComboBox2.MaxDropDownItems = 2
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(141, 26)
        Me.ComboBox2.TabIndex = 0
        '
        'PurchaseDs
        '
        Me.PurchaseDs.DataSetName = "PurchaseDs"
        Me.PurchaseDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PurchaseBindingSource
        '
        Me.PurchaseBindingSource.DataMember = "purchase"
        Me.PurchaseBindingSource.DataSource = Me.PurchaseDs
        '
        'PurchaseTableAdapter
        '
        Me.PurchaseTableAdapter.ClearBeforeFill = True
        '
        'PurchcomDs
        '
        Me.PurchcomDs.DataSetName = "purchcomDs"
        Me.PurchcomDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PurchasecommBindingSource
        '
        Me.PurchasecommBindingSource.DataMember = "purchase_comm"
        Me.PurchasecommBindingSource.DataSource = Me.PurchcomDs
        '
        'Purchase_commTableAdapter
        '
        Me.Purchase_commTableAdapter.ClearBeforeFill = True
        '
        'SupplierDS
        '
        Me.SupplierDS.DataSetName = "supplierDS"
        Me.SupplierDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightCoral
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(-1, -1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(453, 49)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "DATA IMPORT"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 18)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Month"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"APRIL", "MAY", "JUNE", "JULY", "AUGUST", "SEPTEMBER", "OCTOBER", "NOVEMBER", "DECEMBER", "JANUARY", "FEBRUARY", "MARCH"})
        Me.ComboBox1.Location = New System.Drawing.Point(128, 110)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(141, 26)
        Me.ComboBox1.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.LightCoral
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(333, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 16)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "(from Govt.  format)"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Red
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(417, -1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(35, 24)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "X"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'EXLIMPORT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Linen
        Me.ClientSize = New System.Drawing.Size(451, 278)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "EXLIMPORT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.SaleDs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalecomDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalescommBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommoditiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchcomDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchasecommBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaleDs1 As MelviZa.SaleDs
    Friend WithEvents SalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesTableAdapter As MelviZa.SaleDsTableAdapters.salesTableAdapter
    Friend WithEvents SalecomDs As MelviZa.SalecomDs
    Friend WithEvents SalescommBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sales_commTableAdapter As MelviZa.SalecomDsTableAdapters.sales_commTableAdapter
    Friend WithEvents CommDs As MelviZa.commDs
    Friend WithEvents CommoditiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommoditiesTableAdapter As MelviZa.commDsTableAdapters.commoditiesTableAdapter
    Friend WithEvents CustomerDS As MelviZa.customerDS
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTableAdapter As MelviZa.customerDSTableAdapters.customerTableAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents PurchaseDs As MelviZa.PurchaseDs
    Friend WithEvents PurchaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PurchaseTableAdapter As MelviZa.PurchaseDsTableAdapters.purchaseTableAdapter
    Friend WithEvents PurchcomDs As MelviZa.purchcomDs
    Friend WithEvents PurchasecommBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Purchase_commTableAdapter As MelviZa.purchcomDsTableAdapters.purchase_commTableAdapter
    Friend WithEvents SupplierDS As MelviZa.supplierDS
    Friend WithEvents SupplierBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SupplierTableAdapter As MelviZa.supplierDSTableAdapters.supplierTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
