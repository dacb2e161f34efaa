Partial Class Assessessel
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.MaskedTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.AOWNER = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.POWNER = New System.Windows.Forms.Panel
        Me.Vlable = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label62 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Datetb2 = New System.Windows.Forms.MaskedTextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Datetb1 = New System.Windows.Forms.MaskedTextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.MaskedTextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Date1 = New System.Windows.Forms.DateTimePicker
        Me.Date2 = New System.Windows.Forms.DateTimePicker
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Vpanel = New System.Windows.Forms.Panel
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.TextBox55 = New System.Windows.Forms.MaskedTextBox
        Me.TextBox45 = New System.Windows.Forms.MaskedTextBox
        Me.con = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colname = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.val = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FilenoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TinnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RETTYPE1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TindateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CstnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MobileDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.juris = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CstdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lumpsum = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.dealer = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Assessesds = New MelviZa.Assessesds
        Me.AssessesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AssessesTableAdapter = New MelviZa.AssessesdsTableAdapters.AssessesTableAdapter
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Cachedcrtcancel1 = New MelviZa.Cachedcrtcancel
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Fyear = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button7 = New System.Windows.Forms.Button
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.grid1 = New System.Windows.Forms.DataGridView
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.grid10 = New System.Windows.Forms.DataGridView
        Me.QuerydsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Queryds = New MelviZa.queryds
        Me.SetquaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SetquaryTableAdapter = New MelviZa.querydsTableAdapters.setquaryTableAdapter
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label40 = New System.Windows.Forms.Label
        Me.rettxtbx = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.WorkDs = New MelviZa.workDs
        Me.WorkdoneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorkdoneTableAdapter = New MelviZa.workDsTableAdapters.workdoneTableAdapter
        Me.UserControl11 = New EscapeSeq.UserControl1
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label47 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        '
        'Assessesds
        '
        Me.Assessesds.DataSetName = "Assessesds"
        Me.Assessesds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Queryds
        '
        Me.Queryds.DataSetName = "queryds"
        Me.Queryds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WorkDs
        '
        Me.WorkDs.DataSetName = "workDs"
        Me.WorkDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AssessesBindingSource
        '
        Me.AssessesBindingSource.DataMember = "Assesses"
        Me.AssessesBindingSource.DataSource = Me.Assessesds
        '
        'AssessesTableAdapter
        '
        Me.AssessesTableAdapter.ClearBeforeFill = True
        '
        'QuerydsBindingSource
        '
        '
        'SetquaryBindingSource
        '
        Me.SetquaryBindingSource.DataMember = "setquary"
        Me.SetquaryBindingSource.DataSource = Me.Queryds
        '
        'SetquaryTableAdapter
        '
        Me.SetquaryTableAdapter.ClearBeforeFill = True
        '
        'WorkdoneBindingSource
        '
        Me.WorkdoneBindingSource.DataMember = "workdone"
        Me.WorkdoneBindingSource.DataSource = Me.WorkDs
        '
        'WorkdoneTableAdapter
        '
        Me.WorkdoneTableAdapter.ClearBeforeFill = True
        Me.SuspendLayout()
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(8, 1120)
        Me.ComboBox2.Size = New System.Drawing.Size(180, 22)
        Me.ComboBox2.Name = "ComboBox2"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(196, 1120)
        Me.ComboBox1.Size = New System.Drawing.Size(180, 22)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(384, 1120)
        Me.TextBox13.Size = New System.Drawing.Size(180, 22)
        Me.TextBox13.Name = "TextBox13"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(572, 1120)
        Me.Label13.Size = New System.Drawing.Size(180, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Label13"
        Me.Label13.AutoSize = False
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(8, 1148)
        Me.TextBox11.Size = New System.Drawing.Size(180, 22)
        Me.TextBox11.Name = "TextBox11"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(196, 1148)
        Me.Label11.Size = New System.Drawing.Size(180, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Label11"
        Me.Label11.AutoSize = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(862, 580)
        Me.Button5.Size = New System.Drawing.Size(110, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "COPY DEALERS"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(502, 1148)
        Me.TextBox9.Size = New System.Drawing.Size(180, 22)
        Me.TextBox9.Name = "TextBox9"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 1182)
        Me.Label9.Size = New System.Drawing.Size(180, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(196, 1182)
        Me.Label8.Size = New System.Drawing.Size(180, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(384, 1182)
        Me.Label7.Size = New System.Drawing.Size(180, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = False
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(572, 1182)
        Me.TextBox6.Size = New System.Drawing.Size(180, 22)
        Me.TextBox6.Name = "TextBox6"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 1210)
        Me.Label6.Size = New System.Drawing.Size(180, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(196, 1210)
        Me.TextBox5.Size = New System.Drawing.Size(180, 22)
        Me.TextBox5.Name = "TextBox5"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(384, 1210)
        Me.Label5.Size = New System.Drawing.Size(180, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(572, 1210)
        Me.TextBox4.Size = New System.Drawing.Size(180, 22)
        Me.TextBox4.Name = "TextBox4"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 1238)
        Me.Label4.Size = New System.Drawing.Size(180, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(196, 1238)
        Me.TextBox3.Size = New System.Drawing.Size(180, 22)
        Me.TextBox3.Name = "TextBox3"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(384, 1238)
        Me.Label3.Size = New System.Drawing.Size(180, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(572, 1238)
        Me.TextBox2.Size = New System.Drawing.Size(180, 22)
        Me.TextBox2.Name = "TextBox2"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 1266)
        Me.Label32.Size = New System.Drawing.Size(180, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Label32"
        Me.Label32.AutoSize = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(196, 1266)
        Me.TextBox1.Size = New System.Drawing.Size(180, 22)
        Me.TextBox1.Name = "TextBox1"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(384, 1266)
        Me.Label33.Size = New System.Drawing.Size(180, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "Label33"
        Me.Label33.AutoSize = False
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(572, 1266)
        Me.TextBox8.Size = New System.Drawing.Size(180, 22)
        Me.TextBox8.Name = "TextBox8"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 1294)
        Me.GroupBox1.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "GroupBox1"
        '
        'AOWNER
        '
        Me.AOWNER.Location = New System.Drawing.Point(216, 1294)
        Me.AOWNER.Size = New System.Drawing.Size(200, 40)
        Me.AOWNER.Name = "AOWNER"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(424, 1294)
        Me.Label22.Size = New System.Drawing.Size(180, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Label22"
        Me.Label22.AutoSize = False
        '
        'ComboBox10
        '
        Me.ComboBox10.Location = New System.Drawing.Point(612, 1294)
        Me.ComboBox10.Size = New System.Drawing.Size(180, 22)
        Me.ComboBox10.Name = "ComboBox10"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(8, 1340)
        Me.TextBox34.Size = New System.Drawing.Size(180, 22)
        Me.TextBox34.Name = "TextBox34"
        '
        'ComboBox11
        '
        Me.ComboBox11.Location = New System.Drawing.Point(196, 1340)
        Me.ComboBox11.Size = New System.Drawing.Size(180, 22)
        Me.ComboBox11.Name = "ComboBox11"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(384, 1340)
        Me.Label29.Size = New System.Drawing.Size(180, 22)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Label29"
        Me.Label29.AutoSize = False
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(572, 1340)
        Me.TextBox35.Size = New System.Drawing.Size(180, 22)
        Me.TextBox35.Name = "TextBox35"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(8, 1368)
        Me.Label50.Size = New System.Drawing.Size(180, 22)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "Label50"
        Me.Label50.AutoSize = False
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(196, 1368)
        Me.TextBox36.Size = New System.Drawing.Size(180, 22)
        Me.TextBox36.Name = "TextBox36"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(384, 1368)
        Me.Label51.Size = New System.Drawing.Size(180, 22)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "Label51"
        Me.Label51.AutoSize = False
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(572, 1368)
        Me.TextBox37.Size = New System.Drawing.Size(180, 22)
        Me.TextBox37.Name = "TextBox37"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(8, 1396)
        Me.Label52.Size = New System.Drawing.Size(180, 22)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "Label52"
        Me.Label52.AutoSize = False
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(196, 1396)
        Me.TextBox38.Size = New System.Drawing.Size(180, 22)
        Me.TextBox38.Name = "TextBox38"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(384, 1396)
        Me.Label53.Size = New System.Drawing.Size(180, 22)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "Label53"
        Me.Label53.AutoSize = False
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(572, 1396)
        Me.Label54.Size = New System.Drawing.Size(180, 22)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "Label54"
        Me.Label54.AutoSize = False
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(8, 1424)
        Me.Label55.Size = New System.Drawing.Size(180, 22)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "Label55"
        Me.Label55.AutoSize = False
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(196, 1424)
        Me.TextBox39.Size = New System.Drawing.Size(180, 22)
        Me.TextBox39.Name = "TextBox39"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(384, 1424)
        Me.Label56.Size = New System.Drawing.Size(180, 22)
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "Label56"
        Me.Label56.AutoSize = False
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(572, 1424)
        Me.TextBox40.Size = New System.Drawing.Size(180, 22)
        Me.TextBox40.Name = "TextBox40"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(8, 1452)
        Me.Label57.Size = New System.Drawing.Size(180, 22)
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "Label57"
        Me.Label57.AutoSize = False
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(196, 1452)
        Me.TextBox41.Size = New System.Drawing.Size(180, 22)
        Me.TextBox41.Name = "TextBox41"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(384, 1452)
        Me.Label58.Size = New System.Drawing.Size(180, 22)
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "Label58"
        Me.Label58.AutoSize = False
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(572, 1452)
        Me.TextBox42.Size = New System.Drawing.Size(180, 22)
        Me.TextBox42.Name = "TextBox42"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(8, 1480)
        Me.Label59.Size = New System.Drawing.Size(180, 22)
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "Label59"
        Me.Label59.AutoSize = False
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(196, 1480)
        Me.TextBox43.Size = New System.Drawing.Size(180, 22)
        Me.TextBox43.Name = "TextBox43"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(384, 1480)
        Me.Label60.Size = New System.Drawing.Size(180, 22)
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "Label60"
        Me.Label60.AutoSize = False
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(572, 1480)
        Me.TextBox44.Size = New System.Drawing.Size(180, 22)
        Me.TextBox44.Name = "TextBox44"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(8, 1508)
        Me.Label61.Size = New System.Drawing.Size(180, 22)
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "Label61"
        Me.Label61.AutoSize = False
        '
        'POWNER
        '
        Me.POWNER.Location = New System.Drawing.Point(196, 1508)
        Me.POWNER.Size = New System.Drawing.Size(200, 40)
        Me.POWNER.Name = "POWNER"
        '
        'Vlable
        '
        Me.Vlable.Location = New System.Drawing.Point(404, 1508)
        Me.Vlable.Size = New System.Drawing.Size(180, 22)
        Me.Vlable.Name = "Vlable"
        Me.Vlable.Text = "Vlable"
        Me.Vlable.AutoSize = False
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(592, 1508)
        Me.TextBox46.Size = New System.Drawing.Size(180, 22)
        Me.TextBox46.Name = "TextBox46"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(8, 1554)
        Me.DateTimePicker1.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(196, 1554)
        Me.Label62.Size = New System.Drawing.Size(180, 22)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "Label62"
        Me.Label62.AutoSize = False
        '
        'ComboBox7
        '
        Me.ComboBox7.Location = New System.Drawing.Point(384, 1554)
        Me.ComboBox7.Size = New System.Drawing.Size(180, 22)
        Me.ComboBox7.Name = "ComboBox7"
        '
        'Datetb2
        '
        Me.Datetb2.Location = New System.Drawing.Point(448, 392)
        Me.Datetb2.Size = New System.Drawing.Size(215, 22)
        Me.Datetb2.Name = "Datetb2"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(8, 1582)
        Me.Label43.Size = New System.Drawing.Size(180, 22)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "Label43"
        Me.Label43.AutoSize = False
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(196, 1582)
        Me.Label44.Size = New System.Drawing.Size(180, 22)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Label44"
        Me.Label44.AutoSize = False
        '
        'Datetb1
        '
        Me.Datetb1.Location = New System.Drawing.Point(448, 364)
        Me.Datetb1.Size = New System.Drawing.Size(215, 22)
        Me.Datetb1.Name = "Datetb1"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(572, 1582)
        Me.Label45.Size = New System.Drawing.Size(180, 22)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "Label45"
        Me.Label45.AutoSize = False
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(118, 364)
        Me.TextBox21.Size = New System.Drawing.Size(215, 22)
        Me.TextBox21.Name = "TextBox21"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(118, 392)
        Me.TextBox33.Size = New System.Drawing.Size(215, 22)
        Me.TextBox33.Name = "TextBox33"
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(384, 1610)
        Me.Panel6.Size = New System.Drawing.Size(200, 40)
        Me.Panel6.Name = "Panel6"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(448, 476)
        Me.TextBox14.Size = New System.Drawing.Size(215, 22)
        Me.TextBox14.Name = "TextBox14"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(668, 422)
        Me.Label15.Size = New System.Drawing.Size(105, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "RETURN TYPE"
        Me.Label15.AutoSize = False
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 450)
        Me.Label16.Size = New System.Drawing.Size(105, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "MOBILE"
        Me.Label16.AutoSize = False
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(668, 478)
        Me.Label28.Size = New System.Drawing.Size(105, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "E-MAIL"
        Me.Label28.AutoSize = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(338, 478)
        Me.Label20.Size = New System.Drawing.Size(105, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "JURISDICTION"
        Me.Label20.AutoSize = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(668, 450)
        Me.Label18.Size = New System.Drawing.Size(105, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "PHONE 2"
        Me.Label18.AutoSize = False
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(778, 476)
        Me.TextBox15.Size = New System.Drawing.Size(215, 22)
        Me.TextBox15.Name = "TextBox15"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(448, 504)
        Me.TextBox17.Size = New System.Drawing.Size(215, 22)
        Me.TextBox17.Name = "TextBox17"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(778, 504)
        Me.TextBox18.Size = New System.Drawing.Size(215, 22)
        Me.TextBox18.Name = "TextBox18"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(118, 504)
        Me.TextBox16.Size = New System.Drawing.Size(215, 22)
        Me.TextBox16.Name = "TextBox16"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(338, 450)
        Me.Label17.Size = New System.Drawing.Size(105, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "PHONE"
        Me.Label17.AutoSize = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 478)
        Me.Label19.Size = New System.Drawing.Size(105, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "PAN"
        Me.Label19.AutoSize = False
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(448, 420)
        Me.TextBox32.Size = New System.Drawing.Size(215, 22)
        Me.TextBox32.Name = "TextBox32"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(118, 448)
        Me.TextBox26.Size = New System.Drawing.Size(215, 22)
        Me.TextBox26.Name = "TextBox26"
        '
        'ComboBox6
        '
        Me.ComboBox6.Location = New System.Drawing.Point(778, 420)
        Me.ComboBox6.Size = New System.Drawing.Size(215, 22)
        Me.ComboBox6.Name = "ComboBox6"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(668, 506)
        Me.Label42.Size = New System.Drawing.Size(105, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "REG. NO."
        Me.Label42.AutoSize = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(572, 1740)
        Me.CheckBox3.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.AutoSize = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(8, 1768)
        Me.CheckBox2.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.AutoSize = False
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(196, 1768)
        Me.Label41.Size = New System.Drawing.Size(180, 22)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Label41"
        Me.Label41.AutoSize = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(384, 1768)
        Me.CheckBox1.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.AutoSize = False
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 422)
        Me.Label30.Size = New System.Drawing.Size(105, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "AREA"
        Me.Label30.AutoSize = False
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(118, 476)
        Me.TextBox25.Size = New System.Drawing.Size(215, 22)
        Me.TextBox25.Name = "TextBox25"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(338, 422)
        Me.Label36.Size = New System.Drawing.Size(105, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "CITY"
        Me.Label36.AutoSize = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(338, 394)
        Me.Label10.Size = New System.Drawing.Size(105, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "CST DATE"
        Me.Label10.AutoSize = False
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(668, 394)
        Me.Label27.Size = New System.Drawing.Size(105, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "RETURN PERIOD"
        Me.Label27.AutoSize = False
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(448, 448)
        Me.TextBox10.Size = New System.Drawing.Size(215, 22)
        Me.TextBox10.Name = "TextBox10"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(118, 420)
        Me.TextBox12.Size = New System.Drawing.Size(215, 22)
        Me.TextBox12.Name = "TextBox12"
        '
        'ComboBox4
        '
        Me.ComboBox4.Location = New System.Drawing.Point(778, 364)
        Me.ComboBox4.Size = New System.Drawing.Size(215, 22)
        Me.ComboBox4.Name = "ComboBox4"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(668, 366)
        Me.Label12.Size = New System.Drawing.Size(105, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "STATUS"
        Me.Label12.AutoSize = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(338, 366)
        Me.Label25.Size = New System.Drawing.Size(105, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "TIN DATE"
        Me.Label25.AutoSize = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(668, 338)
        Me.Label24.Size = New System.Drawing.Size(105, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "FILE NO."
        Me.Label24.AutoSize = False
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(778, 336)
        Me.TextBox20.Size = New System.Drawing.Size(215, 22)
        Me.TextBox20.Name = "TextBox20"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 394)
        Me.Label23.Size = New System.Drawing.Size(105, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "CST NO."
        Me.Label23.AutoSize = False
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(778, 392)
        Me.ComboBox3.Size = New System.Drawing.Size(215, 22)
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 366)
        Me.Label21.Size = New System.Drawing.Size(105, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "TIN"
        Me.Label21.AutoSize = False
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(118, 336)
        Me.TextBox7.Size = New System.Drawing.Size(545, 22)
        Me.TextBox7.Name = "TextBox7"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 338)
        Me.Label14.Size = New System.Drawing.Size(105, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "DEALER NAME"
        Me.Label14.AutoSize = False
        '
        'Date1
        '
        Me.Date1.Location = New System.Drawing.Point(8, 1908)
        Me.Date1.Size = New System.Drawing.Size(180, 22)
        Me.Date1.Name = "Date1"
        '
        'Date2
        '
        Me.Date2.Location = New System.Drawing.Point(196, 1908)
        Me.Date2.Size = New System.Drawing.Size(180, 22)
        Me.Date2.Name = "Date2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(384, 1908)
        Me.GroupBox2.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(592, 1908)
        Me.Panel2.Size = New System.Drawing.Size(200, 40)
        Me.Panel2.Name = "Panel2"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 506)
        Me.Label2.Size = New System.Drawing.Size(105, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "WEBSITE"
        Me.Label2.AutoSize = False
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(778, 448)
        Me.TextBox22.Size = New System.Drawing.Size(215, 22)
        Me.TextBox22.Name = "TextBox22"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(338, 506)
        Me.Label39.Size = New System.Drawing.Size(105, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "ENROLL NO."
        Me.Label39.AutoSize = False
        '
        'ComboBox5
        '
        Me.ComboBox5.Location = New System.Drawing.Point(572, 1954)
        Me.ComboBox5.Size = New System.Drawing.Size(180, 22)
        Me.ComboBox5.Name = "ComboBox5"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 1982)
        Me.Label38.Size = New System.Drawing.Size(180, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "Label38"
        Me.Label38.AutoSize = False
        '
        'ComboBox12
        '
        Me.ComboBox12.Location = New System.Drawing.Point(196, 1982)
        Me.ComboBox12.Size = New System.Drawing.Size(180, 22)
        Me.ComboBox12.Name = "ComboBox12"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(384, 1982)
        Me.Label63.Size = New System.Drawing.Size(180, 22)
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "Label63"
        Me.Label63.AutoSize = False
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(572, 1982)
        Me.TextBox48.Size = New System.Drawing.Size(180, 22)
        Me.TextBox48.Name = "TextBox48"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(8, 2010)
        Me.Label65.Size = New System.Drawing.Size(180, 22)
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "Label65"
        Me.Label65.AutoSize = False
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(196, 2010)
        Me.Label66.Size = New System.Drawing.Size(180, 22)
        Me.Label66.Name = "Label66"
        Me.Label66.Text = "Label66"
        Me.Label66.AutoSize = False
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(384, 2010)
        Me.Label67.Size = New System.Drawing.Size(180, 22)
        Me.Label67.Name = "Label67"
        Me.Label67.Text = "Label67"
        Me.Label67.AutoSize = False
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(572, 2010)
        Me.TextBox49.Size = New System.Drawing.Size(180, 22)
        Me.TextBox49.Name = "TextBox49"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 2038)
        Me.GroupBox3.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Text = "GroupBox3"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(216, 2038)
        Me.Label68.Size = New System.Drawing.Size(180, 22)
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "Label68"
        Me.Label68.AutoSize = False
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(404, 2038)
        Me.TextBox50.Size = New System.Drawing.Size(180, 22)
        Me.TextBox50.Name = "TextBox50"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(592, 2038)
        Me.Label69.Size = New System.Drawing.Size(180, 22)
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "Label69"
        Me.Label69.AutoSize = False
        '
        'Vpanel
        '
        Me.Vpanel.Location = New System.Drawing.Point(8, 2084)
        Me.Vpanel.Size = New System.Drawing.Size(200, 40)
        Me.Vpanel.Name = "Vpanel"
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(216, 2084)
        Me.Label70.Size = New System.Drawing.Size(180, 22)
        Me.Label70.Name = "Label70"
        Me.Label70.Text = "Label70"
        Me.Label70.AutoSize = False
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(404, 2084)
        Me.TextBox19.Size = New System.Drawing.Size(180, 22)
        Me.TextBox19.Name = "TextBox19"
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(592, 2084)
        Me.Label71.Size = New System.Drawing.Size(180, 22)
        Me.Label71.Name = "Label71"
        Me.Label71.Text = "Label71"
        Me.Label71.AutoSize = False
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(8, 2130)
        Me.TextBox23.Size = New System.Drawing.Size(180, 22)
        Me.TextBox23.Name = "TextBox23"
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(196, 2130)
        Me.Label72.Size = New System.Drawing.Size(180, 22)
        Me.Label72.Name = "Label72"
        Me.Label72.Text = "Label72"
        Me.Label72.AutoSize = False
        '
        'Panel7
        '
        Me.Panel7.Location = New System.Drawing.Point(384, 2130)
        Me.Panel7.Size = New System.Drawing.Size(200, 40)
        Me.Panel7.Name = "Panel7"
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(592, 2130)
        Me.Label73.Size = New System.Drawing.Size(180, 22)
        Me.Label73.Name = "Label73"
        Me.Label73.Text = "Label73"
        Me.Label73.AutoSize = False
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(8, 2176)
        Me.Label74.Size = New System.Drawing.Size(180, 22)
        Me.Label74.Name = "Label74"
        Me.Label74.Text = "Label74"
        Me.Label74.AutoSize = False
        '
        'ComboBox13
        '
        Me.ComboBox13.Location = New System.Drawing.Point(196, 2176)
        Me.ComboBox13.Size = New System.Drawing.Size(180, 22)
        Me.ComboBox13.Name = "ComboBox13"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(384, 2176)
        Me.Label75.Size = New System.Drawing.Size(180, 22)
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "Label75"
        Me.Label75.AutoSize = False
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(572, 2176)
        Me.Label76.Size = New System.Drawing.Size(180, 22)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "Label76"
        Me.Label76.AutoSize = False
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(8, 2204)
        Me.TextBox53.Size = New System.Drawing.Size(180, 22)
        Me.TextBox53.Name = "TextBox53"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(196, 2204)
        Me.TextBox54.Size = New System.Drawing.Size(180, 22)
        Me.TextBox54.Name = "TextBox54"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(384, 2204)
        Me.Label77.Size = New System.Drawing.Size(180, 22)
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "Label77"
        Me.Label77.AutoSize = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(572, 2204)
        Me.DateTimePicker2.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(8, 2232)
        Me.TextBox55.Size = New System.Drawing.Size(180, 22)
        Me.TextBox55.Name = "TextBox55"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(196, 2232)
        Me.TextBox45.Size = New System.Drawing.Size(180, 22)
        Me.TextBox45.Name = "TextBox45"
        '
        'con
        '
        Me.con.HeaderText = "con"
        Me.con.Name = "con"
        '
        'colname
        '
        Me.colname.HeaderText = "colname"
        Me.colname.Name = "colname"
        '
        'val
        '
        Me.val.HeaderText = "val"
        Me.val.Name = "val"
        '
        'FilenoDataGridViewTextBoxColumn
        '
        Me.FilenoDataGridViewTextBoxColumn.HeaderText = "Fileno"
        Me.FilenoDataGridViewTextBoxColumn.Name = "FilenoDataGridViewTextBoxColumn"
        Me.FilenoDataGridViewTextBoxColumn.DataPropertyName = "Fileno"
        '
        'AnameDataGridViewTextBoxColumn
        '
        Me.AnameDataGridViewTextBoxColumn.HeaderText = "Aname"
        Me.AnameDataGridViewTextBoxColumn.Name = "AnameDataGridViewTextBoxColumn"
        Me.AnameDataGridViewTextBoxColumn.DataPropertyName = "Aname"
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        '
        'TinnoDataGridViewTextBoxColumn
        '
        Me.TinnoDataGridViewTextBoxColumn.HeaderText = "Tinno"
        Me.TinnoDataGridViewTextBoxColumn.Name = "TinnoDataGridViewTextBoxColumn"
        Me.TinnoDataGridViewTextBoxColumn.DataPropertyName = "Tinno"
        '
        'RETTYPE1
        '
        Me.RETTYPE1.HeaderText = "RETTYPE1"
        Me.RETTYPE1.Name = "RETTYPE1"
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        '
        'AreaDataGridViewTextBoxColumn
        '
        Me.AreaDataGridViewTextBoxColumn.HeaderText = "Area"
        Me.AreaDataGridViewTextBoxColumn.Name = "AreaDataGridViewTextBoxColumn"
        Me.AreaDataGridViewTextBoxColumn.DataPropertyName = "Area"
        '
        'TindateDataGridViewTextBoxColumn
        '
        Me.TindateDataGridViewTextBoxColumn.HeaderText = "Tindate"
        Me.TindateDataGridViewTextBoxColumn.Name = "TindateDataGridViewTextBoxColumn"
        Me.TindateDataGridViewTextBoxColumn.DataPropertyName = "Tindate"
        '
        'CstnoDataGridViewTextBoxColumn
        '
        Me.CstnoDataGridViewTextBoxColumn.HeaderText = "Cstno"
        Me.CstnoDataGridViewTextBoxColumn.Name = "CstnoDataGridViewTextBoxColumn"
        Me.CstnoDataGridViewTextBoxColumn.DataPropertyName = "Cstno"
        '
        'MobileDataGridViewTextBoxColumn
        '
        Me.MobileDataGridViewTextBoxColumn.HeaderText = "Mobile"
        Me.MobileDataGridViewTextBoxColumn.Name = "MobileDataGridViewTextBoxColumn"
        Me.MobileDataGridViewTextBoxColumn.DataPropertyName = "Mobile"
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        '
        'juris
        '
        Me.juris.HeaderText = "juris"
        Me.juris.Name = "juris"
        Me.juris.DataPropertyName = "juris"
        '
        'CstdateDataGridViewTextBoxColumn
        '
        Me.CstdateDataGridViewTextBoxColumn.HeaderText = "Cstdate"
        Me.CstdateDataGridViewTextBoxColumn.Name = "CstdateDataGridViewTextBoxColumn"
        Me.CstdateDataGridViewTextBoxColumn.DataPropertyName = "Cstdate"
        '
        'lumpsum
        '
        Me.lumpsum.HeaderText = "lumpsum"
        Me.lumpsum.Name = "lumpsum"
        Me.lumpsum.DataPropertyName = "lumpsum"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(384, 2232)
        Me.Button19.Size = New System.Drawing.Size(110, 28)
        Me.Button19.Name = "Button19"
        Me.Button19.Text = "Button19"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(502, 2232)
        Me.Button20.Size = New System.Drawing.Size(110, 28)
        Me.Button20.Name = "Button20"
        Me.Button20.Text = "Button20"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(620, 2232)
        Me.Button21.Size = New System.Drawing.Size(110, 28)
        Me.Button21.Name = "Button21"
        Me.Button21.Text = "Button21"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(8, 2266)
        Me.Button15.Size = New System.Drawing.Size(110, 28)
        Me.Button15.Name = "Button15"
        Me.Button15.Text = "Button15"
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(126, 2266)
        Me.GroupBox7.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Text = "GroupBox7"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(334, 2266)
        Me.Button12.Size = New System.Drawing.Size(110, 28)
        Me.Button12.Name = "Button12"
        Me.Button12.Text = "Button12"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(452, 2266)
        Me.Button14.Size = New System.Drawing.Size(110, 28)
        Me.Button14.Name = "Button14"
        Me.Button14.Text = "Button14"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(570, 2266)
        Me.Button13.Size = New System.Drawing.Size(110, 28)
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "Button13"
        '
        'ToolTip1
        '
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(688, 2266)
        Me.Button16.Size = New System.Drawing.Size(110, 28)
        Me.Button16.Name = "Button16"
        Me.Button16.Text = "Button16"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 2312)
        Me.Label26.Size = New System.Drawing.Size(180, 22)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Label26"
        Me.Label26.AutoSize = False
        '
        'dealer
        '
        Me.dealer.Location = New System.Drawing.Point(8, 306)
        Me.dealer.Size = New System.Drawing.Size(640, 22)
        Me.dealer.Name = "dealer"
        Me.dealer.Text = ""
        Me.dealer.AutoSize = False
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(384, 2312)
        Me.Label31.Size = New System.Drawing.Size(180, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Label31"
        Me.Label31.AutoSize = False
        '
        'Panel9
        '
        Me.Panel9.Location = New System.Drawing.Point(572, 1612)
        Me.Panel9.Size = New System.Drawing.Size(200, 40)
        Me.Panel9.Name = "Panel9"
        '
        'Assessesds
        '
        '
        'AssessesBindingSource
        '
        '
        'AssessesTableAdapter
        '
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(8, 2358)
        Me.TextBox24.Size = New System.Drawing.Size(180, 22)
        Me.TextBox24.Name = "TextBox24"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(196, 1658)
        Me.Panel1.Size = New System.Drawing.Size(200, 40)
        Me.Panel1.Name = "Panel1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(404, 2358)
        Me.Label1.Size = New System.Drawing.Size(180, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = False
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(592, 2358)
        Me.TextBox27.Size = New System.Drawing.Size(180, 22)
        Me.TextBox27.Name = "TextBox27"
        '
        'Cachedcrtcancel1
        '
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 2404)
        Me.Label34.Size = New System.Drawing.Size(180, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Label34"
        Me.Label34.AutoSize = False
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(196, 2404)
        Me.Label35.Size = New System.Drawing.Size(180, 22)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Label35"
        Me.Label35.AutoSize = False
        '
        'Fyear
        '
        Me.Fyear.Location = New System.Drawing.Point(660, 306)
        Me.Fyear.Size = New System.Drawing.Size(200, 22)
        Me.Fyear.Name = "Fyear"
        Me.Fyear.Text = ""
        Me.Fyear.AutoSize = False
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(572, 2404)
        Me.Label37.Size = New System.Drawing.Size(180, 22)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "Label37"
        Me.Label37.AutoSize = False
        '
        'Timer1
        '
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(740, 540)
        Me.Button7.Size = New System.Drawing.Size(115, 30)
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "&QUERY"
        '
        'ComboBox8
        '
        Me.ComboBox8.Location = New System.Drawing.Point(55, 8)
        Me.ComboBox8.Size = New System.Drawing.Size(140, 21)
        Me.ComboBox8.Name = "ComboBox8"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(200, 8)
        Me.TextBox29.Size = New System.Drawing.Size(200, 22)
        Me.TextBox29.Name = "TextBox29"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(8, 10)
        Me.Label46.Size = New System.Drawing.Size(45, 20)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "FIND"
        Me.Label46.AutoSize = False
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(8, 2466)
        Me.TextBox30.Size = New System.Drawing.Size(180, 22)
        Me.TextBox30.Name = "TextBox30"
        '
        'ComboBox9
        '
        Me.ComboBox9.Location = New System.Drawing.Point(478, 8)
        Me.ComboBox9.Size = New System.Drawing.Size(140, 21)
        Me.ComboBox9.Name = "ComboBox9"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(623, 8)
        Me.TextBox31.Size = New System.Drawing.Size(200, 22)
        Me.TextBox31.Name = "TextBox31"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(572, 2466)
        Me.Label49.Size = New System.Drawing.Size(180, 22)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "Label49"
        Me.Label49.AutoSize = False
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(420, 10)
        Me.Label48.Size = New System.Drawing.Size(55, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "FILTER"
        Me.Label48.AutoSize = False
        '
        'grid1
        '
        Me.grid1.Location = New System.Drawing.Point(8, 40)
        Me.grid1.Size = New System.Drawing.Size(980, 260)
        Me.grid1.Name = "grid1"
        Me.grid1.AutoGenerateColumns = False
        Me.grid1.DataSource = Me.AssessesBindingSource
        Me.grid1.AllowUserToAddRows = False
        Me.grid1.AllowUserToDeleteRows = False
        Me.grid1.ReadOnly = True
        Me.grid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FilenoDataGridViewTextBoxColumn, Me.AnameDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.TinnoDataGridViewTextBoxColumn, Me.RETTYPE1, Me.TypeDataGridViewTextBoxColumn, Me.AreaDataGridViewTextBoxColumn, Me.TindateDataGridViewTextBoxColumn, Me.CstnoDataGridViewTextBoxColumn, Me.MobileDataGridViewTextBoxColumn, Me.IdDataGridViewTextBoxColumn, Me.juris, Me.CstdateDataGridViewTextBoxColumn, Me.lumpsum})
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(196, 1794)
        Me.Panel3.Size = New System.Drawing.Size(200, 40)
        Me.Panel3.Name = "Panel3"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(615, 580)
        Me.Button8.Size = New System.Drawing.Size(110, 26)
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "&RUN QUERY"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(835, 6)
        Me.Button17.Size = New System.Drawing.Size(110, 26)
        Me.Button17.Name = "Button17"
        Me.Button17.Text = "SHOW &ALL"
        '
        'grid10
        '
        Me.grid10.Location = New System.Drawing.Point(8, 580)
        Me.grid10.Size = New System.Drawing.Size(600, 110)
        Me.grid10.Name = "grid10"
        Me.grid10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.val, Me.colname, Me.con})
        '
        'QuerydsBindingSource
        '
        '
        'Queryds
        '
        '
        'SetquaryBindingSource
        '
        '
        'SetquaryTableAdapter
        '
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(8, 2540)
        Me.Panel5.Size = New System.Drawing.Size(200, 40)
        Me.Panel5.Name = "Panel5"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(216, 2540)
        Me.Label40.Size = New System.Drawing.Size(180, 22)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Label40"
        Me.Label40.AutoSize = False
        '
        'rettxtbx
        '
        Me.rettxtbx.Location = New System.Drawing.Point(404, 2540)
        Me.rettxtbx.Size = New System.Drawing.Size(180, 22)
        Me.rettxtbx.Name = "rettxtbx"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(592, 2540)
        Me.TextBox28.Size = New System.Drawing.Size(180, 22)
        Me.TextBox28.Name = "TextBox28"
        '
        'WorkDs
        '
        '
        'WorkdoneBindingSource
        '
        '
        'WorkdoneTableAdapter
        '
        '
        'UserControl11
        '
        Me.UserControl11.Location = New System.Drawing.Point(8, 2586)
        Me.UserControl11.Size = New System.Drawing.Size(180, 24)
        Me.UserControl11.Name = "UserControl11"
        '
        'Panel12
        '
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Visible = False
        Me.Panel12.Size = New System.Drawing.Size(200, 40)
        Me.Panel12.Name = "Panel12"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(404, 2586)
        Me.Button18.Size = New System.Drawing.Size(110, 28)
        Me.Button18.Name = "Button18"
        Me.Button18.Text = "Button18"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(522, 2586)
        Me.Button9.Size = New System.Drawing.Size(110, 28)
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Button9"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(862, 540)
        Me.Button6.Size = New System.Drawing.Size(115, 30)
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "E&XIT"
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(8, 2632)
        Me.Panel4.Size = New System.Drawing.Size(200, 40)
        Me.Panel4.Name = "Panel4"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(216, 2632)
        Me.Label47.Size = New System.Drawing.Size(180, 22)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "Label47"
        Me.Label47.AutoSize = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(252, 540)
        Me.Button4.Size = New System.Drawing.Size(115, 30)
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "&DELETE"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(130, 540)
        Me.Button2.Size = New System.Drawing.Size(115, 30)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "&MODIFY"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 540)
        Me.Button1.Size = New System.Drawing.Size(115, 30)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "&ADD"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(618, 540)
        Me.Button3.Size = New System.Drawing.Size(115, 30)
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "&PROCEED (F10)"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(496, 540)
        Me.Button11.Size = New System.Drawing.Size(115, 30)
        Me.Button11.Name = "Button11"
        Me.Button11.Text = "&CANCEL"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(374, 540)
        Me.Button10.Size = New System.Drawing.Size(115, 30)
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "&SAVE"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(362, 1978)
        Me.GroupBox4.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Text = "GroupBox4"
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.AOWNER)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.POWNER)
        Me.Controls.Add(Me.Vlable)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.Datetb2)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Datetb1)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Date1)
        Me.Controls.Add(Me.Date2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.ComboBox12)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Vpanel)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.ComboBox13)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.dealer)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Fyear)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.grid1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.grid10)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.rettxtbx)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.UserControl11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.GroupBox4)
        '
        'Assessessel
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Name = "Assessessel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DEALERS"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
