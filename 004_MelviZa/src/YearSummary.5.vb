' Builds and applies row filters for a year summary grid that shows either the paiddet table or,
' when flag is 1, the assesses table. Each grid10 row holds an id, a caption, a value and an
' optional second value. query turns captions into column names through selfield and retmonthno,
' converts date-like values, appends clauses from cl1.setquery and refills the dataset before
' uptdgrd redraws. Button10 opens the Panel7 filter editor and shortens grid1. Button12 then
' either drops unticked rows or runs query, and gives grid1 its height back. Button13 and Button32
' reload the whole table, and SetQryTable rewrites qrybuild from ComboBox2 or ComboBox3.
Imports System.Data.OleDb
Partial Public Class YearSummary
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the SELECT from every grid10 row and reloads the active table. A row adds a clause
    ''' only when its caption maps to a column name. Under On Error Resume Next a failing statement
    ''' is skipped, so one bad row does not stop the remaining rows from being read.
    ''' </summary>
    Public Sub query()
        On Error Resume Next
        Dim i As Integer
        Dim txt, txt2, qry As String
        ' Set to 1 once " where" has been appended, so the keyword is written at most once.
        Dim whr As Integer = 0
        Dim j As Integer
        Dim t1, t2, t3 As String

        ' flag picks the table here and again after the loop: 1 means assesses, any other value
        ' paiddet. selfield and SetQryTable read the same flag.
        If flag <> 1 Then
            qry = "select * from paiddet"
        Else
            qry = "select * from assesses"
        End If

        For i = 0 To grid10.RowCount - 1

            t1 = CType(grid10.Item(1, i).Value, String)

            ' id is not declared in this method, so each row overwrites that shared value before
            ' setquery receives it along with the row index j.
            j = i
            id = CType(grid10.Item(0, i).Value, String)
            t3 = CType(grid10.Item(2, i).Value, String)
            t2 = CType(grid10.Item(3, i).Value, String)
            ' Turns the caption from column 1 into a column name. An unknown caption gives
            ' Nothing, which compares equal to "" in Visual Basic, so the check further down skips
            ' that row.
            t1 = selfield(t1)

            ' The shared field lk is set for this row before setquery is called: Like when column
            ' 3 is empty, >= when it holds a second value.
            If t2 = "" Then
                lk = "Like"
            Else
                lk = ">="
            End If
            ' A value with "/" or "\" as its third character and a leading number of at most 12 is
            ' passed through Class1.cls2.retmdy. For example, 05/11/2010 qualifies because 5 is at
            ' most 12, while 25/11/2010 fails the test and stays as typed.
            If Mid(t3, 3, 1) = "/" Or Mid(t3, 3, 1) = "\" Then
                If Val(Mid(t3, 1, 2)) <= 12 Then
                    t3 = Class1.cls2.retmdy(t3)
                End If
            End If
            ' checksecval runs only on a non-empty second value, and the same date test is then
            ' applied to its result.
            If t2 <> "" Then
                t2 = checksecval(t2)
            End If
            If Mid(t2, 3, 1) = "/" Or Mid(t2, 3, 1) = "\" Then
                If Val(Mid(t2, 1, 2)) <= 12 Then
                    t2 = Class1.cls2.retmdy(t2)
                End If
            End If

            ' When the value is present, " where" is added before the first clause. When the value
            ' is empty, "." is passed to setquery in its place and no " where" is added at this
            ' point.
            If t1 <> "" Then
                If t3 <> "" Then
                    If whr = 0 Then
                        qry &= " where"
                        whr = 1
                    End If
                    qry &= cl1.setquery(t1, t3, t2, id, j)
                Else
                    qry &= cl1.setquery(t1, ".", t2, id, j)
                End If

            End If
        Next

        ' Button13 is shown only when the text differs from the bare select, that is, when at
        ' least one clause was appended.
        If flag <> 1 Then
            If qry = "select * from paiddet" Then
                Button13.Visible = False
            Else
                Button13.Visible = True
            End If
            cl1.filltable(StartFrm.cn, Paymentds.paiddet, qry)
        Else
            If qry = "select * from assesses" Then
                Button13.Visible = False
            Else
                Button13.Visible = True
            End If
            cl1.filltable(StartFrm.cn, Assessesds.Assesses, qry)
        End If

        ' uptdgrd redraws after the fill and Panel7 is hidden; grid1's height is not restored here
        ' but by Button12.
        uptdgrd()
        Panel7.Visible = False
    End Sub
    ''' <summary>
    ''' With CheckBox2 ticked, keeps only the grid1 rows whose first cell is checked, without
    ''' querying again; otherwise runs query.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.Click

        On Error Resume Next
        Dim i, j, k As Integer
        If CheckBox2.Checked = True Then
            j = 0
            k = 0
            ' Runs from the last row down, so each RemoveAt only shifts rows already visited.
            For i = grid1.Rows.Count - 1 To 0 Step -1
                j = i
                If grid1.Item(0, i).Value = False Then
                    grid1.Rows.RemoveAt(j)
                Else
                    k = k + 1
                End If
            Next
            Panel7.Visible = False
        Else
            query()

        End If
        ' Adds back the height Button10 removed for Panel7. It runs on both branches, so one
        ' Button12 click balances one Button10 click.
        grid1.Height = grid1.Height + Panel7.Height

    End Sub

    ''' <summary>
    ''' Maps the bracketed period at the end of a caption to 1 to 12. The four combined labels share
    ''' numbers 4 to 7 with the months, for example (MAY/JULY - SEPTEMBER) gives 5. Any other text
    ''' reaches Case Else and returns 0, the Integer default.
    ''' </summary>
    Public Function retmonthno(ByVal txt As String) As Integer

        Select Case txt

            Case "(JANUARY)"
                retmonthno = 1

            Case "(FEBRUARY)"
                retmonthno = 2

            Case "(MARCH)"
                retmonthno = 3

            Case "(APRIL/APRIL - JUNE)"
                retmonthno = 4

            Case "(MAY/JULY - SEPTEMBER)"
                retmonthno = 5

            Case "(JUNE/OCTOBER - DECEMBER)"
                retmonthno = 6

            Case "(JULY/JANUARY - MARCH)"
                retmonthno = 7

            Case "(AUGUST)"
                retmonthno = 8

            Case "(SEPTEMBER)"
                retmonthno = 9

            Case "(OCTOBER)"
                retmonthno = 10

            Case "(NOVEMBER)"
                retmonthno = 11

            Case "(DECEMBER)"
                retmonthno = 12

            Case Else

        End Select
    End Function

    ''' <summary>
    ''' Maps a caption, compared in upper case, to a column name. Captions that end in a period get
    ''' retmonthno's number appended. Each such Case joins a fixed prefix to the rest of txt as
    ''' typed, so only a suffix already in upper case can match. Example: "Due Date (MARCH)" becomes
    ''' "DUE DATE (MARCH)", which equals "DUE DATE " &amp; "(MARCH)". retmonthno gives 3, so the
    ''' result is duedate3. A period not known to retmonthno gives a 0 suffix, such as duedate0.
    ''' </summary>
    Public Function selfield(ByVal txt As String) As String
        On Error Resume Next
        Dim t1, t2, t3, t4, t5, t6, t7, t8, t9, t10, t11, t12 As String

        Select Case UCase(txt)

            Case "ID"
                selfield = "id"
                Exit Function

            Case "DEALER NAME"
                selfield = "dealer"
                Exit Function

            Case "TYPE"
                selfield = "type"
                Exit Function

            Case "TIN NO."
                selfield = "Tinno"
                Exit Function

            Case "TIN NO"
                selfield = "Tinno"
                Exit Function

            ' The prefix is 20 characters long, so the suffix starts at 21 and Len(txt) - 20 is
            ' its exact length. Every suffixed Case below follows the same rule.
            Case "ACKNOWLEDGEMENT NO. " & Mid(txt, 21, Len(txt))
                t1 = retmonthno(Mid(txt, 21, Len(txt) - 20))
                selfield = "assessno" & t1
                Exit Function

            Case "SUBMITTED BY " & Mid(txt, 14, Len(txt))
                t2 = retmonthno(Mid(txt, 14, Len(txt) - 13))
                selfield = "submitedby" & t2
                Exit Function

            Case "DUE DATE " & Mid(txt, 10, Len(txt))
                t3 = retmonthno(Mid(txt, 10, Len(txt) - 9))
                selfield = "duedate" & t3
                Exit Function

            ' This label ends in a space and needs a suffix. A bare "JURIDICTION" does not match
            ' it and reaches the later Case that returns juris.
            Case "JURIDICTION " & Mid(txt, 13, Len(txt))
                t7 = retmonthno(Mid(txt, 13, Len(txt) - 12))
                selfield = "juridiction" & t7
                Exit Function

            Case "CHALLAN NO. " & Mid(txt, 13, Len(txt))
                t5 = retmonthno(Mid(txt, 13, Len(txt) - 12))
                selfield = "orderno" & t5
                Exit Function

            Case "CHALLAN DATE " & Mid(txt, 14, Len(txt))
                t6 = retmonthno(Mid(txt, 14, Len(txt) - 13))
                selfield = "orderdt" & t6
                Exit Function

            Case "PURCHASE TURNOVER " & Mid(txt, 19, Len(txt))
                t8 = retmonthno(Mid(txt, 19, Len(txt) - 18))
                selfield = "purch" & t8
                Exit Function

            Case "SALES TURNOVER " & Mid(txt, 16, Len(txt))
                t8 = retmonthno(Mid(txt, 16, Len(txt) - 15))
                selfield = "sales" & t8
                Exit Function

            Case "TAX PAYABLE " & Mid(txt, 13, Len(txt))
                t12 = retmonthno(Mid(txt, 13, Len(txt) - 12))
                selfield = "txpay" & t12
                Exit Function

            Case "TAX CREDIT " & Mid(txt, 12, Len(txt))
                t11 = retmonthno(Mid(txt, 12, Len(txt) - 11))
                selfield = "taxcredit" & t11
                Exit Function

            Case "NET TAX " & Mid(txt, 9, Len(txt))
                t4 = retmonthno(Mid(txt, 9, Len(txt) - 8))
                selfield = "nettax" & t4
                Exit Function

            Case "TAX PAID " & Mid(txt, 10, Len(txt))
                t10 = retmonthno(Mid(txt, 10, Len(txt) - 9))
                selfield = "taxpaid" & t10
                Exit Function

            Case "DATE OF RETURN " & Mid(txt, 16, Len(txt))
                t9 = retmonthno(Mid(txt, 16, Len(txt) - 15))
                selfield = "assessdate" & t9
                Exit Function

            Case "BUSINESS NAME"
                selfield = "Aname"
                Exit Function

            Case "FILE NO"
                selfield = "fileno"
                Exit Function

            Case "OWNER NAME"
                selfield = "oname"
                Exit Function

            Case "STATUS"
                selfield = "status"
                Exit Function

            Case "TYPE"
                selfield = "type"
                Exit Function

            Case "TIN DATE"
                selfield = "tindate"
                Exit Function

            Case "CST NO"
                selfield = "cstno"
                Exit Function

            Case "CST DATE"
                selfield = "cstdate"
                Exit Function

            Case "AREA"
                selfield = "area"
                Exit Function

            Case "MOBILE"
                selfield = "mobile"
                Exit Function

            Case "PAN NO"
                selfield = "panno"
                Exit Function

            Case "ENROLL"
                selfield = "enroll"
                Exit Function

            Case "REGNO"
                selfield = "regno"
                Exit Function

            ' When flag is 1, the assesses mode of query, the column name is lumpsum; otherwise it
            ' is islumpsum.
            Case "ISLUMPSUM"
                If flag = 1 Then
                    selfield = "lumpsum"
                    Exit Function
                Else
                    selfield = "islumpsum"
                    Exit Function
                End If

            Case "JURIDICTION"
                selfield = "juris"
                Exit Function

            Case "FIRST PHONE NO"
                selfield = "tpno"
                Exit Function

            Case "SECOND PHONE NO"
                selfield = "tpno2"
                Exit Function

            Case "CITY"
                selfield = "city"
                Exit Function

            Case "EMAIL ID"
                selfield = "emailid"
                Exit Function

            Case "WEBSITE"
                selfield = "website"
                Exit Function

            ' An unmatched caption leaves the String result as Nothing, which query handles like
            ' an empty name.
            Case Else

        End Select
    End Function
    ''' <summary>
    ''' Returns 1 when the upper-cased first four characters of txt are one of the listed prefixes,
    ''' and 0 otherwise. For example, purch4, sales4, taxpaid4, taxcredit4, nettax4, tpno, tpno2 and
    ''' mobile all give 1.
    ''' </summary>
    Public Function ChkNum(ByVal txt As String) As Integer
        On Error Resume Next
        Select Case Mid(UCase(txt), 1, 4)

            Case "PURC"
                ChkNum = 1
                Exit Function
            Case "SALE"
                ChkNum = 1
                Exit Function
            Case "TAXP"
                ChkNum = 1
                Exit Function
            Case "TAXC"
                ChkNum = 1
                Exit Function
            Case "NETT"
                ChkNum = 1
                Exit Function
            Case "TPNO"
                ChkNum = 1
                Exit Function
            Case "MOBI"
                ChkNum = 1
                Exit Function
            Case Else
                ChkNum = 0
        End Select
    End Function
    ''' <summary>
    ''' Uses the same captions as selfield and returns "1" for dates, turnovers and tax amounts, and
    ''' "0" for text fields. A caption without a Case, including TIN NO without the period, returns
    ''' Nothing.
    ''' </summary>
    Public Function seltype(ByVal txt As String) As String
        On Error Resume Next
        Dim t1, t2, t3, t4, t5, t6, t7, t8, t9, t10, t11, t12 As String

        Select Case UCase(txt)

            Case "ID"
                seltype = "0"
                Exit Function

            Case "DEALER NAME"
                seltype = "0"
                Exit Function

            Case "TYPE"
                seltype = "0"
                Exit Function

            Case "TIN NO."
                seltype = "0"
                Exit Function

            ' Matches prefix and suffix the same way as selfield, so the suffix must already be
            ' upper case. No month number is worked out because the type is the same for every
            ' period.
            Case "ACKNOWLEDGEMENT NO. " & Mid(txt, 21, Len(txt))
                seltype = "0"
                Exit Function

            Case "SUBMITTED BY " & Mid(txt, 14, Len(txt))
                seltype = "0"
                Exit Function

            Case "DUE DATE " & Mid(txt, 10, Len(txt))
                seltype = "1"
                Exit Function

            Case "JURIDICTION " & Mid(txt, 13, Len(txt))
                seltype = "0"
                Exit Function

            Case "CHALLAN NO. " & Mid(txt, 13, Len(txt))
                seltype = "0"
                Exit Function

            Case "CHALLAN DATE " & Mid(txt, 14, Len(txt))
                seltype = "1"
                Exit Function

            Case "PURCHASE TURNOVER " & Mid(txt, 19, Len(txt))
                seltype = "1"
                Exit Function

            Case "SALES TURNOVER " & Mid(txt, 16, Len(txt))
                seltype = "1"
                Exit Function

            Case "TAX PAYABLE " & Mid(txt, 13, Len(txt))
                seltype = "1"
                Exit Function

            Case "TAX CREDIT " & Mid(txt, 12, Len(txt))
                seltype = "1"
                Exit Function

            Case "NET TAX " & Mid(txt, 9, Len(txt))
                seltype = "1"
                Exit Function

            Case "TAX PAID " & Mid(txt, 10, Len(txt))
                seltype = "1"
                Exit Function

            Case "DATE OF RETURN " & Mid(txt, 16, Len(txt))
                seltype = "1"
                Exit Function

            Case "BUSINESS NAME"
                seltype = "0"
                Exit Function

            Case "FILE NO"
                seltype = "0"
                Exit Function

            Case "OWNER NAME"
                seltype = "0"
                Exit Function

            Case "STATUS"
                seltype = "0"
                Exit Function

            Case "TYPE"
                seltype = "0"
                Exit Function

            Case "TIN DATE"
                seltype = "1"
                Exit Function

            Case "CST NO"
                seltype = "0"
                Exit Function

            Case "CST DATE"
                seltype = "1"
                Exit Function

            Case "AREA"
                seltype = "0"
                Exit Function

            Case "MOBILE"
                seltype = "0"
                Exit Function

            Case "PAN NO"
                seltype = "0"
                Exit Function

            Case "ENROLL"
                seltype = "0"
                Exit Function

            Case "REGNO"
                seltype = "0"
                Exit Function

            ' Both branches give "0", so flag does not change the result for this caption.
            Case "ISLUMPSUM"
                If flag = 1 Then
                    seltype = "0"
                    Exit Function
                Else
                    seltype = "0"
                    Exit Function
                End If

            Case "JURIDICTION"
                seltype = "0"
                Exit Function

            Case "FIRST PHONE NO"
                seltype = "0"
                Exit Function

            Case "SECOND PHONE NO"
                seltype = "0"
                Exit Function

            Case "CITY"
                seltype = "0"
                Exit Function

            Case "EMAIL ID"
                seltype = "0"
                Exit Function

            Case "WEBSITE"
                seltype = "0"
                Exit Function

            Case Else

        End Select
    End Function

    ''' <summary>
    ''' Opens the filter panel on top of the form. Setting Parent and calling BringToFront place it
    ''' above the other controls, and grid1 is shortened by the panel's height, which Button12 adds
    ''' back.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click


        Panel7.Parent = Me
        Panel7.BringToFront()
        Panel7.Visible = True
        grid1.Height = grid1.Height - Panel7.Height

    End Sub
    ''' <summary>
    ''' Rewrites qrybuild as a list of captions, from ComboBox2 in paiddet mode or from ComboBox3
    ''' when flag is 1. It then loads the table into DsQry, bound through BiQry, and into QryDS
    ''' through the table adapter. Each step has its own empty Catch, so a failed step is skipped
    ''' silently and the later steps still run.
    ''' </summary>
    Public Sub SetQryTable()
        Dim i As Integer
        Try
            CmdQry.Connection = StartFrm.cn
        Catch ex As Exception

        End Try

        Try
            ' Empties the table first, so the inserts below replace the previous list instead of
            ' adding to it.
            CmdQry.CommandText = "delete * from qrybuild"
            CmdQry.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        If flag <> 1 Then

            For i = 0 To ComboBox2.Items.Count - 1

                Try
                    CmdQry.CommandText = "insert into qrybuild values(?)"
                    ' Cleared before each insert so the command carries exactly one value for its
                    ' single "?". OleDb binds parameters by position, not by name.
                    CmdQry.Parameters.Clear()
                    CmdQry.Parameters.AddWithValue("?", CStr(ComboBox2.Items(i)))
                    CmdQry.ExecuteNonQuery()
                Catch ex As Exception

                End Try

            Next

        Else

            For i = 0 To ComboBox3.Items.Count - 1

                Try
                    CmdQry.CommandText = "insert into qrybuild values(?)"
                    CmdQry.Parameters.Clear()
                    CmdQry.Parameters.AddWithValue("?", CStr(ComboBox3.Items(i)))
                    CmdQry.ExecuteNonQuery()
                Catch ex As Exception

                End Try

            Next


        End If


        Try
            ' The select has no placeholder, so the parameter left by the last insert is removed
            ' first. The data adapter then reuses the same command and connection.
            CmdQry.Parameters.Clear()
            CmdQry.CommandText = "select * from qrybuild"
            CmdQry.ExecuteNonQuery()
            DaQry.SelectCommand = CmdQry
            DaQry.Fill(DsQry, "qrybuild")
            BiQry.DataSource = DsQry
            BiQry.DataMember = "qrybuild"
        Catch ex As Exception

        End Try

        Try
            ' The typed table adapter is pointed at the shared StartFrm.cn, as CmdQry was at the
            ' start, before it fills QryDS.
            QrybuildTableAdapter.Connection = StartFrm.cn
            QrybuildTableAdapter.Fill(Me.QryDS.qrybuild)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Handles both Button13 and Button32 by reloading the whole table for the current flag with no
    ''' where clause. setcols and uptdgrd then rebuild the grid, grid10 is cut to one row and
    ''' Button13 is hidden. This is the same state query leaves when it appends no clause.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click, Button32.Click
        On Error Resume Next


        If flag <> 1 Then
            cl1.filltable(StartFrm.cn, Paymentds.paiddet, "select * from paiddet")


        Else
            cl1.filltable(StartFrm.cn, Assessesds.Assesses, "select * from assesses")


        End If
        setcols()

        uptdgrd()
        grid10.RowCount = 1
        Button13.Visible = False

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        ' Copies the picker's formatted Text, not its DateTime value, so TextBox6 follows the
        ' picker's display format.
        TextBox6.Text = DateTimePicker1.Text

    End Sub

End Class
