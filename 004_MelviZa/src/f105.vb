' Keeps the Form 105 bond details and prints them. Load copies the first row of f105 into seven
' boxes, in the order of cols. Save creates the table if it is not there yet, builds a one-row
' table in that same column order and saves it. Only when that succeeds does it disable this form
' and show Printf with FlagRep "Form105". cols and boxes must stay aligned index for index.
Imports System.Data.OleDb
''' <summary>
''' Form 105 (security bond): the one row of table f105 in c:\report\reportmain.mdb (the copy of the dealer's
''' master that Class1.setdata made), which the engine's report105 reads by column position.
''' </summary>
Public Class f105
    Dim cols() As String = {"amount", "witness1", "wadd1", "witness2", "wadd2", "bdate", "surety"}

    Private Function boxes() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7}
    End Function

    Private Sub f105_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        Dim t As DataTable = AppTable.Fill("c:\report\reportmain.mdb", "f105", "", "")
        If t.Rows.Count > 0 Then
            For i As Integer = 0 To cols.Length - 1
                ' Joining with "" turns a DBNull column into an empty box.
                boxes()(i).Text = t.Rows(0)(cols(i)) & ""
            Next
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\report\reportmain.mdb")
                cn.Open()
                ' This builds "create table f105 ([amount] text,[witness1] text,...)". When the
                ' table already exists the OleDbException is swallowed and the save goes on.
                Dim cmd As New OleDbCommand("create table f105 ([" & String.Join("] text,[", cols) & "] text)", cn)
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As OleDbException
                End Try
            End Using
            Dim t As New DataTable("f105")
            For Each c As String In cols
                t.Columns.Add(c)
            Next
            ' A single row holds the box texts in cols order.
            t.Rows.Add(Array.ConvertAll(boxes(), Function(b) CObj(b.Text)))
            AppTable.Save("c:\report\reportmain.mdb", t, "", "")
        Catch ex As Exception
            ' On any failure the message is shown and printing is skipped.
            MsgBox("ERR/SAVE : " & ex.Message)
            Exit Sub
        End Try
        Me.Enabled = False
        Printf.FlagRep = "Form105"
        Printf.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub f105_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
