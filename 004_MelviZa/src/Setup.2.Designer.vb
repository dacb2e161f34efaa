<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setup
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SetPathBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.DateTimePicker13 = New System.Windows.Forms.DateTimePicker
        Me.Label22 = New System.Windows.Forms.Label
        Me.DateTimePicker14 = New System.Windows.Forms.DateTimePicker
        Me.Label30 = New System.Windows.Forms.Label
        Me.DateTimePicker16 = New System.Windows.Forms.DateTimePicker
        Me.Label31 = New System.Windows.Forms.Label
        Me.DateTimePicker15 = New System.Windows.Forms.DateTimePicker
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label34 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label35 = New System.Windows.Forms.Label
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker7 = New System.Windows.Forms.DateTimePicker
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker8 = New System.Windows.Forms.DateTimePicker
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker9 = New System.Windows.Forms.DateTimePicker
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.DateTimePicker12 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker10 = New System.Windows.Forms.DateTimePicker
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.DateTimePicker11 = New System.Windows.Forms.DateTimePicker
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.Label44 = New System.Windows.Forms.Label
        Me.SetPathDs = New MelviZa.SetPathDs
        Me.SetpathBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SetpathTableAdapter = New MelviZa.SetPathDsTableAdapters.SetpathTableAdapter
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.yes = New System.Windows.Forms.RadioButton
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Folder = New System.Windows.Forms.FolderBrowserDialog
        Me.Label49 = New System.Windows.Forms.Label
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.CirSetupDs = New MelviZa.CirSetupDs
        Me.CirSetupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CirSetupTableAdapter = New MelviZa.CirSetupDsTableAdapters.CirSetupTableAdapter
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        '
        'SetPathDs
        '
        Me.SetPathDs.DataSetName = "SetPathDs"
        Me.SetPathDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CirSetupDs
        '
        Me.CirSetupDs.DataSetName = "CirSetupDs"
        Me.CirSetupDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SetPathBindingSource
        '
        Me.SetPathBindingSource.DataMember = "Setpath"
        Me.SetPathBindingSource.DataSource = Me.SetPathDs
        '
        'SetpathTableAdapter
        '
        Me.SetpathTableAdapter.ClearBeforeFill = True
        '
        'CirSetupBindingSource
        '
        Me.CirSetupBindingSource.DataMember = "CirSetup"
        Me.CirSetupBindingSource.DataSource = Me.CirSetupDs
        '
        'CirSetupTableAdapter
        '
        Me.CirSetupTableAdapter.ClearBeforeFill = True
        Me.SuspendLayout()
        '
        'SetPathBindingSource
        '
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(8, 8)
        Me.TextBox15.Size = New System.Drawing.Size(180, 22)
        Me.TextBox15.Name = "TextBox15"
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(196, 8)
        Me.Panel6.Size = New System.Drawing.Size(200, 40)
        Me.Panel6.Name = "Panel6"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(404, 8)
        Me.Label32.Size = New System.Drawing.Size(180, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Label32"
        Me.Label32.AutoSize = False
        '
        'DateTimePicker13
        '
        Me.DateTimePicker13.Location = New System.Drawing.Point(592, 8)
        Me.DateTimePicker13.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker13.Name = "DateTimePicker13"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 54)
        Me.Label22.Size = New System.Drawing.Size(180, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Label22"
        Me.Label22.AutoSize = False
        '
        'DateTimePicker14
        '
        Me.DateTimePicker14.Location = New System.Drawing.Point(196, 54)
        Me.DateTimePicker14.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker14.Name = "DateTimePicker14"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(384, 54)
        Me.Label30.Size = New System.Drawing.Size(180, 22)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Label30"
        Me.Label30.AutoSize = False
        '
        'DateTimePicker16
        '
        Me.DateTimePicker16.Location = New System.Drawing.Point(572, 54)
        Me.DateTimePicker16.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker16.Name = "DateTimePicker16"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 82)
        Me.Label31.Size = New System.Drawing.Size(180, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Label31"
        Me.Label31.AutoSize = False
        '
        'DateTimePicker15
        '
        Me.DateTimePicker15.Location = New System.Drawing.Point(196, 82)
        Me.DateTimePicker15.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker15.Name = "DateTimePicker15"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(384, 82)
        Me.Label33.Size = New System.Drawing.Size(180, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "Label33"
        Me.Label33.AutoSize = False
        '
        'Panel7
        '
        Me.Panel7.Location = New System.Drawing.Point(572, 82)
        Me.Panel7.Size = New System.Drawing.Size(200, 40)
        Me.Panel7.Name = "Panel7"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 128)
        Me.Label29.Size = New System.Drawing.Size(180, 22)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Label29"
        Me.Label29.AutoSize = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(196, 128)
        Me.Label23.Size = New System.Drawing.Size(180, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Label23"
        Me.Label23.AutoSize = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(384, 128)
        Me.Label25.Size = New System.Drawing.Size(180, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Label25"
        Me.Label25.AutoSize = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(572, 128)
        Me.DateTimePicker1.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 156)
        Me.Label34.Size = New System.Drawing.Size(180, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Label34"
        Me.Label34.AutoSize = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(196, 156)
        Me.DateTimePicker2.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(384, 156)
        Me.Label35.Size = New System.Drawing.Size(180, 22)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Label35"
        Me.Label35.AutoSize = False
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(572, 156)
        Me.DateTimePicker3.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Location = New System.Drawing.Point(8, 184)
        Me.DateTimePicker4.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        '
        'DateTimePicker7
        '
        Me.DateTimePicker7.Location = New System.Drawing.Point(196, 184)
        Me.DateTimePicker7.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker7.Name = "DateTimePicker7"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(384, 184)
        Me.Label36.Size = New System.Drawing.Size(180, 22)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "Label36"
        Me.Label36.AutoSize = False
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(572, 184)
        Me.Label37.Size = New System.Drawing.Size(180, 22)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "Label37"
        Me.Label37.AutoSize = False
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Location = New System.Drawing.Point(8, 212)
        Me.DateTimePicker5.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        '
        'DateTimePicker8
        '
        Me.DateTimePicker8.Location = New System.Drawing.Point(196, 212)
        Me.DateTimePicker8.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker8.Name = "DateTimePicker8"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(384, 212)
        Me.Label38.Size = New System.Drawing.Size(180, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "Label38"
        Me.Label38.AutoSize = False
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(572, 212)
        Me.Label39.Size = New System.Drawing.Size(180, 22)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Label39"
        Me.Label39.AutoSize = False
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.Location = New System.Drawing.Point(8, 240)
        Me.DateTimePicker6.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        '
        'DateTimePicker9
        '
        Me.DateTimePicker9.Location = New System.Drawing.Point(196, 240)
        Me.DateTimePicker9.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker9.Name = "DateTimePicker9"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(384, 240)
        Me.Label40.Size = New System.Drawing.Size(180, 22)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Label40"
        Me.Label40.AutoSize = False
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(572, 240)
        Me.Label41.Size = New System.Drawing.Size(180, 22)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Label41"
        Me.Label41.AutoSize = False
        '
        'DateTimePicker12
        '
        Me.DateTimePicker12.Location = New System.Drawing.Point(8, 268)
        Me.DateTimePicker12.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker12.Name = "DateTimePicker12"
        '
        'DateTimePicker10
        '
        Me.DateTimePicker10.Location = New System.Drawing.Point(196, 268)
        Me.DateTimePicker10.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker10.Name = "DateTimePicker10"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(384, 268)
        Me.Label42.Size = New System.Drawing.Size(180, 22)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "Label42"
        Me.Label42.AutoSize = False
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(572, 268)
        Me.Label43.Size = New System.Drawing.Size(180, 22)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "Label43"
        Me.Label43.AutoSize = False
        '
        'DateTimePicker11
        '
        Me.DateTimePicker11.Location = New System.Drawing.Point(8, 296)
        Me.DateTimePicker11.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker11.Name = "DateTimePicker11"
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(196, 296)
        Me.Panel8.Size = New System.Drawing.Size(200, 40)
        Me.Panel8.Name = "Panel8"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(404, 296)
        Me.Label17.Size = New System.Drawing.Size(180, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = False
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(592, 296)
        Me.RadioButton3.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.AutoSize = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(8, 342)
        Me.RadioButton2.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.AutoSize = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(196, 342)
        Me.RadioButton1.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.AutoSize = False
        '
        'Panel9
        '
        Me.Panel9.Location = New System.Drawing.Point(384, 342)
        Me.Panel9.Size = New System.Drawing.Size(200, 40)
        Me.Panel9.Name = "Panel9"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(592, 342)
        Me.RadioButton4.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Text = "RadioButton4"
        Me.RadioButton4.AutoSize = False
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(8, 388)
        Me.RadioButton7.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Text = "RadioButton7"
        Me.RadioButton7.AutoSize = False
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(196, 388)
        Me.Panel10.Size = New System.Drawing.Size(200, 40)
        Me.Panel10.Name = "Panel10"
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(404, 388)
        Me.RadioButton8.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Text = "RadioButton8"
        Me.RadioButton8.AutoSize = False
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(592, 388)
        Me.RadioButton9.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Text = "RadioButton9"
        Me.RadioButton9.AutoSize = False
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(8, 434)
        Me.RadioButton10.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Text = "RadioButton10"
        Me.RadioButton10.AutoSize = False
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(196, 434)
        Me.Label44.Size = New System.Drawing.Size(180, 22)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Label44"
        Me.Label44.AutoSize = False
        '
        'SetPathDs
        '
        '
        'SetpathBindingSource1
        '
        '
        'SetpathTableAdapter
        '
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(384, 434)
        Me.Label45.Size = New System.Drawing.Size(180, 22)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "Label45"
        Me.Label45.AutoSize = False
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(572, 434)
        Me.Label46.Size = New System.Drawing.Size(180, 22)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "Label46"
        Me.Label46.AutoSize = False
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(8, 462)
        Me.Label47.Size = New System.Drawing.Size(180, 22)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "Label47"
        Me.Label47.AutoSize = False
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(196, 462)
        Me.TextBox16.Size = New System.Drawing.Size(180, 22)
        Me.TextBox16.Name = "TextBox16"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(384, 462)
        Me.TextBox17.Size = New System.Drawing.Size(180, 22)
        Me.TextBox17.Name = "TextBox17"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(572, 462)
        Me.Label48.Size = New System.Drawing.Size(180, 22)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "Label48"
        Me.Label48.AutoSize = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(8, 490)
        Me.TextBox5.Size = New System.Drawing.Size(180, 22)
        Me.TextBox5.Name = "TextBox5"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(196, 490)
        Me.TextBox4.Size = New System.Drawing.Size(180, 22)
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(384, 490)
        Me.TextBox3.Size = New System.Drawing.Size(180, 22)
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(572, 490)
        Me.TextBox1.Size = New System.Drawing.Size(180, 22)
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(8, 518)
        Me.TextBox2.Size = New System.Drawing.Size(180, 22)
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(196, 518)
        Me.TextBox6.Size = New System.Drawing.Size(180, 22)
        Me.TextBox6.Name = "TextBox6"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(384, 518)
        Me.TextBox7.Size = New System.Drawing.Size(180, 22)
        Me.TextBox7.Name = "TextBox7"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(572, 518)
        Me.TextBox9.Size = New System.Drawing.Size(180, 22)
        Me.TextBox9.Name = "TextBox9"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(8, 546)
        Me.TextBox10.Size = New System.Drawing.Size(180, 22)
        Me.TextBox10.Name = "TextBox10"
        '
        'yes
        '
        Me.yes.Location = New System.Drawing.Point(196, 546)
        Me.yes.Size = New System.Drawing.Size(180, 22)
        Me.yes.Name = "yes"
        Me.yes.Text = "yes"
        Me.yes.AutoSize = False
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(384, 546)
        Me.TextBox8.Size = New System.Drawing.Size(180, 22)
        Me.TextBox8.Name = "TextBox8"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(572, 546)
        Me.RadioButton6.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Text = "RadioButton6"
        Me.RadioButton6.AutoSize = False
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(8, 574)
        Me.TextBox11.Size = New System.Drawing.Size(180, 22)
        Me.TextBox11.Name = "TextBox11"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(196, 574)
        Me.TextBox14.Size = New System.Drawing.Size(180, 22)
        Me.TextBox14.Name = "TextBox14"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(384, 574)
        Me.TextBox12.Size = New System.Drawing.Size(180, 22)
        Me.TextBox12.Name = "TextBox12"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(572, 574)
        Me.TextBox13.Size = New System.Drawing.Size(180, 22)
        Me.TextBox13.Name = "TextBox13"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(8, 602)
        Me.Button9.Size = New System.Drawing.Size(110, 28)
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Button9"
        '
        'Folder
        '
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(126, 602)
        Me.Label49.Size = New System.Drawing.Size(180, 22)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "Label49"
        Me.Label49.AutoSize = False
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(314, 602)
        Me.RadioButton12.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Text = "RadioButton12"
        Me.RadioButton12.AutoSize = False
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(502, 602)
        Me.TextBox19.Size = New System.Drawing.Size(180, 22)
        Me.TextBox19.Name = "TextBox19"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(8, 636)
        Me.TextBox20.Size = New System.Drawing.Size(180, 22)
        Me.TextBox20.Name = "TextBox20"
        '
        'CirSetupDs
        '
        '
        'CirSetupBindingSource
        '
        '
        'CirSetupTableAdapter
        '
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(196, 636)
        Me.RadioButton5.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Text = "RadioButton5"
        Me.RadioButton5.AutoSize = False
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.DateTimePicker13)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.DateTimePicker14)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.DateTimePicker16)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.DateTimePicker15)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.DateTimePicker4)
        Me.Controls.Add(Me.DateTimePicker7)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.DateTimePicker5)
        Me.Controls.Add(Me.DateTimePicker8)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.DateTimePicker6)
        Me.Controls.Add(Me.DateTimePicker9)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.DateTimePicker12)
        Me.Controls.Add(Me.DateTimePicker10)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.DateTimePicker11)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton7)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.RadioButton8)
        Me.Controls.Add(Me.RadioButton9)
        Me.Controls.Add(Me.RadioButton10)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.yes)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.RadioButton6)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.RadioButton12)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.RadioButton5)
        '
        'Setup
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(796, 682)
        Me.Name = "Setup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SOFTWARE SETUP"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
