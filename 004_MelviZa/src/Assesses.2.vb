' Handles demo-mode menu limits, database connections and launching an external program for the
' assessee form. setmenu adjusts menus for demo mode, checkfordb opens connections to the per-year
' Jet databases and the setup database, and closec disposes the shared data objects and closes the
' connections. Errors are swallowed by On Error Resume Next or empty Catch blocks, so a failed
' open leaves the connection closed without notice.
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports System.Windows.Forms
Partial Public Class Assesses
    Inherits System.Windows.Forms.Form


    Public Sub setmenu()
        On Error Resume Next
        ' Demo level 2 disables two menus and level 3 disables four. Outside demo mode only the
        ' label is hidden; menus are not re-enabled here.
        If StartFrm.democnt > 0 Then
            Label42.Visible = True
            Label42.BringToFront()

            If StartFrm.demolevel = 2 Then

                VATRETURNSToolStripMenuItem.Enabled = False


                GENERALFORMSToolStripMenuItem.Enabled = False
            ElseIf StartFrm.demolevel = 3 Then

                VATRETURNSToolStripMenuItem.Enabled = False

                GENERALFORMSToolStripMenuItem.Enabled = False
                TRToolStripMenuItem.Enabled = False
                ToolStripMenuItem4.Enabled = False
            End If
        Else
            Label42.Visible = False
        End If
    End Sub

    Public Sub closec()
        On Error Resume Next
        bi.Dispose()

        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        bi1.Dispose()

        da1.Dispose()
        ds1.Dispose()
        cmd1.Dispose()
        cmd2.Dispose()
        bi3.Dispose()

        da3.Dispose()
        ds3.Dispose()
        cmd3.Dispose()

        bi4.Dispose()
        da4.Dispose()
        ds4.Dispose()
        cmd4.Dispose()
        cmd5.Dispose()


        ' Connections close after the commands and adapters that use them are disposed.
        cn3.Close()
        cn2.Close()
        cn1.Close()
        cn.Close()

    End Sub

    Public Sub checkfordb()

        Try
            ' Closing first lets ConnectionString be reassigned, since it cannot change while
            ' open. The path is DataDir\Data\year\assessee id\Assesses_master.mdb, one database
            ' per assessee per year.
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
            cn.Open()
        Catch ex As OleDb.OleDbException
        End Try
        cmd = New OleDbCommand
        cmd.Connection = cn
        cmd2.Connection = cn
        Try
            ' The year-wide Assesses.mdb is shared by all assessees. cn2 is not closed first, so
            ' if it is already open the assignment throws and the Catch keeps the existing
            ' connection.
            cn2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\Assesses.mdb"
            cn2.Open()
        Catch ex As OleDb.OleDbException
        End Try

        cmd2.Dispose()
        cmd2 = New OleDbCommand
        cmd2.Connection = cn2
        Try
            cn5.Close()
            cn5.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\data\setup.mdb"
            cn5.Open()
            cmd5 = New OleDbCommand
            cmd5.Connection = cn5
        Catch ex As Exception

        End Try

    End Sub
    Private Sub open_connection()
        bi = New BindingSource
        cmd1 = New OleDbCommand
        da = New OleDbDataAdapter
        ds = New DataSet

        Try
            ' Loads the city_master table into ds and exposes it through bi.
            cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\city_master.mdb"
            cn1.Open()
            cmd1.Connection = cn1
            cmd1.CommandText = "select * from city_master"
            cmd1.ExecuteNonQuery()
            da.SelectCommand = cmd1
            da.Fill(ds, "city_master")
            bi.DataSource = ds
            bi.DataMember = "city_master"

        Catch ex As Exception

        End Try
    End Sub

    Public Sub run(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        On Error Resume Next
        If Me.SetPathBindingSource.Count > 0 Then
            Me.SetPathBindingSource.MoveFirst()
            ' The command line is the path in column 1 of the first SetPath row plus the clicked
            ' item's text, run maximized.
            Shell(Me.SetPathDs.Tables(0).Rows(0).Item(1) & " " & e.ClickedItem.Text, AppWinStyle.MaximizedFocus)

        Else
            MsgBox("Please Specify the path of Internet Explorer in specify Path Tool")
            Exit Sub

        End If
    End Sub


End Class
