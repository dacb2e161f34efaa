<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setup
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents no As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.yes = New System.Windows.Forms.RadioButton
        Me.no = New System.Windows.Forms.RadioButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label44 = New System.Windows.Forms.Label
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label49 = New System.Windows.Forms.Label
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label25 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label34 = New System.Windows.Forms.Label
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.Label35 = New System.Windows.Forms.Label
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.Label36 = New System.Windows.Forms.Label
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker
        Me.Label37 = New System.Windows.Forms.Label
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker
        Me.Label38 = New System.Windows.Forms.Label
        Me.DateTimePicker7 = New System.Windows.Forms.DateTimePicker
        Me.Label39 = New System.Windows.Forms.Label
        Me.DateTimePicker8 = New System.Windows.Forms.DateTimePicker
        Me.Label40 = New System.Windows.Forms.Label
        Me.DateTimePicker9 = New System.Windows.Forms.DateTimePicker
        Me.Label41 = New System.Windows.Forms.Label
        Me.DateTimePicker10 = New System.Windows.Forms.DateTimePicker
        Me.Label42 = New System.Windows.Forms.Label
        Me.DateTimePicker11 = New System.Windows.Forms.DateTimePicker
        Me.Label43 = New System.Windows.Forms.Label
        Me.DateTimePicker12 = New System.Windows.Forms.DateTimePicker
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.DateTimePicker13 = New System.Windows.Forms.DateTimePicker
        Me.Label30 = New System.Windows.Forms.Label
        Me.DateTimePicker14 = New System.Windows.Forms.DateTimePicker
        Me.Label31 = New System.Windows.Forms.Label
        Me.DateTimePicker15 = New System.Windows.Forms.DateTimePicker
        Me.Label33 = New System.Windows.Forms.Label
        Me.DateTimePicker16 = New System.Windows.Forms.DateTimePicker
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label45 = New System.Windows.Forms.Label
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.SetPathBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SetpathBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SetPathDs = New MelviZa.SetPathDs
        Me.SetpathTableAdapter = New MelviZa.SetPathDsTableAdapters.SetpathTableAdapter
        Me.CirSetupDs = New MelviZa.CirSetupDs
        Me.CirSetupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CirSetupTableAdapter = New MelviZa.CirSetupDsTableAdapters.CirSetupTableAdapter
        Me.Folder = New System.Windows.Forms.FolderBrowserDialog
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.SuspendLayout()
        '
        'SetPathDs
        '
        Me.SetPathDs.DataSetName = "SetPathDs"
        Me.SetPathDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'CirSetupDs
        '
        Me.CirSetupDs.DataSetName = "CirSetupDs"
        Me.CirSetupDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CirSetupBindingSource
        '
        Me.CirSetupBindingSource.DataMember = "CirSetup"
        Me.CirSetupBindingSource.DataSource = Me.CirSetupDs
        '
        'CirSetupTableAdapter
        '
        Me.CirSetupTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(540, 400)
        Me.GroupBox1.Text = "PATHS"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 22)
        Me.Label1.Text = "SOFTWARE FOLDER"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(190, 28)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(330, 22)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 22)
        Me.Label2.Text = "E-MAIL PROGRAM"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(190, 62)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(330, 22)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 22)
        Me.Label3.Text = "INTERNET EXPLORER"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(190, 96)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(330, 22)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 22)
        Me.Label4.Text = "LETTER WRITER"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(190, 130)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(330, 22)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 166)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 22)
        Me.Label5.Text = "FILE MANAGER"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(190, 164)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(330, 22)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 22)
        Me.Label6.Text = "BACKUP FOLDER"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(190, 198)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(330, 22)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TextBox9)
        Me.GroupBox2.Controls.Add(Me.Panel11)
        Me.GroupBox2.Controls.Add(Me.Panel12)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.TextBox11)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TextBox12)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.TextBox13)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.TextBox14)
        Me.GroupBox2.Controls.Add(Me.Panel9)
        Me.GroupBox2.Controls.Add(Me.Panel10)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(540, 400)
        Me.GroupBox2.Text = "PRINTER"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Controls.Add(Me.RadioButton1)
        Me.Panel8.Controls.Add(Me.RadioButton2)
        Me.Panel8.Controls.Add(Me.RadioButton3)
        Me.Panel8.Location = New System.Drawing.Point(10, 20)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(520, 28)
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(2, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(170, 20)
        Me.Label17.Text = "DEFAULT PRINTER"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(180, 2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(100, 22)
        Me.RadioButton1.Text = "1 DOS"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(285, 2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(110, 22)
        Me.RadioButton2.Text = "2 WINDOWS"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(400, 2)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(100, 22)
        Me.RadioButton3.Text = "3"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(180, 20)
        Me.Label7.Text = "DOS PAGE LENGTH"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(192, 56)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(60, 22)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(180, 20)
        Me.Label8.Text = "DOS TOP MARGIN (0-9)"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(192, 84)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(60, 22)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(180, 20)
        Me.Label9.Text = "DOS LEFT MARGIN (0-2)"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(192, 112)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(60, 22)
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label10)
        Me.Panel11.Controls.Add(Me.RadioButton5)
        Me.Panel11.Controls.Add(Me.RadioButton6)
        Me.Panel11.Controls.Add(Me.TextBox10)
        Me.Panel11.Location = New System.Drawing.Point(10, 140)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(520, 28)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(2, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(180, 20)
        Me.Label10.Text = "DOS PRINTER PORT"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(182, 2)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton5.Text = "LPT1"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(255, 2)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton6.Text = "OTHER"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(330, 2)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(120, 22)
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label11)
        Me.Panel12.Controls.Add(Me.yes)
        Me.Panel12.Controls.Add(Me.no)
        Me.Panel12.Location = New System.Drawing.Point(10, 170)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(520, 28)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(2, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(180, 20)
        Me.Label11.Text = "DOS PRINT CHARACTER"
        '
        'yes
        '
        Me.yes.Location = New System.Drawing.Point(182, 2)
        Me.yes.Name = "yes"
        Me.yes.Size = New System.Drawing.Size(70, 22)
        Me.yes.Text = "YES"
        '
        'no
        '
        Me.no.Location = New System.Drawing.Point(255, 2)
        Me.no.Name = "no"
        Me.no.Size = New System.Drawing.Size(70, 22)
        Me.no.Text = "NO"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 204)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(180, 20)
        Me.Label12.Text = "WINDOWS PRINTER"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(192, 202)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(300, 22)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 232)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(180, 20)
        Me.Label13.Text = "WINDOWS PAGE LENGTH"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(192, 230)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(60, 22)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 260)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(180, 20)
        Me.Label14.Text = "WINDOWS TOP MARGIN (0-9)"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(192, 258)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(60, 22)
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 288)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(180, 20)
        Me.Label15.Text = "WINDOWS LEFT MARGIN (0-8)"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(192, 286)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(60, 22)
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label44)
        Me.Panel9.Controls.Add(Me.RadioButton7)
        Me.Panel9.Controls.Add(Me.RadioButton4)
        Me.Panel9.Location = New System.Drawing.Point(10, 314)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(520, 28)
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(2, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(180, 20)
        Me.Label44.Text = "PRINT OPTION"
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(182, 2)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(130, 22)
        Me.RadioButton7.Text = "OPTIONS 0-2"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(315, 2)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(130, 22)
        Me.RadioButton4.Text = "OPTION 3"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label49)
        Me.Panel10.Controls.Add(Me.RadioButton8)
        Me.Panel10.Controls.Add(Me.RadioButton9)
        Me.Panel10.Controls.Add(Me.RadioButton10)
        Me.Panel10.Location = New System.Drawing.Point(10, 344)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(520, 28)
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(2, 5)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(180, 20)
        Me.Label49.Text = "OPTION"
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(182, 2)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(60, 22)
        Me.RadioButton8.Text = "0"
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(245, 2)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(60, 22)
        Me.RadioButton9.Text = "1"
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(308, 2)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(60, 22)
        Me.RadioButton10.Text = "2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel7)
        Me.GroupBox3.Controls.Add(Me.Panel6)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(540, 400)
        Me.GroupBox3.Text = "DUE DATES OF RETURNS"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label29)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.DateTimePicker1)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.DateTimePicker2)
        Me.Panel7.Controls.Add(Me.Label34)
        Me.Panel7.Controls.Add(Me.DateTimePicker3)
        Me.Panel7.Controls.Add(Me.Label35)
        Me.Panel7.Controls.Add(Me.DateTimePicker4)
        Me.Panel7.Controls.Add(Me.Label36)
        Me.Panel7.Controls.Add(Me.DateTimePicker5)
        Me.Panel7.Controls.Add(Me.Label37)
        Me.Panel7.Controls.Add(Me.DateTimePicker6)
        Me.Panel7.Controls.Add(Me.Label38)
        Me.Panel7.Controls.Add(Me.DateTimePicker7)
        Me.Panel7.Controls.Add(Me.Label39)
        Me.Panel7.Controls.Add(Me.DateTimePicker8)
        Me.Panel7.Controls.Add(Me.Label40)
        Me.Panel7.Controls.Add(Me.DateTimePicker9)
        Me.Panel7.Controls.Add(Me.Label41)
        Me.Panel7.Controls.Add(Me.DateTimePicker10)
        Me.Panel7.Controls.Add(Me.Label42)
        Me.Panel7.Controls.Add(Me.DateTimePicker11)
        Me.Panel7.Controls.Add(Me.Label43)
        Me.Panel7.Controls.Add(Me.DateTimePicker12)
        Me.Panel7.Location = New System.Drawing.Point(10, 20)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(260, 370)
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(2, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(200, 20)
        Me.Label29.Text = "MONTHLY RETURNS"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(2, 30)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 20)
        Me.Label23.Text = "JANUARY"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(105, 28)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(2, 58)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 20)
        Me.Label25.Text = "FEBRUARY"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(105, 56)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(2, 86)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 20)
        Me.Label34.Text = "MARCH"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(105, 84)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(2, 114)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 20)
        Me.Label35.Text = "APRIL"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Location = New System.Drawing.Point(105, 112)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(2, 142)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 20)
        Me.Label36.Text = "MAY"
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Location = New System.Drawing.Point(105, 140)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(2, 170)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 20)
        Me.Label37.Text = "JUNE"
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.Location = New System.Drawing.Point(105, 168)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(2, 198)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 20)
        Me.Label38.Text = "JULY"
        '
        'DateTimePicker7
        '
        Me.DateTimePicker7.Location = New System.Drawing.Point(105, 196)
        Me.DateTimePicker7.Name = "DateTimePicker7"
        Me.DateTimePicker7.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker7.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(2, 226)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(100, 20)
        Me.Label39.Text = "AUGUST"
        '
        'DateTimePicker8
        '
        Me.DateTimePicker8.Location = New System.Drawing.Point(105, 224)
        Me.DateTimePicker8.Name = "DateTimePicker8"
        Me.DateTimePicker8.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker8.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(2, 254)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 20)
        Me.Label40.Text = "SEPTEMBER"
        '
        'DateTimePicker9
        '
        Me.DateTimePicker9.Location = New System.Drawing.Point(105, 252)
        Me.DateTimePicker9.Name = "DateTimePicker9"
        Me.DateTimePicker9.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker9.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(2, 282)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 20)
        Me.Label41.Text = "OCTOBER"
        '
        'DateTimePicker10
        '
        Me.DateTimePicker10.Location = New System.Drawing.Point(105, 280)
        Me.DateTimePicker10.Name = "DateTimePicker10"
        Me.DateTimePicker10.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker10.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(2, 310)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(100, 20)
        Me.Label42.Text = "NOVEMBER"
        '
        'DateTimePicker11
        '
        Me.DateTimePicker11.Location = New System.Drawing.Point(105, 308)
        Me.DateTimePicker11.Name = "DateTimePicker11"
        Me.DateTimePicker11.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker11.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(2, 338)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(100, 20)
        Me.Label43.Text = "DECEMBER"
        '
        'DateTimePicker12
        '
        Me.DateTimePicker12.Location = New System.Drawing.Point(105, 336)
        Me.DateTimePicker12.Name = "DateTimePicker12"
        Me.DateTimePicker12.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker12.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.DateTimePicker13)
        Me.Panel6.Controls.Add(Me.Label30)
        Me.Panel6.Controls.Add(Me.DateTimePicker14)
        Me.Panel6.Controls.Add(Me.Label31)
        Me.Panel6.Controls.Add(Me.DateTimePicker15)
        Me.Panel6.Controls.Add(Me.Label33)
        Me.Panel6.Controls.Add(Me.DateTimePicker16)
        Me.Panel6.Location = New System.Drawing.Point(275, 20)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(260, 160)
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(200, 20)
        Me.Label32.Text = "QUARTERLY RETURNS"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(2, 30)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 20)
        Me.Label22.Text = "APR-JUN"
        '
        'DateTimePicker13
        '
        Me.DateTimePicker13.Location = New System.Drawing.Point(105, 28)
        Me.DateTimePicker13.Name = "DateTimePicker13"
        Me.DateTimePicker13.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker13.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(2, 58)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 20)
        Me.Label30.Text = "JUL-SEP"
        '
        'DateTimePicker14
        '
        Me.DateTimePicker14.Location = New System.Drawing.Point(105, 56)
        Me.DateTimePicker14.Name = "DateTimePicker14"
        Me.DateTimePicker14.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker14.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(2, 86)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 20)
        Me.Label31.Text = "OCT-DEC"
        '
        'DateTimePicker15
        '
        Me.DateTimePicker15.Location = New System.Drawing.Point(105, 84)
        Me.DateTimePicker15.Name = "DateTimePicker15"
        Me.DateTimePicker15.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker15.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(2, 114)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 20)
        Me.Label33.Text = "JAN-MAR"
        '
        'DateTimePicker16
        '
        Me.DateTimePicker16.Location = New System.Drawing.Point(105, 112)
        Me.DateTimePicker16.Name = "DateTimePicker16"
        Me.DateTimePicker16.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker16.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.TextBox16)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.TextBox17)
        Me.GroupBox4.Controls.Add(Me.Panel13)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.TextBox19)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.TextBox20)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(540, 400)
        Me.GroupBox4.Text = "GENERAL"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(12, 30)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(170, 22)
        Me.Label46.Text = "E-MAIL ADDRESS"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(190, 28)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(330, 22)
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(12, 64)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(170, 22)
        Me.Label47.Text = "MAIL SERVER"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(190, 62)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(330, 22)
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label45)
        Me.Panel13.Controls.Add(Me.RadioButton11)
        Me.Panel13.Controls.Add(Me.RadioButton12)
        Me.Panel13.Location = New System.Drawing.Point(10, 94)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(520, 28)
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(2, 5)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(170, 20)
        Me.Label45.Text = "RESIZE SCREENS"
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(180, 2)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton11.Text = "YES"
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(255, 2)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(70, 22)
        Me.RadioButton12.Text = "NO"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(12, 132)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(170, 22)
        Me.Label48.Text = "NOTIFICATION SITE"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(190, 130)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(330, 22)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 166)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(170, 22)
        Me.Label16.Text = "EXCEL PROGRAM"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(190, 164)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(330, 22)
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(448, 416)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(100, 28)
        Me.Button9.Text = "SAVE"
        '
        'Setup
        '
        Me.ClientSize = New System.Drawing.Size(556, 452)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button9)
        Me.Name = "Setup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SOFTWARE SETUP"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
