' Seeds a fixed catalogue of report definitions into three tables, then runs a one-time rewrite of
' their column settings. For each report id, setthree asks the Stbi binding source whether a row
' with that Repid exists. Only when Find returns -1 does it insert one storerep header row through
' Cmd, the report's column rows into storedet through Cmd1, and any condition rows into SaveQry
' through Cmd2. After the catalogue, it rebuilds Cmd1, StDa, StDs and Stbi around StoreDet on the
' StartFrm connection, and uses one header text as a marker to decide whether the width and
' caption rewrite has already run. On Error Resume Next covers every statement, so a failing step
' is skipped and the sequence carries on, which can leave a report partly seeded.
Imports System.Data.OleDb
Partial Public Class GenReports
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Works entirely through form members declared elsewhere: Stbi, Cmd, Cmd1, Cmd2, StDa and
    ''' StDs. Cmd, Cmd1 and Cmd2 must already be able to run ExecuteNonQuery when the method starts,
    ''' because only Cmd1 is given a connection here, and only near the end. A second call inserts
    ''' nothing for ids that Stbi's list already holds. It also skips the final pass once the marker
    ''' header is stored, so repeated calls settle on the same table contents.
    ''' </summary>
    Public Sub setthree()
        ' From here on, any runtime error is swallowed and execution resumes at the next
        ' statement, including a rejected insert, a missing table or a closed connection. So a
        ' block can write its storerep row and lose some storedet or SaveQry rows. If a Find call
        ' itself raises, tp keeps the value from the previous block, and this block's insert
        ' decision follows that older value.
        On Error Resume Next
        ' Holds each existence check's result. Find returns the index of the first matching row,
        ' or -1 when none matches, and only -1 leads to the inserts.
        Dim tp As Integer
        ' Used only for the marker lookup against StoreDet headers after the catalogue.
        Dim i As Integer
        ' Nothing in the catalogue blocks refills Stbi, so every lookup sees the list as it stood
        ' when the method began. Rows inserted earlier in the same call are invisible to later
        ' Find calls. That does no harm here, because each block checks a different report id.
        tp = Stbi.Find("Repid", 1001) 'tin no register
        If tp = -1 Then
            ' Header row for report 1001: id, title, the category string SPREP, and four more
            ' positional values. A VALUES list without column names binds by column order, so
            ' adding or reordering a storerep column would shift every one of these literals into
            ' the wrong field. The sixth value is 1 for ids 1001 to 1025 and 0 for the summary,
            ' turnover and date-grid reports from 1026 on.
            Cmd.CommandText = "insert into storerep values(1001,'TIN NO Register','SPREP','09/11/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            ' Column rows carry the same id as the header row, which is the only link between
            ' storerep and storedet in this code. Each row gives a field name, a number and the
            ' caption text. Whatever the number here, the pass at the end sets colsize on every
            ' StoreDet row to 80, or 180 for Aname and dealer. For example, this Aname row ends at
            ' 180 and the three rows after it end at 80.
            Cmd1.CommandText = "insert into storedet values(1001,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            ' ExecuteNonQuery follows every CommandText assignment because a command holds one
            ' statement at a time. Setting CommandText twice before executing would discard the
            ' first statement without any error.
            Cmd1.CommandText = "insert into storedet values(1001,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1001,'tindate',100,'Tin Date')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1001,'panno',100,'PAN No')"
            Cmd1.ExecuteNonQuery()

        End If


        ' Same shape as the TIN block, with CSTNo and CSTDate in place of the TIN and PAN fields.
        ' No SaveQry rows are written, so no stored conditions are attached to report 1002.
        tp = Stbi.Find("Repid", 1002) 'cst  register
        If tp = -1 Then
            ' Title and the remaining positional values match the TIN header row except for the id
            ' and title, so the two reports differ only in their storedet rows.
            Cmd.CommandText = "insert into storerep values(1002,'CST Register','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1002,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1002,'CSTNo',100,'CST No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1002,'CSTDate',100,'CST Date')"
            Cmd1.ExecuteNonQuery()

        End If

        ' Professional tax register: the dealer name plus the Enroll and regno fields, again with
        ' no SaveQry rows.
        tp = Stbi.Find("Repid", 1003) 'Professional Tax  register
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1003,'Professional Tax Register','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1003,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1003,'Enroll',100,'Enrollment No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1003,'regno',100,'Registration No')"
            Cmd1.ExecuteNonQuery()

        End If

        ' Jurisdiction report with two columns: Aname and Juris, both given 200 at insert time.
        ' Only Aname keeps a wide setting after the final pass, which sets Juris to 80 like every
        ' other field except Aname and dealer.
        tp = Stbi.Find("Repid", 1004) 'Jurisdiction  register
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1004,'Juridiction Detail','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1004,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1004,'Juris',200,'Juridiction')"
            Cmd1.ExecuteNonQuery()

        End If

        ' Phone register with three contact fields, tpno, tpno2 and Mobile, besides the name. All
        ' four rows use 200 at insert time, but after the final pass only Aname stays wide, at
        ' 180.
        tp = Stbi.Find("Repid", 1005) 'Phone  register
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1005,'Phone Register','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1005,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1005,'tpno',200,'First Phone')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1005,'tpno2',200,'Second Phone')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1005,'Mobile',200,'Mobile')"
            Cmd1.ExecuteNonQuery()

        End If

        ' Area directory pairing the dealer name with Area and City, with no stored conditions.
        tp = Stbi.Find("Repid", 1006) 'Area  register
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1006,'Area Directory','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1006,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1006,'Area',200,'Area')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1006,'City',200,'City')"
            Cmd1.ExecuteNonQuery()

        End If

        ' Web information report with Emailid and WebSite columns. Like every register from 1001
        ' to 1007, it writes no SaveQry rows.
        tp = Stbi.Find("Repid", 1007) 'Web  register
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1007,'Web Info','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1007,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1007,'Emailid',200,'Email Address')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1007,'WebSite',200,'WebSite')"
            Cmd1.ExecuteNonQuery()

        End If

        ' Return type registers 1008 to 1014 share the Aname and Type columns and differ only in
        ' the SaveQry rows written after them.
        tp = Stbi.Find("Repid", 1008) 'Return Type Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1008,'Return Type Register (Regular->Monthly)','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1008,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1008,'Type',200,'Type')"
            Cmd1.ExecuteNonQuery()
            ' From this block on, Cmd2 writes SaveQry rows. Each row holds the report id, the
            ' connector AND, a field name, a value and a trailing empty string. Report 1008 stores
            ' two conditions: Type paired with Mon, and Islumpsum paired with 0.
            Cmd2.CommandText = "insert into SaveQry values(1008,'AND','Type','Mon','')"
            Cmd2.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1008,'AND','Islumpsum',0,'')"
            Cmd2.ExecuteNonQuery()
        End If


        ' Differs from 1008 only in the Type value Qua, giving the quarterly counterpart with the
        ' lumpsum value still 0.
        tp = Stbi.Find("Repid", 1009) 'Return Type Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1009,'Return Type Register (Regular->Quaterly)','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1009,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1009,'Type',200,'Type')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1009,'AND','Type','Qua','')"
            Cmd2.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1009,'AND','Islumpsum',0,'')"
            Cmd2.ExecuteNonQuery()
        End If

        ' Stores conditions only on the lumpsum field, both with the value 0. Type appears as a
        ' column but has no stored condition, so neither Mon nor Qua is singled out.
        tp = Stbi.Find("Repid", 1010) 'Return Type Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1010,'Return Type Register (Regular)','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1010,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1010,'Type',200,'Type')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1010,'AND','ISlumpsum',0,'')"
            Cmd2.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1010,'AND','Islumpsum',0,'')"
            Cmd2.ExecuteNonQuery()
        End If
        ' Blocks 1011 to 1013 mirror 1008 to 1010 with a lumpsum value of 1 instead of 0. For
        ' example, 1011 pairs Type with Mon and Islumpsum with 1, 1012 uses Qua, and 1013 keeps
        ' only the lumpsum condition.
        tp = Stbi.Find("Repid", 1011) 'Return Type Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1011,'Return Type Register (Lumpsum->Monthly)','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1011,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1011,'Type',200,'Type')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1011,'AND','Type','Mon','')"
            Cmd2.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1011,'AND','Islumpsum',1,'')"
            Cmd2.ExecuteNonQuery()
        End If
        ' Quarterly lumpsum form: Type paired with Qua and Islumpsum with 1.
        tp = Stbi.Find("Repid", 1012) 'Return Type Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1012,'Return Type Register (Lumpsum->Quaterly)','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1012,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1012,'Type',200,'Type')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1012,'AND','Type','Qua','')"
            Cmd2.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1012,'AND','Islumpsum',1,'')"
            Cmd2.ExecuteNonQuery()
        End If
        ' A single condition row, Islumpsum with 1, so the Type column is shown but not
        ' restricted.
        tp = Stbi.Find("Repid", 1013) 'Return Type Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1013,'Return Type Register (Lumpsum)','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1013,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1013,'Type',200,'Type')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1013,'AND','Islumpsum',1,'')"
            Cmd2.ExecuteNonQuery()
        End If

        ' Writes no SaveQry rows at all, so 1014 is the only return type register here with no
        ' stored condition on either Type or the lumpsum field.
        tp = Stbi.Find("Repid", 1014) 'Return Type Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1014,'Return Type Register','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1014,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1014,'Type',200,'Type')"
            Cmd1.ExecuteNonQuery()
        End If

        ' Status registers 1015 to 1024 share the same three columns (Aname, tinno and status) and
        ' differ only in the single SaveQry row pairing status with a short code. This block uses
        ' sole; the following blocks use part, priv, pub, huf, loc, cor, coop, ass and oth, in
        ' that order.
        tp = Stbi.Find("Repid", 1015) 'Status Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1015,'Status Register - Sole Properietership','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1015,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1015,'tinno',200,'TIN NO')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1015,'status',200,'STATUS')"
            Cmd1.ExecuteNonQuery()
            ' The code string is stored as given, so whatever reads SaveQry compares status
            ' against this exact text.
            Cmd2.CommandText = "insert into SaveQry values(1015,'AND','status','sole','')"
            Cmd2.ExecuteNonQuery()
        End If

        ' Partnership register: identical to 1015 except for the code part in its condition row.
        tp = Stbi.Find("Repid", 1016) 'Status Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1016,'Status Register - Partnership','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1016,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1016,'tinno',200,'TIN NO')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1016,'status',200,'STATUS')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1016,'AND','status','part','')"
            Cmd2.ExecuteNonQuery()
        End If

        ' Private company register, condition code priv; the columns match 1015.
        tp = Stbi.Find("Repid", 1017) 'Status Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1017,'Status Register - Private Ltd. Co.','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1017,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1017,'tinno',200,'TIN NO')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1017,'status',200,'STATUS')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1017,'AND','status','priv','')"
            Cmd2.ExecuteNonQuery()
        End If

        ' Public company register, condition code pub.
        tp = Stbi.Find("Repid", 1018) 'Status Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1018,'Status Register - Public Ltd. Co.','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1018,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1018,'tinno',200,'TIN NO')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1018,'status',200,'STATUS')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1018,'AND','status','pub','')"
            Cmd2.ExecuteNonQuery()
        End If

        ' Condition code huf; otherwise a copy of the sole proprietorship block with id 1019.
        tp = Stbi.Find("Repid", 1019) 'Status Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1019,'Status Register - HUF','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1019,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1019,'tinno',200,'TIN NO')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1019,'status',200,'STATUS')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1019,'AND','status','huf','')"
            Cmd2.ExecuteNonQuery()
        End If

        ' Local authority register, condition code loc.
        tp = Stbi.Find("Repid", 1020) 'Status Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1020,'Status Register - Local Authority','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1020,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1020,'tinno',200,'TIN NO')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1020,'status',200,'STATUS')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1020,'AND','status','loc','')"
            Cmd2.ExecuteNonQuery()
        End If

        ' Corporation register, condition code cor.
        tp = Stbi.Find("Repid", 1021) 'Status Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1021,'Status Register - Corporation','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1021,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1021,'tinno',200,'TIN NO')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1021,'status',200,'STATUS')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1021,'AND','status','cor','')"
            Cmd2.ExecuteNonQuery()
        End If
        ' Co-operative society register, condition code coop.
        tp = Stbi.Find("Repid", 1022) 'Status Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1022,'Status Register - Co-op society','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1022,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1022,'tinno',200,'TIN NO')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1022,'status',200,'STATUS')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1022,'AND','status','coop','')"
            Cmd2.ExecuteNonQuery()
        End If
        ' Association register, condition code ass.
        tp = Stbi.Find("Repid", 1023) 'Status Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1023,'Status Register - Association','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1023,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1023,'tinno',200,'TIN NO')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1023,'status',200,'STATUS')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1023,'AND','status','ass','')"
            Cmd2.ExecuteNonQuery()
        End If

        ' Last of the coded status registers, condition code oth.
        tp = Stbi.Find("Repid", 1024) 'Status Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1024,'Status Register - Other','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1024,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1024,'tinno',200,'TIN NO')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1024,'status',200,'STATUS')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1024,'AND','status','oth','')"
            Cmd2.ExecuteNonQuery()
        End If

        ' Same three columns as 1015 to 1024 but no SaveQry row, so no status condition is stored.
        ' This is the ALL variant covering every code above.
        tp = Stbi.Find("Repid", 1025) 'Status Register 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1025,'Status Register - ALL','SPREP','09/12/2006','',1,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1025,'Aname',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1025,'tinno',200,'TIN NO')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1025,'status',200,'STATUS')"
            Cmd1.ExecuteNonQuery()
        End If

        ' Return summaries 1026 to 1057 name the dealer column dealer rather than Aname, and the
        ' final pass depends on that name to give it 180. Each summary has nine columns: dealer,
        ' tinno and seven fields whose numeric suffix is the calendar month. April therefore uses
        ' purch4, Sales4, taxpay4, taxcredit4, nettax4, taxpaid4 and assessdate4.
        tp = Stbi.Find("Repid", 1026) 'Summary april Monthly
        If tp = -1 Then
            ' The sixth value is 0 here and in every later header row, where the registers 1001 to
            ' 1025 above use 1.
            Cmd.CommandText = "insert into storerep values(1026,'Return Summary - Monthly(April)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1026,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1026,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1026,'purch4',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1026,'Sales4',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1026,'taxpay4',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1026,'taxcredit4',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1026,'nettax4',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1026,'taxpaid4',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1026,'assessdate4',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            ' Monthly regular summaries store two conditions: type with mon and islumpsum with
            ' '0'. Here the flag value is the text literal '0', while blocks 1008 to 1013 write a
            ' bare 0.
            Cmd2.CommandText = "insert into SaveQry values(1026,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1026,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' May is calendar month 5, so every month field ends in 5, from purch5 to assessdate5. The
        ' condition rows are identical to April's.
        tp = Stbi.Find("Repid", 1027) 'Summary May Monthly
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1027,'Return Summary - Monthly(May)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1027,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1027,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1027,'purch5',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1027,'Sales5',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1027,'taxpay5',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1027,'taxcredit5',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1027,'nettax5',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1027,'taxpaid5',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1027,'assessdate5',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1027,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1027,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' June is month 6: the block is April's with every suffix changed from 4 to 6 and the id
        ' and title changed to match.
        tp = Stbi.Find("Repid", 1028) 'Summary June Monthly 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1028,'Return Summary - Monthly(June)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1028,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1028,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1028,'purch6',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1028,'Sales6',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1028,'taxpay6',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1028,'taxcredit6',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1028,'nettax6',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1028,'taxpaid6',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1028,'assessdate6',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1028,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1028,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' July, suffix 7. Quarterly report 1041 later reuses these same field names for January to
        ' March.
        tp = Stbi.Find("Repid", 1029) 'Summary July Monthly 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1029,'Return Summary - Monthly(July)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1029,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1029,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1029,'purch7',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1029,'Sales7',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1029,'taxpay7',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1029,'taxcredit7',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1029,'nettax7',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1029,'taxpaid7',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1029,'assessdate7',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1029,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1029,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' August, suffix 8. Suffixes 8 to 12 appear only in monthly reports, never in the
        ' quarterly ones, which use slots 4 to 7 alone.
        tp = Stbi.Find("Repid", 1030) 'Summary August Monthly 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1030,'Return Summary - Monthly(August)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1030,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1030,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1030,'purch8',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1030,'Sales8',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1030,'taxpay8',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1030,'taxcredit8',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1030,'nettax8',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1030,'taxpaid8',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1030,'assessdate8',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1030,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1030,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' September, suffix 9, the last single-digit suffix in April-to-March order.
        tp = Stbi.Find("Repid", 1031) 'Summary September Monthly 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1031,'Return Summary - Monthly(September)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1031,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1031,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1031,'purch9',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1031,'Sales9',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1031,'taxpay9',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1031,'taxcredit9',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1031,'nettax9',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1031,'taxpaid9',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1031,'assessdate9',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1031,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1031,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' October moves to the two-digit suffix 10, so field names such as taxcredit10 are one
        ' character longer than their earlier counterparts.
        tp = Stbi.Find("Repid", 1032) 'Summary octobor Monthly 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1032,'Return Summary - Monthly(Octobor)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1032,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1032,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1032,'purch10',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1032,'Sales10',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1032,'taxpay10',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1032,'taxcredit10',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1032,'nettax10',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1032,'taxpaid10',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1032,'assessdate10',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1032,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1032,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' November, suffix 11; the layout and conditions match every other regular monthly
        ' summary.
        tp = Stbi.Find("Repid", 1033) 'Summary November Monthly 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1033,'Return Summary - Monthly(November)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1033,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1033,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1033,'purch11',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1033,'Sales11',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1033,'taxpay11',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1033,'taxcredit11',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1033,'nettax11',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1033,'taxpaid11',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1033,'assessdate11',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1033,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1033,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' December, suffix 12, the highest suffix used anywhere in the catalogue.
        tp = Stbi.Find("Repid", 1034) 'Summary december Monthly 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1034,'Return Summary - Monthly(December)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1034,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1034,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1034,'purch12',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1034,'Sales12',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1034,'taxpay12',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1034,'taxcredit12',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1034,'nettax12',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1034,'taxpaid12',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1034,'assessdate12',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1034,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1034,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' January wraps the suffix back to 1, although it is the tenth report in the April-first
        ' sequence. Its id 1035 follows December's 1034, so ids track the April-to-March order
        ' while suffixes track the calendar month.
        tp = Stbi.Find("Repid", 1035) 'Summary January Monthly 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1035,'Return Summary - Monthly(January)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1035,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1035,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1035,'purch1',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1035,'Sales1',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1035,'taxpay1',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1035,'taxcredit1',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1035,'nettax1',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1035,'taxpaid1',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1035,'assessdate1',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1035,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1035,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' February, suffix 2.
        tp = Stbi.Find("Repid", 1036) 'Summary February Monthly 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1036,'Return Summary - Monthly(February)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1036,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1036,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1036,'purch2',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1036,'Sales2',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1036,'taxpay2',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1036,'taxcredit2',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1036,'nettax2',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1036,'taxpaid2',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1036,'assessdate2',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1036,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1036,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' March, suffix 3, closing the April-to-March run of twelve regular monthly summaries, ids
        ' 1026 through 1037.
        tp = Stbi.Find("Repid", 1037) 'Summary March Monthly 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1037,'Return Summary - Monthly(March)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1037,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1037,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1037,'purch3',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1037,'Sales3',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1037,'taxpay3',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1037,'taxcredit3',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1037,'nettax3',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1037,'taxpaid3',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1037,'assessdate3',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1037,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1037,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' Quarterly summaries reuse the month-suffixed fields as four quarter slots. April to June
        ' uses suffix 4, the same field names the April monthly report 1026 lists. Between the two
        ' reports, only the header caption and the type value (qua here, mon there) differ in what
        ' is stored.
        tp = Stbi.Find("Repid", 1038) 'Summary April Qua 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1038,'Return Summary - Quaterly(April - June)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1038,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1038,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1038,'purch4',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1038,'Sales4',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1038,'taxpay4',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1038,'taxcredit4',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1038,'nettax4',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1038,'taxpaid4',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1038,'assessdate4',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            ' Lower-case qua here, where the return type register 1009 stored Qua with a capital
            ' letter.
            Cmd2.CommandText = "insert into SaveQry values(1038,'AND','type','qua','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1038,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' July to September maps to slot 5, not 7, because the quarter slots run 4, 5, 6 and 7 in
        ' order. So 1039 lists the same field names as the May monthly report 1027.
        tp = Stbi.Find("Repid", 1039) 'Summary Sep Qua 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1039,'Return Summary - Quaterly(July - September)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1039,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1039,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1039,'purch5',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1039,'Sales5',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1039,'taxpay5',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1039,'taxcredit5',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1039,'nettax5',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1039,'taxpaid5',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1039,'assessdate5',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1039,'AND','type','qua','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1039,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' October to December is slot 6, the same field names as the June monthly report 1028.
        tp = Stbi.Find("Repid", 1040) 'Summary October Qua 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1040,'Return Summary - Quaterly(October - December)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1040,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1040,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1040,'purch6',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1040,'Sales6',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1040,'taxpay6',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1040,'taxcredit6',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1040,'nettax6',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1040,'taxpaid6',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1040,'assessdate6',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1040,'AND','type','qua','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1040,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' January to March is slot 7, so 1041 reads the same field names as the July monthly
        ' report 1029 and the July lumpsum report 1045.
        tp = Stbi.Find("Repid", 1041) 'Summary January Qua 
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1041,'Return Summary - Quaterly(January - March)-Regular','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1041,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1041,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1041,'purch7',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1041,'Sales7',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1041,'taxpay7',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1041,'taxcredit7',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1041,'nettax7',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1041,'taxpaid7',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1041,'assessdate7',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1041,'AND','type','qua','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1041,'AND','islumpsum','0','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' Lumpsum monthly summaries copy 1026 to 1037 column for column; the only stored
        ' difference is an islumpsum value of '1' instead of '0'. Their ids run 16 above their
        ' regular twins: April is 1026 + 16 = 1042, and March is 1037 + 16 = 1053.
        tp = Stbi.Find("Repid", 1042) 'Summary April Monthly Lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1042,'Return Summary - Monthly(April)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1042,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1042,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1042,'purch4',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1042,'Sales4',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1042,'taxpay4',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1042,'taxcredit4',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1042,'nettax4',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1042,'taxpaid4',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1042,'assessdate4',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1042,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            ' The flag value '1' is the sole thing separating this report's stored conditions from
            ' report 1026's.
            Cmd2.CommandText = "insert into SaveQry values(1042,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' May lumpsum, twin of 1027: suffix 5 and islumpsum '1'.
        tp = Stbi.Find("Repid", 1043) 'Summary May Monthly Lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1043,'Return Summary - Monthly(May)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1043,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1043,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1043,'purch5',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1043,'Sales5',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1043,'taxpay5',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1043,'taxcredit5',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1043,'nettax5',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1043,'taxpaid5',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1043,'assessdate5',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1043,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1043,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' June lumpsum, twin of 1028 with suffix 6.
        tp = Stbi.Find("Repid", 1044) 'Summary June Monthly Lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1044,'Return Summary - Monthly(June)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1044,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1044,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1044,'purch6',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1044,'Sales6',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1044,'taxpay6',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1044,'taxcredit6',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1044,'nettax6',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1044,'taxpaid6',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1044,'assessdate6',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1044,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1044,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' July lumpsum, twin of 1029. Suffix 7 here is a month, while the quarterly report 1057
        ' uses the same suffix as its January-to-March slot.
        tp = Stbi.Find("Repid", 1045) 'Summary July Monthly Lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1045,'Return Summary - Monthly(July)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1045,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1045,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1045,'purch7',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1045,'Sales7',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1045,'taxpay7',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1045,'taxcredit7',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1045,'nettax7',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1045,'taxpaid7',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1045,'assessdate7',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1045,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1045,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' August lumpsum, twin of 1030 with suffix 8.
        tp = Stbi.Find("Repid", 1046) 'Summary August Monthly lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1046,'Return Summary - Monthly(August)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1046,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1046,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1046,'purch8',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1046,'Sales8',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1046,'taxpay8',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1046,'taxcredit8',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1046,'nettax8',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1046,'taxpaid8',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1046,'assessdate8',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1046,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1046,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' September lumpsum, twin of 1031 with suffix 9.
        tp = Stbi.Find("Repid", 1047) 'Summary September Monthly lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1047,'Return Summary - Monthly(September)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1047,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1047,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1047,'purch9',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1047,'Sales9',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1047,'taxpay9',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1047,'taxcredit9',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1047,'nettax9',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1047,'taxpaid9',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1047,'assessdate9',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1047,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1047,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' October lumpsum, twin of 1032, the first lumpsum block with a two-digit suffix.
        tp = Stbi.Find("Repid", 1048) 'Summary octobor Monthly lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1048,'Return Summary - Monthly(Octobor)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1048,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1048,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1048,'purch10',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1048,'Sales10',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1048,'taxpay10',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1048,'taxcredit10',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1048,'nettax10',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1048,'taxpaid10',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1048,'assessdate10',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1048,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1048,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' November lumpsum, twin of 1033 with suffix 11.
        tp = Stbi.Find("Repid", 1049) 'Summary November Monthly lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1049,'Return Summary - Monthly(November)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1049,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1049,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1049,'purch11',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1049,'Sales11',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1049,'taxpay11',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1049,'taxcredit11',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1049,'nettax11',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1049,'taxpaid11',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1049,'assessdate11',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1049,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1049,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' December lumpsum, twin of 1034 with suffix 12.
        tp = Stbi.Find("Repid", 1050) 'Summary december Monthly lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1050,'Return Summary - Monthly(December)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1050,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1050,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1050,'purch12',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1050,'Sales12',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1050,'taxpay12',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1050,'taxcredit12',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1050,'nettax12',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1050,'taxpaid12',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1050,'assessdate12',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1050,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1050,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' January lumpsum, twin of 1035. The suffix returns to 1 while the id keeps rising in
        ' April-first order.
        tp = Stbi.Find("Repid", 1051) 'Summary January Monthly lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1051,'Return Summary - Monthly(January)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1051,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1051,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1051,'purch1',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1051,'Sales1',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1051,'taxpay1',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1051,'taxcredit1',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1051,'nettax1',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1051,'taxpaid1',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1051,'assessdate1',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1051,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1051,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' February lumpsum, twin of 1036 with suffix 2.
        tp = Stbi.Find("Repid", 1052) 'Summary February Monthly lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1052,'Return Summary - Monthly(February)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1052,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1052,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1052,'purch2',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1052,'Sales2',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1052,'taxpay2',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1052,'taxcredit2',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1052,'nettax2',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1052,'taxpaid2',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1052,'assessdate2',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1052,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1052,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' March lumpsum, twin of 1037 with suffix 3, ending the monthly lumpsum run at id 1053.
        tp = Stbi.Find("Repid", 1053) 'Summary March Monthly lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1053,'Return Summary - Monthly(March)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1053,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1053,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1053,'purch3',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1053,'Sales3',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1053,'taxpay3',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1053,'taxcredit3',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1053,'nettax3',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1053,'taxpaid3',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1053,'assessdate3',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1053,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1053,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' Quarterly lumpsum summaries 1054 to 1057 mirror 1038 to 1041, pairing type with qua and
        ' islumpsum with '1'. April to June again uses slot 4, so 1054 + suffix 4 lines up with
        ' 1038 + suffix 4.
        tp = Stbi.Find("Repid", 1054) 'Summary April Qua lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1054,'Return Summary - Quaterly(April - June)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1054,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1054,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1054,'purch4',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1054,'Sales4',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1054,'taxpay4',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1054,'taxcredit4',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1054,'nettax4',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1054,'taxpaid4',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1054,'assessdate4',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1054,'AND','type','qua','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1054,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' July to September lumpsum, slot 5, twin of 1039.
        tp = Stbi.Find("Repid", 1055) 'Summary Sep Qua lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1055,'Return Summary - Quaterly(July - September)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1055,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1055,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1055,'purch5',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1055,'Sales5',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1055,'taxpay5',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1055,'taxcredit5',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1055,'nettax5',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1055,'taxpaid5',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1055,'assessdate5',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1055,'AND','type','qua','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1055,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' October to December lumpsum, slot 6, twin of 1040.
        tp = Stbi.Find("Repid", 1056) 'Summary October Qua lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1056,'Return Summary - Quaterly(October - December)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1056,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1056,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1056,'purch6',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1056,'Sales6',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1056,'taxpay6',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1056,'taxcredit6',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1056,'nettax6',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1056,'taxpaid6',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1056,'assessdate6',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1056,'AND','type','qua','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1056,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' January to March lumpsum, slot 7, twin of 1041. This is the last return summary block.
        tp = Stbi.Find("Repid", 1057) 'Summary January Qua lumpsum
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1057,'Return Summary - Quaterly(January - March)-Lumpsum','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1057,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1057,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1057,'purch7',100,'Purhcase Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1057,'Sales7',100,'Sales Turnover')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1057,'taxpay7',100,'Tax Payable')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1057,'taxcredit7',100,'Tax Credit')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1057,'nettax7',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1057,'taxpaid7',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1057,'assessdate7',100,'Date of Return')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1057,'AND','type','qua','')"
            Cmd2.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1057,'AND','islumpsum','1','')"
            Cmd2.ExecuteNonQuery()

        End If


        ' Turnover detail lists purchase and sales for all twelve months side by side, 26 columns
        ' in all: dealer, tinno and a purch/Sales pair for each month in April-to-March order,
        ' suffixes 4 through 12 and then 1 through 3. The only stored condition is type with mon.
        ' No islumpsum row is written, so the lumpsum flag is not among this report's conditions.
        tp = Stbi.Find("Repid", 1058) 'Turnover Report Regular all
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1058,'Turnover Detail - Regular(ALL)','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1058,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1058,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1058,'purch4',100,'Purhcase(April)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1058,'Sales4',100,'Sales(April)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'purch5',100,'Purhcase(May)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1058,'Sales5',100,'Sales(May)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'purch6',100,'Purhcase(June)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'Sales6',100,'Sales(June)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'purch7',100,'Purhcase(July)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'Sales7',100,'Sales(July)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'purch8',100,'Purhcase(August)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'Sales8',100,'Sales(August)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'purch9',100,'Purhcase(September)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1058,'Sales9',100,'Sales(September)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'purch10',100,'Purhcase(October)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'Sales10',100,'Sales(October)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'purch11',100,'Purhcase(November)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1058,'Sales11',100,'Sales(November)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'purch12',100,'Purhcase(December)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'Sales12',100,'Sales(December)')"
            Cmd1.ExecuteNonQuery()

            ' January restarts the suffix at 1; insertion order still places it after December, as
            ' in the summaries above.
            Cmd1.CommandText = "insert into storedet values(1058,'purch1',100,'Purhcase(January)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1058,'Sales1',100,'Sales(January)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'purch2',100,'Purhcase(February)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'Sales2',100,'Sales(February)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'purch3',100,'Purhcase(March)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1058,'Sales3',100,'Sales(March)')"
            Cmd1.ExecuteNonQuery()


            ' A single condition row, unlike the summaries, which store two.
            Cmd2.CommandText = "insert into SaveQry values(1058,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' Purchase-only turnover: dealer, tinno and the twelve purch fields, 14 columns, with the
        ' same single type condition as 1058.
        tp = Stbi.Find("Repid", 1059) 'Turnover Report Regular purch
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1059,'Turnover Detail - Regular(Purchase)','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1059,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1059,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1059,'purch4',100,'Purhcase(April)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1059,'purch5',100,'Purhcase(May)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1059,'purch6',100,'Purhcase(June)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1059,'purch7',100,'Purhcase(July)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1059,'purch8',100,'Purhcase(August)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1059,'purch9',100,'Purhcase(September)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1059,'purch10',100,'Purhcase(October)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1059,'purch11',100,'Purhcase(November)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1059,'purch12',100,'Purhcase(December)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1059,'purch1',100,'Purhcase(January)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1059,'purch2',100,'Purhcase(February)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1059,'purch3',100,'Purhcase(March)')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1059,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' Sales-only turnover: dealer, tinno and the twelve Sales fields, 14 columns, conditioned
        ' on type mon.
        tp = Stbi.Find("Repid", 1060) 'Turnover Report Regular Sales
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1060,'Turnover Detail - Regular(Sales)','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1060,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1060,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1060,'Sales4',100,'Sales(April)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1060,'Sales5',100,'Sales(May)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1060,'Sales6',100,'Sales(June)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1060,'Sales7',100,'Sales(July)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1060,'Sales8',100,'Sales(August)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1060,'Sales9',100,'Sales(September)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1060,'Sales10',100,'Sales(October)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1060,'Sales11',100,'Sales(November)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1060,'Sales12',100,'Sales(December)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1060,'Sales1',100,'Sales(January)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1060,'Sales2',100,'Sales(February)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1060,'Sales3',100,'Sales(March)')"
            Cmd1.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(1060,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' Quarterly turnover uses slots 4 to 7 for purchase and sales, giving 10 columns. Its long
        ' captions, such as Sales(April - June), are rewritten to short forms like Sales(Apr -
        ' Jun) by the final pass.
        tp = Stbi.Find("Repid", 1061) 'Turnover Report Quarter all
        If tp = -1 Then

            Cmd.CommandText = "insert into storerep values(1061,'Turnover Detail - Quater(ALL)','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1061,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1061,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1061,'purch4',100,'Purhcase(April - June)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1061,'Sales4',100,'Sales(April - June)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1061,'purch5',100,'Purhcase(July - September)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1061,'Sales5',100,'Sales(July - September)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1061,'purch6',100,'Purhcase(October - Decemeber)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1061,'Sales6',100,'Sales(October - December)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1061,'Sales7',100,'Sales(January - March)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1061,'purch7',100,'Purhcase(January - March)')"
            Cmd1.ExecuteNonQuery()

            ' Stores only the qua condition, so regular and lumpsum quarterly dealers are not
            ' separated here.
            Cmd2.CommandText = "insert into SaveQry values(1061,'AND','type','qua','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' Purchase-only quarterly turnover, six columns, slots 4 to 7; the final pass also
        ' shortens its captions.
        tp = Stbi.Find("Repid", 1062) 'Turnover Report Quarter purch
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1062,'Turnover Detail - Quater(Purchase)','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1062,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1062,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1062,'purch4',100,'Purhcase(April - June)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1062,'purch5',100,'Purhcase(July - September)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1062,'purch6',100,'Purhcase(October - December)')"
            Cmd1.ExecuteNonQuery()


            Cmd1.CommandText = "insert into storedet values(1062,'purch7',100,'Purhcase(January - March)')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1062,'AND','type','qua','')"
            Cmd2.ExecuteNonQuery()

        End If
        ' Sales-only quarterly turnover, six columns. Its Sales4 caption is later rewritten to the
        ' same text the final pass uses as its marker.
        tp = Stbi.Find("Repid", 1063) 'Turnover Report Quarter Sales
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1063,'Turnover Detail - Quater(Sales)','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1063,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1063,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1063,'Sales4',100,'Sales(April - June)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1063,'Sales5',100,'Sales(July - September)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1063,'Sales6',100,'Sales(October - December)')"
            Cmd1.ExecuteNonQuery()


            Cmd1.CommandText = "insert into storedet values(1063,'Sales7',100,'Sales(January - March)')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1063,'AND','type','qua','')"
            Cmd2.ExecuteNonQuery()

        End If

        ' Date grids show only the return date fields, inserted with 80. Report 1501 covers April
        ' to September (suffixes 4 to 9) and 1502 the other six months, so together they span one
        ' April-to-March year; both store type mon.
        tp = Stbi.Find("Repid", 1501) 'Return Date Grid
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1501,'Return Date Grid (Monthly)','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1501,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1501,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1501,'assessdate4',80,'Date (April)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1501,'assessdate5',80,'Date (May)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1501,'assessdate6',80,'Date (June)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1501,'assessdate7',80,'Date (July)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1501,'assessdate8',80,'Date (August)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1501,'assessdate9',80,'Date (September)')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1501,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()
        End If


        ' Second half-year grid: suffixes 10, 11, 12, then 1, 2, 3, in April-first order.
        tp = Stbi.Find("Repid", 1502) 'Return Date Grid
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1502,'Return Date Grid (Monthly)','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1502,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1502,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1502,'assessdate10',80,'Date (October)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1502,'assessdate11',80,'Date (November)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1502,'assessdate12',80,'Date (December)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1502,'assessdate1',80,'Date (January)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1502,'assessdate2',80,'Date (February)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1502,'assessdate3',80,'Date (March)')"
            Cmd1.ExecuteNonQuery()


            Cmd2.CommandText = "insert into SaveQry values(1502,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()
        End If


        ' Full-year monthly date grid, 14 columns: dealer, tinno and all twelve assessdate fields
        ' in April-to-March order.
        tp = Stbi.Find("Repid", 1201) 'Return Date Grid
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1201,'Return Date Grid (Monthly)','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1201,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1201,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1201,'assessdate4',80,'Date (April)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1201,'assessdate5',80,'Date (May)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1201,'assessdate6',80,'Date (June)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1201,'assessdate7',80,'Date (July)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1201,'assessdate8',80,'Date (August)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1201,'assessdate9',80,'Date (September)')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1201,'assessdate10',80,'Date (October)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1201,'assessdate11',80,'Date (November)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1201,'assessdate12',80,'Date (December)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1201,'assessdate1',80,'Date (January)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1201,'assessdate2',80,'Date (February)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1201,'assessdate3',80,'Date (March)')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1201,'AND','type','mon','')"
            Cmd2.ExecuteNonQuery()
        End If


        ' Quarterly date grid using slots 4 to 7, stored with type qua. It shares its title text
        ' with the three monthly grids, so only its id and the qua condition set it apart.
        tp = Stbi.Find("Repid", 1202) 'Return Date Grid
        If tp = -1 Then
            Cmd.CommandText = "insert into storerep values(1202,'Return Date Grid (Monthly)','SPREP','09/12/2006','',0,'62','0')"
            Cmd.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1202,'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1202,'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(1202,'assessdate4',80,'Date (April - June)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1202,'assessdate5',80,'Date (July - September)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1202,'assessdate6',80,'Date (October - December)')"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "insert into storedet values(1202,'assessdate7',80,'Date (January - March)')"
            Cmd1.ExecuteNonQuery()

            Cmd2.CommandText = "insert into SaveQry values(1202,'AND','type','qua','')"
            Cmd2.ExecuteNonQuery()
        End If

        ' Releases the objects used above and builds fresh ones. From here on, Cmd1 runs on
        ' StartFrm's connection and Stbi lists StoreDet rows, and Stbi stays bound to StoreDet
        ' after the method returns, whatever it listed on entry. Cmd and Cmd2 are left as they
        ' were.
        Stbi.Dispose()
        Cmd1.Dispose()
        StDa.Dispose()
        StDs.Dispose()
        ' New instances take the same member names, so the rest of the form reaches these objects,
        ' not the disposed ones, through Cmd1, StDa, StDs and Stbi.
        Cmd1 = New OleDbCommand
        StDa = New OleDbDataAdapter
        StDs = New DataSet
        Stbi = New BindingSource
        ' ExecuteNonQuery needs an open connection, while an adapter's Fill opens and closes a
        ' closed one itself. So the UPDATE statements below depend on StartFrm's connection
        ' already being open.
        Cmd1.Connection = My.Forms.StartFrm.cn
        Cmd1.CommandText = "select * from StoreDet"
        ' Running the SELECT through ExecuteNonQuery hands no rows back to the code. The rows
        ' reach StDs only through Fill below, which reuses this same command as its SelectCommand.
        Cmd1.ExecuteNonQuery()
        StDa.SelectCommand = Cmd1
        ' Fill loads every StoreDet row, including those inserted earlier in this call, into a
        ' table named StoreDet inside StDs. The Find below therefore searches current data, unlike
        ' the lookups in the catalogue blocks.
        StDa.Fill(StDs, "StoreDet")
        Stbi.DataSource = StDs
        ' Selects the StoreDet table within StDs, so Find on header searches that table's rows.
        Stbi.DataMember = "StoreDet"
        ' The header text Sales(Apr - Jun) acts as a marker: no catalogue block writes it, only
        ' the updates on reports 1061 and 1063 below. On a first run i is -1 and the pass
        ' executes; on later calls Fill loads the updated row, i becomes its index, and the whole
        ' pass is skipped.
        i = Stbi.Find("header", "Sales(Apr - Jun)")
        ' If the statements that write the marker fail, the condition stays true and the pass runs
        ' again on the next call. Every statement sets fixed values, so a repeat run produces the
        ' same end state.
        If i = -1 Then
            'Update for detail grid
            Cmd1.CommandText = "UPDATE StoreDet SET colsize = 80"
            ' The UPDATE without a WHERE clause sets colsize to 80 on every StoreDet row,
            ' including rows of reports not created in this method, and the next statement raises
            ' only the name columns to 180. Order matters: reversed, the blanket update would undo
            ' the 180. Example: report 1001 ends with Aname at 180 and tinno, tindate and panno at
            ' 80; report 1058 ends with dealer at 180 and all 24 month columns at 80.
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "UPDATE StoreDet SET colsize = 180 WHERE fldname = 'Aname' Or fldname = 'dealer'"
            Cmd1.ExecuteNonQuery()

            ' Quarter captions for 1061 change from full month names to three-letter forms, so
            ' Purhcase(April - June) becomes Purhcase(Apr - Jun). Each statement names one report
            ' id and one field, so rows in other reports that share the field name, such as purch4
            ' in 1026, keep their captions.
            Cmd1.CommandText = "Update Storedet Set header = 'Purhcase(Apr - Jun)' where repid = 1061 and fldname = 'purch4'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Sales(Apr - Jun)' where repid = 1061 and fldname = 'Sales4'"
            Cmd1.ExecuteNonQuery()

            ' Slot 5 is July to September, matching the caption seeded for this field in the
            ' catalogue.
            Cmd1.CommandText = "Update Storedet Set header = 'Purhcase(Jul - Sep)' where repid = 1061 and fldname = 'purch5'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Sales(Jul - Sep)' where repid = 1061 and fldname = 'Sales5'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Purhcase(Jul - Sep)' where repid = 1061 and ldname = 'purch5'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Sales(Jul - Sep)' where repid = 1061 and fldname = 'Sales5'"
            Cmd1.ExecuteNonQuery()
            ' Slots 6 and 7 follow the same mapping: October to December, then January to March.
            Cmd1.CommandText = "Update Storedet Set header = 'Purhcase(Oct - Dec)' where repid = 1061 and fldname = 'purch6'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Sales(Oct - Dec)' where repid = 1061 and fldname = 'Sales6'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Purhcase(Jan - Mar)' where repid = 1061 and fldname = 'purch7'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Sales(Jan - Mar)' where repid = 1061 and fldname = 'Sales7'"
            Cmd1.ExecuteNonQuery()

            ' Report 1062 gets the same four purchase captions. Its rows are matched by repid
            ' 1062, so each caption has to be written per report rather than once by field name.
            Cmd1.CommandText = "Update Storedet Set header = 'Purhcase(Apr - Jun)' where repid = 1062 and fldname = 'purch4'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Purhcase(Jul - Sep)' where repid = 1062 and fldname = 'purch5'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Purhcase(Oct - Dec)' where repid = 1062 and fldname = 'purch6'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Purhcase(Jan - Mar)' where repid = 1062 and fldname = 'purch7'"
            Cmd1.ExecuteNonQuery()

            ' Report 1063's Sales4 row is the second row to receive the marker text Sales(Apr -
            ' Jun). The marker check succeeds once either 1061 or 1063 has been updated.
            Cmd1.CommandText = "Update Storedet Set header = 'Sales(Apr - Jun)' where repid = 1063 and fldname = 'Sales4'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Sales(Jul - Sep)' where repid = 1063 and fldname = 'Sales5'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Sales(Oct - Dec)' where repid = 1063 and fldname = 'Sales6'"
            Cmd1.ExecuteNonQuery()
            Cmd1.CommandText = "Update Storedet Set header = 'Sales(Jan - Mar)' where repid = 1063 and fldname = 'Sales7'"
            Cmd1.ExecuteNonQuery()
        End If

    End Sub

End Class
