Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class F202_1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toretailinvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntoretailinvoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property permissionnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpermissionno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property retfrmnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnretfrmno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rettonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrettono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chalamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchalamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property resoldpercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresoldperc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exemptsaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexemptsale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditMode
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As F202_1Row
            Get
                Return CType(Me.Rows(index),F202_1Row)
            End Get
        End Property
        
        Public Event F202_1RowChanging As F202_1RowChangeEventHandler
        
        Public Event F202_1RowChanged As F202_1RowChangeEventHandler
        
        Public Event F202_1RowDeleting As F202_1RowChangeEventHandler
        
        Public Event F202_1RowDeleted As F202_1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddF202_1Row(ByVal row As F202_1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddF202_1Row(ByVal assessesid As String, ByVal ret202id As String, ByVal month As Integer, ByVal tot As Double, ByVal resoldval As Double, ByVal resoldtax As Double, ByVal manuperc As Double, ByVal manuval As Double, ByVal manutax As Double, ByVal totval As Double, ByVal tottax As Double, ByVal pturn As Double, ByVal pexempt As Double, ByVal pfromreg As Double, ByVal pfromunreg As Double, ByVal purch1 As Double, ByVal amt1 As Double, ByVal purch4 As Double, ByVal amt4 As Double, ByVal purch12 As Double, ByVal amt12 As Double, ByVal percentoth As Double, ByVal purchoth As Double, ByVal amtoth As Double, ByVal totpurch As Double, ByVal lumpsumt As Double, ByVal taxonpurch As Double, ByVal interest As Double, ByVal penalty As Double, ByVal total As Double, ByVal dateofpay As String, ByVal chalno As String, ByVal bank As String, ByVal stottoprevyr As Double, ByVal stottoperiod As Double, ByVal ptottoprevyr As Double, ByVal ptottoperiod As Double, ByVal toretailinvoice As Double, ByVal permissionno As String, ByVal retfrmno As String, ByVal rettono As String, ByVal fdate As String, ByVal tdate As String, ByVal chalamt As Double, ByVal resoldperc As Double, ByVal exemptsale As Double, ByVal EditMode As String) As F202_1Row
            Dim rowF202_1Row As F202_1Row = CType(Me.NewRow,F202_1Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, ret202id, month, tot, resoldval, resoldtax, manuperc, manuval, manutax, totval, tottax, pturn, pexempt, pfromreg, pfromunreg, purch1, amt1, purch4, amt4, purch12, amt12, percentoth, purchoth, amtoth, totpurch, lumpsumt, taxonpurch, interest, penalty, total, dateofpay, chalno, bank, stottoprevyr, stottoperiod, ptottoprevyr, ptottoperiod, toretailinvoice, permissionno, retfrmno, rettono, fdate, tdate, chalamt, resoldperc, exemptsale, EditMode}
            rowF202_1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowF202_1Row)
            Return rowF202_1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As F202_1DataTable = CType(MyBase.Clone,F202_1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New F202_1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnret202id = MyBase.Columns("ret202id")
            Me.columnmonth = MyBase.Columns("month")
            Me.columntot = MyBase.Columns("tot")
            Me.columnresoldval = MyBase.Columns("resoldval")
            Me.columnresoldtax = MyBase.Columns("resoldtax")
            Me.columnmanuperc = MyBase.Columns("manuperc")
            Me.columnmanuval = MyBase.Columns("manuval")
            Me.columnmanutax = MyBase.Columns("manutax")
            Me.columntotval = MyBase.Columns("totval")
            Me.columntottax = MyBase.Columns("tottax")
            Me.columnpturn = MyBase.Columns("pturn")
            Me.columnpexempt = MyBase.Columns("pexempt")
            Me.columnpfromreg = MyBase.Columns("pfromreg")
            Me.columnpfromunreg = MyBase.Columns("pfromunreg")
            Me.columnpurch1 = MyBase.Columns("purch1")
            Me.columnamt1 = MyBase.Columns("amt1")
            Me.columnpurch4 = MyBase.Columns("purch4")
            Me.columnamt4 = MyBase.Columns("amt4")
            Me.columnpurch12 = MyBase.Columns("purch12")
            Me.columnamt12 = MyBase.Columns("amt12")
            Me.columnpercentoth = MyBase.Columns("percentoth")
            Me.columnpurchoth = MyBase.Columns("purchoth")
            Me.columnamtoth = MyBase.Columns("amtoth")
            Me.columntotpurch = MyBase.Columns("totpurch")
            Me.columnlumpsumt = MyBase.Columns("lumpsumt")
            Me.columntaxonpurch = MyBase.Columns("taxonpurch")
            Me.columninterest = MyBase.Columns("interest")
            Me.columnpenalty = MyBase.Columns("penalty")
            Me.columntotal = MyBase.Columns("total")
            Me.columndateofpay = MyBase.Columns("dateofpay")
            Me.columnchalno = MyBase.Columns("chalno")
            Me.columnbank = MyBase.Columns("bank")
            Me.columnstottoprevyr = MyBase.Columns("stottoprevyr")
            Me.columnstottoperiod = MyBase.Columns("stottoperiod")
            Me.columnptottoprevyr = MyBase.Columns("ptottoprevyr")
            Me.columnptottoperiod = MyBase.Columns("ptottoperiod")
            Me.columntoretailinvoice = MyBase.Columns("toretailinvoice")
            Me.columnpermissionno = MyBase.Columns("permissionno")
            Me.columnretfrmno = MyBase.Columns("retfrmno")
            Me.columnrettono = MyBase.Columns("rettono")
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columntdate = MyBase.Columns("tdate")
            Me.columnchalamt = MyBase.Columns("chalamt")
            Me.columnresoldperc = MyBase.Columns("resoldperc")
            Me.columnexemptsale = MyBase.Columns("exemptsale")
            Me.columnEditMode = MyBase.Columns("EditMode")
            Me.columnpurch40 = MyBase.Columns("purch40")
            Me.columnamt40 = MyBase.Columns("amt40")
            Me.columnpurch120 = MyBase.Columns("purch120")
            Me.columnamt120 = MyBase.Columns("amt120")
            Me.columnpurch41 = MyBase.Columns("purch41")
            Me.columnamt41 = MyBase.Columns("amt41")
            Me.columnpurch125 = MyBase.Columns("purch125")
            Me.columnamt125 = MyBase.Columns("amt125")
            Me.columnINCSALE1 = MyBase.Columns("INCSALE1")
            Me.columnINCSALE2 = MyBase.Columns("INCSALE2")
            Me.columnINCPURCH = MyBase.Columns("INCPURCH")
            Me.columnREVRSCRDT = MyBase.Columns("REVRSCRDT")
            Me.columnTDSCRDT = MyBase.Columns("TDSCRDT")
            Me.columnDEPUS22 = MyBase.Columns("DEPUS22")
            Me.columnNETTAXPAY = MyBase.Columns("NETTAXPAY")
            Me.columnOUTREFUND = MyBase.Columns("OUTREFUND")
            Me.columnREGTAX4 = MyBase.Columns("REGTAX4")
            Me.columnADDTAX4 = MyBase.Columns("ADDTAX4")
            Me.columnREGTAX125 = MyBase.Columns("REGTAX125")
            Me.columnADDTAX125 = MyBase.Columns("ADDTAX125")
            Me.columnREGTAXOTH = MyBase.Columns("REGTAXOTH")
            Me.columnADDTAXOTH = MyBase.Columns("ADDTAXOTH")
            Me.columnOTHADRATE = MyBase.Columns("OTHADRATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnret202id = New Global.System.Data.DataColumn("ret202id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnret202id)
            Me.columnmonth = New Global.System.Data.DataColumn("month", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonth)
            Me.columntot = New Global.System.Data.DataColumn("tot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot)
            Me.columnresoldval = New Global.System.Data.DataColumn("resoldval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresoldval)
            Me.columnresoldtax = New Global.System.Data.DataColumn("resoldtax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresoldtax)
            Me.columnmanuperc = New Global.System.Data.DataColumn("manuperc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanuperc)
            Me.columnmanuval = New Global.System.Data.DataColumn("manuval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanuval)
            Me.columnmanutax = New Global.System.Data.DataColumn("manutax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanutax)
            Me.columntotval = New Global.System.Data.DataColumn("totval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotval)
            Me.columntottax = New Global.System.Data.DataColumn("tottax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntottax)
            Me.columnpturn = New Global.System.Data.DataColumn("pturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpturn)
            Me.columnpexempt = New Global.System.Data.DataColumn("pexempt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpexempt)
            Me.columnpfromreg = New Global.System.Data.DataColumn("pfromreg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpfromreg)
            Me.columnpfromunreg = New Global.System.Data.DataColumn("pfromunreg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpfromunreg)
            Me.columnpurch1 = New Global.System.Data.DataColumn("purch1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch1)
            Me.columnamt1 = New Global.System.Data.DataColumn("amt1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt1)
            Me.columnpurch4 = New Global.System.Data.DataColumn("purch4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch4)
            Me.columnamt4 = New Global.System.Data.DataColumn("amt4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt4)
            Me.columnpurch12 = New Global.System.Data.DataColumn("purch12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch12)
            Me.columnamt12 = New Global.System.Data.DataColumn("amt12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt12)
            Me.columnpercentoth = New Global.System.Data.DataColumn("percentoth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpercentoth)
            Me.columnpurchoth = New Global.System.Data.DataColumn("purchoth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurchoth)
            Me.columnamtoth = New Global.System.Data.DataColumn("amtoth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamtoth)
            Me.columntotpurch = New Global.System.Data.DataColumn("totpurch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotpurch)
            Me.columnlumpsumt = New Global.System.Data.DataColumn("lumpsumt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlumpsumt)
            Me.columntaxonpurch = New Global.System.Data.DataColumn("taxonpurch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxonpurch)
            Me.columninterest = New Global.System.Data.DataColumn("interest", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest)
            Me.columnpenalty = New Global.System.Data.DataColumn("penalty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columndateofpay = New Global.System.Data.DataColumn("dateofpay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateofpay)
            Me.columnchalno = New Global.System.Data.DataColumn("chalno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchalno)
            Me.columnbank = New Global.System.Data.DataColumn("bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank)
            Me.columnstottoprevyr = New Global.System.Data.DataColumn("stottoprevyr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstottoprevyr)
            Me.columnstottoperiod = New Global.System.Data.DataColumn("stottoperiod", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstottoperiod)
            Me.columnptottoprevyr = New Global.System.Data.DataColumn("ptottoprevyr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptottoprevyr)
            Me.columnptottoperiod = New Global.System.Data.DataColumn("ptottoperiod", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptottoperiod)
            Me.columntoretailinvoice = New Global.System.Data.DataColumn("toretailinvoice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoretailinvoice)
            Me.columnpermissionno = New Global.System.Data.DataColumn("permissionno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpermissionno)
            Me.columnretfrmno = New Global.System.Data.DataColumn("retfrmno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnretfrmno)
            Me.columnrettono = New Global.System.Data.DataColumn("rettono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrettono)
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columntdate = New Global.System.Data.DataColumn("tdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdate)
            Me.columnchalamt = New Global.System.Data.DataColumn("chalamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchalamt)
            Me.columnresoldperc = New Global.System.Data.DataColumn("resoldperc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresoldperc)
            Me.columnexemptsale = New Global.System.Data.DataColumn("exemptsale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexemptsale)
            Me.columnEditMode = New Global.System.Data.DataColumn("EditMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditMode)
            Me.columnpurch40 = New Global.System.Data.DataColumn("purch40", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch40)
            Me.columnamt40 = New Global.System.Data.DataColumn("amt40", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt40)
            Me.columnpurch120 = New Global.System.Data.DataColumn("purch120", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch120)
            Me.columnamt120 = New Global.System.Data.DataColumn("amt120", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt120)
            Me.columnpurch41 = New Global.System.Data.DataColumn("purch41", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch41)
            Me.columnamt41 = New Global.System.Data.DataColumn("amt41", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt41)
            Me.columnpurch125 = New Global.System.Data.DataColumn("purch125", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch125)
            Me.columnamt125 = New Global.System.Data.DataColumn("amt125", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt125)
            Me.columnINCSALE1 = New Global.System.Data.DataColumn("INCSALE1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCSALE1)
            Me.columnINCSALE2 = New Global.System.Data.DataColumn("INCSALE2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCSALE2)
            Me.columnINCPURCH = New Global.System.Data.DataColumn("INCPURCH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCPURCH)
            Me.columnREVRSCRDT = New Global.System.Data.DataColumn("REVRSCRDT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVRSCRDT)
            Me.columnTDSCRDT = New Global.System.Data.DataColumn("TDSCRDT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDSCRDT)
            Me.columnDEPUS22 = New Global.System.Data.DataColumn("DEPUS22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPUS22)
            Me.columnNETTAXPAY = New Global.System.Data.DataColumn("NETTAXPAY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETTAXPAY)
            Me.columnOUTREFUND = New Global.System.Data.DataColumn("OUTREFUND", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUTREFUND)
            Me.columnREGTAX4 = New Global.System.Data.DataColumn("REGTAX4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGTAX4)
            Me.columnADDTAX4 = New Global.System.Data.DataColumn("ADDTAX4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDTAX4)
            Me.columnREGTAX125 = New Global.System.Data.DataColumn("REGTAX125", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGTAX125)
            Me.columnADDTAX125 = New Global.System.Data.DataColumn("ADDTAX125", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDTAX125)
            Me.columnREGTAXOTH = New Global.System.Data.DataColumn("REGTAXOTH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGTAXOTH)
            Me.columnADDTAXOTH = New Global.System.Data.DataColumn("ADDTAXOTH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDTAXOTH)
            Me.columnOTHADRATE = New Global.System.Data.DataColumn("OTHADRATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHADRATE)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnret202id.MaxLength = 536870910
            Me.columndateofpay.MaxLength = 536870910
            Me.columnchalno.MaxLength = 536870910
            Me.columnbank.MaxLength = 536870910
            Me.columnpermissionno.MaxLength = 536870910
            Me.columnretfrmno.MaxLength = 536870910
            Me.columnrettono.MaxLength = 536870910
            Me.columnfdate.MaxLength = 536870910
            Me.columntdate.MaxLength = 536870910
            Me.columnEditMode.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewF202_1Row() As F202_1Row
            Return CType(Me.NewRow,F202_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New F202_1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(F202_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.F202_1RowChangedEvent) Is Nothing) Then
                RaiseEvent F202_1RowChanged(Me, New F202_1RowChangeEvent(CType(e.Row,F202_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.F202_1RowChangingEvent) Is Nothing) Then
                RaiseEvent F202_1RowChanging(Me, New F202_1RowChangeEvent(CType(e.Row,F202_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.F202_1RowDeletedEvent) Is Nothing) Then
                RaiseEvent F202_1RowDeleted(Me, New F202_1RowChangeEvent(CType(e.Row,F202_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.F202_1RowDeletingEvent) Is Nothing) Then
                RaiseEvent F202_1RowDeleting(Me, New F202_1RowChangeEvent(CType(e.Row,F202_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveF202_1Row(ByVal row As F202_1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Assesses_masterDs = New Assesses_masterDs()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "F202_1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class F203DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnret203id As Global.System.Data.DataColumn
        
        Private columnmonth As Global.System.Data.DataColumn
        
        Private columnelegissuedby As Global.System.Data.DataColumn
        
        Private columnelegcertno As Global.System.Data.DataColumn
        
        Private columnelegdate As Global.System.Data.DataColumn
        
        Private columncertissuedby As Global.System.Data.DataColumn
        
        Private columncertno As Global.System.Data.DataColumn
        
        Private columncertdate As Global.System.Data.DataColumn
        
        Private columnrelevantno As Global.System.Data.DataColumn
        
        Private columngrtdfper As Global.System.Data.DataColumn
        
        Private columngrtdtper As Global.System.Data.DataColumn
        
        Private columnexempamt As Global.System.Data.DataColumn
        
        Private columnaddexempamt As Global.System.Data.DataColumn
        
        Private columnexempcertno As Global.System.Data.DataColumn
        
        Private columnexempdate As Global.System.Data.DataColumn
        
        Private columntotexempamt As Global.System.Data.DataColumn
        
        Private columntotavailamt As Global.System.Data.DataColumn
        
        Private columnbalamt As Global.System.Data.DataColumn
        
        Private columnavailment As Global.System.Data.DataColumn
        
        Private columntx13 As Global.System.Data.DataColumn
        
        Private columninterest13 As Global.System.Data.DataColumn
        
        Private columnpenalty13 As Global.System.Data.DataColumn
        
        Private columntx14 As Global.System.Data.DataColumn
        
        Private columninterest14 As Global.System.Data.DataColumn
        
        Private columnpenalty14 As Global.System.Data.DataColumn
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columntdate As Global.System.Data.DataColumn
        
        Private columnusedexemp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "F203"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ret203idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnret203id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property monthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property elegissuedbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnelegissuedby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property elegcertnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnelegcertno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property elegdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnelegdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property certissuedbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncertissuedby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property certnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncertno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property certdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncertdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property relevantnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrelevantno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property grtdfperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrtdfper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property grtdtperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrtdtper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exempamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexempamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addexempamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddexempamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exempcertnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexempcertno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exempdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexempdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totexempamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotexempamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totavailamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotavailamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property balamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbalamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property availmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavailment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interest13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property penalty13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenalty13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interest14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property penalty14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenalty14
            End Get
        End Property
        
    End Class
    
End Class
