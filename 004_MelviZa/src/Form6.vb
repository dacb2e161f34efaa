' Makes sure the printer code table "codes" in setup.mdb holds its default rows, then loads that
' table into a fresh DataSet exposed through a BindingSource. The form keeps one OLE DB connection
' that checkfordb opens and leaves open, so the insert and reload steps reuse it. First it reads
' the table, and if fewer than thirteen rows come back it inserts thirteen default rows. Then it
' discards the first adapter, command, DataSet and binding and reads the table again, so that bi
' reflects the inserted rows.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents UserControl11 As EscapeSeq.UserControl1

    ''' <summary>
    ''' Created once per form instance, so every call to checkfordb reuses the same connection
    ''' object rather than making a new one.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim cmd As OleDbCommand
    Dim da As OleDbDataAdapter
    Dim ds As DataSet
    ''' <summary>
    ''' After checkfordb returns, this points at the "codes" table of the second, freshly filled
    ''' DataSet.
    ''' </summary>
    Dim bi As BindingSource
    ''' <summary>
    ''' Must run before bi is read, since bi is Nothing until the first call.
    ''' </summary>
    Public Sub checkfordb()
        bi = New BindingSource
        cmd = New OleDbCommand
        da = New OleDbDataAdapter
        ds = New DataSet

        Try


            Try
                ' The connection string can only be changed while the connection is closed, and
                ' closing an already closed connection does nothing, so this allows repeated
                ' calls.
                cn.Close()
                cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\setup.mdb"
                cn.Open()
            Catch ex As Exception
            End Try
            ' If Open failed above, the error is swallowed and the statements from here on fail
            ' inside the outer Try, which also swallows it, leaving bi with no rows.
            cmd.Connection = cn
            cmd.CommandText = "select * from codes"
            cmd.ExecuteNonQuery()
            da.SelectCommand = cmd
            da.Fill(ds, "codes")
            bi.DataSource = ds
            bi.DataMember = "codes"
        Catch

        End Try
        ' bi.Count is the number of rows in the "codes" table. With an empty table (Count = 0) all
        ' thirteen rows are inserted and the reload below returns 13. With 13 or more rows nothing
        ' is inserted.
        If bi.Count < 13 Then
            'intialize..........................................
            cmd.CommandText = "insert into codes values('1','Initialize','27','116','1','0','0','0','0','0')"
            cmd.ExecuteNonQuery()
            'leftmargin.........................................   
            cmd.CommandText = "insert into codes values('2','Left Margin','0','0','0','0','-1','-1','-1','-1')"
            cmd.ExecuteNonQuery()
            'topmargin.........................................  
            cmd.CommandText = "insert into codes values('3','Top Margin','0','0','0','0','-1','-1','-1','-1')"
            cmd.ExecuteNonQuery()
            'pagelength........................................ 
            cmd.CommandText = "insert into codes values('4','Page Length','0','0','0','0','-1','-1','-1','-1')"
            cmd.ExecuteNonQuery()
            'skipoverperformance...............................
            cmd.CommandText = "insert into codes values('5','Skip Over Performance','0','0','0','0','-1','-1','-1','-1')"
            cmd.ExecuteNonQuery()
            'bold..............................................
            cmd.CommandText = "insert into codes values('6','Bold','27','71','0','0','27','72','0','0')"
            cmd.ExecuteNonQuery()
            'italic...........................................
            cmd.CommandText = "insert into codes values('7','Italic','27','4','0','0','27','5','0','0')"
            cmd.ExecuteNonQuery()
            'condence..............................................
            cmd.CommandText = "insert into codes values('8','Condence','27','15','0','0','18','0','0','0')"
            cmd.ExecuteNonQuery()
            'underline..........................................
            cmd.CommandText = "insert into codes values('9','Underline','27','45','49','0','27','45','48','0')"
            cmd.ExecuteNonQuery()
            'reverse.............................................
            cmd.CommandText = "insert into codes values('10','Reverse','0','0','0','0','0','0','0','0')"
            cmd.ExecuteNonQuery()
            'Double Width...............................
            cmd.CommandText = "insert into codes values('11','Double Width','27','87','49','0','27','87','48','0')"
            cmd.ExecuteNonQuery()
            'Superscript.................................... 
            cmd.CommandText = "insert into codes values('12','Super Script','0','0','0','0','0','0','0','0')"
            cmd.ExecuteNonQuery()
            'More Condence..............................
            cmd.CommandText = "insert into codes values('13','More Condence','27','77','27','15','18','27','80','0')"
            cmd.ExecuteNonQuery()

        End If
        ' The first objects are disposed and replaced so that the second Fill goes into an empty
        ' DataSet. Refilling the old one would merge the new rows with the rows already loaded.
        da.Dispose()
        bi.Dispose()
        cmd.Dispose()
        ds.Dispose()
        da = New OleDbDataAdapter
        bi = New BindingSource
        cmd = New OleDbCommand
        ds = New DataSet

        ' Reuses the connection opened earlier, which is still open because nothing in this method
        ' closes it.
        cmd.Connection = cn
        cmd.CommandText = "select * from codes"
        cmd.ExecuteNonQuery()
        da.SelectCommand = cmd
        ' Fill takes its rows from SelectCommand, so the ExecuteNonQuery just before it does not
        ' supply the data that bi shows.
        da.Fill(ds, "codes")
        bi.DataSource = ds
        bi.DataMember = "codes"
    End Sub
End Class
