<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dealhelp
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtdeal = New System.Windows.Forms.TextBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.AnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TinnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AssessesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assessesds = New MelviZa.Assessesds
        Me.AssessesTableAdapter = New MelviZa.AssessesdsTableAdapters.AssessesTableAdapter
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssessesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assessesds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 309)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Dealer Name"
        '
        'txtdeal
        '
        Me.txtdeal.Location = New System.Drawing.Point(83, 306)
        Me.txtdeal.Name = "txtdeal"
        Me.txtdeal.Size = New System.Drawing.Size(255, 20)
        Me.txtdeal.TabIndex = 3
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AnameDataGridViewTextBoxColumn, Me.TinnoDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.IdDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.AssessesBindingSource
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(2, 27)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(508, 273)
        Me.DataGridView1.TabIndex = 5
        '
        'AnameDataGridViewTextBoxColumn
        '
        Me.AnameDataGridViewTextBoxColumn.DataPropertyName = "Aname"
        Me.AnameDataGridViewTextBoxColumn.HeaderText = "DEALER NAME"
        Me.AnameDataGridViewTextBoxColumn.Name = "AnameDataGridViewTextBoxColumn"
        Me.AnameDataGridViewTextBoxColumn.Width = 225
        '
        'TinnoDataGridViewTextBoxColumn
        '
        Me.TinnoDataGridViewTextBoxColumn.DataPropertyName = "Tinno"
        Me.TinnoDataGridViewTextBoxColumn.HeaderText = "TIN NO."
        Me.TinnoDataGridViewTextBoxColumn.Name = "TinnoDataGridViewTextBoxColumn"
        Me.TinnoDataGridViewTextBoxColumn.Width = 80
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "STATUS"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.Width = 120
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Width = 40
        '
        'AssessesBindingSource
        '
        Me.AssessesBindingSource.DataMember = "Assesses"
        Me.AssessesBindingSource.DataSource = Me.Assessesds
        '
        'Assessesds
        '
        Me.Assessesds.DataSetName = "Assessesds"
        Me.Assessesds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AssessesTableAdapter
        '
        Me.AssessesTableAdapter.ClearBeforeFill = True
        '
        'dealhelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(513, 335)
        Me.ControlBox = False
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtdeal)
        Me.Location = New System.Drawing.Point(275, 210)
        Me.Name = "dealhelp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssessesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assessesds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtdeal As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Assessesds As MelviZa.Assessesds
    Friend WithEvents AssessesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AssessesTableAdapter As MelviZa.AssessesdsTableAdapters.AssessesTableAdapter
    Friend WithEvents AnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TinnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
