' Builds a bank-account listing for the selected assessee and hands it to the Printf form. On load
' it fills owner and bank-account rows from a per-year, per-assessee Access database, fills the
' bank master list from a shared database, and creates a prnbank table in a report database.
' Button2 reloads the bank master, empties prnbank, joins each account to its branch by BSR code,
' and inserts the joined rows. It then releases its data objects, sets Printf.FlagRep, shows
' Printf and hides itself. Closing the form calls closec and re-enables the Assesses menu.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class BankRep
    ''' <summary>
    ''' Three connections are shared by Load, Button2 and closec: cn opens the assessee database,
    ''' cn1 the bank master and cn2 the report database.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim cmd2 As New OleDbCommand
    Dim cmd3 As New OleDbCommand
    Dim cn1 As New OleDbConnection
    Dim cmd1 As New OleDbCommand
    Dim cn2 As New OleDbConnection
    Dim cmd4 As New OleDbCommand


    ''' <summary>
    ''' Opens the Assesses dropdowns down to the FORM107 item, so the user returns to the menu entry
    ''' that opened this form.
    ''' </summary>
    Private Sub BankRep_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call closec()
        Assesses.Enabled = True
        Assesses.MenuStrip1.Focus()
        Assesses.GENERALFORMSToolStripMenuItem.ShowDropDown()
        Assesses.DECLARATIONFORMSToolStripMenuItem.ShowDropDown()
        Assesses.FORM107ToolStripMenuItem.Select()
    End Sub


    Dim da As New OleDbDataAdapter
    Dim ds As New DataSet
    Dim bi As New BindingSource

    Dim da1 As New OleDbDataAdapter
    Dim ds1 As New DataSet
    Dim bi1 As New BindingSource

    Dim da2 As New OleDbDataAdapter
    Dim ds2 As New DataSet
    Dim bi2 As New BindingSource

    Private Sub BankRep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Any exception in this block is swallowed. If the owner table is empty, Rows(0)
            ' throws and the bankaccts fill below is skipped, so Button2's loop then runs zero
            ' times.
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
            cn.Open()
            cmd.Connection = cn
            cmd.CommandText = "select * from assesses_master"
            cmd.ExecuteNonQuery()

            cmd2.Connection = cn
            cmd2.CommandText = "select * from owner"
            cmd2.ExecuteNonQuery()
            da2.SelectCommand = cmd2
            da2.Fill(ds2, "owner")
            bi2.DataSource = ds2
            bi2.DataMember = "owner"
            ' The third owner column becomes the authorising person, written to every prnbank row
            ' as authpers.
            TextBox17.Text = ds2.Tables(0).Rows(0).Item(2)

            cmd3.Connection = cn
            cmd3.CommandText = "select * from bankaccts"
            cmd3.ExecuteNonQuery()
            da.SelectCommand = cmd3
            da.Fill(ds, "bankAccts")
            bi.DataSource = ds
            bi.DataMember = "bankAccts"


        Catch

        End Try

        Try

            cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\Bank_master.mdb"
            cn1.Open()
            cmd1.Connection = cn1
            cmd1.CommandText = "select * from bank_master"
            cmd1.ExecuteNonQuery()
            da1.SelectCommand = cmd1
            da1.Fill(ds1, "bank_master")
            bi1.DataSource = ds1
            bi1.DataMember = "bank_master"

        Catch ex As OleDbException
        End Try


        Try
            cn2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\report\reportmain.mdb"
            cn2.Open()
        Catch ex As OleDbException

        End Try
        cmd4 = New OleDbCommand
        cmd4.Connection = cn2
        Try
            ' The statement fails with an OleDbException when prnbank already exists. That
            ' exception is caught, so the table is created once and reused afterwards.
            cmd4.CommandText = "create table prnbank" & " ([srno] integer,[bnkname] text,[bradd] text,[bsrcd] double,[acctn] text,[typeacct] text,[assessesid] text,[authpers] text)"
            cmd4.ExecuteNonQuery()
        Catch ex As OleDbException
        End Try

    End Sub


    ''' <summary>
    ''' On Error Resume Next lets every step run even when objects are already disposed or closed.
    ''' This happens after Button2 has released them, or when Button3 and FormClosing both call
    ''' this.
    ''' </summary>
    Public Sub closec()
        On Error Resume Next
        bi2.Dispose()
        da2.Dispose()
        ds2.Dispose()

        bi1.Dispose()
        da1.Dispose()
        ds1.Dispose()

        bi.Dispose()
        da.Dispose()
        ds.Dispose()

        cmd4.Dispose()
        cmd3.Dispose()
        cmd2.Dispose()
        cmd1.Dispose()
        cmd.Dispose()

        cn2.Close()
        cn1.Close()
        cn.Close()

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        closec()
        Assesses.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim p As Integer
        Try
            ' Closes and reopens cn1 and creates a new command, adapter, data set and binding
            ' source, so each click rereads the bank master from scratch.
            cn1.Close()
            cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\Bank_master.mdb"
            cn1.Open()

        Catch ex As OleDbException

        End Try
        cmd1 = New OleDbCommand
        da1 = New OleDbDataAdapter
        ds1 = New DataSet
        bi1 = New BindingSource
        cmd1.Connection = cn1
        Try
            cmd1.CommandText = "select * from bank_master"
            cmd1.ExecuteNonQuery()
            da1.SelectCommand = cmd1
            da1.Fill(ds1, "bank_master")
            bi1.DataSource = ds1
            bi1.DataMember = "bank_master"
        Catch ex As OleDbException
        End Try



        Try
            cn2.Close()
            cn2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\report\reportmain.mdb"
            cn2.Open()
        Catch ex As OleDbException
        End Try
        cmd4 = New OleDbCommand
        cmd4.Connection = cn2
        Try
            ' Clears the previous run's rows, so prnbank holds only this assessee's accounts.
            cmd4.CommandText = "delete * from prnbank"
            cmd4.ExecuteNonQuery()
        Catch ex As OleDbException

        End Try


        ' The current row is bi.Position, advanced by MoveNext, not i. With three accounts
        ' starting at position 0, rows 0, 1 and 2 get srno 1, 2 and 3. If row 1 has no matching
        ' BSR code, only srno 1 and 3 are inserted.
        For i As Integer = 0 To bi.Count - 1 Step 1
            ' Looks up the account's second column in the master's BSRCode column. The returned
            ' index is used directly as a row index in ds1, which holds only while bi1 is unsorted
            ' and unfiltered.
            p = bi1.Find("BSRCode", ds.Tables(0).Rows(bi.Position).Item(1))
            Try
                If p <> -1 Then
                    ' OleDb binds the ? placeholders by position and ignores the names. The values
                    ' must follow prnbank's column order: master column 1 is the name, 3 the
                    ' address and 0 the BSR code.
                    cmd4.CommandText = "insert into prnbank values(?,?,?,?,?,?,?,?)"
                    cmd4.Parameters.Clear()
                    cmd4.Parameters.AddWithValue("@srno", i + 1)
                    cmd4.Parameters.AddWithValue("@bnkname", ds1.Tables(0).Rows(p).Item(1))
                    cmd4.Parameters.AddWithValue("@bradd", ds1.Tables(0).Rows(p).Item(3))
                    cmd4.Parameters.AddWithValue("@bsrcd", ds1.Tables(0).Rows(p).Item(0))
                    cmd4.Parameters.AddWithValue("@acctn", ds.Tables(0).Rows(bi.Position).Item(3))
                    cmd4.Parameters.AddWithValue("@typeacct", ds.Tables(0).Rows(bi.Position).Item(4))
                    cmd4.Parameters.AddWithValue("@assessesid", Assessessel.id)
                    cmd4.Parameters.AddWithValue("@authpers", TextBox17.Text)
                    cmd4.ExecuteNonQuery()
                End If
            Catch ex As OleDbException
            End Try
            bi.MoveNext()

        Next i

        Button3.Text = "Exit"
        Threading.Thread.Sleep(1000)
        cmd.Dispose()
        cmd2.Dispose()
        da.Dispose()
        bi.Dispose()
        ds.Dispose()
        cmd3.Dispose()
        cn.Close()
        bi1.Dispose()
        ds1.Dispose()
        da1.Dispose()
        cmd1.Dispose()
        cn1.Close()
        cmd4.Dispose()
        cn2.Close()
        ' The flag is set before Show, so it is already in place when Printf opens.
        Printf.FlagRep = "Form107"

        Printf.Show()

        ' Hiding does not raise FormClosing, so Assesses is not re-enabled here.
        Me.Hide()
    End Sub


End Class
