Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class part3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addpart3Row(ByVal assessesid As String, ByVal p1id As String, ByVal capgood As Double, ByVal taxgood1 As Double, ByVal taxgood2 As Double, ByVal totgood As Double, ByVal to71 As Double, ByVal to74 As Double, ByVal to712 As Double, ByVal toother7 As Double, ByVal to81 As Double, ByVal to84 As Double, ByVal to812 As Double, ByVal toother8 As Double, ByVal tx781 As Double, ByVal tx784 As Double, ByVal tx7812 As Double, ByVal txother78 As Double, ByVal to91 As Double, ByVal to94 As Double, ByVal to912 As Double, ByVal toother9 As Double, ByVal tx91 As Double, ByVal tx94 As Double, ByVal tx912 As Double, ByVal txother9 As Double, ByVal purval As Double, ByVal purtx As Double, ByVal sub1 As Double, ByVal sub2 As Double, ByVal gtotal As Double, ByVal fromdat As String, ByVal todat As String, ByVal othrate As Double, ByVal optn As String, ByVal yn As String, ByVal EditMode As String, ByVal cValGoods As Integer, ByVal CAddTx1 As Double, ByVal CTot1 As Double, ByVal CAddTx4 As Double, ByVal CTot4 As Double, ByVal CAddTx12 As Double, ByVal CTot12 As Double, ByVal CAddTxOth As Double, ByVal CTotOth As Double, ByVal RAddTx1 As Double, ByVal RTot1 As Double, ByVal RAddTx4 As Double, ByVal RTot4 As Double, ByVal RAddTx12 As Double, ByVal RTot12 As Double, ByVal RAddTxOth As Double, ByVal RTotOth As Double, ByVal UAddTx1 As Double, ByVal UTot1 As Double, ByVal UAddTx4 As Double, ByVal UTot4 As Double, ByVal UAddTx12 As Double, ByVal UTot12 As Double, ByVal UAddTxOth As Double, ByVal UTotOth As Double, ByVal COthRt As Double, ByVal ROthRt As Double, ByVal UOthRt As Double, ByVal CTotTover As Double, ByVal CTotTx As Double, ByVal CTotAddTx As Double, ByVal CGrdTot As Double, ByVal RTotTover As Double, ByVal RTotTx As Double, ByVal RTotAddTx As Double, ByVal RGrdTot As Double, ByVal UTotTover As Double, ByVal UTotTx As Double, ByVal UTotAddTx As Double, ByVal UGrdTot As Double, ByVal Tx81 As Double, ByVal Tx84 As Double, ByVal Tx812 As Double, ByVal Tx8Oth As Double, ByVal Tx8Tot As Double, ByVal CAddRt1 As Double, ByVal CAddRt4 As Double, ByVal CAddRt12 As Double, ByVal CAddRtOth As Double, ByVal RAddRt1 As Double, ByVal RAddRt4 As Double, ByVal RAddRt12 As Double, ByVal RAddRtOth As Double, ByVal UAddRt1 As Double, ByVal UAddRt4 As Double, ByVal UAddRt12 As Double, ByVal UAddRtOth As Double) As part3Row
            Dim rowpart3Row As part3Row = CType(Me.NewRow,part3Row)
            Dim fields() As Object = New Object() {assessesid, p1id, capgood, taxgood1, taxgood2, totgood, to71, to74, to712, toother7, to81, to84, to812, toother8, tx781, tx784, tx7812, txother78, to91, to94, to912, toother9, tx91, tx94, tx912, txother9, purval, purtx, sub1, sub2, gtotal, fromdat, todat, othrate, optn, yn, EditMode, cValGoods, CAddTx1, CTot1, CAddTx4, CTot4, CAddTx12, CTot12, CAddTxOth, CTotOth, RAddTx1, RTot1, RAddTx4, RTot4, RAddTx12, RTot12, RAddTxOth, RTotOth, UAddTx1, UTot1, UAddTx4, UTot4, UAddTx12, UTot12, UAddTxOth, UTotOth, COthRt, ROthRt, UOthRt, CTotTover, CTotTx, CTotAddTx, CGrdTot, RTotTover, RTotTx, RTotAddTx, RGrdTot, UTotTover, UTotTx, UTotAddTx, UGrdTot, Tx81, Tx84, Tx812, Tx8Oth, Tx8Tot, CAddRt1, CAddRt4, CAddRt12, CAddRtOth, RAddRt1, RAddRt4, RAddRt12, RAddRtOth, UAddRt1, UAddRt4, UAddRt12, UAddRtOth}
            rowpart3Row.ItemArray = fields
            Me.Rows.Add(rowpart3Row)
            Return rowpart3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As part3DataTable = CType(MyBase.Clone,part3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New part3DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnp1id = MyBase.Columns("p1id")
            Me.columncapgood = MyBase.Columns("capgood")
            Me.columntaxgood1 = MyBase.Columns("taxgood1")
            Me.columntaxgood2 = MyBase.Columns("taxgood2")
            Me.columntotgood = MyBase.Columns("totgood")
            Me.columnto71 = MyBase.Columns("to71")
            Me.columnto74 = MyBase.Columns("to74")
            Me.columnto712 = MyBase.Columns("to712")
            Me.columntoother7 = MyBase.Columns("toother7")
            Me.columnto81 = MyBase.Columns("to81")
            Me.columnto84 = MyBase.Columns("to84")
            Me.columnto812 = MyBase.Columns("to812")
            Me.columntoother8 = MyBase.Columns("toother8")
            Me.columntx781 = MyBase.Columns("tx781")
            Me.columntx784 = MyBase.Columns("tx784")
            Me.columntx7812 = MyBase.Columns("tx7812")
            Me.columntxother78 = MyBase.Columns("txother78")
            Me.columnto91 = MyBase.Columns("to91")
            Me.columnto94 = MyBase.Columns("to94")
            Me.columnto912 = MyBase.Columns("to912")
            Me.columntoother9 = MyBase.Columns("toother9")
            Me.columntx91 = MyBase.Columns("tx91")
            Me.columntx94 = MyBase.Columns("tx94")
            Me.columntx912 = MyBase.Columns("tx912")
            Me.columntxother9 = MyBase.Columns("txother9")
            Me.columnpurval = MyBase.Columns("purval")
            Me.columnpurtx = MyBase.Columns("purtx")
            Me.columnsub1 = MyBase.Columns("sub1")
            Me.columnsub2 = MyBase.Columns("sub2")
            Me.columngtotal = MyBase.Columns("gtotal")
            Me.columnfromdat = MyBase.Columns("fromdat")
            Me.columntodat = MyBase.Columns("todat")
            Me.columnothrate = MyBase.Columns("othrate")
            Me.columnoptn = MyBase.Columns("optn")
            Me.columnyn = MyBase.Columns("yn")
            Me.columnEditMode = MyBase.Columns("EditMode")
            Me.columncValGoods = MyBase.Columns("cValGoods")
            Me.columnCAddTx1 = MyBase.Columns("CAddTx1")
            Me.columnCTot1 = MyBase.Columns("CTot1")
            Me.columnCAddTx4 = MyBase.Columns("CAddTx4")
            Me.columnCTot4 = MyBase.Columns("CTot4")
            Me.columnCAddTx12 = MyBase.Columns("CAddTx12")
            Me.columnCTot12 = MyBase.Columns("CTot12")
            Me.columnCAddTxOth = MyBase.Columns("CAddTxOth")
            Me.columnCTotOth = MyBase.Columns("CTotOth")
            Me.columnRAddTx1 = MyBase.Columns("RAddTx1")
            Me.columnRTot1 = MyBase.Columns("RTot1")
            Me.columnRAddTx4 = MyBase.Columns("RAddTx4")
            Me.columnRTot4 = MyBase.Columns("RTot4")
            Me.columnRAddTx12 = MyBase.Columns("RAddTx12")
            Me.columnRTot12 = MyBase.Columns("RTot12")
            Me.columnRAddTxOth = MyBase.Columns("RAddTxOth")
            Me.columnRTotOth = MyBase.Columns("RTotOth")
            Me.columnUAddTx1 = MyBase.Columns("UAddTx1")
            Me.columnUTot1 = MyBase.Columns("UTot1")
            Me.columnUAddTx4 = MyBase.Columns("UAddTx4")
            Me.columnUTot4 = MyBase.Columns("UTot4")
            Me.columnUAddTx12 = MyBase.Columns("UAddTx12")
            Me.columnUTot12 = MyBase.Columns("UTot12")
            Me.columnUAddTxOth = MyBase.Columns("UAddTxOth")
            Me.columnUTotOth = MyBase.Columns("UTotOth")
            Me.columnCOthRt = MyBase.Columns("COthRt")
            Me.columnROthRt = MyBase.Columns("ROthRt")
            Me.columnUOthRt = MyBase.Columns("UOthRt")
            Me.columnCTotTover = MyBase.Columns("CTotTover")
            Me.columnCTotTx = MyBase.Columns("CTotTx")
            Me.columnCTotAddTx = MyBase.Columns("CTotAddTx")
            Me.columnCGrdTot = MyBase.Columns("CGrdTot")
            Me.columnRTotTover = MyBase.Columns("RTotTover")
            Me.columnRTotTx = MyBase.Columns("RTotTx")
            Me.columnRTotAddTx = MyBase.Columns("RTotAddTx")
            Me.columnRGrdTot = MyBase.Columns("RGrdTot")
            Me.columnUTotTover = MyBase.Columns("UTotTover")
            Me.columnUTotTx = MyBase.Columns("UTotTx")
            Me.columnUTotAddTx = MyBase.Columns("UTotAddTx")
            Me.columnUGrdTot = MyBase.Columns("UGrdTot")
            Me.columnTx81 = MyBase.Columns("Tx81")
            Me.columnTx84 = MyBase.Columns("Tx84")
            Me.columnTx812 = MyBase.Columns("Tx812")
            Me.columnTx8Oth = MyBase.Columns("Tx8Oth")
            Me.columnTx8Tot = MyBase.Columns("Tx8Tot")
            Me.columnCAddRt1 = MyBase.Columns("CAddRt1")
            Me.columnCAddRt4 = MyBase.Columns("CAddRt4")
            Me.columnCAddRt12 = MyBase.Columns("CAddRt12")
            Me.columnCAddRtOth = MyBase.Columns("CAddRtOth")
            Me.columnRAddRt1 = MyBase.Columns("RAddRt1")
            Me.columnRAddRt4 = MyBase.Columns("RAddRt4")
            Me.columnRAddRt12 = MyBase.Columns("RAddRt12")
            Me.columnRAddRtOth = MyBase.Columns("RAddRtOth")
            Me.columnUAddRt1 = MyBase.Columns("UAddRt1")
            Me.columnUAddRt4 = MyBase.Columns("UAddRt4")
            Me.columnUAddRt12 = MyBase.Columns("UAddRt12")
            Me.columnUAddRtOth = MyBase.Columns("UAddRtOth")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnp1id = New Global.System.Data.DataColumn("p1id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1id)
            Me.columncapgood = New Global.System.Data.DataColumn("capgood", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncapgood)
            Me.columntaxgood1 = New Global.System.Data.DataColumn("taxgood1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxgood1)
            Me.columntaxgood2 = New Global.System.Data.DataColumn("taxgood2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxgood2)
            Me.columntotgood = New Global.System.Data.DataColumn("totgood", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotgood)
            Me.columnto71 = New Global.System.Data.DataColumn("to71", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto71)
            Me.columnto74 = New Global.System.Data.DataColumn("to74", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto74)
            Me.columnto712 = New Global.System.Data.DataColumn("to712", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto712)
            Me.columntoother7 = New Global.System.Data.DataColumn("toother7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoother7)
            Me.columnto81 = New Global.System.Data.DataColumn("to81", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto81)
            Me.columnto84 = New Global.System.Data.DataColumn("to84", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto84)
            Me.columnto812 = New Global.System.Data.DataColumn("to812", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto812)
            Me.columntoother8 = New Global.System.Data.DataColumn("toother8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoother8)
            Me.columntx781 = New Global.System.Data.DataColumn("tx781", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx781)
            Me.columntx784 = New Global.System.Data.DataColumn("tx784", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx784)
            Me.columntx7812 = New Global.System.Data.DataColumn("tx7812", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx7812)
            Me.columntxother78 = New Global.System.Data.DataColumn("txother78", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxother78)
            Me.columnto91 = New Global.System.Data.DataColumn("to91", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto91)
            Me.columnto94 = New Global.System.Data.DataColumn("to94", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto94)
            Me.columnto912 = New Global.System.Data.DataColumn("to912", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto912)
            Me.columntoother9 = New Global.System.Data.DataColumn("toother9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoother9)
            Me.columntx91 = New Global.System.Data.DataColumn("tx91", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx91)
            Me.columntx94 = New Global.System.Data.DataColumn("tx94", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx94)
            Me.columntx912 = New Global.System.Data.DataColumn("tx912", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx912)
            Me.columntxother9 = New Global.System.Data.DataColumn("txother9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxother9)
            Me.columnpurval = New Global.System.Data.DataColumn("purval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurval)
            Me.columnpurtx = New Global.System.Data.DataColumn("purtx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurtx)
            Me.columnsub1 = New Global.System.Data.DataColumn("sub1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsub1)
            Me.columnsub2 = New Global.System.Data.DataColumn("sub2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsub2)
            Me.columngtotal = New Global.System.Data.DataColumn("gtotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtotal)
            Me.columnfromdat = New Global.System.Data.DataColumn("fromdat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfromdat)
            Me.columntodat = New Global.System.Data.DataColumn("todat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntodat)
            Me.columnothrate = New Global.System.Data.DataColumn("othrate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothrate)
            Me.columnoptn = New Global.System.Data.DataColumn("optn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptn)
            Me.columnyn = New Global.System.Data.DataColumn("yn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyn)
            Me.columnEditMode = New Global.System.Data.DataColumn("EditMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditMode)
            Me.columncValGoods = New Global.System.Data.DataColumn("cValGoods", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncValGoods)
            Me.columnCAddTx1 = New Global.System.Data.DataColumn("CAddTx1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAddTx1)
            Me.columnCTot1 = New Global.System.Data.DataColumn("CTot1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTot1)
            Me.columnCAddTx4 = New Global.System.Data.DataColumn("CAddTx4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAddTx4)
            Me.columnCTot4 = New Global.System.Data.DataColumn("CTot4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTot4)
            Me.columnCAddTx12 = New Global.System.Data.DataColumn("CAddTx12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAddTx12)
            Me.columnCTot12 = New Global.System.Data.DataColumn("CTot12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTot12)
            Me.columnCAddTxOth = New Global.System.Data.DataColumn("CAddTxOth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAddTxOth)
            Me.columnCTotOth = New Global.System.Data.DataColumn("CTotOth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTotOth)
            Me.columnRAddTx1 = New Global.System.Data.DataColumn("RAddTx1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAddTx1)
            Me.columnRTot1 = New Global.System.Data.DataColumn("RTot1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTot1)
            Me.columnRAddTx4 = New Global.System.Data.DataColumn("RAddTx4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAddTx4)
            Me.columnRTot4 = New Global.System.Data.DataColumn("RTot4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTot4)
            Me.columnRAddTx12 = New Global.System.Data.DataColumn("RAddTx12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAddTx12)
            Me.columnRTot12 = New Global.System.Data.DataColumn("RTot12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTot12)
            Me.columnRAddTxOth = New Global.System.Data.DataColumn("RAddTxOth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAddTxOth)
            Me.columnRTotOth = New Global.System.Data.DataColumn("RTotOth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTotOth)
            Me.columnUAddTx1 = New Global.System.Data.DataColumn("UAddTx1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUAddTx1)
            Me.columnUTot1 = New Global.System.Data.DataColumn("UTot1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTot1)
            Me.columnUAddTx4 = New Global.System.Data.DataColumn("UAddTx4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUAddTx4)
            Me.columnUTot4 = New Global.System.Data.DataColumn("UTot4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTot4)
            Me.columnUAddTx12 = New Global.System.Data.DataColumn("UAddTx12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUAddTx12)
            Me.columnUTot12 = New Global.System.Data.DataColumn("UTot12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTot12)
            Me.columnUAddTxOth = New Global.System.Data.DataColumn("UAddTxOth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUAddTxOth)
            Me.columnUTotOth = New Global.System.Data.DataColumn("UTotOth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTotOth)
            Me.columnCOthRt = New Global.System.Data.DataColumn("COthRt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOthRt)
            Me.columnROthRt = New Global.System.Data.DataColumn("ROthRt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROthRt)
            Me.columnUOthRt = New Global.System.Data.DataColumn("UOthRt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOthRt)
            Me.columnCTotTover = New Global.System.Data.DataColumn("CTotTover", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTotTover)
            Me.columnCTotTx = New Global.System.Data.DataColumn("CTotTx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTotTx)
            Me.columnCTotAddTx = New Global.System.Data.DataColumn("CTotAddTx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTotAddTx)
            Me.columnCGrdTot = New Global.System.Data.DataColumn("CGrdTot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGrdTot)
            Me.columnRTotTover = New Global.System.Data.DataColumn("RTotTover", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTotTover)
            Me.columnRTotTx = New Global.System.Data.DataColumn("RTotTx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTotTx)
            Me.columnRTotAddTx = New Global.System.Data.DataColumn("RTotAddTx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTotAddTx)
            Me.columnRGrdTot = New Global.System.Data.DataColumn("RGrdTot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRGrdTot)
            Me.columnUTotTover = New Global.System.Data.DataColumn("UTotTover", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTotTover)
            Me.columnUTotTx = New Global.System.Data.DataColumn("UTotTx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTotTx)
            Me.columnUTotAddTx = New Global.System.Data.DataColumn("UTotAddTx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTotAddTx)
            Me.columnUGrdTot = New Global.System.Data.DataColumn("UGrdTot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUGrdTot)
            Me.columnTx81 = New Global.System.Data.DataColumn("Tx81", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTx81)
            Me.columnTx84 = New Global.System.Data.DataColumn("Tx84", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTx84)
            Me.columnTx812 = New Global.System.Data.DataColumn("Tx812", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTx812)
            Me.columnTx8Oth = New Global.System.Data.DataColumn("Tx8Oth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTx8Oth)
            Me.columnTx8Tot = New Global.System.Data.DataColumn("Tx8Tot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTx8Tot)
            Me.columnCAddRt1 = New Global.System.Data.DataColumn("CAddRt1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAddRt1)
            Me.columnCAddRt4 = New Global.System.Data.DataColumn("CAddRt4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAddRt4)
            Me.columnCAddRt12 = New Global.System.Data.DataColumn("CAddRt12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAddRt12)
            Me.columnCAddRtOth = New Global.System.Data.DataColumn("CAddRtOth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAddRtOth)
            Me.columnRAddRt1 = New Global.System.Data.DataColumn("RAddRt1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAddRt1)
            Me.columnRAddRt4 = New Global.System.Data.DataColumn("RAddRt4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAddRt4)
            Me.columnRAddRt12 = New Global.System.Data.DataColumn("RAddRt12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAddRt12)
            Me.columnRAddRtOth = New Global.System.Data.DataColumn("RAddRtOth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAddRtOth)
            Me.columnUAddRt1 = New Global.System.Data.DataColumn("UAddRt1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUAddRt1)
            Me.columnUAddRt4 = New Global.System.Data.DataColumn("UAddRt4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUAddRt4)
            Me.columnUAddRt12 = New Global.System.Data.DataColumn("UAddRt12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUAddRt12)
            Me.columnUAddRtOth = New Global.System.Data.DataColumn("UAddRtOth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUAddRtOth)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnp1id.MaxLength = 536870910
            Me.columnfromdat.MaxLength = 536870910
            Me.columntodat.MaxLength = 536870910
            Me.columnoptn.MaxLength = 536870910
            Me.columnyn.MaxLength = 536870910
            Me.columnEditMode.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newpart3Row() As part3Row
            Return CType(Me.NewRow,part3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New part3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(part3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.part3RowChangedEvent) Is Nothing) Then
                RaiseEvent part3RowChanged(Me, New part3RowChangeEvent(CType(e.Row,part3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.part3RowChangingEvent) Is Nothing) Then
                RaiseEvent part3RowChanging(Me, New part3RowChangeEvent(CType(e.Row,part3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.part3RowDeletedEvent) Is Nothing) Then
                RaiseEvent part3RowDeleted(Me, New part3RowChangeEvent(CType(e.Row,part3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.part3RowDeletingEvent) Is Nothing) Then
                RaiseEvent part3RowDeleting(Me, New part3RowChangeEvent(CType(e.Row,part3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removepart3Row(ByVal row As part3Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Assesses_masterDs = New Assesses_masterDs
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "part3DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
    End Class
    
End Class
