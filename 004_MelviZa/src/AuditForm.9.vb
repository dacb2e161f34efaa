' Loads a chosen text file from the data directory into a grid, one nonblank line per row, and
' totals cells of an entry grid while a checkbox is ticked. Button4 and Button5 choose the file
' and record which one in SelFlg. ContCal runs when a cell is entered, but only for two RecFlg
' values, and again whenever CheckBox2 changes. Key handlers send Escape and function keys to
' button click handlers.
Option Explicit On
Imports Microsoft.Win32
Partial Public Class AuditForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the values "P451%" and "P452%" let cell entry trigger ContCal.
    ''' </summary>
    Public RecFlg As String
    ''' <summary>
    ''' A form-level loop counter shared by FillGrd and ContCal.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Set to 1 after loading Adt2File and to 2 after loading Adt1File.
    ''' </summary>
    Dim SelFlg As Integer

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' FileNm is joined directly onto StartFrm.StrDataDir, so it needs a leading separator, as the
    ''' callers' "\..." names have.
    ''' </summary>
    Public Sub FillGrd(ByVal FileNm As String)
        Panel8.Enabled = True
        Button1.Enabled = True
        Button2.Enabled = True
        Panel9.Visible = True
        Panel9.BringToFront()

        ' The grid is cleared before the existence check, so a missing file leaves it empty.
        DataGridView3.Rows.Clear()
        If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir + FileNm) Then
            Dim arr As Array = IO.File.ReadAllLines(StartFrm.StrDataDir + FileNm)

            ' ac counts filled rows apart from i because blank lines are skipped. For example,
            ' lines "A", "", "B" fill rows 0 and 1. Text goes into column 1.
            Dim ac As Integer = 0
            For i = 0 To arr.Length - 1

                If arr(i).ToString.Length > 0 Then
                    DataGridView3.Rows.Add()
                    DataGridView3.Item(1, ac).Value = arr(i).ToString

                    ac = ac + 1
                End If

            Next
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        FillGrd("\Adt2File.adt")
        SelFlg = 1
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        FillGrd("\Adt1File.adt")
        SelFlg = 2
    End Sub

    Private Sub AMenuStrip_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BMenuStrip.KeyDown, AMenuStrip.KeyDown, CMenuStrip111.KeyDown
        ' Errors are ignored, so closing on Escape never raises.
        On Error Resume Next
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub



    Private Sub DGrdNewEnt_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrdNewEnt.CellEnter
        On Error Resume Next
        If RecFlg = "P451%" Or RecFlg = "P452%" Then ContCal()
    End Sub

    ''' <summary>
    ''' Does nothing unless the grid has rows and CheckBox2 is ticked. It expects at least four rows
    ''' and thirteen columns with set values. Val turns non-numeric text into 0.
    ''' </summary>
    Public Sub ContCal()
        If DGrdNewEnt.Rows.Count > 0 Then

            If CheckBox2.Checked = True Then
                DGrdNewEnt.Item(5, 0).Value = Val(DGrdNewEnt.Item(3, 0).Value.ToString) + Val(DGrdNewEnt.Item(4, 0).Value.ToString)
                DGrdNewEnt.Item(5, 1).Value = Val(DGrdNewEnt.Item(3, 1).Value.ToString) + Val(DGrdNewEnt.Item(4, 1).Value.ToString)
                DGrdNewEnt.Item(5, 2).Value = Val(DGrdNewEnt.Item(3, 2).Value.ToString) + Val(DGrdNewEnt.Item(4, 2).Value.ToString)
                DGrdNewEnt.Item(5, 3).Value = Val(DGrdNewEnt.Item(3, 3).Value.ToString) + Val(DGrdNewEnt.Item(4, 3).Value.ToString)

                DGrdNewEnt.Item(12, 0).Value = Val(DGrdNewEnt.Item(10, 0).Value.ToString) + Val(DGrdNewEnt.Item(11, 0).Value.ToString)
                DGrdNewEnt.Item(12, 1).Value = Val(DGrdNewEnt.Item(10, 1).Value.ToString) + Val(DGrdNewEnt.Item(11, 1).Value.ToString)
                DGrdNewEnt.Item(12, 2).Value = Val(DGrdNewEnt.Item(10, 2).Value.ToString) + Val(DGrdNewEnt.Item(11, 2).Value.ToString)
                DGrdNewEnt.Item(12, 3).Value = Val(DGrdNewEnt.Item(10, 3).Value.ToString) + Val(DGrdNewEnt.Item(11, 3).Value.ToString)


                ' Row 2 is then overwritten, except column 8, with row 0 plus row 1. This replaces
                ' the row 2 sums set above. For example, 4 and 6 in column 3 give 10.
                For i = 2 To DGrdNewEnt.Columns.Count - 1
                    If i <> 8 Then DGrdNewEnt.Item(i, 2).Value = Val(DGrdNewEnt.Item(i, 0).Value) + Val(DGrdNewEnt.Item(i, 1).Value)
                Next

            End If
        End If
    End Sub

    ''' <summary>
    ''' Ticking recomputes the totals. Unticking leaves the values as they are.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ContCal()
    End Sub

    ''' <summary>
    ''' F6, Escape and F10 all run Button18_Click. Only Escape and F10 mark the key handled.
    ''' </summary>
    Private Sub DGrdNewEnt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGrdNewEnt.KeyDown
        Select Case e.KeyCode
            Case Keys.F6
                Call Button18_Click(sender, e)
            Case Keys.Escape, Keys.F10
                e.Handled = True
                Call Button18_Click(sender, e)
        End Select
    End Sub
    ''' <summary>
    ''' Enter moves to Button7 only when the list is closed, so in an open list it picks an item.
    ''' Escape calls CntDsb and shows Button8 in place of Button7.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.F9 Then
            Call Button7_Click(sender, e)
            DataGridView1.Focus()
            DataGridView1.Columns(0).Selected = True
        ElseIf e.KeyCode = Keys.Enter Then
            If ComboBox1.DroppedDown = False Then
                Button7.Focus()
            End If
        ElseIf e.KeyCode = Keys.Space Then
            ComboBox1.DroppedDown = True
        ElseIf e.KeyCode = Keys.Escape Then
            Call CntDsb()
            Button8.Visible = True
            Button8.Enabled = True
            Button7.Visible = False
            DataGridView1.Focus()
            DataGridView1.Columns(0).Selected = True
        End If
    End Sub
End Class
