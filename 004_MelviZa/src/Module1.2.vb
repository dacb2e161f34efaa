' Builds the Audit table of one assessee's yearly database from totals stored in that database's
' other tables. The method opens the assessee database, loads the rows of Part1 to Part6, anx3 and
' ret3B dated 31/03 of the year after StartFrm.yr, the whole Audit table, and MastAudit from
' setup.mdb. When Audit and MastAudit differ in row count, master rows are copied into Audit by
' id. The first row of each source table is then reduced into Double arrays, which are written
' into Amt1, Amt2 or Amt3 of fixed Audit ids. ImpAdt.ProgressBar1 advances by 10 after each of ten
' stages, 100 in all.
Imports System.ServiceProcess
Imports Microsoft.Win32
Imports System.Math
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing

Partial Module Module1

    ''' <summary>
    ''' Runs in a fixed order: load every table, sync Audit with MastAudit, compute the arrays, then
    ''' write. The writes read the arrays, and the final difference step reads amt2 from the Audit
    ''' rows loaded at the start, before any write of this run.
    ''' </summary>
    Public Sub ImpAudit()

        ' With As New on a list of names, each name gets its own instance. The load blocks below
        ' replace most of them with fresh instances before use.
        Dim Part1Cmd, Part3Cmd, Part4Cmd, Part2Cmd, AuditCmd, Anx3Cmd, MastAuditCmd, AreturnCmd As New OleDb.OleDbCommand
        Dim Part1Da, Part3Da, Part4Da, Part2Da, AuditDa, Anx3Da, MastAuditDa, AreturnDa As New OleDb.OleDbDataAdapter
        Dim Part1Ds, Part3Ds, Part4Ds, Part2Ds, AuditDs, Anx3Ds, MastAuditDs, AreturnDs As New DataSet
        Dim Part1Bi, Part3Bi, Part4Bi, Part2Bi, AuditBi, Anx3Bi, MastAuditBi, AreturnBi As New BindingSource
        Dim MastAuditConn As OleDb.OleDbConnection

        ' Elements start at 0, so any slot a block does not fill, for example when its table has
        ' no matching row, is written to Audit as 0.
        Dim dblval63(10), datda(10), dblval7(10), dblval14(10), dblval15(10), dblval60(10), dblval16(10) As Double

        Dim RecId, SrNo, inx, r As Integer
        Dim refno, ent, bon, con, flg, enb, TxtNum, headflg, RefA, RefB, Flg1, Flg2, txt1 As String
        Dim p33, p3, p2, p8, p4, p6, p5, S2, grr, otst, S3, S8, le, exp1 As Double

        ' The connection is closed first because an OleDbConnection's ConnectionString can't be
        ' changed while it is open. The same AssCn is then reused for every table of this assessee
        ' and year.
        If AssCn.State = ConnectionState.Open Then AssCn.Close()
        ' The file path is built from the data folder, the year and Assessessel.id, as
        ' StrDataDir\Data\<yr>\<id>\Assesses_master.mdb, so each assessee and year has its own Jet
        ' database.
        AssCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
        AssCn.Open()

        Dim todate As String
        ' This is the period-end text used to pick rows. If StartFrm.yr is N, the filter value is
        ' "31/03/" followed by N+1, and it goes into each query as a quoted literal.
        todate = "31/03/" & (StartFrm.yr + 1)
        ' Each load block follows the same pattern. Fill runs the select on the open AssCn and
        ' loads the rows into a named table. The BindingSource over that table supplies the Count
        ' checks used later to decide whether row 0 can be read.
        Part1Cmd = New OleDb.OleDbCommand
        Part1Da = New OleDb.OleDbDataAdapter
        Part1Ds = New DataSet
        Part1Bi = New BindingSource
        Part1Cmd.Connection = AssCn
        Part1Cmd.CommandText = "Select * from Part1 where fromdat = '" & todate & "'"
        Part1Cmd.ExecuteNonQuery()
        Part1Da.SelectCommand = Part1Cmd
        Part1Da.Fill(Part1Ds, "Part1")
        Part1Bi.DataSource = Part1Ds
        Part1Bi.DataMember = "Part1"

        ' anx3 is loaded by the same period filter. Its first row feeds dblval60.
        Anx3Cmd = New OleDb.OleDbCommand
        Anx3Da = New OleDb.OleDbDataAdapter
        Anx3Ds = New DataSet
        Anx3Bi = New BindingSource
        Anx3Cmd.Connection = AssCn
        Anx3Cmd.CommandText = "Select * from anx3 where fromdat = '" & todate & "'"
        Anx3Cmd.ExecuteNonQuery()
        Anx3Da.SelectCommand = Anx3Cmd
        Anx3Da.Fill(Anx3Ds, "anx3")
        Anx3Bi.DataSource = Anx3Ds
        Anx3Bi.DataMember = "anx3"

        ' The P2 objects, like the P5 and P6 objects below, are not declared in this method. Each
        ' gets fresh instances here before the Part2 rows are loaded.
        P2Cmd = New OleDb.OleDbCommand
        P2Da = New OleDb.OleDbDataAdapter
        P2Ds = New DataSet
        P2Bi = New BindingSource
        P2Cmd.Connection = AssCn
        P2Cmd.CommandText = "Select * from Part2 where fromdat = '" & todate & "'"
        P2Cmd.ExecuteNonQuery()
        P2Da.SelectCommand = P2Cmd
        P2Da.Fill(P2Ds, "Part2")
        P2Bi.DataSource = P2Ds
        P2Bi.DataMember = "Part2"

        Part3Cmd = New OleDb.OleDbCommand
        Part3Da = New OleDb.OleDbDataAdapter
        Part3Ds = New DataSet
        Part3Bi = New BindingSource
        Part3Cmd.Connection = AssCn
        Part3Cmd.CommandText = "Select * from Part3 where fromdat= '" & todate & "'"
        Part3Cmd.ExecuteNonQuery()
        Part3Da.SelectCommand = Part3Cmd
        Part3Da.Fill(Part3Ds, "Part3")
        Part3Bi.DataSource = Part3Ds
        Part3Bi.DataMember = "Part3"

        Part4Cmd = New OleDb.OleDbCommand
        Part4Da = New OleDb.OleDbDataAdapter
        Part4Ds = New DataSet
        Part4Bi = New BindingSource
        Part4Cmd.Connection = AssCn
        Part4Cmd.CommandText = "Select * from Part4 where fromdat= '" & todate & "'"
        Part4Cmd.ExecuteNonQuery()
        Part4Da.SelectCommand = Part4Cmd
        Part4Da.Fill(Part4Ds, "Part4")
        Part4Bi.DataSource = Part4Ds
        Part4Bi.DataMember = "Part4"

        P5Cmd = New OleDb.OleDbCommand
        P5Da = New OleDb.OleDbDataAdapter
        P5Ds = New DataSet
        P5Bi = New BindingSource
        P5Cmd.Connection = AssCn
        P5Cmd.CommandText = "Select * from Part5 where fromdat= '" & todate & "'"
        P5Cmd.ExecuteNonQuery()
        P5Da.SelectCommand = P5Cmd
        P5Da.Fill(P5Ds, "Part5")
        P5Bi.DataSource = P5Ds
        P5Bi.DataMember = "Part5"

        P6Cmd = New OleDb.OleDbCommand
        P6Da = New OleDb.OleDbDataAdapter
        P6Ds = New DataSet
        P6Bi = New BindingSource
        P6Cmd.Connection = AssCn
        P6Cmd.CommandText = "Select * from Part6 where fromdat= '" & todate & "'"
        P6Cmd.ExecuteNonQuery()
        P6Da.SelectCommand = P6Cmd
        P6Da.Fill(P6Ds, "Part6")
        P6Bi.DataSource = P6Ds
        P6Bi.DataMember = "Part6"

        ' ret3B is filtered on fdate rather than fromdat, with the same period-end value.
        AreturnCmd = New OleDb.OleDbCommand
        AreturnDa = New OleDb.OleDbDataAdapter
        AreturnDs = New DataSet
        AreturnBi = New BindingSource
        AreturnCmd.Connection = AssCn
        AreturnCmd.CommandText = "Select * from ret3B where fdate = '" & todate & "'"
        AreturnCmd.ExecuteNonQuery()
        AreturnDa.SelectCommand = AreturnCmd
        AreturnDa.Fill(AreturnDs, "ret3B")
        AreturnBi.DataSource = AreturnDs
        AreturnBi.DataMember = "ret3B"

        ' Audit is loaded without a filter. AuditBi's Find and the amt2 reads at the end work on
        ' this snapshot, so rows inserted or amounts changed later in this run are not seen
        ' through it. AuditCmd is then reused for every write.
        AuditCmd = New OleDb.OleDbCommand
        AuditDa = New OleDb.OleDbDataAdapter
        AuditDs = New DataSet
        AuditBi = New BindingSource
        AuditCmd.Connection = AssCn
        AuditCmd.CommandText = "Select * from Audit"
        AuditCmd.ExecuteNonQuery()
        AuditDa.SelectCommand = AuditCmd
        AuditDa.Fill(AuditDs, "Audit")
        AuditBi.DataSource = AuditDs
        AuditBi.DataMember = "Audit"

        MastAuditCmd = New OleDb.OleDbCommand
        MastAuditDa = New OleDb.OleDbDataAdapter
        MastAuditDs = New DataSet
        MastAuditBi = New BindingSource
        MastAuditConn = New OleDb.OleDbConnection
        ' MastAudit comes from setup.mdb in the shared Data folder, through a second connection,
        ' rather than from the assessee's file.
        MastAuditConn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StartFrm.StrDataDir + "\Data\setup.mdb"
        MastAuditConn.Open()

        MastAuditCmd.Connection = MastAuditConn
        MastAuditCmd.CommandText = "Select * from MastAudit"
        MastAuditCmd.ExecuteNonQuery()
        MastAuditDa.SelectCommand = MastAuditCmd
        MastAuditDa.Fill(MastAuditDs, "MastAudit")
        MastAuditBi.DataSource = MastAuditDs
        MastAuditBi.DataMember = "MastAudit"

        Dim FromDat As Date = Nothing
        ' The sync runs only when the row counts differ. With 300 master rows and 300 Audit rows
        ' nothing is copied, even if contents differ. With 300 master rows and no Audit rows (a
        ' new file), every master row is inserted.
        If MastAuditBi.Count <> AuditBi.Count Then
            For r = 0 To MastAuditBi.Count - 1
                ' Per-row values are cleared, then each is reassigned from master row r. RecId and
                ' SrNo are assigned directly, while the text columns go through ToString, so a
                ' null text column becomes text instead of failing conversion.
                RecId = 0
                SrNo = 0
                refno = ""
                ent = ""
                bon = ""
                con = ""
                flg = ""
                TxtNum = ""
                headflg = ""
                RefA = ""
                RefB = ""
                Flg1 = ""
                Flg2 = ""
                txt1 = ""
                RecId = MastAuditDs.Tables(0).Rows(r)("Id")
                SrNo = MastAuditDs.Tables(0).Rows(r)("SrNo")
                refno = MastAuditDs.Tables(0).Rows(r)("refno").ToString
                con = MastAuditDs.Tables(0).Rows(r)("con").ToString
                bon = MastAuditDs.Tables(0).Rows(r)("bon").ToString
                flg = MastAuditDs.Tables(0).Rows(r)("flg").ToString
                enb = MastAuditDs.Tables(0).Rows(r)("enb").ToString
                TxtNum = MastAuditDs.Tables(0).Rows(r)("TxtNum").ToString
                headflg = MastAuditDs.Tables(0).Rows(r)("headflg").ToString
                RefA = MastAuditDs.Tables(0).Rows(r)("RefA").ToString
                RefB = MastAuditDs.Tables(0).Rows(r)("RefB").ToString
                Flg1 = MastAuditDs.Tables(0).Rows(r)("Flg1").ToString
                Flg2 = MastAuditDs.Tables(0).Rows(r)("Flg2").ToString
                txt1 = MastAuditDs.Tables(0).Rows(r)("TXT1").ToString
                inx = -1
                ' Find returns the index of the first snapshot row whose id equals RecId, or -1.
                ' Rows inserted in this loop are not in the snapshot, so a master id that appears
                ' twice would be inserted twice.
                inx = AuditBi.Find("id", RecId)
                If inx <> -1 Then
                    ' The update matches both id and flg. An Audit row with the same id but a
                    ' different flg is left unchanged and no insert follows. desc, txt1 and the
                    ' Amt columns are not touched, so amounts already in the row are kept.
                    AuditCmd.CommandText = "Update Audit set [refno] = ?,[SrNo] = ?,[bon] = ?,[con] = ?,[enb] = ?,[TxtNum] = ?,[headflg] = ?,[RefA] = ?,[RefB] = ?,[Flg1] = ?,[Flg2] = ? where [id] = ? and [flg] = ?"
                    ' OleDb binds ? placeholders by position, not by name. The parameter names are
                    ' ignored, and the AddWithValue order must follow the column order in the SQL,
                    ' ending with id then flg for the WHERE clause.
                    AuditCmd.Parameters.Clear()
                    AuditCmd.Parameters.AddWithValue("@refno", refno)
                    AuditCmd.Parameters.AddWithValue("@SrNo", SrNo)
                    AuditCmd.Parameters.AddWithValue("@bon", bon)
                    AuditCmd.Parameters.AddWithValue("@con", con)
                    AuditCmd.Parameters.AddWithValue("@enb", enb)
                    AuditCmd.Parameters.AddWithValue("@TxtNm", TxtNum)
                    AuditCmd.Parameters.AddWithValue("@headflg", headflg)
                    AuditCmd.Parameters.AddWithValue("@RefA", RefA)
                    AuditCmd.Parameters.AddWithValue("@RefB", RefB)
                    AuditCmd.Parameters.AddWithValue("@Flg1", Flg1)
                    AuditCmd.Parameters.AddWithValue("@Flg2", Flg2)
                    AuditCmd.Parameters.AddWithValue("@id", RecId)
                    AuditCmd.Parameters.AddWithValue("@flg", flg)
                    AuditCmd.ExecuteNonQuery()
                    ' Clearing leaves AuditCmd without parameters for the literal-valued UPDATE
                    ' statements that reuse it below.
                    AuditCmd.Parameters.Clear()
                Else
                    ' A new row gets blank desc, txt2 and txt3, and '0' in amt1 to amt4. Fourteen
                    ' placeholders remain, bound in this order: id, srno, refno, txt1, bon, con,
                    ' flg, enb, txtnum, headflg, refa, refb, flg1, flg2.
                    AuditCmd.CommandText = "Insert Into Audit(id,srno,refno,[desc],amt1,amt2,amt3,amt4,txt1,txt2,txt3,bon,con,flg,enb,txtnum,headflg,refa,refb,flg1,flg2) Values (?,?,?,'','0','0','0','0',?,'','',?,?,?,?,?,?,?,?,?,?)"
                    AuditCmd.Parameters.Clear()
                    AuditCmd.Parameters.AddWithValue("@id", RecId)
                    AuditCmd.Parameters.AddWithValue("@srno", SrNo)
                    AuditCmd.Parameters.AddWithValue("@refno", refno)
                    AuditCmd.Parameters.AddWithValue("@txt1", txt1)
                    AuditCmd.Parameters.AddWithValue("@bon", bon)
                    AuditCmd.Parameters.AddWithValue("@con", con)
                    AuditCmd.Parameters.AddWithValue("@flg", flg)
                    AuditCmd.Parameters.AddWithValue("@enb", enb)
                    AuditCmd.Parameters.AddWithValue("@txtnum", TxtNum)
                    AuditCmd.Parameters.AddWithValue("@headflg", headflg)
                    AuditCmd.Parameters.AddWithValue("@refa", RefA)
                    AuditCmd.Parameters.AddWithValue("@refb", RefB)
                    AuditCmd.Parameters.AddWithValue("@flg1", Flg1)
                    AuditCmd.Parameters.AddWithValue("@flg2", Flg2)
                    AuditCmd.ExecuteNonQuery()
                    AuditCmd.Parameters.Clear()
                End If
            Next
        End If
        ' The master objects are needed only for the sync, so they are disposed before the
        ' calculations.
        MastAuditCmd.Dispose()
        MastAuditDa.Dispose()
        MastAuditDs.Dispose()
        MastAuditBi.Dispose()

        ' Only row 0 is read, even if several Part1 rows share the period date. Each column is
        ' assigned straight into a Double.
        If Part1Bi.Count > 0 Then
            p33 = Part1Ds.Tables(0).Rows(0)("p11") ' tx2390
            p2 = Part1Ds.Tables(0).Rows(0)("p2") 'tx1190
            p8 = Part1Ds.Tables(0).Rows(0)("p42") ' TEQ90
            p3 = Part1Ds.Tables(0).Rows(0)("p5") 'tx891
            p5 = Part1Ds.Tables(0).Rows(0)("p6") '91b netsales
            p6 = Part1Ds.Tables(0).Rows(0)("p7") ' 92c
            p4 = Part1Ds.Tables(0).Rows(0)("p8") 'p9
            ' For example, with p2=100, p8=20, p3=30, p5=50 and p33=10, slot 0 is 190 and slot 3
            ' is -10. Both go into id 148, as Amt1 and Amt2.
            dblval63(0) = p2 + p8 + p3 + p5 - p33
            dblval63(1) = p6
            dblval63(2) = p4
            dblval63(3) = -1 * p33

            S2 = Part1Ds.Tables(0).Rows(0)("s11")
            S3 = Part1Ds.Tables(0).Rows(0)("S2") ' tx101
            S8 = Part1Ds.Tables(0).Rows(0)("S42") ' 104.2
            grr = Part1Ds.Tables(0).Rows(0)("S4")
            otst = Part1Ds.Tables(0).Rows(0)("S5")
            exp1 = Part1Ds.Tables(0).Rows(0)("S7")
            le = Part1Ds.Tables(0).Rows(0)("S8")
            ' This is the same pattern for the S columns. Slot 4 goes into Amt1 of id 181 and slot
            ' 7, the negated s11, into its Amt2.
            dblval63(4) = S3 + S8 + grr + otst + le - S2 ' eq1019
            dblval63(5) = exp1 ' 103
            dblval63(7) = -1 * S2
        End If

        ' ReDim without Preserve gives a fresh zeroed array indexed 0 to 15. Slots 12 to 15, and
        ' every slot when Part2 has no row, stay 0.
        ReDim datda(15)
        If P2Bi.Count > 0 Then
            datda(0) = P2Ds.Tables(0).Rows(0)("tx1")
            datda(1) = P2Ds.Tables(0).Rows(0)("tx2")
            datda(2) = P2Ds.Tables(0).Rows(0)("tx3")
            datda(3) = P2Ds.Tables(0).Rows(0)("tx4")
            ' Val turns each column value into a number before adding. Text that doesn't start
            ' with a number gives 0 rather than an error.
            datda(4) = Val(P2Ds.Tables(0).Rows(0)("tx1")) + Val(P2Ds.Tables(0).Rows(0)("tx2")) + Val(P2Ds.Tables(0).Rows(0)("tx3")) + Val(P2Ds.Tables(0).Rows(0)("tx4"))

            ' IncTax chooses between the tot1 to tot7 columns and the to1 to to7 columns. Slots 5
            ' to 11 are laid out the same way in both branches: slot 7 is the sum of columns 1 to
            ' 4, and slots 8 to 11 hold those four columns one by one.
            If IncTax = True Then 'Income Tax Other Than TCS
                datda(5) = P2Ds.Tables(0).Rows(0)("tot6")
                datda(6) = P2Ds.Tables(0).Rows(0)("tot7")
                datda(7) = Val(P2Ds.Tables(0).Rows(0)("tot1")) + Val(P2Ds.Tables(0).Rows(0)("tot2")) + Val(P2Ds.Tables(0).Rows(0)("tot3")) + Val(P2Ds.Tables(0).Rows(0)("tot4")) 'ON TOTAL GOODS AMT_Q12
                datda(8) = P2Ds.Tables(0).Rows(0)("tot1")
                datda(9) = P2Ds.Tables(0).Rows(0)("tot2")
                datda(10) = P2Ds.Tables(0).Rows(0)("tot3")
                datda(11) = P2Ds.Tables(0).Rows(0)("tot4")
            Else
                datda(5) = P2Ds.Tables(0).Rows(0)("to6") 'Excem Amount i.e. TCs
                datda(6) = P2Ds.Tables(0).Rows(0)("to7")
                datda(7) = Val(P2Ds.Tables(0).Rows(0)("to1")) + Val(P2Ds.Tables(0).Rows(0)("to2")) + Val(P2Ds.Tables(0).Rows(0)("to3")) + Val(P2Ds.Tables(0).Rows(0)("to4")) 'ON TOTAL GOODS AMT_Q12
                datda(8) = P2Ds.Tables(0).Rows(0)("to1")
                datda(9) = P2Ds.Tables(0).Rows(0)("to2")
                datda(10) = P2Ds.Tables(0).Rows(0)("to3")
                datda(11) = P2Ds.Tables(0).Rows(0)("to4")
            End If
        End If
        ' This is the first of ten increments of 10.
        ImpAdt.ProgressBar1.Value += 10

        ' Same fresh zeroed 0 to 15 array as datda. Slots 0 to 5 do not depend on IncTax or optn.
        ReDim dblval7(15)
        If Part3Bi.Count > 0 Then
            dblval7(0) = Val(Part3Ds.Tables(0).Rows(0)("tx781"))
            dblval7(1) = Val(Part3Ds.Tables(0).Rows(0)("tx784"))
            dblval7(2) = Val(Part3Ds.Tables(0).Rows(0)("tx7812"))
            dblval7(3) = Val(Part3Ds.Tables(0).Rows(0)("txother78"))
            dblval7(4) = Val(Part3Ds.Tables(0).Rows(0)("tx91")) + Val(Part3Ds.Tables(0).Rows(0)("tx94")) + _
            Val(Part3Ds.Tables(0).Rows(0)("tx912")) + Val(Part3Ds.Tables(0).Rows(0)("txother9"))
            dblval7(5) = Part3Ds.Tables(0).Rows(0)("purtx")
            dblval7(6) = Val(Part3Ds.Tables(0).Rows(0)("tx781")) + Val(Part3Ds.Tables(0).Rows(0)("tx784")) + _
            Val(Part3Ds.Tables(0).Rows(0)("tx7812")) + Val(Part3Ds.Tables(0).Rows(0)("txother78"))
            dblval7(7) = Val(Part3Ds.Tables(0).Rows(0)("tx91")) + Val(Part3Ds.Tables(0).Rows(0)("tx94")) + _
                         Val(Part3Ds.Tables(0).Rows(0)("tx912")) + Val(Part3Ds.Tables(0).Rows(0)("txother9"))
            ' Slots 8 to 13 depend on IncTax and optn. With IncTax and optn "1", or without IncTax
            ' and optn "0", only the to columns are summed. With IncTax and any other optn the
            ' matching tx values are added. Without IncTax and any other optn they are subtracted.
            ' For example, with to71=100, to81=50, to91=20, tx781=10 and tx91=5, slot 10 is 170,
            ' 185 or 155.
            If IncTax = True Then
                If Part3Ds.Tables(0).Rows(0)("optn") = "1" Then
                    dblval7(8) = Val(Part3Ds.Tables(0).Rows(0)("to71")) + Val(Part3Ds.Tables(0).Rows(0)("to74")) + _
                    Val(Part3Ds.Tables(0).Rows(0)("to712")) + Val(Part3Ds.Tables(0).Rows(0)("toother7")) + _
                    Val(Part3Ds.Tables(0).Rows(0)("to81")) + Val(Part3Ds.Tables(0).Rows(0)("to84")) + _
                    Val(Part3Ds.Tables(0).Rows(0)("to812")) + Val(Part3Ds.Tables(0).Rows(0)("toother8"))
                    dblval7(9) = Val(Part3Ds.Tables(0).Rows(0)("to91")) + Val(Part3Ds.Tables(0).Rows(0)("to94")) + _
                                 Val(Part3Ds.Tables(0).Rows(0)("to912")) + Val(Part3Ds.Tables(0).Rows(0)("toother9"))
                    dblval7(10) = Val(Part3Ds.Tables(0).Rows(0)("to71")) + Val(Part3Ds.Tables(0).Rows(0)("to81")) + Val(Part3Ds.Tables(0).Rows(0)("to91"))
                    dblval7(11) = Val(Part3Ds.Tables(0).Rows(0)("to74")) + Val(Part3Ds.Tables(0).Rows(0)("to84")) + _
                                Val(Part3Ds.Tables(0).Rows(0)("to94"))
                    dblval7(12) = Val(Part3Ds.Tables(0).Rows(0)("to712")) + Val(Part3Ds.Tables(0).Rows(0)("to812")) + _
                                 Val(Part3Ds.Tables(0).Rows(0)("to912"))
                    dblval7(13) = Val(Part3Ds.Tables(0).Rows(0)("toother7")) + Val(Part3Ds.Tables(0).Rows(0)("toother8")) + _
                                  Val(Part3Ds.Tables(0).Rows(0)("toother9"))
                Else
                    dblval7(8) = Val(Part3Ds.Tables(0).Rows(0)("to71")) + Val(Part3Ds.Tables(0).Rows(0)("to74")) + _
                    Val(Part3Ds.Tables(0).Rows(0)("to712")) + Val(Part3Ds.Tables(0).Rows(0)("toother7")) + _
                    Val(Part3Ds.Tables(0).Rows(0)("to81")) + Val(Part3Ds.Tables(0).Rows(0)("to84")) + _
                     Val(Part3Ds.Tables(0).Rows(0)("to812")) + Val(Part3Ds.Tables(0).Rows(0)("toother8")) + _
                     Val(dblval7(0)) + Val(dblval7(1)) + Val(dblval7(2)) + Val(dblval7(3))

                    dblval7(9) = Val(Part3Ds.Tables(0).Rows(0)("to91")) + Val(Part3Ds.Tables(0).Rows(0)("to94")) + _
                                 Val(Part3Ds.Tables(0).Rows(0)("to912")) + Val(Part3Ds.Tables(0).Rows(0)("toother9")) + _
                                 Val(dblval7(4))
                    dblval7(10) = Val(Part3Ds.Tables(0).Rows(0)("to71")) + Val(Part3Ds.Tables(0).Rows(0)("to81")) + _
                                   Val(Part3Ds.Tables(0).Rows(0)("to91")) + Val(Part3Ds.Tables(0).Rows(0)("tx781")) + _
                                   Val(Part3Ds.Tables(0).Rows(0)("tx91"))
                    dblval7(11) = Val(Part3Ds.Tables(0).Rows(0)("to74")) + Val(Part3Ds.Tables(0).Rows(0)("to84")) + _
                                   Val(Part3Ds.Tables(0).Rows(0)("to94")) + Val(Part3Ds.Tables(0).Rows(0)("tx784")) + _
                                   Val(Part3Ds.Tables(0).Rows(0)("tx94"))
                    dblval7(12) = Val(Part3Ds.Tables(0).Rows(0)("to712")) + Val(Part3Ds.Tables(0).Rows(0)("to812")) + _
                                 Val(Part3Ds.Tables(0).Rows(0)("to912")) + Val(Part3Ds.Tables(0).Rows(0)("tx7812")) + _
                                 Val(Part3Ds.Tables(0).Rows(0)("tx912"))

                    dblval7(13) = Val(Part3Ds.Tables(0).Rows(0)("toother7")) + Val(Part3Ds.Tables(0).Rows(0)("toother8")) + _
                                  Val(Part3Ds.Tables(0).Rows(0)("toother9")) + Val(Part3Ds.Tables(0).Rows(0)("txother78")) + _
                                  Val(Part3Ds.Tables(0).Rows(0)("txother9"))
                End If
            Else
                If Part3Ds.Tables(0).Rows(0)("optn") = "0" Then
                    dblval7(8) = Val(Part3Ds.Tables(0).Rows(0)("to71")) + Val(Part3Ds.Tables(0).Rows(0)("to74")) + _
                     Val(Part3Ds.Tables(0).Rows(0)("to712")) + Val(Part3Ds.Tables(0).Rows(0)("toother7")) + _
                     Val(Part3Ds.Tables(0).Rows(0)("to81")) + Val(Part3Ds.Tables(0).Rows(0)("to84")) + _
                     Val(Part3Ds.Tables(0).Rows(0)("to812")) + Val(Part3Ds.Tables(0).Rows(0)("toother8"))
                    dblval7(9) = Val(Part3Ds.Tables(0).Rows(0)("to91")) + Val(Part3Ds.Tables(0).Rows(0)("to94")) + _
                                 Val(Part3Ds.Tables(0).Rows(0)("to912")) + Val(Part3Ds.Tables(0).Rows(0)("toother9"))
                    dblval7(10) = Val(Part3Ds.Tables(0).Rows(0)("to71")) + Val(Part3Ds.Tables(0).Rows(0)("to81")) + _
                     Val(Part3Ds.Tables(0).Rows(0)("to91"))
                    dblval7(11) = Val(Part3Ds.Tables(0).Rows(0)("to74")) + Val(Part3Ds.Tables(0).Rows(0)("to84")) + _
                                   Val(Part3Ds.Tables(0).Rows(0)("to94"))

                    dblval7(12) = Val(Part3Ds.Tables(0).Rows(0)("to712")) + Val(Part3Ds.Tables(0).Rows(0)("to812")) + _
                                 Val(Part3Ds.Tables(0).Rows(0)("to912"))
                    dblval7(13) = Val(Part3Ds.Tables(0).Rows(0)("toother7")) + Val(Part3Ds.Tables(0).Rows(0)("toother8")) + _
                                  Val(Part3Ds.Tables(0).Rows(0)("toother9"))
                Else
                    ' This mirrors the IncTax branch above with every tx term subtracted instead
                    ' of added.
                    dblval7(8) = Val(Part3Ds.Tables(0).Rows(0)("to71")) + Val(Part3Ds.Tables(0).Rows(0)("to74")) + _
                                 Val(Part3Ds.Tables(0).Rows(0)("to712")) + Val(Part3Ds.Tables(0).Rows(0)("toother7")) + _
                                 Val(Part3Ds.Tables(0).Rows(0)("to81")) + Val(Part3Ds.Tables(0).Rows(0)("to84")) + _
                                 Val(Part3Ds.Tables(0).Rows(0)("to812")) + Val(Part3Ds.Tables(0).Rows(0)("toother8")) - _
                                 Val(dblval7(0)) - Val(dblval7(1)) - Val(dblval7(2)) - Val(dblval7(3))
                    dblval7(9) = Val(Part3Ds.Tables(0).Rows(0)("to91")) + Val(Part3Ds.Tables(0).Rows(0)("to94")) + Val(Part3Ds.Tables(0).Rows(0)("to912")) + _
                                Val(Part3Ds.Tables(0).Rows(0)("toother9")) - Val(dblval7(4))
                    dblval7(10) = Val(Part3Ds.Tables(0).Rows(0)("to71")) + Val(Part3Ds.Tables(0).Rows(0)("to81")) + Val(Part3Ds.Tables(0).Rows(0)("to91")) - _
                                  Val(Part3Ds.Tables(0).Rows(0)("tx781")) - Val(Part3Ds.Tables(0).Rows(0)("tx91"))
                    dblval7(11) = Val(Part3Ds.Tables(0).Rows(0)("to74")) + Val(Part3Ds.Tables(0).Rows(0)("to84")) + _
                                  Val(Part3Ds.Tables(0).Rows(0)("to94")) - Val(Part3Ds.Tables(0).Rows(0)("tx784")) - _
                                  Val(Part3Ds.Tables(0).Rows(0)("tx94"))
                    dblval7(12) = Val(Part3Ds.Tables(0).Rows(0)("to712")) + Val(Part3Ds.Tables(0).Rows(0)("to812")) + _
                                  Val(Part3Ds.Tables(0).Rows(0)("to912")) - Val(Part3Ds.Tables(0).Rows(0)("tx7812")) - _
                                  Val(Part3Ds.Tables(0).Rows(0)("tx912"))
                    dblval7(13) = Val(Part3Ds.Tables(0).Rows(0)("toother7")) + Val(Part3Ds.Tables(0).Rows(0)("toother8")) + _
                                  Val(Part3Ds.Tables(0).Rows(0)("toother9")) - Val(Part3Ds.Tables(0).Rows(0)("txother78")) - _
                                  Val(Part3Ds.Tables(0).Rows(0)("txother9"))
                End If
            End If
        End If
        ImpAdt.ProgressBar1.Value += 10

        ' The Part4 values go straight into slots 0 to 3. Later they are written to ids 241, 243
        ' and 245, and combined for ids 14 and 15.
        If Part4Bi.Count > 0 Then
            dblval14(0) = Part4Ds.Tables(0).Rows(0)("stkcrdt")
            dblval14(1) = Part4Ds.Tables(0).Rows(0)("c1")
            dblval14(2) = Part4Ds.Tables(0).Rows(0)("c7")
            dblval14(3) = Part4Ds.Tables(0).Rows(0)("c2")
        End If
        ImpAdt.ProgressBar1.Value += 10

        ' Slot 1 starts as a copy of val7, and the Part6 block then adds val26 to it. This block
        ' must therefore run first. With val7=500 and val26=40, id 16 gets 540, while id 260 gets
        ' val7 alone, 500.
        If P5Bi.Count > 0 Then
            dblval15(0) = P5Ds.Tables(0).Rows(0)("val7")
            dblval15(1) = Val(dblval15(0).ToString)
        End If
        ImpAdt.ProgressBar1.Value += 10

        If P6Bi.Count > 0 Then
            ' Part6 total and val24 feed id 272 and its difference. val1 and val24 also go into id
            ' 278, and val1 into id 13.
            dblval16(0) = P6Ds.Tables(0).Rows(0)("val1")
            dblval16(1) = P6Ds.Tables(0).Rows(0)("val24")
            dblval16(2) = P6Ds.Tables(0).Rows(0)("val2")
            dblval16(3) = P6Ds.Tables(0).Rows(0)("val3")
            dblval16(4) = P6Ds.Tables(0).Rows(0)("total")
            dblval15(1) = Val(dblval15(1)) + Val(P6Ds.Tables(0).Rows(0)("val26"))
        End If
        ImpAdt.ProgressBar1.Value += 10

        If Anx3Bi.Count > 0 Then
            ' dblval60 keeps anx3 columns by slot. Slot 2 (s2) goes to ids 111 and 177. Slot 3
            ' (p2) goes to ids 82 and 146 and is subtracted for id 138. Slots 5 and 6 are added
            ' into id 169.
            dblval60(0) = Anx3Ds.Tables(0).Rows(0)("s1") + Anx3Ds.Tables(0).Rows(0)("s2") + Anx3Ds.Tables(0).Rows(0)("s3") 'GRR 42
            dblval60(2) = Anx3Ds.Tables(0).Rows(0)("s2")
            dblval60(3) = Anx3Ds.Tables(0).Rows(0)("p2")
            dblval60(4) = Anx3Ds.Tables(0).Rows(0)("intstate")
            dblval60(5) = Anx3Ds.Tables(0).Rows(0)("outstate")
            dblval60(6) = Anx3Ds.Tables(0).Rows(0)("RRsales") '44A
        End If

        ' dblval1 holds the ret3B totals, tottxpay in slot 0 and nettxpaid in slot 1, used by ids
        ' 273 and 18. Both stay 0 when no ret3B row matches.
        Dim dblval1(5) As Double
        If AreturnBi.Count > 0 Then
            dblval1(0) = AreturnDs.Tables(0).Rows(0)("tottxpay")
            dblval1(1) = AreturnDs.Tables(0).Rows(0)("nettxpaid")
        End If

        ' From here each statement sets one Amt column of the Audit row with a fixed id, with the
        ' value built into the SQL text. If no row has that id, the statement changes nothing and
        ' raises no error.
        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval7(8)) & " Where [id] =63"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval7(9)) & " Where [id] =64"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & dblval60(3) & " Where [id] =82"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(datda(7)) & " Where [id] =96"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(datda(5)) & " Where [id] =99"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(datda(6)) & " Where [id] =103"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval60(2)) & " Where [id] =111"
        AuditCmd.ExecuteNonQuery()
        ImpAdt.ProgressBar1.Value += 10

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval7(8)) & " Where [id] =127"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval63(0)) & " Where [id] =148"
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt2]=" & Val(dblval63(3)) & " Where [id] =148"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval7(9)) & " Where [id] =129"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval63(2)) & " Where [id] =156"
        AuditCmd.ExecuteNonQuery()

        ' & binds more loosely than -, so the difference is computed before it is joined to the
        ' SQL. For example, Part1 p7 = 1000 and anx3 p2 = 300 give Amt1 = 700 for id 138.
        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval63(1)) - Val(dblval60(3)) & " Where [id] =138"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval60(3)) & " Where [id] =146"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(datda(7)) & " Where [id] =162"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(datda(5)) & " Where [id] =165"
        AuditCmd.ExecuteNonQuery()

        ' Val receives the sum of the three Doubles, so id 169 gets the chosen column 7 from Part2
        ' plus anx3 outstate plus RRsales.
        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(datda(6) + dblval60(5) + dblval60(6)) & " Where [id] =169"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt2]=" & Val(dblval60(1)) & " Where [id] =171"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval60(2)) & " Where [id] =177"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval63(4)) & " Where [id] =181"
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt2]=" & Val(dblval63(7)) & " Where [id] =181"
        AuditCmd.ExecuteNonQuery()
        ImpAdt.ProgressBar1.Value += 10

        'Input 4 section
        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval7(0)) & " Where [id] =234"
        AuditCmd.ExecuteNonQuery()
        ' For ids 234 to 237, Amt1 gets the four tx78 values and Amt3 the matching slots 10 to 13.
        ' This makes Amt3 depend on the IncTax and optn branch taken above.
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(dblval7(10)) & " Where [id] =234"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval7(1)) & " Where [id] =235"
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(dblval7(11)) & " Where [id] =235"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval7(2)) & " Where [id] =236"
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(dblval7(12)) & " Where [id] =236"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval7(3)) & " Where [id] =237"
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(dblval7(13)) & " Where [id] =237"
        AuditCmd.ExecuteNonQuery()

        ' Id 239 gets the tx9 total from slot 4, and id 240 gets purtx from slot 5. purtx is also
        ' written to ids 274 and 279 below.
        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval7(4)) & " Where [id] =239"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval7(5)) & " Where [id] =240"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval14(0)) & " Where [id] =241"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval14(1)) & " Where [id] =243"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval14(2)) & " Where [id] =245"
        AuditCmd.ExecuteNonQuery()

        ' For ids 249 to 252, Amt1 gets Part2 tx1 to tx4 and Amt3 the chosen tot or to columns 1
        ' to 4. Both are 0 when Part2 has no row.
        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(datda(0)) & " Where [id] =249"
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(datda(8)) & " Where [id] =249"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(datda(1)) & " Where [id] =250"
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(datda(9)) & " Where [id] =250"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(datda(2)) & " Where [id] =251"
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(datda(10)) & " Where [id] =251"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(datda(3)) & " Where [id] =252"
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(datda(11)) & " Where [id] =252"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval15(0)) & " Where [id] =260"
        AuditCmd.ExecuteNonQuery()
        ImpAdt.ProgressBar1.Value += 10

        'input 5
        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val((dblval16(4))) & " Where [id] =272" 'total
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt2]=" & Val(dblval16(1)) & " Where [id] =272" ' amount current year
        AuditCmd.ExecuteNonQuery()
        ' Amt3 = total - val24. For example, total 900 and val24 250 give 650.
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(dblval16(4)) - Val(dblval16(1)) & " Where [id] =272" ' amount total
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval1(0)) & " Where [id] =273" 'refund total amount
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt2]=" & Val(dblval1(1)) & " Where [id] =273" 'txadj total
        AuditCmd.ExecuteNonQuery()
        ' The same split is used for ret3B: with tottxpay 800 and nettxpaid 600, Amt3 is 200.
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(dblval1(0)) - Val(dblval1(1)) & " Where [id] =273" 'net tax/adj total
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval7(5)) & " Where [id] =274"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval16(0)) & " Where [id] =278"
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt2]=" & Val(dblval16(1)) & " Where [id] =278"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval7(5)) & " Where [id] =279"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval16(2)) & " Where [id] =282"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval16(3)) & " Where [id] =283"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval16(0)) & " Where [id] =13"
        AuditCmd.ExecuteNonQuery()

        ' Id 14 gets c2 + c1 - c7. For example, c2=400, c1=100 and c7=50 give 450. Id 15 gets
        ' stkcrdt.
        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval14(3)) + Val(dblval14(1)) - Val(dblval14(2)) & " Where [id] =14"
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval14(0)) & " Where [id] =15"
        AuditCmd.ExecuteNonQuery()
        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval15(1)) & " Where [id] =16"
        AuditCmd.ExecuteNonQuery()

        AuditCmd.CommandText = "UPDATE Audit Set [Amt1]=" & Val(dblval1(0)) & " Where [id] =18"
        AuditCmd.ExecuteNonQuery()
        ImpAdt.ProgressBar1.Value += 10

        ' For ids 13, 14, 15, 16 and 18, Amt3 is set to a current value minus the row's amt2. This
        ' method writes no Amt2 for these ids, so the amt2 in the snapshot is the stored value.
        Dim mydif1 As Double = 0
        Dim rec_sr_new As Integer

        ' If the row is missing from the snapshot, including a row inserted by this run's sync,
        ' mydif1 stays 0 and Amt3 is written as 0.
        rec_sr_new = AuditBi.Find("id", 13)
        mydif1 = 0
        If rec_sr_new <> -1 Then
            mydif1 = Val(dblval16(0).ToString) - Val(AuditDs.Tables(0).Rows(rec_sr_new).Item("amt2"))
        End If
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(mydif1) & " Where [id] =13"
        AuditCmd.ExecuteNonQuery()

        ' For id 14 the value used is c1 alone, not the c2 + c1 - c7 written to its Amt1.
        rec_sr_new = AuditBi.Find("id", 14)
        mydif1 = 0
        If rec_sr_new <> -1 Then
            mydif1 = Val(dblval14(1).ToString) - Val(AuditDs.Tables(0).Rows(rec_sr_new).Item("amt2"))
        End If
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(mydif1) & " Where [id] =14"
        AuditCmd.ExecuteNonQuery()

        ' For id 15 the value used is c2, while its Amt1 holds stkcrdt.
        rec_sr_new = AuditBi.Find("id", 15)
        mydif1 = 0
        If rec_sr_new <> -1 Then
            mydif1 = Val(dblval14(3).ToString) - Val(AuditDs.Tables(0).Rows(rec_sr_new).Item("amt2"))
        End If
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(mydif1) & " Where [id] =15"
        AuditCmd.ExecuteNonQuery()

        ' Id 16 uses val7 plus val26, the same value written to its Amt1.
        rec_sr_new = AuditBi.Find("id", 16)
        mydif1 = 0
        If rec_sr_new <> -1 Then
            mydif1 = Val(dblval15(1).ToString) - Val(AuditDs.Tables(0).Rows(rec_sr_new).Item("amt2"))
        End If
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(mydif1) & " Where [id] =16"
        AuditCmd.ExecuteNonQuery()

        ' Id 18 uses the ret3B tottxpay, as in its Amt1.
        rec_sr_new = AuditBi.Find("id", 18)
        mydif1 = 0
        If rec_sr_new <> -1 Then
            mydif1 = Val(dblval1(0).ToString) - Val(AuditDs.Tables(0).Rows(rec_sr_new).Item("amt2"))
        End If
        AuditCmd.CommandText = "UPDATE Audit Set [Amt3]=" & Val(mydif1) & " Where [id] =18"
        AuditCmd.ExecuteNonQuery()
        ImpAdt.ProgressBar1.Value += 10

        ' The Audit objects and the load objects are released once all writes are done.
        AuditCmd.Dispose()
        AuditDa.Dispose()
        AuditDs.Dispose()
        AuditBi.Dispose()

        Part1Cmd.Dispose()
        P2Cmd.Dispose()
        Part3Cmd.Dispose()
        Part4Cmd.Dispose()
        P5Cmd.Dispose()
        P6Cmd.Dispose()
        Part1Da.Dispose()
        P2Da.Dispose()
        Part3Da.Dispose()
        Part4Da.Dispose()
        P5Da.Dispose()
        P6Da.Dispose()
        Part1Ds.Dispose()
        P2Ds.Dispose()
        Part3Ds.Dispose()
        Part4Ds.Dispose()
        P5Ds.Dispose()
        P6Ds.Dispose()
        Part1Bi.Dispose()
        P2Bi.Dispose()
        Part3Bi.Dispose()
        Part4Bi.Dispose()
        P5Bi.Dispose()
        P6Bi.Dispose()
        ' Closing the shared AssCn means the next call finds it closed and can set a new
        ' ConnectionString.
        AssCn.Close()
        Exit Sub
    End Sub
End Module
