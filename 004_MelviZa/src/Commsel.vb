Imports System.Data.OleDb
''' <summary>
''' Register of dealers by commodity: up to five commodities of the year's commodity master (c1 to
''' c5 hold their ids), or all dealers, printed through Printf.
''' </summary>
Public Class Commsel
    Public c1, c2, c3, c4, c5 As String
    Dim cn As New OleDbConnection
    Dim ds As New DataSet

    Private Sub Commsel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        cn.ConnectionString = "provider =Microsoft.Jet.OLEDB.4.0;Data Source= " & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\commodity_master.mdb"
        cn.Open()
        Dim da As New OleDbDataAdapter("select comid, comdesc from commodity_master order by comdesc", cn)
        da.Fill(ds, "commodity_master")
        cn.Close()
        For Each cb As ComboBox In New ComboBox() {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5}
            cb.Items.Add("")
            For Each row As DataRow In ds.Tables(0).Rows
                cb.Items.Add(row("comdesc") & "")
            Next
        Next
    End Sub

    ''' <summary>The id of the commodity chosen in a list (the empty first item gives "").</summary>
    Private Function comid(ByVal cb As ComboBox) As String
        If cb.SelectedIndex < 1 Then Return ""
        Return ds.Tables(0).Rows(cb.SelectedIndex - 1)("comid") & ""
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        c1 = comid(ComboBox1)
        c2 = comid(ComboBox2)
        c3 = comid(ComboBox3)
        c4 = comid(ComboBox4)
        c5 = comid(ComboBox5)
        Me.Enabled = False
        Printf.FlagRep = "COMMODITY"
        Printf.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Commsel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        GenReports.Enabled = True
    End Sub
End Class
