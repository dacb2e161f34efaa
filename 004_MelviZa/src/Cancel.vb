' Loads the first prnrep row into ten text boxes, pairing each box with a column name in cols by
' position. SAVE writes the boxes back as a single row, then disables this form and opens Printf
' for Form103. Loading and saving both depend on cols and boxes having the same length and order.
Imports System.Data.OleDb
''' <summary>
''' Form 103 (application for cancellation of registration): the one row of table prnrep in c:\report\reportmain.mdb
''' (the copy of the dealer's master that Class1.setdata made), which the engine's report103 reads.
''' </summary>
Public Class Cancel
    ''' <summary>
    ''' Each name is also a text column in the create statement in Button2_Click, so renaming one
    ''' changes the table that gets built.
    ''' </summary>
    Dim cols() As String = {"date1", "namedn", "date2", "occd", "py", "pto", "ptax", "cy", "cto", "ctax"}

    Private Function boxes() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10}
    End Function

    Private Sub Cancel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        Dim t As DataTable = AppTable.Fill("c:\report\reportmain.mdb", "prnrep", "", "")
        ' With no rows, the boxes keep whatever text they already have.
        If t.Rows.Count > 0 Then
            For i As Integer = 0 To cols.Length - 1
                boxes()(i).Text = t.Rows(0)(cols(i)) & ""
            Next
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\report\reportmain.mdb")
                cn.Open()
                ' With the ten names this builds "create table prnrep ([date1] text,[namedn]
                ' text,...,[ctax] text)". Any OleDbException, such as the one raised when the
                ' table already exists, is swallowed so the save carries on.
                Dim cmd As New OleDbCommand("create table prnrep ([" & String.Join("] text,[", cols) & "] text)", cn)
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As OleDbException
                End Try
            End Using
            Dim t As New DataTable("prnrep")
            For Each c As String In cols
                t.Columns.Add(c)
            Next
            ' Gives the new row the ten box texts, in cols order.
            t.Rows.Add(Array.ConvertAll(boxes(), Function(b) CObj(b.Text)))
            AppTable.Save("c:\report\reportmain.mdb", t, "", "")
        Catch ex As Exception
            MsgBox("ERR/SAVE : " & ex.Message)
            ' After a failed save, Printf is not opened and the form stays enabled.
            Exit Sub
        End Try
        Me.Enabled = False
        Printf.FlagRep = "Form103"
        Printf.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Cancel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
