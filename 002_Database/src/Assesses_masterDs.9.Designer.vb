Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CSTApplDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDNm As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnPAdd As Global.System.Data.DataColumn
        
        Private columnOAdd As Global.System.Data.DataColumn
        
        Private columnGod1 As Global.System.Data.DataColumn
        
        Private columnGod2 As Global.System.Data.DataColumn
        
        Private columnGod3 As Global.System.Data.DataColumn
        
        Private columnBrch1 As Global.System.Data.DataColumn
        
        Private columnBrch2 As Global.System.Data.DataColumn
        
        Private columnBrch3 As Global.System.Data.DataColumn
        
        Private columnBus1 As Global.System.Data.DataColumn
        
        Private columnBus2 As Global.System.Data.DataColumn
        
        Private columnBus3 As Global.System.Data.DataColumn
        
        Private columnBus4 As Global.System.Data.DataColumn
        
        Private columnBus5 As Global.System.Data.DataColumn
        
        Private columnReg1 As Global.System.Data.DataColumn
        
        Private columnLaw1 As Global.System.Data.DataColumn
        
        Private columnReg2 As Global.System.Data.DataColumn
        
        Private columnLaw2 As Global.System.Data.DataColumn
        
        Private columnMemberof As Global.System.Data.DataColumn
        
        Private columnLang As Global.System.Data.DataColumn
        
        Private columnScript As Global.System.Data.DataColumn
        
        Private columnBusStart As Global.System.Data.DataColumn
        
        Private columnFirstSale As Global.System.Data.DataColumn
        
        Private columnYrTy As Global.System.Data.DataColumn
        
        Private columnAcTy As Global.System.Data.DataColumn
        
        Private columnAcFrom As Global.System.Data.DataColumn
        
        Private columnAcTo As Global.System.Data.DataColumn
        
        Private columnResale1 As Global.System.Data.DataColumn
        
        Private columnResale2 As Global.System.Data.DataColumn
        
        Private columnMfg1 As Global.System.Data.DataColumn
        
        Private columnMfg2 As Global.System.Data.DataColumn
        
        Private columnMine1 As Global.System.Data.DataColumn
        
        Private columnMine2 As Global.System.Data.DataColumn
        
        Private columnGenDist1 As Global.System.Data.DataColumn
        
        Private columnGenDist2 As Global.System.Data.DataColumn
        
        Private columnPckng1 As Global.System.Data.DataColumn
        
        Private columnPckng2 As Global.System.Data.DataColumn
        
        Private columnInForm1 As Global.System.Data.DataColumn
        
        Private columnInForm2 As Global.System.Data.DataColumn
        
        Private columnInForm3 As Global.System.Data.DataColumn
        
        Private columnApplFullNm As Global.System.Data.DataColumn
        
        Private columnRelSt As Global.System.Data.DataColumn
        
        Private columnApplDt As Global.System.Data.DataColumn
        
        Private columnApplNm As Global.System.Data.DataColumn
        
        Private columnBname As Global.System.Data.DataColumn
        
        Private columnAdd As Global.System.Data.DataColumn
        
        Private columnAppDes As Global.System.Data.DataColumn
        
        Private columnPlace As Global.System.Data.DataColumn
        
        Private columnFirm As Global.System.Data.DataColumn
        
        Private columnDtOrd As Global.System.Data.DataColumn
        
        Private columnOfficerNm As Global.System.Data.DataColumn
        
        Private columnOfficerDes As Global.System.Data.DataColumn
        
        Private columnPrdfrom As Global.System.Data.DataColumn
        
        Private columnPrdto As Global.System.Data.DataColumn
        
        Private columnCSTAmt As Global.System.Data.DataColumn
        
        Private columnPnlSec1 As Global.System.Data.DataColumn
        
        Private columnPnlAct1 As Global.System.Data.DataColumn
        
        Private columnPnlAmt1 As Global.System.Data.DataColumn
        
        Private columnPnlSec2 As Global.System.Data.DataColumn
        
        Private columnPnlAct2 As Global.System.Data.DataColumn
        
        Private columnPnlAmt2 As Global.System.Data.DataColumn
        
        Private columnTot As Global.System.Data.DataColumn
        
        Private columnApNm As Global.System.Data.DataColumn
        
        Private columnApDes As Global.System.Data.DataColumn
        
        Private columnOwnNm As Global.System.Data.DataColumn
        
        Private columnOwnCertNo As Global.System.Data.DataColumn
        
        Private columnOwnDist As Global.System.Data.DataColumn
        
        Private columnOwnPO As Global.System.Data.DataColumn
        
        Private columnOwnCity As Global.System.Data.DataColumn
        
        Private columnTreasury As Global.System.Data.DataColumn
        
        Private columnChlNo As Global.System.Data.DataColumn
        
        Private columnChlDt As Global.System.Data.DataColumn
        
        Private columnBusiDist As Global.System.Data.DataColumn
        
        Private columnBusiFrom As Global.System.Data.DataColumn
        
        Private columnBusiTo As Global.System.Data.DataColumn
        
        Private columnTurnover As Global.System.Data.DataColumn
        
        Private columnCstFrom As Global.System.Data.DataColumn
        
        Private columnCstTo As Global.System.Data.DataColumn
        
        Private columnTotTx As Global.System.Data.DataColumn
        
        Private columnPnlPay As Global.System.Data.DataColumn
        
        Private columnExt1 As Global.System.Data.DataColumn
        
        Private columnExt2 As Global.System.Data.DataColumn
        
        Private columnExt3 As Global.System.Data.DataColumn
        
        Private columnExt4 As Global.System.Data.DataColumn
        
        Public Event CSTApplRowChanging As CSTApplRowChangeEventHandler
        
        Public Event CSTApplRowChanged As CSTApplRowChangeEventHandler
        
        Public Event CSTApplRowDeleting As CSTApplRowChangeEventHandler
        
        Public Event CSTApplRowDeleted As CSTApplRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TreasuryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreasury
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChlNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChlDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChlDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusiDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusiDist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusiFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusiFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusiToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusiTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TurnoverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurnover
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CstFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCstFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CstToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCstTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotTx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PnlPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPnlPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ext1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ext2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ext3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ext4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CSTApplRow
            Get
                Return CType(Me.Rows(index),CSTApplRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCSTApplRow(ByVal row As CSTApplRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCSTApplRow( _
                    ByVal DNm As String,  _
                    ByVal Status As String,  _
                    ByVal PAdd As String,  _
                    ByVal OAdd As String,  _
                    ByVal God1 As String,  _
                    ByVal God2 As String,  _
                    ByVal God3 As String,  _
                    ByVal Brch1 As String,  _
                    ByVal Brch2 As String,  _
                    ByVal Brch3 As String,  _
                    ByVal Bus1 As String,  _
                    ByVal Bus2 As String,  _
                    ByVal Bus3 As String,  _
                    ByVal Bus4 As String,  _
                    ByVal Bus5 As String,  _
                    ByVal Reg1 As String,  _
                    ByVal Law1 As String,  _
                    ByVal Reg2 As String,  _
                    ByVal Law2 As String,  _
                    ByVal Memberof As String,  _
                    ByVal Lang As String,  _
                    ByVal Script As String,  _
                    ByVal BusStart As Date,  _
                    ByVal FirstSale As Date,  _
                    ByVal YrTy As String,  _
                    ByVal AcTy As String,  _
                    ByVal AcFrom As Date,  _
                    ByVal AcTo As Date,  _
                    ByVal Resale1 As String,  _
                    ByVal Resale2 As String,  _
                    ByVal Mfg1 As String,  _
                    ByVal Mfg2 As String,  _
                    ByVal Mine1 As String,  _
                    ByVal Mine2 As String,  _
                    ByVal GenDist1 As String,  _
                    ByVal GenDist2 As String,  _
                    ByVal Pckng1 As String,  _
                    ByVal Pckng2 As String,  _
                    ByVal InForm1 As String,  _
                    ByVal InForm2 As String,  _
                    ByVal InForm3 As String,  _
                    ByVal ApplFullNm As String,  _
                    ByVal RelSt As String,  _
                    ByVal ApplDt As Date,  _
                    ByVal ApplNm As String,  _
                    ByVal Bname As String,  _
                    ByVal Add As String,  _
                    ByVal AppDes As String,  _
                    ByVal Place As String,  _
                    ByVal Firm As String,  _
                    ByVal DtOrd As Date,  _
                    ByVal OfficerNm As String,  _
                    ByVal OfficerDes As String,  _
                    ByVal Prdfrom As Date,  _
                    ByVal Prdto As Date,  _
                    ByVal CSTAmt As Integer,  _
                    ByVal PnlSec1 As String,  _
                    ByVal PnlAct1 As String,  _
                    ByVal PnlAmt1 As Integer,  _
                    ByVal PnlSec2 As String,  _
                    ByVal PnlAct2 As String,  _
                    ByVal PnlAmt2 As Integer,  _
                    ByVal Tot As Integer,  _
                    ByVal ApNm As String,  _
                    ByVal ApDes As String,  _
                    ByVal OwnNm As String,  _
                    ByVal OwnCertNo As String,  _
                    ByVal OwnDist As String,  _
                    ByVal OwnPO As String,  _
                    ByVal OwnCity As String,  _
                    ByVal Treasury As String,  _
                    ByVal ChlNo As String,  _
                    ByVal ChlDt As String,  _
                    ByVal BusiDist As String,  _
                    ByVal BusiFrom As String,  _
                    ByVal BusiTo As String,  _
                    ByVal Turnover As Integer,  _
                    ByVal CstFrom As String,  _
                    ByVal CstTo As String,  _
                    ByVal TotTx As Integer,  _
                    ByVal PnlPay As Integer,  _
                    ByVal Ext1 As String,  _
                    ByVal Ext2 As String,  _
                    ByVal Ext3 As Integer,  _
                    ByVal Ext4 As Integer) As CSTApplRow
            Dim rowCSTApplRow As CSTApplRow = CType(Me.NewRow,CSTApplRow)
            Dim columnValuesArray() As Object = New Object() {DNm, Status, PAdd, OAdd, God1, God2, God3, Brch1, Brch2, Brch3, Bus1, Bus2, Bus3, Bus4, Bus5, Reg1, Law1, Reg2, Law2, Memberof, Lang, Script, BusStart, FirstSale, YrTy, AcTy, AcFrom, AcTo, Resale1, Resale2, Mfg1, Mfg2, Mine1, Mine2, GenDist1, GenDist2, Pckng1, Pckng2, InForm1, InForm2, InForm3, ApplFullNm, RelSt, ApplDt, ApplNm, Bname, Add, AppDes, Place, Firm, DtOrd, OfficerNm, OfficerDes, Prdfrom, Prdto, CSTAmt, PnlSec1, PnlAct1, PnlAmt1, PnlSec2, PnlAct2, PnlAmt2, Tot, ApNm, ApDes, OwnNm, OwnCertNo, OwnDist, OwnPO, OwnCity, Treasury, ChlNo, ChlDt, BusiDist, BusiFrom, BusiTo, Turnover, CstFrom, CstTo, TotTx, PnlPay, Ext1, Ext2, Ext3, Ext4}
            rowCSTApplRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCSTApplRow)
            Return rowCSTApplRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CSTApplDataTable = CType(MyBase.Clone,CSTApplDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CSTApplDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDNm = MyBase.Columns("DNm")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnPAdd = MyBase.Columns("PAdd")
            Me.columnOAdd = MyBase.Columns("OAdd")
            Me.columnGod1 = MyBase.Columns("God1")
            Me.columnGod2 = MyBase.Columns("God2")
            Me.columnGod3 = MyBase.Columns("God3")
            Me.columnBrch1 = MyBase.Columns("Brch1")
            Me.columnBrch2 = MyBase.Columns("Brch2")
            Me.columnBrch3 = MyBase.Columns("Brch3")
            Me.columnBus1 = MyBase.Columns("Bus1")
            Me.columnBus2 = MyBase.Columns("Bus2")
            Me.columnBus3 = MyBase.Columns("Bus3")
            Me.columnBus4 = MyBase.Columns("Bus4")
            Me.columnBus5 = MyBase.Columns("Bus5")
            Me.columnReg1 = MyBase.Columns("Reg1")
            Me.columnLaw1 = MyBase.Columns("Law1")
            Me.columnReg2 = MyBase.Columns("Reg2")
            Me.columnLaw2 = MyBase.Columns("Law2")
            Me.columnMemberof = MyBase.Columns("Memberof")
            Me.columnLang = MyBase.Columns("Lang")
            Me.columnScript = MyBase.Columns("Script")
            Me.columnBusStart = MyBase.Columns("BusStart")
            Me.columnFirstSale = MyBase.Columns("FirstSale")
            Me.columnYrTy = MyBase.Columns("YrTy")
            Me.columnAcTy = MyBase.Columns("AcTy")
            Me.columnAcFrom = MyBase.Columns("AcFrom")
            Me.columnAcTo = MyBase.Columns("AcTo")
            Me.columnResale1 = MyBase.Columns("Resale1")
            Me.columnResale2 = MyBase.Columns("Resale2")
            Me.columnMfg1 = MyBase.Columns("Mfg1")
            Me.columnMfg2 = MyBase.Columns("Mfg2")
            Me.columnMine1 = MyBase.Columns("Mine1")
            Me.columnMine2 = MyBase.Columns("Mine2")
            Me.columnGenDist1 = MyBase.Columns("GenDist1")
            Me.columnGenDist2 = MyBase.Columns("GenDist2")
            Me.columnPckng1 = MyBase.Columns("Pckng1")
            Me.columnPckng2 = MyBase.Columns("Pckng2")
            Me.columnInForm1 = MyBase.Columns("InForm1")
            Me.columnInForm2 = MyBase.Columns("InForm2")
            Me.columnInForm3 = MyBase.Columns("InForm3")
            Me.columnApplFullNm = MyBase.Columns("ApplFullNm")
            Me.columnRelSt = MyBase.Columns("RelSt")
            Me.columnApplDt = MyBase.Columns("ApplDt")
            Me.columnApplNm = MyBase.Columns("ApplNm")
            Me.columnBname = MyBase.Columns("Bname")
            Me.columnAdd = MyBase.Columns("Add")
            Me.columnAppDes = MyBase.Columns("AppDes")
            Me.columnPlace = MyBase.Columns("Place")
            Me.columnFirm = MyBase.Columns("Firm")
            Me.columnDtOrd = MyBase.Columns("DtOrd")
            Me.columnOfficerNm = MyBase.Columns("OfficerNm")
            Me.columnOfficerDes = MyBase.Columns("OfficerDes")
            Me.columnPrdfrom = MyBase.Columns("Prdfrom")
            Me.columnPrdto = MyBase.Columns("Prdto")
            Me.columnCSTAmt = MyBase.Columns("CSTAmt")
            Me.columnPnlSec1 = MyBase.Columns("PnlSec1")
            Me.columnPnlAct1 = MyBase.Columns("PnlAct1")
            Me.columnPnlAmt1 = MyBase.Columns("PnlAmt1")
            Me.columnPnlSec2 = MyBase.Columns("PnlSec2")
            Me.columnPnlAct2 = MyBase.Columns("PnlAct2")
            Me.columnPnlAmt2 = MyBase.Columns("PnlAmt2")
            Me.columnTot = MyBase.Columns("Tot")
            Me.columnApNm = MyBase.Columns("ApNm")
            Me.columnApDes = MyBase.Columns("ApDes")
            Me.columnOwnNm = MyBase.Columns("OwnNm")
            Me.columnOwnCertNo = MyBase.Columns("OwnCertNo")
            Me.columnOwnDist = MyBase.Columns("OwnDist")
            Me.columnOwnPO = MyBase.Columns("OwnPO")
            Me.columnOwnCity = MyBase.Columns("OwnCity")
            Me.columnTreasury = MyBase.Columns("Treasury")
            Me.columnChlNo = MyBase.Columns("ChlNo")
            Me.columnChlDt = MyBase.Columns("ChlDt")
            Me.columnBusiDist = MyBase.Columns("BusiDist")
            Me.columnBusiFrom = MyBase.Columns("BusiFrom")
            Me.columnBusiTo = MyBase.Columns("BusiTo")
            Me.columnTurnover = MyBase.Columns("Turnover")
            Me.columnCstFrom = MyBase.Columns("CstFrom")
            Me.columnCstTo = MyBase.Columns("CstTo")
            Me.columnTotTx = MyBase.Columns("TotTx")
            Me.columnPnlPay = MyBase.Columns("PnlPay")
            Me.columnExt1 = MyBase.Columns("Ext1")
            Me.columnExt2 = MyBase.Columns("Ext2")
            Me.columnExt3 = MyBase.Columns("Ext3")
            Me.columnExt4 = MyBase.Columns("Ext4")
        End Sub
        
    End Class
    
End Class
