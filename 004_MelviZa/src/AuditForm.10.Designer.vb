Partial Class AuditForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Amt1DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amt2DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amt3DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AuditCommBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AuditCommDs As MelviZa.AuditCommDs
    Friend WithEvents AuditCommTableAdapter As MelviZa.AuditCommDsTableAdapters.AuditCommTableAdapter
    Friend WithEvents GoodsDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrdPurchDt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImpFrmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RemarkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SINoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxRtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox6 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox7 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox8 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox9 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox11 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox12 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox13 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox14 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox15 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox16 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox17 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox18 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox19 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox20 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox21 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox22 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox23 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox24 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox25 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox26 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox27 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem91 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem92 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem93 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem94 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem102 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem103 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem104 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem105 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem106 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem107 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem109 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem111 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem112 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem113 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem114 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem115 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem116 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem117 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem118 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem119 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem120 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem122 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem123 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem124 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem125 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator

    'The second part of InitializeComponent: the particulars panels (4, 6, 7, 9) and their fields,
    'the audit DataSets and their bindings.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(300, 60)
        '
        'Panel4
        '
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Visible = False
        '
        'Label40
        '
        Me.Label40.Name = "Label40"
        Me.Label40.AutoSize = False
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        '
        'Label42
        '
        Me.Label42.Name = "Label42"
        Me.Label42.AutoSize = False
        '
        'Label11
        '
        Me.Label11.Name = "Label11"
        Me.Label11.AutoSize = False
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        '
        'Label39
        '
        Me.Label39.Name = "Label39"
        Me.Label39.AutoSize = False
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        '
        'Label15
        '
        Me.Label15.Name = "Label15"
        Me.Label15.AutoSize = False
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        Me.Label12.AutoSize = False
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        '
        'Label31
        '
        Me.Label31.Name = "Label31"
        Me.Label31.AutoSize = False
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        '
        'Label14
        '
        Me.Label14.Name = "Label14"
        Me.Label14.AutoSize = False
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        Me.Label13.AutoSize = False
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        '
        'Label41
        '
        Me.Label41.Name = "Label41"
        Me.Label41.AutoSize = False
        '
        'Button3
        '
        Me.Button3.Name = "Button3"
        '
        'Button4
        '
        Me.Button4.Name = "Button4"
        '
        'Panel7
        '
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Visible = False
        '
        'Label38
        '
        Me.Label38.Name = "Label38"
        Me.Label38.AutoSize = False
        '
        'Label37
        '
        Me.Label37.Name = "Label37"
        Me.Label37.AutoSize = False
        '
        'MaskedTextBox27
        '
        Me.MaskedTextBox27.Name = "MaskedTextBox27"
        '
        'Label36
        '
        Me.Label36.Name = "Label36"
        Me.Label36.AutoSize = False
        '
        'MaskedTextBox26
        '
        Me.MaskedTextBox26.Name = "MaskedTextBox26"
        '
        'Label35
        '
        Me.Label35.Name = "Label35"
        Me.Label35.AutoSize = False
        '
        'MaskedTextBox25
        '
        Me.MaskedTextBox25.Name = "MaskedTextBox25"
        '
        'Label34
        '
        Me.Label34.Name = "Label34"
        Me.Label34.AutoSize = False
        '
        'MaskedTextBox24
        '
        Me.MaskedTextBox24.Name = "MaskedTextBox24"
        '
        'Button25
        '
        Me.Button25.Name = "Button25"
        '
        'Panel6
        '
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Visible = False
        '
        'Label26
        '
        Me.Label26.Name = "Label26"
        Me.Label26.AutoSize = False
        '
        'Label25
        '
        Me.Label25.Name = "Label25"
        Me.Label25.AutoSize = False
        '
        'Label24
        '
        Me.Label24.Name = "Label24"
        Me.Label24.AutoSize = False
        '
        'Label23
        '
        Me.Label23.Name = "Label23"
        Me.Label23.AutoSize = False
        '
        'Label22
        '
        Me.Label22.Name = "Label22"
        Me.Label22.AutoSize = False
        '
        'Label21
        '
        Me.Label21.Name = "Label21"
        Me.Label21.AutoSize = False
        '
        'Label27
        '
        Me.Label27.Name = "Label27"
        Me.Label27.AutoSize = False
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.AutoSize = False
        '
        'Label33
        '
        Me.Label33.Name = "Label33"
        Me.Label33.AutoSize = False
        '
        'MaskedTextBox23
        '
        Me.MaskedTextBox23.Name = "MaskedTextBox23"
        '
        'MaskedTextBox22
        '
        Me.MaskedTextBox22.Name = "MaskedTextBox22"
        '
        'MaskedTextBox21
        '
        Me.MaskedTextBox21.Name = "MaskedTextBox21"
        '
        'MaskedTextBox20
        '
        Me.MaskedTextBox20.Name = "MaskedTextBox20"
        '
        'MaskedTextBox19
        '
        Me.MaskedTextBox19.Name = "MaskedTextBox19"
        '
        'MaskedTextBox18
        '
        Me.MaskedTextBox18.Name = "MaskedTextBox18"
        '
        'MaskedTextBox17
        '
        Me.MaskedTextBox17.Name = "MaskedTextBox17"
        '
        'MaskedTextBox16
        '
        Me.MaskedTextBox16.Name = "MaskedTextBox16"
        '
        'MaskedTextBox15
        '
        Me.MaskedTextBox15.Name = "MaskedTextBox15"
        '
        'MaskedTextBox14
        '
        Me.MaskedTextBox14.Name = "MaskedTextBox14"
        '
        'MaskedTextBox13
        '
        Me.MaskedTextBox13.Name = "MaskedTextBox13"
        '
        'MaskedTextBox12
        '
        Me.MaskedTextBox12.Name = "MaskedTextBox12"
        '
        'MaskedTextBox11
        '
        Me.MaskedTextBox11.Name = "MaskedTextBox11"
        '
        'MaskedTextBox10
        '
        Me.MaskedTextBox10.Name = "MaskedTextBox10"
        '
        'MaskedTextBox9
        '
        Me.MaskedTextBox9.Name = "MaskedTextBox9"
        '
        'MaskedTextBox8
        '
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        '
        'MaskedTextBox6
        '
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        '
        'MaskedTextBox5
        '
        Me.MaskedTextBox5.Name = "MaskedTextBox5"
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        '
        'Label30
        '
        Me.Label30.Name = "Label30"
        Me.Label30.AutoSize = False
        '
        'Label29
        '
        Me.Label29.Name = "Label29"
        Me.Label29.AutoSize = False
        '
        'Label28
        '
        Me.Label28.Name = "Label28"
        Me.Label28.AutoSize = False
        '
        'Panel9
        '
        Me.Panel9.Location = New System.Drawing.Point(8, 670)
        Me.Panel9.Size = New System.Drawing.Size(776, 264)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 214)
        Me.CheckBox1.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.AutoSize = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(196, 214)
        Me.Button2.Size = New System.Drawing.Size(110, 28)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(314, 214)
        Me.Button1.Size = New System.Drawing.Size(110, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        '
        'DataGridView3
        '
        Me.DataGridView3.Location = New System.Drawing.Point(8, 8)
        Me.DataGridView3.Size = New System.Drawing.Size(760, 200)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SelCol, Me.Desc})
        '
        'SelCol
        '
        Me.SelCol.HeaderText = "SelCol"
        Me.SelCol.Name = "SelCol"
        '
        'Desc
        '
        Me.Desc.HeaderText = "Desc"
        Me.Desc.Name = "Desc"
        '
        'Button22
        '
        Me.Button22.Name = "Button22"
        '
        'Button19
        '
        Me.Button19.Name = "Button19"
        Me.Controls.Add(Me.Panel9)
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.TextBox15)
        Me.Panel4.Controls.Add(Me.Label42)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.TextBox14)
        Me.Panel4.Controls.Add(Me.Label39)
        Me.Panel4.Controls.Add(Me.TextBox9)
        Me.Panel4.Controls.Add(Me.MaskedTextBox1)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.TextBox8)
        Me.Panel4.Controls.Add(Me.Label31)
        Me.Panel4.Controls.Add(Me.MaskedTextBox2)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.TextBox7)
        Me.Panel4.Controls.Add(Me.Label41)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel7.Controls.Add(Me.Label38)
        Me.Panel7.Controls.Add(Me.Label37)
        Me.Panel7.Controls.Add(Me.MaskedTextBox27)
        Me.Panel7.Controls.Add(Me.Label36)
        Me.Panel7.Controls.Add(Me.MaskedTextBox26)
        Me.Panel7.Controls.Add(Me.Label35)
        Me.Panel7.Controls.Add(Me.MaskedTextBox25)
        Me.Panel7.Controls.Add(Me.Label34)
        Me.Panel7.Controls.Add(Me.MaskedTextBox24)
        Me.Panel7.Controls.Add(Me.Button25)
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Controls.Add(Me.Label24)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.Label27)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.Label33)
        Me.Panel6.Controls.Add(Me.MaskedTextBox23)
        Me.Panel6.Controls.Add(Me.MaskedTextBox22)
        Me.Panel6.Controls.Add(Me.MaskedTextBox21)
        Me.Panel6.Controls.Add(Me.MaskedTextBox20)
        Me.Panel6.Controls.Add(Me.MaskedTextBox19)
        Me.Panel6.Controls.Add(Me.MaskedTextBox18)
        Me.Panel6.Controls.Add(Me.MaskedTextBox17)
        Me.Panel6.Controls.Add(Me.MaskedTextBox16)
        Me.Panel6.Controls.Add(Me.MaskedTextBox15)
        Me.Panel6.Controls.Add(Me.MaskedTextBox14)
        Me.Panel6.Controls.Add(Me.MaskedTextBox13)
        Me.Panel6.Controls.Add(Me.MaskedTextBox12)
        Me.Panel6.Controls.Add(Me.MaskedTextBox11)
        Me.Panel6.Controls.Add(Me.MaskedTextBox10)
        Me.Panel6.Controls.Add(Me.MaskedTextBox9)
        Me.Panel6.Controls.Add(Me.MaskedTextBox8)
        Me.Panel6.Controls.Add(Me.MaskedTextBox7)
        Me.Panel6.Controls.Add(Me.MaskedTextBox6)
        Me.Panel6.Controls.Add(Me.MaskedTextBox5)
        Me.Panel6.Controls.Add(Me.MaskedTextBox4)
        Me.Panel6.Controls.Add(Me.MaskedTextBox3)
        Me.Panel6.Controls.Add(Me.Label30)
        Me.Panel6.Controls.Add(Me.Label29)
        Me.Panel6.Controls.Add(Me.Label28)
        Me.Panel9.Controls.Add(Me.CheckBox1)
        Me.Panel9.Controls.Add(Me.Button2)
        Me.Panel9.Controls.Add(Me.Button1)
        Me.Panel9.Controls.Add(Me.DataGridView3)
        Me.Panel9.Location = New System.Drawing.Point(10, 60)
        '
        'Panel8: Form 217's own page (AUDIT REPORT). First the records relied on and the auditor (Panel4) beside
        'the major changes (Panel5); F9 NEXT shows the summary of tax (Panel6) and the advice (Panel7).
        '
        Me.Panel8.Location = New System.Drawing.Point(0, 57)
        Me.Panel8.Size = New System.Drawing.Size(798, 476)
        Me.Panel8.Visible = False
        Me.Panel8.Controls.Add(Me.Panel4)
        Me.Panel8.Controls.Add(Me.Panel5)
        Me.Panel8.Controls.Add(Me.Panel6)
        Me.Panel8.Controls.Add(Me.Panel7)
        Me.Panel8.Controls.Add(Me.Button19)
        Me.Panel8.Controls.Add(Me.Button22)
        Me.Panel4.SetBounds(8, 9, 395, 410)
        Me.Label31.SetBounds(0, 0, 393, 30)
        Me.Label31.Text = "Records relied on"
        Me.Label11.SetBounds(8, 36, 375, 16)
        Me.Label11.Text = "2.1 Book of Accounts for the year ended"
        Me.MaskedTextBox1.Mask = "00/00/0000"
        Me.MaskedTextBox1.SetBounds(8, 54, 100, 20)
        Me.Label12.SetBounds(8, 80, 375, 16)
        Me.Label12.Text = "2.2 Profit && Loss Account and Balance Sheet for the year ended"
        Me.MaskedTextBox2.Mask = "00/00/0000"
        Me.MaskedTextBox2.SetBounds(8, 98, 100, 20)
        Me.Label13.SetBounds(8, 126, 280, 16)
        Me.Label13.Text = "2.3 Records/Registers verified"
        Me.Button3.SetBounds(290, 122, 95, 22)
        Me.Button3.Text = "LIST"
        Me.TextBox7.SetBounds(8, 146, 377, 20)
        Me.Label14.SetBounds(8, 174, 280, 16)
        Me.Label14.Text = "2.4 Other records relied on"
        Me.Button4.SetBounds(290, 170, 95, 22)
        Me.Button4.Text = "LIST"
        Me.TextBox8.SetBounds(8, 194, 377, 20)
        Me.Label15.SetBounds(8, 222, 375, 16)
        Me.Label15.Text = "2.5 Other records relied on"
        Me.TextBox9.SetBounds(8, 240, 377, 20)
        Me.Label39.SetBounds(0, 276, 393, 26)
        Me.Label39.Text = "Auditor"
        Me.Label40.SetBounds(8, 308, 375, 16)
        Me.Label40.Text = "Name of the auditor"
        Me.TextBox14.SetBounds(8, 326, 377, 20)
        Me.Label41.SetBounds(8, 354, 375, 16)
        Me.Label41.Text = "Enrolment/Membership No."
        Me.TextBox15.SetBounds(8, 372, 200, 20)
        Me.Label42.SetBounds(214, 374, 170, 16)
        Me.Label42.Text = ""
        Me.Panel5.Visible = False
        Me.Label16.SetBounds(36, 41, 300, 16)
        Me.Label16.Text = "3.1 Changes in the business status"
        Me.TextBox10.Multiline = True
        Me.TextBox10.SetBounds(36, 59, 300, 60)
        Me.Label17.SetBounds(36, 119, 300, 16)
        Me.Label17.Text = "3.2 Changes in the method of valuation of stock"
        Me.TextBox11.Multiline = True
        Me.TextBox11.SetBounds(36, 137, 300, 60)
        Me.Label18.SetBounds(36, 197, 300, 16)
        Me.Label18.Text = "3.3 Changes in the accounting system"
        Me.TextBox12.Multiline = True
        Me.TextBox12.SetBounds(36, 215, 300, 60)
        Me.Label19.SetBounds(36, 275, 300, 16)
        Me.Label19.Text = "3.4 Other changes"
        Me.TextBox13.Location = New System.Drawing.Point(36, 293)
        Me.Panel6.SetBounds(8, 9, 780, 250)
        Me.Label30.SetBounds(0, 0, 778, 26)
        Me.Label30.Text = "4. Summary of the additional tax liability and/or additional refund"
        Me.Label33.SetBounds(8, 30, 385, 30)
        Me.Label33.Text = "Particulars"
        Me.Label27.SetBounds(400, 30, 110, 30)
        Me.Label27.Text = "Amount as per return (Rs.)"
        Me.Label28.SetBounds(520, 30, 110, 30)
        Me.Label28.Text = "Amount determined (Rs.)"
        Me.Label29.SetBounds(640, 30, 110, 30)
        Me.Label29.Text = "Difference (Rs.)"
        Dim Summary() As Label = {Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26}
        Dim Figures() As MaskedTextBox = {Me.MaskedTextBox3, Me.MaskedTextBox4, Me.MaskedTextBox5, Me.MaskedTextBox6, Me.MaskedTextBox7, Me.MaskedTextBox8, _
            Me.MaskedTextBox9, Me.MaskedTextBox10, Me.MaskedTextBox11, Me.MaskedTextBox12, Me.MaskedTextBox13, Me.MaskedTextBox14, _
            Me.MaskedTextBox15, Me.MaskedTextBox16, Me.MaskedTextBox17, Me.MaskedTextBox18, Me.MaskedTextBox19, Me.MaskedTextBox20, _
            Me.MaskedTextBox21, Me.MaskedTextBox22, Me.MaskedTextBox23}
        Dim Items() As String = {"4.1 Value Added Tax payable", "4.2 Input Tax Credit claimed u/s 11", "4.3 Input Tax Credit claimed u/s 12", _
            "4.4 Refund/Carried forward of Input Tax Credit as claimed", "4.5 Computation of incentive benefits claimed", _
            "4.6 Tax payable under C.S.T. Act, 1956", "4.7 Any Other (Please Specify)"}
        For Row As Integer = 0 To 6
            Summary(Row).SetBounds(8, 66 + 24 * Row, 385, 20)
            Summary(Row).Text = Items(Row)
            For Col As Integer = 0 To 2
                Figures(3 * Row + Col).SetBounds(400 + 120 * Col, 64 + 24 * Row, 110, 20)
            Next
        Next
        Me.Panel7.SetBounds(8, 265, 780, 150)
        Me.Label38.SetBounds(0, 0, 778, 26)
        Me.Label38.Text = "5. The dealer has been advised to"
        Me.Label34.SetBounds(8, 34, 500, 20)
        Me.Label34.Text = "(i) Pay differential tax liability of Rs."
        Me.MaskedTextBox24.SetBounds(520, 32, 120, 20)
        Me.Label35.SetBounds(8, 60, 500, 20)
        Me.Label35.Text = "(ii) Pay interest liability upto the time of payment"
        Me.MaskedTextBox25.SetBounds(520, 58, 120, 20)
        Me.Label36.SetBounds(8, 86, 500, 20)
        Me.Label36.Text = "(iii) Claim additional refund of Rs."
        Me.MaskedTextBox26.SetBounds(520, 84, 120, 20)
        Me.Label37.SetBounds(8, 112, 500, 20)
        Me.Label37.Text = "(iv) Correct opening/closing balance of incentive benefits of Rs."
        Me.MaskedTextBox27.SetBounds(520, 110, 120, 20)
        Me.Button25.SetBounds(660, 106, 110, 28)
        Me.Button25.Text = "NOTES"
        '
        'AuditDs
        '
        Me.AuditDs.DataSetName = "AuditDs"
        Me.AuditDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuditCommDs
        '
        Me.AuditCommDs.DataSetName = "AuditCommDs"
        Me.AuditCommDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuditBindingSource
        '
        Me.AuditBindingSource.DataMember = "Audit"
        Me.AuditBindingSource.DataSource = Me.AuditDs
        '
        'AuditCommBindingSource
        '
        Me.AuditCommBindingSource.DataMember = "AuditComm"
        Me.AuditCommBindingSource.DataSource = Me.AuditCommDs
        '
        'AuditTableAdapter
        '
        Me.AuditTableAdapter.ClearBeforeFill = True
        '
        'AuditCommTableAdapter
        '
        Me.AuditCommTableAdapter.ClearBeforeFill = True
    End Sub
End Class
