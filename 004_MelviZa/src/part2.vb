' Declares part of a Windows form: its controls, a routine that attaches shared OleDb commands to
' a per-id Access database, and a routine that writes figures from the form's text boxes into one
' of several numbered slots through the PaiddetTableAdapter on the Assesses form. checkfordb
' builds its path from values held by StartFrm and Assessessel, so those must be set before it
' runs. insertinret chooses the slot from title.mon and keys every write by Assessessel.id. Both
' routines depend on state owned by other forms rather than on parameters.
Imports System.Data.OleDb
Imports System.math
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class part2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls of the form; WithEvents lets Handles clauses elsewhere in this partial class attach
    ''' to their events.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Columns of grid1, kept as fields so code can address them by name rather than by index.
    ''' </summary>
    Friend WithEvents comid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents goods As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tover As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserControl11 As EscapeSeq.UserControl1
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Builds the connection string, opens and closes cn once, and binds cmd and cmd3 to it so
    ''' later code can reuse both commands.
    ''' </summary>
    Private Sub checkfordb()
        ' For data directory D, year Y and id 7 the path is D\Data\Y\7\Assesses_master.mdb; if Jet
        ' cannot open that file, Open throws here before any command is created.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
        cn.Open()
        ' The commands hold only the connection object; because cn is closed again below, any code
        ' that executes cmd or cmd3 must open cn first.
        cmd = New OleDbCommand
        cmd.Connection = cn
        cmd3 = New OleDbCommand
        cmd3.Connection = cn
        cn.Close()
    End Sub
#Region "f"

    ''' <summary>
    ''' Writes the Updatetaxpay value and two CST sums for Assessessel.id into the slot selected by
    ''' title.mon.
    ''' </summary>
    Sub insertinret()
        ' Any failing statement, such as a bad title.mon value or a database error, is skipped and
        ' execution continues, so one failed update does not stop the next.
        On Error Resume Next
        ' Select Case 
        Select Case CInt(title.mon) - 1

            ' The index is title.mon minus one: title.mon "3" gives 2 and writes through
            ' Updatetaxpay3 and UpdateCST3. Val turns blank or non-numeric text into 0, so
            ' TextBox16 "100" with TextBox19 empty passes 100 as the first CST sum.
            Case 0
                Assesses.PaiddetTableAdapter.Updatetaxpay1(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST1(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 1
                Assesses.PaiddetTableAdapter.Updatetaxpay2(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST2(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 2
                Assesses.PaiddetTableAdapter.Updatetaxpay3(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST3(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 3
                Assesses.PaiddetTableAdapter.Updatetaxpay4(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST4(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 4
                Assesses.PaiddetTableAdapter.Updatetaxpay5(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST5(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 5
                Assesses.PaiddetTableAdapter.Updatetaxpay6(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST6(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 6
                Assesses.PaiddetTableAdapter.Updatetaxpay7(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST7(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 7
                Assesses.PaiddetTableAdapter.Updatetaxpay8(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST8(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 8
                Assesses.PaiddetTableAdapter.Updatetaxpay9(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST9(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 9
                Assesses.PaiddetTableAdapter.Updatetaxpay10(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST10(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 10
                Assesses.PaiddetTableAdapter.Updatetaxpay11(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST11(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 11
                Assesses.PaiddetTableAdapter.Updatetaxpay12(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST12(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            ' Here a single UpdateCST13 call carries the TextBox23 value and both CST sums
            ' together.
            Case 12
                Assesses.PaiddetTableAdapter.UpdateCST13(Val(TextBox23.Text), Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            ' Indexes 13 to 19 match empty cases, so nothing is written, and any index outside 0
            ' to 24 also ends without a write.
            Case 13
            Case 14
            Case 15
            Case 16
            Case 17
            Case 18
            Case 19
            ' Indexes 20 to 23 reuse slots 4 to 7: title.mon "22" gives 21 and writes through
            ' Updatetaxpay5 and UpdateCST5, replacing whatever index 4 stored there.
            Case 20
                Assesses.PaiddetTableAdapter.Updatetaxpay4(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST4(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 21
                Assesses.PaiddetTableAdapter.Updatetaxpay5(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST5(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 22
                Assesses.PaiddetTableAdapter.Updatetaxpay6(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST6(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            Case 23
                Assesses.PaiddetTableAdapter.Updatetaxpay7(Val(TextBox23.Text), Assessessel.id)
                Assesses.PaiddetTableAdapter.UpdateCST7(Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)
            ' Index 24 writes slot 13, the same one as index 12, so the later call replaces the
            ' earlier values.
            Case 24
                Assesses.PaiddetTableAdapter.UpdateCST13(Val(TextBox23.Text), Val(TextBox16.Text) + Val(TextBox19.Text), Val(TextBox17.Text) + Val(TextBox20.Text), Assessessel.id)

        End Select
    End Sub

#End Region

End Class
