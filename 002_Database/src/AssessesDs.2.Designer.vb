Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class paiddetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columndealer As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columntinno As Global.System.Data.DataColumn
        
        Private columnassessno1 As Global.System.Data.DataColumn
        
        Private columnassessdate1 As Global.System.Data.DataColumn
        
        Private columnsubmitedby1 As Global.System.Data.DataColumn
        
        Private columnduedate1 As Global.System.Data.DataColumn
        
        Private columnjuridiction1 As Global.System.Data.DataColumn
        
        Private columnorderno1 As Global.System.Data.DataColumn
        
        Private columnorderdt1 As Global.System.Data.DataColumn
        
        Private columnpurch1 As Global.System.Data.DataColumn
        
        Private columnsales1 As Global.System.Data.DataColumn
        
        Private columntaxpay1 As Global.System.Data.DataColumn
        
        Private columntaxcredit1 As Global.System.Data.DataColumn
        
        Private columnnettax1 As Global.System.Data.DataColumn
        
        Private columntaxpaid1 As Global.System.Data.DataColumn
        
        Private columnassessno2 As Global.System.Data.DataColumn
        
        Private columnassessdate2 As Global.System.Data.DataColumn
        
        Private columnsubmitedby2 As Global.System.Data.DataColumn
        
        Private columnduedate2 As Global.System.Data.DataColumn
        
        Private columnjuridiction2 As Global.System.Data.DataColumn
        
        Private columnorderno2 As Global.System.Data.DataColumn
        
        Private columnorderdt2 As Global.System.Data.DataColumn
        
        Private columnpurch2 As Global.System.Data.DataColumn
        
        Private columnsales2 As Global.System.Data.DataColumn
        
        Private columntaxpay2 As Global.System.Data.DataColumn
        
        Private columntaxcredit2 As Global.System.Data.DataColumn
        
        Private columnnettax2 As Global.System.Data.DataColumn
        
        Private columntaxpaid2 As Global.System.Data.DataColumn
        
        Private columnassessno3 As Global.System.Data.DataColumn
        
        Private columnassessdate3 As Global.System.Data.DataColumn
        
        Private columnsubmitedby3 As Global.System.Data.DataColumn
        
        Private columnduedate3 As Global.System.Data.DataColumn
        
        Private columnjuridiction3 As Global.System.Data.DataColumn
        
        Private columnorderno3 As Global.System.Data.DataColumn
        
        Private columnorderdt3 As Global.System.Data.DataColumn
        
        Private columnpurch3 As Global.System.Data.DataColumn
        
        Private columnsales3 As Global.System.Data.DataColumn
        
        Private columntaxpay3 As Global.System.Data.DataColumn
        
        Private columntaxcredit3 As Global.System.Data.DataColumn
        
        Private columnnettax3 As Global.System.Data.DataColumn
        
        Private columntaxpaid3 As Global.System.Data.DataColumn
        
        Private columnassessno4 As Global.System.Data.DataColumn
        
        Private columnassessdate4 As Global.System.Data.DataColumn
        
        Private columnsubmitedby4 As Global.System.Data.DataColumn
        
        Private columnduedate4 As Global.System.Data.DataColumn
        
        Private columnjuridiction4 As Global.System.Data.DataColumn
        
        Private columnorderno4 As Global.System.Data.DataColumn
        
        Private columnorderdt4 As Global.System.Data.DataColumn
        
        Private columnpurch4 As Global.System.Data.DataColumn
        
        Private columnsales4 As Global.System.Data.DataColumn
        
        Private columntaxpay4 As Global.System.Data.DataColumn
        
        Private columntaxcredit4 As Global.System.Data.DataColumn
        
        Private columnnettax4 As Global.System.Data.DataColumn
        
        Private columntaxpaid4 As Global.System.Data.DataColumn
        
        Private columnassessno5 As Global.System.Data.DataColumn
        
        Private columnassessdate5 As Global.System.Data.DataColumn
        
        Private columnsubmitedby5 As Global.System.Data.DataColumn
        
        Private columnduedate5 As Global.System.Data.DataColumn
        
        Private columnjuridiction5 As Global.System.Data.DataColumn
        
        Private columnorderno5 As Global.System.Data.DataColumn
        
        Private columnorderdt5 As Global.System.Data.DataColumn
        
        Private columnpurch5 As Global.System.Data.DataColumn
        
        Private columnsales5 As Global.System.Data.DataColumn
        
        Private columntaxpay5 As Global.System.Data.DataColumn
        
        Private columntaxcredit5 As Global.System.Data.DataColumn
        
        Private columnnettax5 As Global.System.Data.DataColumn
        
        Private columntaxpaid5 As Global.System.Data.DataColumn
        
        Private columnassessno6 As Global.System.Data.DataColumn
        
        Private columnassessdate6 As Global.System.Data.DataColumn
        
        Private columnsubmitedby6 As Global.System.Data.DataColumn
        
        Private columnduedate6 As Global.System.Data.DataColumn
        
        Private columnjuridiction6 As Global.System.Data.DataColumn
        
        Private columnorderno6 As Global.System.Data.DataColumn
        
        Private columnorderdt6 As Global.System.Data.DataColumn
        
        Private columnpurch6 As Global.System.Data.DataColumn
        
        Private columnsales6 As Global.System.Data.DataColumn
        
        Private columntaxpay6 As Global.System.Data.DataColumn
        
        Private columntaxcredit6 As Global.System.Data.DataColumn
        
        Private columnnettax6 As Global.System.Data.DataColumn
        
        Private columntaxpaid6 As Global.System.Data.DataColumn
        
        Private columnassessno7 As Global.System.Data.DataColumn
        
        Private columnassessdate7 As Global.System.Data.DataColumn
        
        Private columnsubmitedby7 As Global.System.Data.DataColumn
        
        Private columnduedate7 As Global.System.Data.DataColumn
        
        Private columnjuridiction7 As Global.System.Data.DataColumn
        
        Private columnorderno7 As Global.System.Data.DataColumn
        
        Private columnorderdt7 As Global.System.Data.DataColumn
        
        Private columnpurch7 As Global.System.Data.DataColumn
        
        Private columnsales7 As Global.System.Data.DataColumn
        
        Private columntaxpay7 As Global.System.Data.DataColumn
        
        Private columntaxcredit7 As Global.System.Data.DataColumn
        
        Private columnnettax7 As Global.System.Data.DataColumn
        
        Private columntaxpaid7 As Global.System.Data.DataColumn
        
        Private columnassessno8 As Global.System.Data.DataColumn
        
        Private columnassessdate8 As Global.System.Data.DataColumn
        
        Private columnsubmitedby8 As Global.System.Data.DataColumn
        
        Private columnduedate8 As Global.System.Data.DataColumn
        
        Private columnjuridiction8 As Global.System.Data.DataColumn
        
        Private columnorderno8 As Global.System.Data.DataColumn
        
        Private columnorderdt8 As Global.System.Data.DataColumn
        
        Private columnpurch8 As Global.System.Data.DataColumn
        
        Private columnsales8 As Global.System.Data.DataColumn
        
        Private columntaxpay8 As Global.System.Data.DataColumn
        
        Private columntaxcredit8 As Global.System.Data.DataColumn
        
        Private columnnettax8 As Global.System.Data.DataColumn
        
        Private columntaxpaid8 As Global.System.Data.DataColumn
        
        Private columnassessno9 As Global.System.Data.DataColumn
        
        Private columnassessdate9 As Global.System.Data.DataColumn
        
        Private columnsubmitedby9 As Global.System.Data.DataColumn
        
        Private columnduedate9 As Global.System.Data.DataColumn
        
        Private columnjuridiction9 As Global.System.Data.DataColumn
        
        Private columnorderno9 As Global.System.Data.DataColumn
        
        Private columnorderdt9 As Global.System.Data.DataColumn
        
        Private columnpurch9 As Global.System.Data.DataColumn
        
        Private columnsales9 As Global.System.Data.DataColumn
        
        Private columntaxpay9 As Global.System.Data.DataColumn
        
        Private columntaxcredit9 As Global.System.Data.DataColumn
        
        Private columnnettax9 As Global.System.Data.DataColumn
        
        Private columntaxpaid9 As Global.System.Data.DataColumn
        
        Private columnassessno10 As Global.System.Data.DataColumn
        
        Private columnassessdate10 As Global.System.Data.DataColumn
        
        Private columnsubmitedby10 As Global.System.Data.DataColumn
        
        Private columnduedate10 As Global.System.Data.DataColumn
        
        Private columnjuridiction10 As Global.System.Data.DataColumn
        
        Private columnorderno10 As Global.System.Data.DataColumn
        
        Private columnorderdt10 As Global.System.Data.DataColumn
        
        Private columnpurch10 As Global.System.Data.DataColumn
        
        Private columnsales10 As Global.System.Data.DataColumn
        
        Private columntaxpay10 As Global.System.Data.DataColumn
        
        Private columntaxcredit10 As Global.System.Data.DataColumn
        
        Private columnnettax10 As Global.System.Data.DataColumn
        
        Private columntaxpaid10 As Global.System.Data.DataColumn
        
        Private columnassessno11 As Global.System.Data.DataColumn
        
        Private columnassessdate11 As Global.System.Data.DataColumn
        
        Private columnsubmitedby11 As Global.System.Data.DataColumn
        
        Private columnduedate11 As Global.System.Data.DataColumn
        
        Private columnjuridiction11 As Global.System.Data.DataColumn
        
        Private columnorderno11 As Global.System.Data.DataColumn
        
        Private columnorderdt11 As Global.System.Data.DataColumn
        
        Private columnpurch11 As Global.System.Data.DataColumn
        
        Private columnsales11 As Global.System.Data.DataColumn
        
        Private columntaxpay11 As Global.System.Data.DataColumn
        
        Private columntaxcredit11 As Global.System.Data.DataColumn
        
        Private columnnettax11 As Global.System.Data.DataColumn
        
        Private columntaxpaid11 As Global.System.Data.DataColumn
        
        Private columnassessno12 As Global.System.Data.DataColumn
        
        Private columnassessdate12 As Global.System.Data.DataColumn
        
        Private columnsubmitedby12 As Global.System.Data.DataColumn
        
        Private columnduedate12 As Global.System.Data.DataColumn
        
        Private columnjuridiction12 As Global.System.Data.DataColumn
        
        Private columnorderno12 As Global.System.Data.DataColumn
        
        Private columnorderdt12 As Global.System.Data.DataColumn
        
        Private columnpurch12 As Global.System.Data.DataColumn
        
        Private columnsales12 As Global.System.Data.DataColumn
        
        Private columntaxpay12 As Global.System.Data.DataColumn
        
        Private columntaxcredit12 As Global.System.Data.DataColumn
        
        Private columnnettax12 As Global.System.Data.DataColumn
        
        Private columntaxpaid12 As Global.System.Data.DataColumn
        
        Private columnIsLumpsum As Global.System.Data.DataColumn
        
        Private columnStover1 As Global.System.Data.DataColumn
        
        Private columnStover2 As Global.System.Data.DataColumn
        
        Private columnStover3 As Global.System.Data.DataColumn
        
        Private columnStover4 As Global.System.Data.DataColumn
        
        Private columnStover5 As Global.System.Data.DataColumn
        
        Private columnStover6 As Global.System.Data.DataColumn
        
        Private columnStover7 As Global.System.Data.DataColumn
        
        Private columnStover8 As Global.System.Data.DataColumn
        
        Private columnStover9 As Global.System.Data.DataColumn
        
        Private columnStover10 As Global.System.Data.DataColumn
        
        Private columnStover11 As Global.System.Data.DataColumn
        
        Private columnStover12 As Global.System.Data.DataColumn
        
        Private columnPtover1 As Global.System.Data.DataColumn
        
        Private columnPtover2 As Global.System.Data.DataColumn
        
        Private columnPtover3 As Global.System.Data.DataColumn
        
        Private columnPtover4 As Global.System.Data.DataColumn
        
        Private columnPtover5 As Global.System.Data.DataColumn
        
        Private columnPtover6 As Global.System.Data.DataColumn
        
        Private columnPtover7 As Global.System.Data.DataColumn
        
        Private columnPtover8 As Global.System.Data.DataColumn
        
        Private columnPtover9 As Global.System.Data.DataColumn
        
        Private columnPtover10 As Global.System.Data.DataColumn
        
        Private columnPtover11 As Global.System.Data.DataColumn
        
        Private columnPtover12 As Global.System.Data.DataColumn
        
        Private columnCSTtover1 As Global.System.Data.DataColumn
        
        Private columnCSTtover2 As Global.System.Data.DataColumn
        
        Private columnCSTtover3 As Global.System.Data.DataColumn
        
        Private columnCSTtover4 As Global.System.Data.DataColumn
        
        Private columnCSTtover5 As Global.System.Data.DataColumn
        
        Private columnCSTtover6 As Global.System.Data.DataColumn
        
        Private columnCSTtover7 As Global.System.Data.DataColumn
        
        Private columnCSTtover8 As Global.System.Data.DataColumn
        
        Private columnCSTtover9 As Global.System.Data.DataColumn
        
        Private columnCSTtover10 As Global.System.Data.DataColumn
        
        Private columnCSTtover11 As Global.System.Data.DataColumn
        
        Private columnCSTtover12 As Global.System.Data.DataColumn
        
        Private columnCSTPay1 As Global.System.Data.DataColumn
        
        Private columnCSTPay2 As Global.System.Data.DataColumn
        
        Private columnCSTPay3 As Global.System.Data.DataColumn
        
        Private columnCSTPay4 As Global.System.Data.DataColumn
        
        Private columnCSTPay5 As Global.System.Data.DataColumn
        
        Private columnCSTPay6 As Global.System.Data.DataColumn
        
        Private columnCSTPay7 As Global.System.Data.DataColumn
        
        Private columnCSTPay8 As Global.System.Data.DataColumn
        
        Private columnCSTPay9 As Global.System.Data.DataColumn
        
        Private columnCSTPay10 As Global.System.Data.DataColumn
        
        Private columnCSTPay11 As Global.System.Data.DataColumn
        
        Private columnCSTPay12 As Global.System.Data.DataColumn
        
        Private columnLumpsum As Global.System.Data.DataColumn
        
        Private columnassessno13 As Global.System.Data.DataColumn
        
        Private columnassessdate13 As Global.System.Data.DataColumn
        
        Private columnsubmitedby13 As Global.System.Data.DataColumn
        
        Private columnduedate13 As Global.System.Data.DataColumn
        
        Private columnjuridiction13 As Global.System.Data.DataColumn
        
        Private columnorderno13 As Global.System.Data.DataColumn
        
        Private columnorderdt13 As Global.System.Data.DataColumn
        
        Private columnpurch13 As Global.System.Data.DataColumn
        
        Private columnsales13 As Global.System.Data.DataColumn
        
        Private columntaxpay13 As Global.System.Data.DataColumn
        
        Private columntaxcredit13 As Global.System.Data.DataColumn
        
        Private columnnettax13 As Global.System.Data.DataColumn
        
        Private columntaxpaid13 As Global.System.Data.DataColumn
        
        Private columnStover13 As Global.System.Data.DataColumn
        
        Private columnPtover13 As Global.System.Data.DataColumn
        
        Private columnCSTtover13 As Global.System.Data.DataColumn
        
        Private columnCSTPay13 As Global.System.Data.DataColumn
        
        Private columnRetTyConv As Global.System.Data.DataColumn
        
        Private columnConvMon As Global.System.Data.DataColumn
        
        Private columnGRPNM As Global.System.Data.DataColumn
        
        Public Event paiddetRowChanging As paiddetRowChangeEventHandler
        
        Public Event paiddetRowChanged As paiddetRowChangeEventHandler
        
        Public Event paiddetRowDeleting As paiddetRowChangeEventHandler
        
        Public Event paiddetRowDeleted As paiddetRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paiddet"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dealerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndealer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tinnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntinno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby9
            End Get
        End Property
        
    End Class
    
End Class
