' Loads several tables from a Jet database into DataSets and BindingSources. On load it either
' shows the part2 entry whose fromdat matches title.TextBox26 or prepares a new entry with the
' next number. For each of six entry types, getpsarr builds a list of four-number rows (id, value,
' rate, tax amount) from matching perc201 rows and pads it with commodities of the matching rate.
' init_grid then copies one such list into grid1. open_connection must run before anything reads
' the binding sources, and getpsarr needs bi3 and bi4 filled; part2_Load calls them in that order.
Imports System.Data.OleDb
Partial Public Class part2
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' clflag, fls and flag are only reset to zero in part2_Load within this code.
    ''' </summary>
    Private clflag As Integer
    Dim fls As Integer
    Dim find As Integer
    Dim findcom As Integer
    Dim f As Integer
    ''' <summary>
    ''' One connection serves every command below and is left open after open_connection returns.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim cmd2 As New OleDbCommand, cmd3 As New OleDbCommand, cmd4 As OleDbCommand
    Dim da2 As New OleDbDataAdapter, da3 As New OleDbDataAdapter, da4 As OleDbDataAdapter
    Dim ds2 As New DataSet, ds3 As New DataSet, ds4 As DataSet
    Dim bi2 As New BindingSource, bi3 As New BindingSource, bi4 As BindingSource
    Dim cmd As OleDbCommand
    Dim da As OleDbDataAdapter
    Dim ds As DataSet
    Dim bi As BindingSource
    Dim cmd1 As New OleDbCommand
    Dim da1 As New OleDbDataAdapter
    Dim ds1 As New DataSet
    Dim bi1 As New BindingSource
    Dim flag As Integer
    Dim i, j As Integer
    ''' <summary>
    ''' Set by init_grid to the entry type (1 to 6) whose list grid1 is currently showing.
    ''' </summary>
    Public entflag As Integer


    ''' <summary>
    ''' Each array holds rows that are Double arrays of four slots: id (a comid, 9999, 9998, or -1
    ''' as a placeholder), value, rate and tax amount. part2_Load fills them for entry types 1 to 6
    ''' in declaration order.
    ''' </summary>
    Public sperc1(), sperc4(), sperc12(), spercother(), sperccd(), spercncd() As Array

    Private Sub open_connection()
        bi = New BindingSource
        cmd = New OleDbCommand
        da = New OleDbDataAdapter
        ds = New DataSet
        Try
            ' The database path is built from StartFrm.StrDataDir, a Data folder, StartFrm.yr and
            ' Assessessel.id, so the form reads a separate file per year and per Assessessel.id.
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
            cn.Open()
            cmd.Connection = cn
            ' Rows are ordered by p1id because part2_Load reads column 1 of the last row to derive
            ' the next entry number.
            cmd.CommandText = "select * from part2 order by [p1id]"
            cmd.ExecuteNonQuery()


            cmd2.Connection = cn
            cmd2.CommandText = "select * from part5"
            cmd2.ExecuteNonQuery()


            da.SelectCommand = cmd
            da.Fill(ds, "part2")
            bi.DataSource = ds
            bi.DataMember = "part2"

            da2.SelectCommand = cmd2
            da2.Fill(ds2, "part5")
            bi2.DataSource = ds2
            bi2.DataMember = "part5"

        Catch ex As Exception

        End Try
        ' Each table loads in its own Try block, so an error on one table does not stop the tables
        ' after it from loading.
        Try

            cmd1.Connection = cn
            cmd1.CommandText = "select * from part1"
            cmd1.ExecuteNonQuery()
            da1.SelectCommand = cmd1
            da1.Fill(ds1, "part1")
            bi1.DataSource = ds1
            bi1.DataMember = "part1"
        Catch ex As Exception

        End Try
        Try
            cmd3.Connection = cn
            ' OleDb parameters are positional, so the ? takes the next added value whatever its
            ' name. Only perc201 rows for the date in title.TextBox26 are loaded.
            cmd3.CommandText = "select * from perc201 where [fdate] = ?"
            cmd3.Parameters.Clear()
            cmd3.Parameters.AddWithValue("@fdate", title.TextBox26.Text)
            cmd3.ExecuteNonQuery()
            da3.SelectCommand = cmd3
            da3.Fill(ds3, "perc201")
            bi3.DataSource = ds3
            bi3.DataMember = "perc201"

        Catch ex As Exception

        End Try
        Try
            ' These four objects are recreated on every call, unlike the part1, part5 and perc201
            ' objects, which are created once with the form.
            bi4 = New BindingSource
            cmd4 = New OleDbCommand
            da4 = New OleDbDataAdapter
            ds4 = New DataSet
            cmd4.Connection = cn
            cmd4.CommandText = "select * from commodities"
            cmd4.ExecuteNonQuery()
            da4.SelectCommand = cmd4
            da4.Fill(ds4, "commodities")
            bi4.DataSource = ds4
            bi4.DataMember = "commodities"

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' title is enabled again whenever this form closes, after closec runs.
    ''' </summary>
    Private Sub part2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        closec()
        title.Enabled = True
    End Sub

    ''' <summary>
    ''' dsbut and enbut switch the three buttons together; init_grid disables them while a list is
    ''' shown and re-enables them when there are no commodities.
    ''' </summary>
    Sub dsbut()
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
    End Sub

    Sub enbut()
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
    End Sub
    Private Sub part2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, a runtime error anywhere in the load moves on to the next
        ' statement instead of stopping the form.
        On Error Resume Next
        flag = 0
        fls = 0
        clflag = 0
        checkfordb()
        open_connection()
        CheckBox1.Checked = True

        title.flagshow = 6

        If title.TextBox26.Text <> "" Then
            'ENTRY IS OLD
            If bi.Count > 0 Then
                bi.MoveFirst()
                ' BindingSource.Find returns the index of the first part2 row whose fromdat equals
                ' the date text, or -1 when no row matches.
                find = bi.Find("fromdat", title.TextBox26.Text)
                If find <> -1 Then
                    rstotext() 'Show data in Text Boxs
                Else

                    bi.MoveLast()
                    ' The next number is the last row's column 1 plus one; for example, a last row
                    ' holding 5 gives 6.
                    TextBox28.Text = Val(ds.Tables(0).Rows(bi.Position)(1)) + 1

                    RadioButton1.Checked = True


                    ' + binds tighter than &, so StartFrm.yr + 1 is added before it is joined to
                    ' "31/03/".
                    If title.TextBox26.Text = "31/03/" & StartFrm.yr + 1 Then
                        Dim a As Integer
                        a = MsgBox("Would you like to Auto Calculate Values ?", MsgBoxStyle.YesNo)
                        If a = MsgBoxResult.Yes Then


                            rsto205text()
                        End If

                    End If

                End If

            Else

                ' An empty part2 table makes this the first entry, numbered 1.
                RadioButton1.Checked = True
                TextBox28.Text = 1

            End If

        End If



        If title.TextBox26.Text <> "" Then
            'ENTRY IS OLD
            If bi1.Count > 0 Then

                bi1.MoveFirst()
                f = bi1.Find("fromdat", title.TextBox26.Text)
                If f <> -1 Then

                    TextBox29.Text = ds1.Tables(0).Rows(f).Item("s12")


                End If

            End If
        End If
        ' The six lists are built only when commodities loaded; getpsarr also reads bi3, which
        ' open_connection has already filled.
        If bi4.Count > 0 Then
            getpsarr(sperc1, 1)
            getpsarr(sperc4, 2)
            getpsarr(sperc12, 3)
            getpsarr(spercother, 4)
            getpsarr(sperccd, 5)
            getpsarr(spercncd, 6)
        End If


        GroupBox1.Visible = True
        GroupBox2.Visible = False
        If RadioButton2.Checked = True Then
            TextBox3.Focus()
        Else
            TextBox1.Focus()
        End If


        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>
    ''' Fills psarr ByRef with the rows for entry type pflag: first from perc201, then padded from
    ''' commodities for types 1 to 4. When nothing matches, a single fallback row is left so the
    ''' array is never empty.
    ''' </summary>
    Function getpsarr(ByRef psarr() As Array, ByVal pflag As Integer)
        On Error Resume Next
        Dim ct As Integer
        Dim fnd As Boolean = False
        Dim parrind As Integer = 0
        Dim drow As DataRow
        Dim arr0, arr1, arr2, arr3, arr4 As Double()
        Dim perc As Double

        If bi3.Count > 0 Then
            bi3.MoveFirst()
            ct = 0

            ' Walks bi3 by moving its position and reads the DataTable row at that same index. A
            ' row is kept only if it has the current date, percid "1" and an enttype equal to
            ' pflag; each match grows psarr by one.
            For i = 0 To bi3.Count - 1
                drow = ds3.Tables(0).Rows(bi3.Position)
                If drow.Item("fdate") = title.TextBox26.Text Then
                    If drow.Item("percid") = "1" Then
                        'one,4,12 or office Percentage
                        If drow.Item("enttype") = pflag Then
                            fnd = True
                            ct = 1
                            ReDim Preserve psarr(parrind)
                            ReDim arr0(3)
                            psarr(parrind) = arr0
                            ' Types 5 and 6 store the fixed ids 9999 and 9998 instead of goodid;
                            ' init_grid shows these as "With Form" and "Without Form".
                            Select Case pflag
                                Case 5
                                    psarr(parrind)(0) = 9999
                                Case 6
                                    psarr(parrind)(0) = 9998

                                Case Else
                                    psarr(parrind)(0) = drow.Item("goodid")
                            End Select
                            psarr(parrind)(1) = drow.Item("val")
                            psarr(parrind)(2) = drow.Item("rate")
                            psarr(parrind)(3) = drow.Item("taxamt")
                            parrind += 1
                        End If

                    End If
                End If

                bi3.MoveNext()
            Next
        End If

        ' With no matching perc201 rows, one placeholder row with id -1 is stored, and init_grid
        ' skips it.
        If parrind = 0 Then
            ReDim Preserve psarr(parrind)
            ReDim arr0(3)
            psarr(parrind) = arr0
            psarr(parrind)(0) = -1
            psarr(parrind)(1) = 0
            psarr(parrind)(2) = 0
            psarr(parrind)(3) = 0
        End If




        ' Types 1 to 4 append every commodity not already listed whose perc equals the type's
        ' rate, with zero value and tax, so it still appears in the grid.
        If pflag >= 1 And pflag <= 4 Then


            Select Case pflag
                Case 1
                    perc = 1
                Case 2
                    perc = 4
                Case 3
                    perc = 12.5

                Case 4
                    ' 9999 is a marker here: type 4 takes commodities whose perc is none of 1, 4
                    ' and 12.5 (the test below), not those at a rate equal to perc.
                    perc = 9999
            End Select


            If bi4.Count > 0 Then
                bi4.MoveFirst()
                For j = 0 To bi4.Count - 1
                    fnd = False
                    ' parrind is reused as the search index, and is reset to the array length
                    ' afterwards so a new row goes at the end. For example, with psarr holding
                    ' [placeholder -1, comid 7], commodity 9 at perc 4 and pflag 2 is not found;
                    ' parrind becomes 2, and psarr gains [9, 0, 4, 0].
                    For parrind = 0 To psarr.Length - 1
                        If psarr(parrind)(0) = ds4.Tables(0).Rows(bi4.Position).Item("comid") Then
                            fnd = True
                            Exit For
                        End If
                    Next
                    If fnd = False Then
                        parrind = psarr.Length
                        If ds4.Tables(0).Rows(bi4.Position).Item("perc") = perc Then
                            ReDim Preserve psarr(parrind)
                            ReDim arr1(3)
                            psarr(parrind) = arr1
                            psarr(parrind)(0) = ds4.Tables(0).Rows(bi4.Position).Item("comid")
                            psarr(parrind)(1) = 0
                            psarr(parrind)(2) = ds4.Tables(0).Rows(bi4.Position).Item("perc")
                            psarr(parrind)(3) = 0
                        End If
                        If (perc = 9999) And (ds4.Tables(0).Rows(bi4.Position).Item("perc") <> 1) And (ds4.Tables(0).Rows(bi4.Position).Item("perc") <> 4) And (ds4.Tables(0).Rows(bi4.Position).Item("perc") <> 12.5) Then
                            ReDim Preserve psarr(parrind)
                            ReDim arr2(3)
                            psarr(parrind) = arr2
                            psarr(parrind)(0) = ds4.Tables(0).Rows(bi4.Position).Item("comid")
                            psarr(parrind)(1) = 0
                            psarr(parrind)(2) = ds4.Tables(0).Rows(bi4.Position).Item("perc")
                            psarr(parrind)(3) = 0

                        End If
                    End If
                    bi4.MoveNext()
                Next
            End If
        End If


        ' For types 5 and 6, parrind is still 0 only when no row matched. This then overwrites the
        ' -1 placeholder at index 0 with a zero row under id 9999 (or 9998 below), so the grid
        ' still shows one line.
        If pflag = 5 Then
            If parrind = 0 Then
                ReDim Preserve psarr(parrind)
                ReDim arr3(3)
                psarr(parrind) = arr3
                psarr(parrind)(0) = 9999
                psarr(parrind)(1) = 0
                psarr(parrind)(2) = 0
                psarr(parrind)(3) = 0

            End If
        End If

        If pflag = 6 Then
            If parrind = 0 Then
                ReDim Preserve psarr(parrind)
                ReDim arr4(3)
                psarr(parrind) = arr4
                psarr(parrind)(0) = 9998
                psarr(parrind)(1) = 0
                psarr(parrind)(2) = 0
                psarr(parrind)(3) = 0

            End If
        End If
    End Function

    ''' <summary>
    ''' Shows one list from getpsarr in grid1, records its type in entflag, sets the heading, and
    ''' shows Button11 only for types 5 and 6. With no commodities it re-enables the buttons and
    ''' hides GroupBox2 instead.
    ''' </summary>
    Private Sub init_grid(ByRef PsArr() As Array, ByVal pflag As Integer)
        On Error Resume Next

        entflag = pflag

        If bi4.Count > 0 Then
            If PsArr.Length > 0 Then
                dsbut()
                Button11.Visible = False

                Select Case entflag
                    Case 1
                        Label44.Text = "1 % wise Detail - OUTPUT TAX"
                    Case 2
                        Label44.Text = "4 % wise Detail - OUTPUT TAX"
                    Case 3
                        Label44.Text = "12.5 % wise Detail - OUTPUT TAX"
                    Case 4
                        Label44.Text = "% wise Detail - OUTPUT TAX"
                    Case 5
                        Label44.Text = "% wise Detail - Against CD - OUTPUT TAX"
                        Button11.Visible = True
                    Case 6
                        Label44.Text = "% wise Detail - Other than CD - OUTPUT TAX"
                        Button11.Visible = True
                End Select

                Dim i As Integer
                Dim j As Integer
                Dim rcount As Integer = PsArr.Length
                ' getpsarr only ever puts the -1 placeholder at index 0, so one grid row fewer is
                ' needed. For example, [-1, 7, 9] gives 2 rows, and tcnt counts only the rows
                ' shown so they stay contiguous.
                If PsArr(0)(0) = -1 Then
                    rcount = PsArr.Length - 1
                End If

                j = 0
                grid1.Rows.Clear()
                grid1.Rows.Add(rcount)
                Dim tcnt As Integer = 0
                For i = 0 To PsArr.Length - 1
                    If PsArr(i)(0) <> -1 Then
                        grid1.Item(0, tcnt).Value = PsArr(i)(0)
                        Select Case PsArr(i)(0)
                            Case 9999
                                grid1.Item(1, tcnt).Value = "With Form"
                            Case 9998
                                grid1.Item(1, tcnt).Value = "Without Form"
                            Case Else
                                If bi4.Count > 0 Then
                                    bi4.MoveFirst()
                                    ' Other ids are looked up in commodities to show their comprn;
                                    ' when no match is found, column 1 stays blank.
                                    findcom = bi4.Find("comid", grid1.Item(0, tcnt).Value)
                                    If findcom <> -1 Then
                                        grid1.Item(1, tcnt).Value = ds4.Tables(0).Rows(findcom).Item("comprn")
                                    End If
                                End If
                        End Select

                        ' With RadioButton1 checked, column 2 holds the stored value; otherwise it
                        ' holds value minus tax. Column 5 adds the tax back. For example, value
                        ' 1040 and tax 40 give 1040 and 1080 in the first case, and 1000 and 1040
                        ' in the second.
                        If RadioButton1.Checked = True Then
                            grid1.Item(2, tcnt).Value = PsArr(i)(1)
                        Else
                            grid1.Item(2, tcnt).Value = Val(PsArr(i)(1)) - Val(PsArr(i)(3))
                        End If

                        grid1.Item(3, tcnt).Value = PsArr(i)(2)

                        grid1.Item(4, tcnt).Value = PsArr(i)(3)
                        grid1.Item(5, tcnt).Value = Val(grid1.Item(4, tcnt).Value) + Val(grid1.Item(2, tcnt).Value)

                        tcnt += 1
                    End If

                Next


            End If

        Else
            enbut()
            MsgBox("No Commodities in Master")

            GroupBox2.Visible = False


        End If
    End Sub

End Class
