Imports System.Data.OleDb
''' <summary>
''' Page setting of the printed reports: the one row of table pagesetup in Data\setup.mdb (lines per
''' inch, page length, top and left margin, page break, and the dot-matrix printer port or file that
''' reports are sent to). The values are read when the form is made, so the print engine has them
''' whether the screen was opened or not.
''' </summary>
Public Class Pagesetting
    Public lines, top1, topmargin, pagelength As Integer
    Public leftmargin, left1 As Double
    Public linepinch, pbreak, viewfile, export As String
    Public lineinch As Integer
    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand

    Public Sub New()
        InitializeComponent()
        readsetup()
    End Sub

    Private Sub opencn()
        cn.Close()
        cn.ConnectionString = "provider =Microsoft.Jet.OLEDB.4.0;Data Source= " & StartFrm.StrDataDir & "\Data\setup.mdb"
        cn.Open()
        cmd.Connection = cn
        Try
            ' The print engine makes the same table on its first run.
            cmd.CommandText = "create table pagesetup([lineinch] integer,[pagelen] integer,[top] integer,[left] integer,[break] text,[export] text)"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub readsetup()
        ' Defaults for a setup without a row: 6 lines per inch on a 66 line page.
        lineinch = 6 : pagelength = 66 : topmargin = 2 : leftmargin = 5 : pbreak = "TRUE" : export = ""
        Try
            opencn()
            cmd.CommandText = "select * from pagesetup"
            Dim rd As OleDbDataReader = cmd.ExecuteReader()
            If rd.Read() Then
                lineinch = Val(rd("lineinch") & "")
                pagelength = Val(rd("pagelen") & "")
                topmargin = Val(rd("top") & "")
                leftmargin = Val(rd("left") & "")
                pbreak = rd("break") & ""
                export = rd("export") & ""
            End If
            rd.Close()
        Catch ex As Exception
        Finally
            cn.Close()
        End Try
        ' The printer's line-spacing code: ESC 0 gives 8 lines an inch, ESC 2 six.
        linepinch = Chr(27) & IIf(lineinch = 8, "0", "2")
        top1 = topmargin
        left1 = leftmargin
        lines = 0
    End Sub

    Private Sub Pagesetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        TextBox1.Text = lineinch
        TextBox2.Text = pagelength
        TextBox3.Text = topmargin
        TextBox4.Text = leftmargin
        TextBox5.Text = export
        CheckBox1.Checked = (UCase(pbreak) <> "FALSE")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            opencn()
            cmd.CommandText = "delete * from pagesetup"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "insert into pagesetup ([lineinch],[pagelen],[top],[left],[break],[export]) values (?,?,?,?,?,?)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("?", CInt(Val(TextBox1.Text)))
            cmd.Parameters.AddWithValue("?", CInt(Val(TextBox2.Text)))
            cmd.Parameters.AddWithValue("?", CInt(Val(TextBox3.Text)))
            cmd.Parameters.AddWithValue("?", CInt(Val(TextBox4.Text)))
            cmd.Parameters.AddWithValue("?", IIf(CheckBox1.Checked, "TRUE", "FALSE"))
            cmd.Parameters.AddWithValue("?", TextBox5.Text.Trim)
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
        Catch ex As Exception
            MsgBox("ERR/PAGESETUP : " & ex.Message)
        Finally
            cn.Close()
        End Try
        readsetup()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Pagesetting_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The screen that opened this one disabled itself: the last visible disabled form.
        Dim caller As Form = Nothing
        For Each frm As Form In Application.OpenForms
            If frm IsNot Me AndAlso frm.Visible AndAlso Not frm.Enabled Then caller = frm
        Next
        If caller IsNot Nothing Then caller.Enabled = True
    End Sub
End Class
