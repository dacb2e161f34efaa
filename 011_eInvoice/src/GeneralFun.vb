' Shared state and helpers for the invoicing forms. OleDb wrappers run a statement, read one value
' or compute the next id on a connection the caller supplies. Other helpers pad strings and build
' HTML table cells for printing, set up DataGridView columns and type-ahead search, clear input
' controls across a form, and load company setup and assessee details from Access files under
' DATAPATH. The public fields (paths, invoice numbering settings, grid search positions) are
' shared by every caller. So DATAPATH must be set before any path-building helper runs, and
' MDIBill.MastCn must be open with CompId set before GetSetupVal. Most helpers catch their own
' exceptions and show a coded message box or return a default instead of rethrowing.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports myTOOL.BaseForm
Imports myTOOL.melraRel.myTextbox1
Imports myTOOL.melraRel.mydate1
Imports myTOOL.melraRel
Module GeneralFun
  ' ***** For Modified Grid Query *****
  Public QCON1 As New OleDbConnection
  Public QCMDSTR1 As String = ""
  Public QFIELDINDEX As Integer = 0
  ''' <summary>
  ''' Filled row by row through SetQueryFields: column 0 holds the database field name, 1 the field
  ''' type character and 2 the label, so it must be dimensioned with at least three columns before
  ''' use.
  ''' </summary>
  Public QryColArr As String(,)
  ''' <summary>
  ''' Row and column of the last grid cell passed to ClearSearchTB.
  ''' </summary>
  Public rowindex As Integer
  Public colindex As Integer
  ''' <summary>
  ''' Column last seen by ClearSearchTB; the search boxes are cleared only when a click lands in a
  ''' different column.
  ''' </summary>
  Public PrevColid As Integer = 0

  ' ***** For Modified Grid Query *****
  Public QCON2 As New OleDbConnection
  Public QCMDSTR2 As String = ""
  Public QDB2FLAG2 As Boolean = False

  Public StrCondition As String = ""

  Public MYQSTR As String = "" 'Bug fix of problem in Ac Query Amount field

  Public queryStr As String = ""
  Public RetQueryStr As String = ""
  Public qcounter As Integer = 0
  Public qPrevious_Query As New ArrayList

  Public qFinal_Query_String As String = ""
  Public Prev_Cond_Str As String = ""

  Public PageLength As Integer

  '***** DB Searching In Grids **** 12/03/2008
  Public Crow, Page As Integer
  Public DgRowFocusIndex As Integer = 0
  Public DgColFocusIndex As Integer = 0

  '***** Local Database Backup File ***** 25/04/2010
  Public FileStr As String

  '***** Application And Data Paths *****
  Public EXEPATH As String
  ''' <summary>
  ''' Root data folder: city_master.mdb sits directly under it, each year has a
  ''' DATAPATH\&lt;year&gt; folder with Assesses.mdb, and each assessee has a
  ''' DATAPATH\&lt;year&gt;\&lt;id&gt; folder with Assesses_master.mdb.
  ''' </summary>
  Public DATAPATH As String

  '***** BackGround Color Of All Controls ***** 08/08/2013
  Public TxtBackColor As Color = System.Drawing.Color.SeaShell
  Public TxtABackColor As Color = System.Drawing.Color.Linen

  '***** Ratio Of Grid Cell ***** 03/03/2014
  Public DGCELLWIDTHRATIO As Double = 1
  Public DGCELLHEIGHTRATIO As Double = 1
  Public ActTxtBackColor As Color = System.Drawing.Color.Yellow

  '***** Master Password ***** 20/03/2014
  Public MstrPswd As String = "<MASTER_PASSWORD>"

  '***** Current Year Values (eVat) ***** 21/03/2014
  Public CURRFINYEAR As String = ""

  '***** Company Id's ***** 11/01/2017
  Public CompId As Integer = 1
  Public DefCompRow As Integer = 0

  '***** Software Flag's ***** 05/12/2017
   Public ReadOnly EASYOFFICE = 1
  ''' <summary>
  ''' Compared against SoftFlg in FillFlist to choose where the state or city list comes from.
  ''' </summary>
  Public ReadOnly MELVIZA = 2
   Public ReadOnly EASYGST = 3
    Public PrintAllowed As Boolean = True
    Public EFileAllowed As Boolean = True
  '***** Company DB Structure Path ***** 27/07/2018
  Public eSUPPORTPATH As String
  Public REPORTPATH As String
  Public TXTDATAPATH As String
  ''' <summary>
  ''' Selects the data source in FillFlist; a value matching none of the three flags leaves that
  ''' list unfilled.
  ''' </summary>
  Public SoftFlg As Integer

  '***** Costumer Service Rate ***** 23/08/2018
  Public InvServRt As String = CStr(0)
  ''' <summary>
  ''' These numbering and service fields keep their defaults until GetSetupVal finds a COMPDET row
  ''' for CompId.
  ''' </summary>
  Public InvServAppl As String = "YES"

  '***** Costumer Invoice Autonumber ***** 23/08/2018
  Public InvAutoNumber As String = "YES"
  Public InvPre As String = ""
  Public InvTotDig As String = CStr(4)
  Public InvPost As String = ""
  Public InvLastNumber As Integer = 0
  Public InvLogoType As Integer = 0

  ' ********  Set Text Values On Resizing Of Grid Cells *******
  Sub SetGrdCurrRowPos(ByRef TxtSrchNm As VellenoTextbox, ByRef DGrd As DataGridView, ByVal ColNm As String, ByVal ColVl As String)
    ' Focus moves to the grid first. With rows present, the first row's cell in column ColNm is
    ' selected, then the search box is set to ColVl and immediately emptied. This fires any
    ' TextChanged handler on the box with ColVl and then with an empty string, when those differ
    ' from the current text. An empty grid only gets focus.
    DGrd.Focus()
    If DGrd.Rows.Count > 0 Then
      DGrd.Item(ColNm, 0).Selected = True
      TxtSrchNm.Text = ColVl
      TxtSrchNm.Text = ""
    End If
  End Sub

  ' ********  Fill FList I.E. List Of States Or Cities According To SoftFlg *******
  Sub FillFlist(ByRef Cbo As ComboBox)
    Try
      Dim MyOdbcCon As New OleDbConnection
      Dim MyOdbcCom As New OleDbCommand
      Dim MyOdbcRef As OleDbDataReader

      ' With SoftFlg matching neither branch, the command has no text or connection, so
      ' ExecuteReader throws and the catch shows ERR/TOOL/027 with the combo left unchanged.
      If SoftFlg = eInvoice.GeneralFun.EASYOFFICE Or SoftFlg = eInvoice.GeneralFun.EASYGST Then
        ' Help-list rows of type 7 are read over the shared master connection, which is left open
        ' after this sub.
        MyOdbcCom = New OleDbCommand("Select * from helplist where HlpTy = 7", MDIBill.MastCn)
      ElseIf SoftFlg = eInvoice.GeneralFun.MELVIZA Then
        ' Only this branch opens its own connection, and it is closed at the end of the try block.
        MyOdbcCon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DATAPATH & "\city_master.mdb")
        MyOdbcCon.Open()
        MyOdbcCom = New OleDbCommand("Select * from city_master", MyOdbcCon)
      End If

      MyOdbcRef = MyOdbcCom.ExecuteReader
      ' Items are cleared only after the reader has opened, so a failing query keeps the old list.
      Cbo.Items.Clear()
      Do While MyOdbcRef.Read
        If SoftFlg = eInvoice.GeneralFun.EASYOFFICE Or SoftFlg = eInvoice.GeneralFun.EASYGST Then
          Cbo.Items.Add(MyOdbcRef("HlpTxt"))
        ElseIf SoftFlg = eInvoice.GeneralFun.MELVIZA Then
          Cbo.Items.Add(MyOdbcRef("city_name"))
        End If
      Loop
      ' No connection is passed here, so MastCn is not closed; only the local city connection is
      ' closed on the next line.
      DisposeCmd(MyOdbcCom, MyOdbcRef)
      If MyOdbcCon.State = ConnectionState.Open Then MyOdbcCon.Close()

    Catch Ex As Exception
      MsgBox("ERR/TOOL/027" & vbNewLine + Err.Description, MsgBoxStyle.Critical)
    End Try
  End Sub

  ' ********  Get Next tabid Or LeadgerId *******
  Function GetNextId(ByRef con As OleDbConnection, ByVal Tablenm As String, Optional ByVal FldNm As String = "") As Integer
    ' Starting at 1 makes an empty table, or a column holding only nulls, give 1; otherwise the
    ' result is the maximum plus one, e.g. a maximum of 41 gives 42. After an exception the
    ' message is shown and the function returns 0, the Integer default.
    Dim mxTbId As Integer = 1
    Try
      Dim MyOdbcCmd As OleDbCommand
      If FldNm.Trim <> "" Then
        ' Field and table names are joined straight into the SQL text, so they must be valid
        ' identifiers for the connection's database.
        MyOdbcCmd = New OleDbCommand("SELECT MAX(" & FldNm & ") FROM " & Tablenm, con)
      Else
        MyOdbcCmd = New OleDbCommand("SELECT MAX(tabid) FROM " & Tablenm, con)
      End If
      Dim MyOdbcDr As OleDbDataReader = MyOdbcCmd.ExecuteReader()
      ' MAX without GROUP BY yields exactly one row, so a single Read reaches the value.
      MyOdbcDr.Read()
      If Not IsDBNull(MyOdbcDr(0)) Then mxTbId = Val(MyOdbcDr(0)) + 1
      DisposeCmd(MyOdbcCmd, MyOdbcDr)
      Return mxTbId
    Catch ex As Exception
      MsgBox("ERR/TOOL/009" & vbNewLine + Err.Description, MsgBoxStyle.Critical, "NEXT ID ERROR")
    End Try
  End Function

  ' ********  At Place Of SQLQuery *******
  Function DBQuery(ByRef con As OleDbConnection, ByVal cmdstr As String, Optional ByVal ErrMsgFlag As Boolean = True) As Boolean
    ' True means ExecuteNonQuery completed; any exception gives False with no rethrow, so callers
    ' must check the result.
    Dim MyOdbcCmd As OleDbCommand = New OleDbCommand
    Try
      MyOdbcCmd = New OleDbCommand(cmdstr, con)
      MyOdbcCmd.ExecuteNonQuery()
      MyOdbcCmd.Dispose()
      Return True
    Catch
      MyOdbcCmd.Dispose()
      If ErrMsgFlag Then
      End If
      Return False
    End Try
  End Function

  ' ********  For Querying Value *******
  Function GetValue(ByRef con As OleDbConnection, ByVal cmdstr As String, Optional ByVal ErrMsgFlag As Boolean = True) As String
    ' Returns the first column of the first row as text, or an empty string when the query fails.
    GetValue = ""
    Try
      Dim MyOdbcCmd As OleDbCommand = Nothing
      MyOdbcCmd = New OleDbCommand(cmdstr, con)
      Dim MyOdbcDr As OleDbDataReader = MyOdbcCmd.ExecuteReader()
      MyOdbcDr.Read()
      ' The field type is known even when no row came back, so a Double column defaults to "0"
      ' instead of an empty string.
      If MyOdbcDr.GetFieldType(0).ToString = "System.Double" Then GetValue = "0"
      If MyOdbcDr.HasRows Then
        If MyOdbcDr.GetFieldType(0).ToString = "System.Double" Then
          ' Val normalises the number before it becomes text again, e.g. a stored 12.50 comes back
          ' as "12.5".
          GetValue = Val(MyOdbcDr(0).ToString)
        Else
          GetValue = (MyOdbcDr(0).ToString)
        End If
      End If
      DisposeCmd(MyOdbcCmd, MyOdbcDr)
    Catch
      If ErrMsgFlag = True Then
        MsgBox("ERR/TOOL/014" & vbNewLine + Err.Description, MsgBoxStyle.Critical, Err.Source)
      End If
      Exit Function
    End Try
  End Function

  ' ********  TO Make An String Of Specific Length Right Pad
  Function padright(ByVal oname As String, ByVal wid As Integer, Optional ByVal PadChar As Char = " ") As String
    ' The result is always exactly wid characters: "ABCDEF" with 4 gives "ABCD", "AB" with 4 and
    ' "*" gives "AB**", and Nothing gives wid pad characters.
    padright = ""
    If IsNothing(oname) Then
      padright = padright.PadRight(wid, PadChar)
    Else
      padright = oname.PadRight(wid, PadChar).Substring(0, wid)
    End If
  End Function

  ' ********  TO Centre An String Of Text In A Line Of Length *******
  Function padcentre(ByVal intstr As String, ByVal wid As Integer) As String
    Dim i As Integer
    padcentre = ""
    If IsNothing(intstr) Then
      padcentre = padright(padcentre, wid, " ")
    Else
      ' The Double quotient is converted to Integer with banker's rounding. "ABC" in 10 gives 3.5,
      ' rounded to 4, so the 11-character result is cut back to 10. "AB" in 7 gives 2.5, rounded
      ' to 2, so the 6 characters are padded to 7.
      i = (wid - intstr.Length) / 2
      If i >= 0 Then
        padcentre = Space(i) & intstr & Space(i)
      Else
        ' Text longer than wid is kept whole here and then truncated to wid by padright below.
        padcentre = intstr
      End If

      padcentre = padright(padcentre, wid, " ")

    End If
  End Function

  ' ********  To Make An String Of Specific Length Left Pad
  Function padleft(ByVal oname As String, ByVal wid As Integer, Optional ByVal PadChar As Char = " ") As String
    padleft = " "
    Dim ii As Integer
    Try
      ' Len treats Nothing as zero length. A non-negative ii is the number of pad characters
      ' placed in front of oname.
      ii = wid - Len(oname)
      If ii >= 0 Then
        padleft = Replicate(PadChar, ii) & oname

      Else
        ' When oname is longer than wid, leading characters are dropped through Mid.
        ii = -ii
        padleft = Mid(oname, ii)
      End If
    Catch ex As Exception
      msgbox("PLEFT/01 : " & Err.Description)

    End Try

  End Function

  ' ********  Column Setting For Datagrid *******
  Sub SetQueryFields(ByRef AIndex As Integer, ByRef DBfName As String, ByRef FldType As Char, ByRef Qlabel As String)
    Try
      ' AIndex must be a row that already exists in QryColArr; an index out of range is caught and
      ' reported here.
      QryColArr(AIndex, 0) = DBfName
      QryColArr(AIndex, 1) = FldType
      QryColArr(AIndex, 2) = Qlabel
    Catch ex As Exception
      MsgBox("Error -> Grid Query -> Column Add" & vbNewLine + Err.Description, MsgBoxStyle.Critical)
    End Try
  End Sub

  ' ********  Clear All TextBoxex Fill In Panel *******
  Sub ClearText(ByRef Frm As Form, Optional ByRef Pnl As Panel = Nothing)
    Try
      ' Only the form's top-level controls are examined. With Pnl given, only a top-level control
      ' whose Name equals Pnl.Name is cleared, together with everything nested inside it, so a
      ' panel placed inside another container is never matched.
      For I As Integer = 0 To Frm.Controls.Count - 1
        If IsNothing(Pnl) Then
          FindTxt(Frm.Controls(I))
        Else
          If Frm.Controls(I).Name = Pnl.Name Then
            FindTxt(Frm.Controls(I))
          End If
        End If
      Next I
    Catch Ex As Exception
      MsgBox("ERR/TOOL/017" & vbNewLine + Err.Description, MsgBoxStyle.Critical, Err.Source)
    End Try
  End Sub
  Private Sub FindTxt(ByRef cntrl As Control)
    Try
      Dim I As Integer
      ' Types are matched by exact full type name, so controls derived from these types are not
      ' cleared, though their children are still visited.
      If cntrl.GetType.ToString = "System.Windows.Forms.TextBox" Or cntrl.GetType.ToString = "System.Windows.Forms.MaskedTextBox" Or cntrl.GetType.ToString = "myTOOL.melraRel.myTextbox1.VellenoTextbox" Or cntrl.GetType.ToString = "myTOOL.melraRel.Mydate1.MyDate" Then
        cntrl.Text = ""
      ElseIf cntrl.GetType.ToString = "System.Windows.Forms.ComboBox" Then
        Dim CboC As New ComboBox
        CboC = CType(cntrl, ComboBox)
        ' Editable combos get empty text. List-only combos select their first item, or -1 when
        ' they have no items.
        If CboC.DropDownStyle = ComboBoxStyle.DropDown Then
          CboC.Text = ""
        Else
          CboC.SelectedIndex = IIf(CboC.Items.Count > 0, 0, -1)
        End If
        cntrl = CboC
      End If

      ' Recursion runs for every control with children, whether or not the control itself was
      ' cleared.
      If cntrl.Controls.Count > 0 Then
        For I = 0 To cntrl.Controls.Count - 1
          FindTxt(cntrl.Controls(I))
        Next
      End If
    Catch Ex As Exception
      MsgBox("ERR/TOOL/044" & vbNewLine + Err.Description, MsgBoxStyle.Critical)
    End Try
  End Sub

  ' ********  Grid Coloumn Adding *******
  Sub GrdColAdd(ByRef Grd As DataGridView, ByRef ColNm As String, ByRef ColHead As String, ByRef ColSz As Integer, Optional ByVal ColLeftAlign As Boolean = True, Optional ByVal ColVis As Boolean = True, Optional ByVal DtFormat As Boolean = False, Optional ByVal SortMd As Boolean = False, Optional ByVal RdOnly As Boolean = True, Optional ByVal ChkBox As Boolean = False)
    Try
      ' The check box column is made editable here, but the RdOnly step below decides the final
      ' state, so it stays read-only unless RdOnly is False.
      If ChkBox Then
        Dim MyChkBox As New DataGridViewCheckBoxColumn
        MyChkBox.Name = ColNm
        MyChkBox.HeaderText = ColHead
        MyChkBox.ReadOnly = False
        Grd.Columns.Add(MyChkBox)
      Else
        Grd.Columns.Add(ColNm, ColHead)
      End If

      Grd.Columns(ColNm).Width = ColSz
      If Not ChkBox Then
        Grd.Columns(ColNm).DefaultCellStyle.Alignment = IIf(Not ColLeftAlign, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.MiddleLeft)
      Else
        Grd.Columns(ColNm).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
      End If
      ' Header alignment follows ColLeftAlign for check box columns too, although their cells are
      ' always centred.
      Grd.Columns(ColNm).HeaderCell.Style.Alignment = IIf(Not ColLeftAlign, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.MiddleLeft)
      Grd.Columns(ColNm).Visible = IIf(Not ColVis, False, True)
      If DtFormat Then
        ' The format string applies only to cells whose values are dates; text values are shown
        ' unchanged.
        Grd.Columns(ColNm).DefaultCellStyle.Format = "dd/MM/yyyy"
      End If
      Grd.Columns(ColNm).SortMode = IIf(SortMd, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
      If Not RdOnly Then
        Grd.Columns(ColNm).ReadOnly = False
      Else
        Grd.Columns(ColNm).ReadOnly = True
      End If
    Catch
      MsgBox("ERR/TOOL/020" & vbNewLine + Err.Description, MsgBoxStyle.Critical)
    End Try
  End Sub

  ' ********  Key Down For Changing Focus With Arrow Keys *******
  Sub ContKyDwn(ByVal ContNm As Object, ByVal KVal As Integer)
    Try
      ' ContNm is late-bound, so SelectedIndex, Items and DroppedDown are resolved at run time.
      ' Key codes are 38 Up, 40 Down, 13 Enter and 32 Space.
      If UCase(ContNm.GetType.ToString) = UCase("System.Windows.Forms.ComboBox") Then
        ' On the first item Up moves focus back, and on the last item Down moves forward. A
        ' one-item combo always takes the first branch, so Down does not tab out of it.
        If ContNm.SelectedIndex = 0 Then
          If KVal = 38 Then My.Computer.Keyboard.SendKeys("+{TAB}")
        ElseIf ContNm.SelectedIndex = ContNm.Items.Count - 1 Then
          If KVal = 40 Then My.Computer.Keyboard.SendKeys("{TAB}")
        End If
        ' Enter moves on and Space opens the list, but only while the list is closed.
        If KVal = 13 And ContNm.DroppedDown = False Then
          My.Computer.Keyboard.SendKeys("{TAB}")
        ElseIf KVal = 32 And ContNm.DroppedDown = False Then
          ContNm.DroppedDown = True
        End If

      ElseIf UCase(ContNm.GetType.ToString) = UCase("System.Windows.Forms.CheckBox") Or UCase(ContNm.GetType.ToString) = UCase("System.Windows.Forms.RadioButton") Or _
       UCase(ContNm.GetType.ToString) = UCase("System.Windows.Forms.MaskedTextBox") Or UCase(ContNm.GetType.ToString) = UCase("System.Windows.Forms.NumericUpDown") Then
        ' These control types have no list to scroll, so Enter or Down always moves forward and Up
        ' always moves back.
        Select Case KVal
          Case 13, 40 ' Enter, Dwnkey
            My.Computer.Keyboard.SendKeys("{TAB}")
          Case 38
            My.Computer.Keyboard.SendKeys("+{TAB}")
        End Select
      End If
    Catch
      MsgBox("ERR/TOOL/036" & vbNewLine + Err.Description, MsgBoxStyle.Critical)
    End Try
  End Sub

  ' ********  Visibility Of Help Textbox *******
  Sub HlpVis(ByVal HlpTxtBox As Object, Optional ByVal VisVal As Boolean = True, Optional ByVal OpnHelp As Boolean = False)
    Dim CntNm As Object = HlpTxtBox.Name
    ' The control is identified by comparing its Name with controls on BillInv; any other name
    ' changes nothing.
    If CntNm = BillInv.TxtCustNm.Name OrElse CntNm = BillInv.BtnPrtyHlp.Name Then
      ' Hiding is skipped while the help button itself has focus: with VisVal False and the button
      ' focused, the IIf yields True. Otherwise visibility is simply VisVal.
      BillInv.BtnPrtyHlp.Visible = IIf(BillInv.BtnPrtyHlp.Focused And Not VisVal, Not VisVal, VisVal)
    ElseIf CntNm = BillInv.TxtPert.Name OrElse CntNm = BillInv.BtnPertHlp.Name Then
      BillInv.BtnPertHlp.Visible = IIf(BillInv.BtnPertHlp.Focused And Not VisVal, Not VisVal, VisVal)
    End If
  End Sub

  ' ********  Disposing Of Command,DataReader And Connection Object *******
  Sub DisposeCmd(ByRef cmd As OleDbCommand, ByRef dr As OleDbDataReader, Optional ByRef con As OleDbConnection = Nothing)
    ' Parameters are ByRef, so the caller's variables are set to Nothing. The connection is closed
    ' and disposed only when one is passed.
    Try
      If Not IsNothing(cmd) Then
        cmd.Dispose()
        cmd = Nothing
      End If
      If Not IsNothing(dr) Then
        dr.Close()
        dr = Nothing
      End If
      If Not IsNothing(con) Then
        con.Close()
        con.Dispose()
        con = Nothing
      End If
    Catch ex As Exception
      MsgBox("ERR/TOOL/025" & vbNewLine + Err.Description, MsgBoxStyle.Critical)
    End Try
  End Sub

  ' ********  Non-Breaking Spaces For Html Printing *******
  Public Function HtmlSpace(Optional ByVal Cnt As Integer = 0) As String
    HtmlSpace = "&nbsp;"
    ' Cnt 0 and 1 both give one &nbsp;, and Cnt 3 gives three.
    For I As Integer = 1 To Cnt - 1
      HtmlSpace += "&nbsp;"
    Next
  End Function

  ' ********  Page Break For Html Printing *******
  Public Function PAGEBREAK() As String
    Return "<h1 class=PAGEBREAK></h1>"
  End Function

  ' ********  End Of Table Data For Html Printing
  Public Function TdEnd(ByVal FSize As Boolean, ByVal FName As Boolean) As String
    TdEnd = ""
    ' The number of closing font tags must match what TdStart opened: pass fsize > 0 and fname <>
    ' "" from that call as FSize and FName.
    If FSize And FName Then TdEnd = "</font></font></TD>" Else If Not FSize And Not FName Then TdEnd = "</TD>" Else If (FSize And Not FName) Or (Not FSize And FName) Then TdEnd = "</font></TD>"
  End Function

  ' ********  Start Of Table Data For Html Printing
  Public Function TdStart(ByVal width As Integer, ByVal colspan As Integer, ByVal rowspan As Integer, ByVal cAlign As String, ByVal fsize As Double, ByVal fname As String, Optional ByVal BGcolor As String = "", Optional ByVal borders As Integer = 0)
    ' Zero or empty arguments add nothing. For example, width 50, align "c", size 2 and face Arial
    ' give "<TD width=50% align=center><font size=2><font face=Arial>", closed by TdEnd(True,
    ' True).
    TdStart = "<TD"
    If width > 0 Then TdStart = TdStart & " width=" & width.ToString & "%"
    If colspan > 0 Then TdStart = TdStart & " colspan=" & colspan.ToString
    If rowspan > 0 Then TdStart = TdStart & " rowspan=" & rowspan.ToString
    ' Alignment codes are case-insensitive; any code other than C, L, R, J, VT, VR or VB adds no
    ' alignment attribute.
    If cAlign <> "" Then
      cAlign = UCase(cAlign)
      If cAlign = "C" Then
        TdStart = TdStart & " align=center"
      ElseIf cAlign = "L" Then
        TdStart = TdStart & " align=left"
      ElseIf cAlign = "R" Then
        TdStart = TdStart & " align=right"
      ElseIf cAlign = "J" Then
        TdStart = TdStart & " align=justify"
      ElseIf cAlign = "VT" Then
        TdStart = TdStart & " valign=TOP"
      ElseIf cAlign = "VR" Then
        TdStart = TdStart & " valign=RIGHT"
      ElseIf cAlign = "VB" Then
        TdStart = TdStart & " valign=BOTTOM"
      End If
    End If

    ' A background colour and a border each add their own style attribute, so passing both writes
    ' two style attributes into the tag.
    If BGcolor <> "" Then TdStart = TdStart & " style='background:" & BGcolor & "'"
    If borders = 1 Then
      TdStart = TdStart & " style='border-left:1.0pt solid windowtext'"
    ElseIf borders = 2 Then
      TdStart = TdStart & " style='border-right:1.0pt solid windowtext'"
    ElseIf borders = 3 Then
      TdStart = TdStart & " style='border-top:1.0pt solid windowtext'"
    ElseIf borders = 4 Then
      TdStart = TdStart & " style='border-bottom:1.0pt solid windowtext'"
    End If

    TdStart = TdStart & ">"
    If fsize > 0 Or fname <> "" Then
      If fsize > 0 Then TdStart = TdStart & "<font size=" & fsize.ToString & ">"
      If fname <> "" Then TdStart = TdStart & "<font face=" & fname & ">"
    End If
  End Function

  ' ********  For Getting Invoice Detail Information *******
  Public Function GetHtmTableInfo(ByVal TOutText As String, ByVal trStartTag As String, ByVal trEndTag As String) As Object()
    ' Slots 1 to 3 are filled; slot 0 stays Nothing.
    Dim LArr(3) As Object

    Try
      Dim CurIndex As Integer = TOutText.IndexOf(trStartTag)
      Dim EndIndex As Integer = TOutText.IndexOf(trEndTag)

      ' Slot 1 runs from the start tag up to just before the end tag, and slot 2 is the text
      ' before the start tag. For "ab<tr>x</tr>c", slot 2 is "ab" and slot 1 is "<tr>x". If a Mid
      ' call throws, the empty catch leaves that slot and the later ones Nothing.
      LArr(1) = Mid(TOutText, CurIndex + 1, EndIndex - CurIndex)
      LArr(2) = Mid(TOutText, 1, CurIndex)
      LArr(3) = Mid(TOutText, EndIndex)

    Catch ex As Exception
    End Try
    Return (LArr)

  End Function


  ' ********  For Getting Right Owner's Detail *******
  Function GetEVatAssDet(ByVal SelYr As Integer, ByVal FldNm As String, ByVal AssId As Integer, Optional ByVal AssDet As Boolean = False, Optional ByVal TblNm As String = "")
    Dim AssDetVal As String = ""
    Dim CnAssetter As OleDbConnection
    Dim CnAssm As OleDbConnection

    ' Two lookups are possible. Without AssDet or a table name, the field is read from the year's
    ' Assesses.mdb by Id. With both, the first row of TblNm is read from that assessee's own
    ' Assesses_master.mdb. Any other combination, or a missing per-assessee file, returns an empty
    ' string.
    If Not AssDet And TblNm.Trim = "" Then
      CnAssetter = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DATAPATH & "\" & SelYr & "\Assesses.mdb")
      CnAssetter.Open()

      ' Id is compared as quoted text, and GetValue turns any failure into an empty string.
      AssDetVal = GetValue(CnAssetter, "Select " & FldNm & " from Assesses where Id = '" & AssId & "'")
      CnAssetter.Close()

    ElseIf AssDet And TblNm.Trim <> "" Then
      If My.Computer.FileSystem.FileExists(DATAPATH & "\" & SelYr & "\" & AssId & "\Assesses_master.mdb") Then
        CnAssm = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DATAPATH & "\" & SelYr & "\" & AssId & "\Assesses_master.mdb")
        CnAssm.Open()
        AssDetVal = GetValue(CnAssm, "Select " & FldNm & " from " & TblNm)
        CnAssm.Close()
      End If
    End If
    Return AssDetVal

  End Function

  ' ********  For Getting Address Or NameTextBox *******
  Sub YesNoKeyCheck(ByVal TxtNm As Object, ByVal e As Windows.Forms.KeyPressEventArgs)
    ' 89 and 78 are the codes of Y and N after upper-casing. Every key, Backspace included, is
    ' swallowed, so the box can only hold YES or NO.
    Select Case Asc(UCase(e.KeyChar))
      Case Is = 89
        TxtNm.Text = ""
        TxtNm.Text = "YES"
        e.KeyChar = ChrW(0)
      Case Is = 78
        TxtNm.Text = ""
        TxtNm.Text = "NO"
        e.KeyChar = ChrW(0)
      Case Else
        e.KeyChar = ChrW(0)
    End Select
  End Sub

  ' ********  Get Setup Details of Company *******
  Sub GetSetupVal()
    Dim CmpSetupCmd As OleDbCommand
    Dim CmpSetupDR As OleDbDataReader
    ' MDIBill.MastCn must already be open. When no COMPDET row matches CompId, every invoice
    ' setting keeps its current value.
    CmpSetupCmd = New OleDbCommand("Select * from COMPDET WHERE TabId = " & CompId, MDIBill.MastCn)
    CmpSetupDR = CmpSetupCmd.ExecuteReader
    CmpSetupDR.Read()
    If CmpSetupDR.HasRows Then
      Try
        ' If a column is missing, the settings assigned before it keep their new values and the
        ' rest keep their old ones, because the catch is empty.
        InvServRt = CmpSetupDR("SERVRT").ToString
        InvServAppl = CmpSetupDR("SERVAPPL").ToString
        InvAutoNumber = CmpSetupDR("INVAUTO").ToString
        InvPre = CmpSetupDR("PREINV").ToString
        InvTotDig = CmpSetupDR("INVDIGIT").ToString
        InvPost = CmpSetupDR("POSTINV").ToString
        InvLogoType = Val(CmpSetupDR("LOGOTYPE").ToString)
      Catch
      End Try
    End If
    CmpSetupCmd.Dispose()
    CmpSetupDR.Close()
  End Sub

  Function RetLanActPath(ByVal PassPath As String)
    ' Every "?" becomes a space, e.g. "D:\My?Data" gives "D:\My Data". Empty or blank input
    ' returns an empty string, and Nothing throws inside the try, which also yields an empty
    ' string.
    RetLanActPath = ""
    Try
      If PassPath.ToString.Trim.Length > 0 Then
        Dim Index As Integer = PassPath.IndexOf("?")
        If Index >= 0 Then
          RetLanActPath = PassPath.Replace("?", " ")
        Else
          RetLanActPath = PassPath
        End If
      End If
    Catch
    End Try
  End Function

  ' ********  Set Year Assesses Values To Master *******
  Public Sub SetYearAssToMast(ByVal YrVal As Integer)
    ' The InvAss.Updt marker makes this run once per year. It is written after the attempt even
    ' when Assesses.mdb is missing or rows fail, so a failed copy is not retried.
    If Not My.Computer.FileSystem.FileExists(DATAPATH & "\" & YrVal & "\InvAss.Updt") Then
      If My.Computer.FileSystem.FileExists(DATAPATH & "\" & YrVal & "\Assesses.mdb") Then
        Try
          Dim CnAssetter As OleDbConnection
          CnAssetter = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DATAPATH & "\" & YrVal & "\Assesses.mdb")
          CnAssetter.Open()
          Dim MyCmdAsst As OleDbCommand = New OleDbCommand
          Dim MyDrAsst As OleDbDataReader
          Dim CnAssm As OleDbConnection = New OleDbConnection
          Dim MyCmdAssm As OleDbCommand = New OleDbCommand
          Dim MyDrAssm As OleDbDataReader
          Dim MstValAry As String() = New String(15) {}
          Dim Cmd As OleDbCommand
          Dim DR As OleDbDataReader
          Try
            Cmd = New OleDbCommand("SELECT * FROM ASSESSEE Order By TabId", MDIBill.MastCn)
            DR = Cmd.ExecuteReader
            ' Each master ASSESSEE row is matched by name against the year file. Rows with no
            ' match are left untouched.
            Do While DR.Read
              Try
                afill(MstValAry, "", 0)
                MyCmdAsst = New OleDbCommand("Select * from Assesses where AName = ?", CnAssetter)
                ' Matching uses a positional parameter, so names with quotes need no escaping.
                MyCmdAsst.Parameters.AddWithValue("@AName", DR("Name").ToString)
                MyDrAsst = MyCmdAsst.ExecuteReader
                MyDrAsst.Read()
                If MyDrAsst.HasRows Then
                  MstValAry(0) = MyDrAsst("AName").ToString
                  MstValAry(1) = MyDrAsst("PANNO").ToString
                  MstValAry(2) = MyDrAsst("TINNO").ToString
                  MstValAry(3) = MyDrAsst("STATUS").ToString
                  MstValAry(4) = MyDrAsst("FILENO").ToString
                  MstValAry(7) = MyDrAsst("area").ToString

                  ' Address details come from the per-assessee file only when it exists; otherwise
                  ' slots 5, 6 and 8 to 10 keep what afill put there.
                  If My.Computer.FileSystem.FileExists(DATAPATH & "\" & YrVal & "\" & MyDrAsst("ID") & "\Assesses_master.mdb") Then
                    Try
                      CnAssm = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DATAPATH & "\" & YrVal & "\" & MyDrAsst("ID") & "\Assesses_master.mdb")
                      CnAssm.Open()
                      MyCmdAssm = New OleDbCommand("SELECT * FROM ASSESSES_MASTER", CnAssm)
                      MyDrAssm = MyCmdAssm.ExecuteReader
                      MyDrAssm.Read()
                      If MyDrAssm.HasRows Then
                        MstValAry(5) = MyDrAssm("rbfno").ToString
                        Dim strss As String = MyDrAssm("building").ToString
                        ' A comma is added only when both parts are non-empty, e.g. "12" and "Rose
                        ' Villa" give "12,Rose Villa"; padright then cuts the result to 50
                        ' characters.
                        MstValAry(5) += IIf(strss.Trim <> "" And MstValAry(5).Trim <> "", ",", "") & strss
                        If MstValAry(5).Trim.Length > 50 Then MstValAry(5) = padright(MstValAry(5), 50)

                        MstValAry(6) = MyDrAssm("rsl").ToString
                        strss = MyDrAssm("MUNICNO").ToString
                        MstValAry(6) += IIf(strss.Trim <> "" And MstValAry(6).Trim <> "", ",", "") & strss
                        If MstValAry(6).Trim.Length > 50 Then MstValAry(6) = padright(MstValAry(6), 50)

                        MstValAry(8) = MyDrAssm("city").ToString
                        MstValAry(9) = MyDrAssm("pincode").ToString
                        MstValAry(10) = MyDrAssm("state").ToString
                      End If
                      DisposeCmd(MyCmdAssm, MyDrAssm, CnAssm)
                    Catch
                    End Try
                  End If
                  ' Links the master row to the year file's Id before its details are overwritten.
                  DBQuery(MDIBill.MastCn, "Update ASSESSEE SET [ASSID] = " & MyDrAsst("ID") & " WHERE TABID = " & DR("TABID"))
                  Dim UpdCmd As New OleDbCommand("Update Assessee Set [Pan] = ?,[Tin] = ?,[Status] = ?,[FileNo] = ?," & _
                          "[RAdd1] = ?,[RAdd2] = ?,[RArea] = ?,[RCity] = ?," & _
                          "[RPin] = ?,[RState] = ? where TabId = ?", MDIBill.MastCn)
                  ' OleDb binds parameters by position, so P1 to P10 must follow the order of the
                  ' question marks Pan to RState. Slot 0, the name, is never written back.
                  For P As Integer = 1 To 10
                    UpdCmd.Parameters.AddWithValue("@P" & P, MstValAry(P))
                  Next
                  ' TabId is added last to fill the final WHERE placeholder.
                  UpdCmd.Parameters.AddWithValue("@TabId", DR("TabId"))
                  Try
                    UpdCmd.ExecuteNonQuery()
                  Catch
                  End Try
                  UpdCmd.Dispose()
                End If
                DisposeCmd(MyCmdAsst, MyDrAsst)
              Catch
              End Try
            Loop
            DisposeCmd(Cmd, DR)
          Catch
          End Try
          CnAssetter.Close()
        Catch
        End Try
      End If
      My.Computer.FileSystem.WriteAllText(DATAPATH & "\" & YrVal & "\InvAss.Updt", "Invoice " & YrVal & " " & "Assessee Update Successfully !", False)
    End If
  End Sub

  '******* For Searching From DataGridView Column *******
  Sub Check4Search(ByRef dgview As DataGridView, ByRef ColId As Integer, ByRef TxtBx As TextBox)

    ' A blank search box changes nothing, not even the current selection.
    If TxtBx.Text.Trim <> "" Then
      Dim IStrVal As String = ""
      Try
        Dim Index As Integer
        For Index = 0 To dgview.Rows.Count - 1 Step 1
          dgview.ClearSelection()
          IStrVal = dgview.Rows(Index).Cells(ColId).Value
          ' Matching is case-insensitive and by prefix, with trailing spaces trimmed from the
          ' cell's prefix. Only the first matching row is selected, and when nothing matches the
          ' selection stays cleared.
          If TxtBx.Text.ToUpper = Mid(IStrVal, 1, TxtBx.Text.Length).TrimEnd.ToUpper Then
            dgview.Item(ColId, Index).Selected = True
            Exit For
          End If
        Next
      Catch Ex As Exception
        MsgBox("ERR/TOOL/007" & vbNewLine + Err.Description, MsgBoxStyle.Critical)
      End Try
    End If
  End Sub

  '******* Clear TextBox on Selecting Column for Grid Row Apendding *******
  Sub ClearSearchTB(ByRef e As DataGridViewCellEventArgs, ByRef txtsearch As TextBox, Optional ByRef txtsearch1 As TextBox = Nothing)
    Try
      ' The clicked cell is always recorded, but the search boxes are cleared only on a column
      ' change, so typing continues to narrow the search within the same column.
      rowindex = e.RowIndex
      colindex = e.ColumnIndex
      If PrevColid <> colindex Then
        PrevColid = colindex
        txtsearch.Text = ""
        If Not IsNothing(txtsearch1) Then txtsearch1.Text = ""
      End If
    Catch
      MsgBox("ERR/TOOL/008" & vbNewLine + Err.Description, MsgBoxStyle.Critical)
    End Try
  End Sub

  '******* Search Or Read From DataGridView Column ******
  Sub DGrdForSearch(ByVal CharVl As Char, ByVal TxtBx As TextBox)

    ' Backspace removes the last character and Enter, Escape and Tab are ignored; any other
    ' character is appended in upper case.
    If Asc(CharVl) = 8 Then
      ' In VB an empty string equals Nothing, so Backspace on an empty box is skipped instead of
      ' calling Mid with length -1.
      If TxtBx.Text <> Nothing Then TxtBx.Text = Mid(TxtBx.Text, 1, TxtBx.Text.Length - 1)
    ElseIf Asc(CharVl) = 13 Or Asc(CharVl) = 27 Or Asc(CharVl) = 9 Then

    Else
      TxtBx.Text += UCase(CharVl)
    End If
  End Sub

End Module
