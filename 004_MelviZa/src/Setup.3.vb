' Loads the setup screen, showing only the group box that StartFrm.flag selects. It fills Setpath
' through StartFrm.cn4 and CirSetup from Notification.mdb, then copies the first setpath row into
' the path, printer, option and site boxes. For the due-date group of a 2007 or later year, it
' switches to the row whose Email holds that year before filling the sixteen date pickers. Closing
' the form re-enables StartFrm.
Partial Public Class Setup

    ''' <summary>
    ''' SOFTWARE SETUP opens on the group of StartFrm.flag (0 paths, 1 printer, 2 due dates,
    ''' 3 general) with the values of setpath in setup.mdb, the rows Button9 writes back: the first
    ''' row, and for the due dates of a year from 2007 on the row whose Email holds that year.
    ''' </summary>
    Private Sub Setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        GroupBox1.Visible = (StartFrm.flag = 0)
        GroupBox2.Visible = (StartFrm.flag = 1)
        GroupBox3.Visible = (StartFrm.flag = 2)
        GroupBox4.Visible = (StartFrm.flag = 3)
        SetpathTableAdapter.Connection = StartFrm.cn4
        SetpathTableAdapter.Fill(SetPathDs.Setpath)
        CirSetupTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\Notification.mdb;Persist Security Info=True;Jet OLEDB:Database Password=" & Notif_Pass
        CirSetupTableAdapter.Fill(CirSetupDs.CirSetup)

        Dim r As DataRow = SetPathDs.Setpath.Rows(0)
        TextBox1.Text = r("Software") & ""
        TextBox2.Text = r("Email") & ""
        TextBox3.Text = r("Explorer") & ""
        TextBox4.Text = r("Letter") & ""
        TextBox5.Text = r("Filemanager") & ""
        TextBox6.Text = r("Backup") & ""
        ' Each radio group is first set to its default, then the other button is checked only when
        ' the stored value matches. For example, a defprinter of 2 checks RadioButton2, while a
        ' blank or any value other than 2 or 3 leaves RadioButton1.
        RadioButton1.Checked = True
        RadioButton2.Checked = (Val(r("defprinter") & "") = 2)
        RadioButton3.Checked = (Val(r("defprinter") & "") = 3)
        TextBox7.Text = r("dlength") & ""
        TextBox8.Text = r("dtop") & ""
        TextBox9.Text = r("dleft") & ""
        no.Checked = True
        yes.Checked = (r("dpchar") & "" = "YES")
        RadioButton5.Checked = True
        ' Any port other than LPT1 selects RadioButton6 and shows that port in TextBox10. LPT1
        ' keeps RadioButton5 and leaves TextBox10 untouched.
        RadioButton6.Checked = (r("dport") & "" <> "LPT1")
        If RadioButton6.Checked Then TextBox10.Text = r("dport") & ""
        TextBox11.Text = r("wprinter") & ""
        TextBox12.Text = r("wlength") & ""
        TextBox13.Text = r("wtop") & ""
        TextBox14.Text = r("wleft") & ""
        RadioButton7.Checked = True
        RadioButton8.Checked = True
        RadioButton9.Checked = (Val(r("optn") & "") = 1)
        RadioButton10.Checked = (Val(r("optn") & "") = 2)
        RadioButton4.Checked = (Val(r("optn") & "") = 3)
        TextBox16.Text = r("emailadd") & ""
        TextBox17.Text = r("servname") & ""
        RadioButton11.Checked = True
        ' Val of a blank Resize is 0, so a missing value also selects RadioButton12.
        RadioButton12.Checked = (Val(r("Resize") & "") = 0)
        TextBox19.Text = r("NSite") & ""
        TextBox20.Text = r("ExcelPath") & ""

        ' Only the dates switch rows; the boxes above always come from the first row. When several
        ' rows match, the last one wins, and when none matches, r stays the first row.
        If StartFrm.yr >= 2007 And StartFrm.flag = 2 Then
            For Each yrow As DataRow In SetPathDs.Setpath.Rows
                If yrow("Email") & "" = CStr(StartFrm.yr) Then r = yrow
            Next
        End If
        Dim i As Integer
        Dim dates() As String = {"Jandate", "Febdate", "Mardate", "Aprdate", "Maydate", "Jundate", "Juldate", "Augdate", "Sepdate", "Octdate", "Novdate", "Decdate", "AprJundate", "JulSepdate", "OctDecdate", "JanMardate"}
        Dim pickers() As DateTimePicker = {DateTimePicker1, DateTimePicker2, DateTimePicker3, DateTimePicker4, DateTimePicker5, DateTimePicker6, DateTimePicker7, DateTimePicker8, DateTimePicker9, DateTimePicker10, DateTimePicker11, DateTimePicker12, DateTimePicker13, DateTimePicker14, DateTimePicker15, DateTimePicker16}
        ' dates and pickers are parallel, so index i pairs column dates(i) with picker i: January
        ' to December, then the four quarters. A null date leaves the picker's current value.
        For i = 0 To 15
            If Not IsDBNull(r(dates(i))) Then pickers(i).Value = r(dates(i))
        Next
    End Sub

    Private Sub Setup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        StartFrm.Enabled = True
    End Sub
End Class
