Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class part2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "part2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class part3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnp1id As Global.System.Data.DataColumn
        
        Private columncapgood As Global.System.Data.DataColumn
        
        Private columntaxgood1 As Global.System.Data.DataColumn
        
        Private columntaxgood2 As Global.System.Data.DataColumn
        
        Private columntotgood As Global.System.Data.DataColumn
        
        Private columnto71 As Global.System.Data.DataColumn
        
        Private columnto74 As Global.System.Data.DataColumn
        
        Private columnto712 As Global.System.Data.DataColumn
        
        Private columntoother7 As Global.System.Data.DataColumn
        
        Private columnto81 As Global.System.Data.DataColumn
        
        Private columnto84 As Global.System.Data.DataColumn
        
        Private columnto812 As Global.System.Data.DataColumn
        
        Private columntoother8 As Global.System.Data.DataColumn
        
        Private columntx781 As Global.System.Data.DataColumn
        
        Private columntx784 As Global.System.Data.DataColumn
        
        Private columntx7812 As Global.System.Data.DataColumn
        
        Private columntxother78 As Global.System.Data.DataColumn
        
        Private columnto91 As Global.System.Data.DataColumn
        
        Private columnto94 As Global.System.Data.DataColumn
        
        Private columnto912 As Global.System.Data.DataColumn
        
        Private columntoother9 As Global.System.Data.DataColumn
        
        Private columntx91 As Global.System.Data.DataColumn
        
        Private columntx94 As Global.System.Data.DataColumn
        
        Private columntx912 As Global.System.Data.DataColumn
        
        Private columntxother9 As Global.System.Data.DataColumn
        
        Private columnpurval As Global.System.Data.DataColumn
        
        Private columnpurtx As Global.System.Data.DataColumn
        
        Private columnsub1 As Global.System.Data.DataColumn
        
        Private columnsub2 As Global.System.Data.DataColumn
        
        Private columngtotal As Global.System.Data.DataColumn
        
        Private columnfromdat As Global.System.Data.DataColumn
        
        Private columntodat As Global.System.Data.DataColumn
        
        Private columnothrate As Global.System.Data.DataColumn
        
        Private columnoptn As Global.System.Data.DataColumn
        
        Private columnyn As Global.System.Data.DataColumn
        
        Private columnEditMode As Global.System.Data.DataColumn
        
        Private columncValGoods As Global.System.Data.DataColumn
        
        Private columnCAddTx1 As Global.System.Data.DataColumn
        
        Private columnCTot1 As Global.System.Data.DataColumn
        
        Private columnCAddTx4 As Global.System.Data.DataColumn
        
        Private columnCTot4 As Global.System.Data.DataColumn
        
        Private columnCAddTx12 As Global.System.Data.DataColumn
        
        Private columnCTot12 As Global.System.Data.DataColumn
        
        Private columnCAddTxOth As Global.System.Data.DataColumn
        
        Private columnCTotOth As Global.System.Data.DataColumn
        
        Private columnRAddTx1 As Global.System.Data.DataColumn
        
        Private columnRTot1 As Global.System.Data.DataColumn
        
        Private columnRAddTx4 As Global.System.Data.DataColumn
        
        Private columnRTot4 As Global.System.Data.DataColumn
        
        Private columnRAddTx12 As Global.System.Data.DataColumn
        
        Private columnRTot12 As Global.System.Data.DataColumn
        
        Private columnRAddTxOth As Global.System.Data.DataColumn
        
        Private columnRTotOth As Global.System.Data.DataColumn
        
        Private columnUAddTx1 As Global.System.Data.DataColumn
        
        Private columnUTot1 As Global.System.Data.DataColumn
        
        Private columnUAddTx4 As Global.System.Data.DataColumn
        
        Private columnUTot4 As Global.System.Data.DataColumn
        
        Private columnUAddTx12 As Global.System.Data.DataColumn
        
        Private columnUTot12 As Global.System.Data.DataColumn
        
        Private columnUAddTxOth As Global.System.Data.DataColumn
        
        Private columnUTotOth As Global.System.Data.DataColumn
        
        Private columnCOthRt As Global.System.Data.DataColumn
        
        Private columnROthRt As Global.System.Data.DataColumn
        
        Private columnUOthRt As Global.System.Data.DataColumn
        
        Private columnCTotTover As Global.System.Data.DataColumn
        
        Private columnCTotTx As Global.System.Data.DataColumn
        
        Private columnCTotAddTx As Global.System.Data.DataColumn
        
        Private columnCGrdTot As Global.System.Data.DataColumn
        
        Private columnRTotTover As Global.System.Data.DataColumn
        
        Private columnRTotTx As Global.System.Data.DataColumn
        
        Private columnRTotAddTx As Global.System.Data.DataColumn
        
        Private columnRGrdTot As Global.System.Data.DataColumn
        
        Private columnUTotTover As Global.System.Data.DataColumn
        
        Private columnUTotTx As Global.System.Data.DataColumn
        
        Private columnUTotAddTx As Global.System.Data.DataColumn
        
        Private columnUGrdTot As Global.System.Data.DataColumn
        
        Private columnTx81 As Global.System.Data.DataColumn
        
        Private columnTx84 As Global.System.Data.DataColumn
        
        Private columnTx812 As Global.System.Data.DataColumn
        
        Private columnTx8Oth As Global.System.Data.DataColumn
        
        Private columnTx8Tot As Global.System.Data.DataColumn
        
        Private columnCAddRt1 As Global.System.Data.DataColumn
        
        Private columnCAddRt4 As Global.System.Data.DataColumn
        
        Private columnCAddRt12 As Global.System.Data.DataColumn
        
        Private columnCAddRtOth As Global.System.Data.DataColumn
        
        Private columnRAddRt1 As Global.System.Data.DataColumn
        
        Private columnRAddRt4 As Global.System.Data.DataColumn
        
        Private columnRAddRt12 As Global.System.Data.DataColumn
        
        Private columnRAddRtOth As Global.System.Data.DataColumn
        
        Private columnUAddRt1 As Global.System.Data.DataColumn
        
        Private columnUAddRt4 As Global.System.Data.DataColumn
        
        Private columnUAddRt12 As Global.System.Data.DataColumn
        
        Private columnUAddRtOth As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "part3"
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
        Public ReadOnly Property p1idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property capgoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncapgood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxgood1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxgood1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxgood2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxgood2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totgoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotgood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to71Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto71
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to74Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto74
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to712Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto712
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toother7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntoother7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to81Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto81
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to84Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto84
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to812Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto812
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toother8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntoother8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx781Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx781
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx784Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx784
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx7812Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx7812
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txother78Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxother78
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to91Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto91
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to94Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto94
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to912Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto912
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toother9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntoother9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx91Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx91
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx94Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx94
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx912Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx912
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txother9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxother9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purtxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurtx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sub1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsub1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sub2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsub2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fromdatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfromdat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property todatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntodat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ynColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditMode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cValGoodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncValGoods
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAddTx1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAddTx1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTot1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTot1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAddTx4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAddTx4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTot4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTot4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAddTx12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAddTx12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTot12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTot12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAddTxOthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAddTxOth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTotOthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTotOth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAddTx1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAddTx1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RTot1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTot1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAddTx4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAddTx4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RTot4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTot4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAddTx12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAddTx12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RTot12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTot12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAddTxOthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAddTxOth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RTotOthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTotOth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UAddTx1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAddTx1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UTot1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTot1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UAddTx4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAddTx4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UTot4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTot4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UAddTx12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAddTx12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UTot12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTot12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UAddTxOthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAddTxOth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UTotOthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTotOth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COthRtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOthRt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ROthRtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROthRt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOthRtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOthRt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTotToverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTotTover
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTotTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTotTx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTotAddTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTotAddTx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CGrdTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGrdTot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RTotToverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTotTover
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RTotTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTotTx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RTotAddTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTotAddTx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RGrdTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRGrdTot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UTotToverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTotTover
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UTotTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTotTx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UTotAddTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTotAddTx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UGrdTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUGrdTot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tx81Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTx81
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tx84Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTx84
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tx812Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTx812
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tx8OthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTx8Oth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tx8TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTx8Tot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAddRt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAddRt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAddRt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAddRt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAddRt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAddRt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAddRtOthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAddRtOth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAddRt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAddRt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAddRt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAddRt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAddRt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAddRt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAddRtOthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAddRtOth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UAddRt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAddRt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UAddRt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAddRt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UAddRt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAddRt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UAddRtOthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAddRtOth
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As part3Row
            Get
                Return CType(Me.Rows(index),part3Row)
            End Get
        End Property
        
        Public Event part3RowChanging As part3RowChangeEventHandler
        
        Public Event part3RowChanged As part3RowChangeEventHandler
        
        Public Event part3RowDeleting As part3RowChangeEventHandler
        
        Public Event part3RowDeleted As part3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addpart3Row(ByVal row As part3Row)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
