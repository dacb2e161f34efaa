' Loads rows of on/off values, keyed by a code column, into a grid of text boxes when the form
' opens, and re-enables other forms when it closes. On load the form calls cls2.create_connection,
' then checkfordb, then rstotext, and finally StartFrm.rsize.ChangeScreen with the form and
' StartFrm.StrDataDir. rstotext looks up each code from 1 to 13 through bi.Find. It copies the
' matching row of ds.Tables(0) into eight consecutive text boxes. Both the load handler and
' rstotext run under On Error Resume Next, so a failing step is skipped and does not abort opening
' the form.
Imports System.Data.OleDb
Imports System.Data
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that handlers in the class can attach to their events with Handles
    ''' clauses. rstotext writes to them in blocks of eight per code: TextBox89 to TextBox96 take
    ''' code 12, TextBox81 to TextBox88 take code 11, and so on downward. Each block holds on1 to
    ''' on4 followed by off1 to off4.
    ''' </summary>
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox89 As TextBox
    Friend WithEvents TextBox90 As TextBox
    Friend WithEvents TextBox91 As TextBox
    Friend WithEvents TextBox92 As TextBox
    Friend WithEvents TextBox93 As TextBox
    Friend WithEvents TextBox94 As TextBox
    Friend WithEvents TextBox95 As TextBox
    Friend WithEvents TextBox96 As TextBox
    Friend WithEvents TextBox81 As TextBox
    Friend WithEvents TextBox82 As TextBox
    Friend WithEvents TextBox83 As TextBox
    Friend WithEvents TextBox84 As TextBox
    Friend WithEvents TextBox85 As TextBox
    Friend WithEvents TextBox86 As TextBox
    Friend WithEvents TextBox87 As TextBox
    Friend WithEvents TextBox88 As TextBox
    Friend WithEvents TextBox73 As TextBox
    Friend WithEvents TextBox74 As TextBox
    Friend WithEvents TextBox75 As TextBox
    Friend WithEvents TextBox76 As TextBox
    Friend WithEvents TextBox77 As TextBox
    Friend WithEvents TextBox78 As TextBox
    Friend WithEvents TextBox79 As TextBox
    Friend WithEvents TextBox80 As TextBox
    Friend WithEvents TextBox65 As TextBox
    Friend WithEvents TextBox66 As TextBox
    Friend WithEvents TextBox67 As TextBox
    Friend WithEvents TextBox68 As TextBox
    Friend WithEvents TextBox69 As TextBox
    Friend WithEvents TextBox70 As TextBox
    Friend WithEvents TextBox71 As TextBox
    Friend WithEvents TextBox72 As TextBox
    Friend WithEvents TextBox57 As TextBox
    Friend WithEvents TextBox58 As TextBox
    Friend WithEvents TextBox59 As TextBox
    Friend WithEvents TextBox60 As TextBox
    Friend WithEvents TextBox61 As TextBox
    Friend WithEvents TextBox62 As TextBox
    Friend WithEvents TextBox63 As TextBox
    Friend WithEvents TextBox64 As TextBox
    Friend WithEvents TextBox49 As TextBox
    Friend WithEvents TextBox50 As TextBox
    Friend WithEvents TextBox51 As TextBox
    Friend WithEvents TextBox52 As TextBox
    Friend WithEvents TextBox53 As TextBox
    Friend WithEvents TextBox54 As TextBox
    Friend WithEvents TextBox55 As TextBox
    Friend WithEvents TextBox56 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents TextBox47 As TextBox
    Friend WithEvents TextBox48 As TextBox
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents TextBox22 As TextBox

    ''' <summary>
    ''' Fills the text boxes from ds.Tables(0) one code at a time. For each code value k from 1 to
    ''' 13 it asks bi.Find for the position whose code equals k. When that position is not -1, it is
    ''' used as a row index into ds.Tables(0).Rows. on1 to on4 go into boxes 8(k-1)+1 to 8(k-1)+4
    ''' and off1 to off4 into the next four. For k = 5 that gives TextBox33 to TextBox36 for on1 to
    ''' on4 and TextBox37 to TextBox40 for off1 to off4.
    ''' </summary>
    Private Sub rstotext()
        ' Every failing statement is skipped. A column value that cannot be converted to String,
        ' such as DBNull, raises an error and that assignment is dropped. The affected box keeps
        ' its previous text while the remaining boxes and codes still load.
        On Error Resume Next
        bi.MoveFirst()
        Dim i As Integer
        ' Rows are located by their code value rather than by row order, so the order of rows in
        ' the table does not change which boxes a row lands in. A code with no match yields -1,
        ' and its eight boxes are left as they were rather than cleared.
        i = bi.Find("code", 1)
        If i <> -1 Then
            TextBox1.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox2.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox3.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox4.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox5.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox6.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox7.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox8.Text = ds.Tables(0).Rows(i).Item("off4")
        End If
        ' MoveFirst is called again before each lookup, so every block follows the same
        ' reset-then-find pattern. The blocks for codes 2 to 13 differ only in the key and the
        ' eight target boxes.
        bi.MoveFirst()
        i = bi.Find("code", 2)
        If i <> -1 Then
            TextBox9.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox10.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox11.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox12.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox13.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox14.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox15.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox16.Text = ds.Tables(0).Rows(i).Item("off4")
        End If
        bi.MoveFirst()
        i = bi.Find("code", 3)
        If i <> -1 Then
            TextBox17.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox18.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox19.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox20.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox21.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox22.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox23.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox24.Text = ds.Tables(0).Rows(i).Item("off4")
        End If
        bi.MoveFirst()
        i = bi.Find("code", 4)
        If i <> -1 Then
            TextBox25.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox26.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox27.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox28.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox29.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox30.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox31.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox32.Text = ds.Tables(0).Rows(i).Item("off4")
        End If
        bi.MoveFirst()
        i = bi.Find("code", 5)
        If i <> -1 Then
            TextBox33.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox34.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox35.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox36.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox37.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox38.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox39.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox40.Text = ds.Tables(0).Rows(i).Item("off4")
        End If
        bi.MoveFirst()
        i = bi.Find("code", 6)
        If i <> -1 Then
            TextBox41.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox42.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox43.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox44.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox45.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox46.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox47.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox48.Text = ds.Tables(0).Rows(i).Item("off4")
        End If
        bi.MoveFirst()
        i = bi.Find("code", 7)
        If i <> -1 Then
            TextBox49.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox50.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox51.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox52.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox53.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox54.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox55.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox56.Text = ds.Tables(0).Rows(i).Item("off4")
        End If
        bi.MoveFirst()
        i = bi.Find("code", 8)
        If i <> -1 Then
            TextBox57.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox58.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox59.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox60.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox61.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox62.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox63.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox64.Text = ds.Tables(0).Rows(i).Item("off4")
        End If
        bi.MoveFirst()
        i = bi.Find("code", 9)
        If i <> -1 Then
            TextBox65.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox66.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox67.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox68.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox69.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox70.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox71.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox72.Text = ds.Tables(0).Rows(i).Item("off4")
        End If
        bi.MoveFirst()
        i = bi.Find("code", 10)
        If i <> -1 Then
            TextBox73.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox74.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox75.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox76.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox77.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox78.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox79.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox80.Text = ds.Tables(0).Rows(i).Item("off4")
        End If
        bi.MoveFirst()
        i = bi.Find("code", 11)
        If i <> -1 Then
            TextBox81.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox82.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox83.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox84.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox85.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox86.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox87.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox88.Text = ds.Tables(0).Rows(i).Item("off4")
        End If
        bi.MoveFirst()
        i = bi.Find("code", 12)
        If i <> -1 Then
            TextBox89.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox90.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox91.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox92.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox93.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox94.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox95.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox96.Text = ds.Tables(0).Rows(i).Item("off4")
        End If

        ' Code 13 is the last block and fills TextBox97 to TextBox104, so a row with code 14 or
        ' higher, or below 1, is never shown on this form.
        bi.MoveFirst()
        i = bi.Find("code", 13)
        If i <> -1 Then
            TextBox97.Text = ds.Tables(0).Rows(i).Item("on1")
            TextBox98.Text = ds.Tables(0).Rows(i).Item("on2")
            TextBox99.Text = ds.Tables(0).Rows(i).Item("on3")
            TextBox100.Text = ds.Tables(0).Rows(i).Item("on4")
            TextBox101.Text = ds.Tables(0).Rows(i).Item("off1")
            TextBox102.Text = ds.Tables(0).Rows(i).Item("off2")
            TextBox103.Text = ds.Tables(0).Rows(i).Item("off3")
            TextBox104.Text = ds.Tables(0).Rows(i).Item("off4")
        End If

    End Sub
    ''' <summary>
    ''' Runs as the form closes and never cancels the close. Assesses is re-enabled only if it is
    ''' currently visible. Setup is re-enabled whenever it is disabled, whatever its visibility.
    ''' </summary>
    Private Sub Form6_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Assesses.Visible = True Then Assesses.Enabled = True
        If Setup.Enabled = False Then Setup.Enabled = True

    End Sub

    ''' <summary>
    ''' The order of calls matters: the connection is created first, then checkfordb runs, and only
    ''' then does rstotext read ds.Tables(0). Whatever those two calls set up is therefore in place
    ''' before the boxes are filled.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failure in create_connection or checkfordb does not stop the load. rstotext still
        ' runs, and under its own error suppression it leaves boxes unchanged for any row or table
        ' it cannot read.
        On Error Resume Next
        cls2.create_connection()

        checkfordb()
        rstotext()

        ' Called last, so it acts on the form after all of its text boxes have been filled. It
        ' receives the form itself together with StartFrm.StrDataDir.
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub
End Class
