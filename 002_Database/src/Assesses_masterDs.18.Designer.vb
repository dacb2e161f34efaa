Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class part1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "part1DataTable"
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
    Partial Public Class part2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnp1id As Global.System.Data.DataColumn
        
        Private columnfromdat As Global.System.Data.DataColumn
        
        Private columntodat As Global.System.Data.DataColumn
        
        Private columnto1 As Global.System.Data.DataColumn
        
        Private columntx1 As Global.System.Data.DataColumn
        
        Private columntot1 As Global.System.Data.DataColumn
        
        Private columnto2 As Global.System.Data.DataColumn
        
        Private columntx2 As Global.System.Data.DataColumn
        
        Private columntot2 As Global.System.Data.DataColumn
        
        Private columnto3 As Global.System.Data.DataColumn
        
        Private columntx3 As Global.System.Data.DataColumn
        
        Private columntot3 As Global.System.Data.DataColumn
        
        Private columnto4 As Global.System.Data.DataColumn
        
        Private columntx4 As Global.System.Data.DataColumn
        
        Private columntot4 As Global.System.Data.DataColumn
        
        Private columnto5 As Global.System.Data.DataColumn
        
        Private columntx5 As Global.System.Data.DataColumn
        
        Private columntot5 As Global.System.Data.DataColumn
        
        Private columnto6 As Global.System.Data.DataColumn
        
        Private columntx6 As Global.System.Data.DataColumn
        
        Private columntot6 As Global.System.Data.DataColumn
        
        Private columnto7 As Global.System.Data.DataColumn
        
        Private columntx7 As Global.System.Data.DataColumn
        
        Private columntot7 As Global.System.Data.DataColumn
        
        Private columnto8 As Global.System.Data.DataColumn
        
        Private columntx8 As Global.System.Data.DataColumn
        
        Private columntot8 As Global.System.Data.DataColumn
        
        Private columnrateother As Global.System.Data.DataColumn
        
        Private columnratecst1 As Global.System.Data.DataColumn
        
        Private columnratecst2 As Global.System.Data.DataColumn
        
        Private columnoptn As Global.System.Data.DataColumn
        
        Private columnyn As Global.System.Data.DataColumn
        
        Private columnEditMode As Global.System.Data.DataColumn
        
        Private columnSAddTx1 As Global.System.Data.DataColumn
        
        Private columnSAddTx4 As Global.System.Data.DataColumn
        
        Private columnSAddTx12 As Global.System.Data.DataColumn
        
        Private columnSAddTxOth As Global.System.Data.DataColumn
        
        Private columnSAddTxTot As Global.System.Data.DataColumn
        
        Private columnSAddRt1 As Global.System.Data.DataColumn
        
        Private columnSAddRt4 As Global.System.Data.DataColumn
        
        Private columnSAddRt12 As Global.System.Data.DataColumn
        
        Private columnSAddRtOth As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "part2"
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
        Public ReadOnly Property to1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tot1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntot1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tot2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntot2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tot3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntot3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tot4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntot4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tot5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntot5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tot6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntot6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tot7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntot7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tot8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntot8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rateotherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrateother
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ratecst1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnratecst1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ratecst2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnratecst2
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
        Public ReadOnly Property SAddTx1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAddTx1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAddTx4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAddTx4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAddTx12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAddTx12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAddTxOthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAddTxOth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAddTxTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAddTxTot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAddRt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAddRt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAddRt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAddRt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAddRt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAddRt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAddRtOthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAddRtOth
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As part2Row
            Get
                Return CType(Me.Rows(index),part2Row)
            End Get
        End Property
        
        Public Event part2RowChanging As part2RowChangeEventHandler
        
        Public Event part2RowChanged As part2RowChangeEventHandler
        
        Public Event part2RowDeleting As part2RowChangeEventHandler
        
        Public Event part2RowDeleted As part2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addpart2Row(ByVal row As part2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addpart2Row( _
                    ByVal assessesid As String,  _
                    ByVal p1id As String,  _
                    ByVal fromdat As String,  _
                    ByVal todat As String,  _
                    ByVal to1 As Double,  _
                    ByVal tx1 As Double,  _
                    ByVal tot1 As Double,  _
                    ByVal to2 As Double,  _
                    ByVal tx2 As Double,  _
                    ByVal tot2 As Double,  _
                    ByVal to3 As Double,  _
                    ByVal tx3 As Double,  _
                    ByVal tot3 As Double,  _
                    ByVal to4 As Double,  _
                    ByVal tx4 As Double,  _
                    ByVal tot4 As Double,  _
                    ByVal to5 As Double,  _
                    ByVal tx5 As Double,  _
                    ByVal tot5 As Double,  _
                    ByVal to6 As Double,  _
                    ByVal tx6 As Double,  _
                    ByVal tot6 As Double,  _
                    ByVal to7 As Double,  _
                    ByVal tx7 As Double,  _
                    ByVal tot7 As Double,  _
                    ByVal to8 As Double,  _
                    ByVal tx8 As Double,  _
                    ByVal tot8 As Double,  _
                    ByVal rateother As Double,  _
                    ByVal ratecst1 As Double,  _
                    ByVal ratecst2 As Double,  _
                    ByVal optn As String,  _
                    ByVal yn As String,  _
                    ByVal EditMode As String,  _
                    ByVal SAddTx1 As Double,  _
                    ByVal SAddTx4 As Double,  _
                    ByVal SAddTx12 As Double,  _
                    ByVal SAddTxOth As Double,  _
                    ByVal SAddTxTot As Double,  _
                    ByVal SAddRt1 As Double,  _
                    ByVal SAddRt4 As Double,  _
                    ByVal SAddRt12 As Double,  _
                    ByVal SAddRtOth As Double) As part2Row
            Dim rowpart2Row As part2Row = CType(Me.NewRow,part2Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, p1id, fromdat, todat, to1, tx1, tot1, to2, tx2, tot2, to3, tx3, tot3, to4, tx4, tot4, to5, tx5, tot5, to6, tx6, tot6, to7, tx7, tot7, to8, tx8, tot8, rateother, ratecst1, ratecst2, optn, yn, EditMode, SAddTx1, SAddTx4, SAddTx12, SAddTxOth, SAddTxTot, SAddRt1, SAddRt4, SAddRt12, SAddRtOth}
            rowpart2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowpart2Row)
            Return rowpart2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As part2DataTable = CType(MyBase.Clone,part2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New part2DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnp1id = MyBase.Columns("p1id")
            Me.columnfromdat = MyBase.Columns("fromdat")
            Me.columntodat = MyBase.Columns("todat")
            Me.columnto1 = MyBase.Columns("to1")
            Me.columntx1 = MyBase.Columns("tx1")
            Me.columntot1 = MyBase.Columns("tot1")
            Me.columnto2 = MyBase.Columns("to2")
            Me.columntx2 = MyBase.Columns("tx2")
            Me.columntot2 = MyBase.Columns("tot2")
            Me.columnto3 = MyBase.Columns("to3")
            Me.columntx3 = MyBase.Columns("tx3")
            Me.columntot3 = MyBase.Columns("tot3")
            Me.columnto4 = MyBase.Columns("to4")
            Me.columntx4 = MyBase.Columns("tx4")
            Me.columntot4 = MyBase.Columns("tot4")
            Me.columnto5 = MyBase.Columns("to5")
            Me.columntx5 = MyBase.Columns("tx5")
            Me.columntot5 = MyBase.Columns("tot5")
            Me.columnto6 = MyBase.Columns("to6")
            Me.columntx6 = MyBase.Columns("tx6")
            Me.columntot6 = MyBase.Columns("tot6")
            Me.columnto7 = MyBase.Columns("to7")
            Me.columntx7 = MyBase.Columns("tx7")
            Me.columntot7 = MyBase.Columns("tot7")
            Me.columnto8 = MyBase.Columns("to8")
            Me.columntx8 = MyBase.Columns("tx8")
            Me.columntot8 = MyBase.Columns("tot8")
            Me.columnrateother = MyBase.Columns("rateother")
            Me.columnratecst1 = MyBase.Columns("ratecst1")
            Me.columnratecst2 = MyBase.Columns("ratecst2")
            Me.columnoptn = MyBase.Columns("optn")
            Me.columnyn = MyBase.Columns("yn")
            Me.columnEditMode = MyBase.Columns("EditMode")
            Me.columnSAddTx1 = MyBase.Columns("SAddTx1")
            Me.columnSAddTx4 = MyBase.Columns("SAddTx4")
            Me.columnSAddTx12 = MyBase.Columns("SAddTx12")
            Me.columnSAddTxOth = MyBase.Columns("SAddTxOth")
            Me.columnSAddTxTot = MyBase.Columns("SAddTxTot")
            Me.columnSAddRt1 = MyBase.Columns("SAddRt1")
            Me.columnSAddRt4 = MyBase.Columns("SAddRt4")
            Me.columnSAddRt12 = MyBase.Columns("SAddRt12")
            Me.columnSAddRtOth = MyBase.Columns("SAddRtOth")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnp1id = New Global.System.Data.DataColumn("p1id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1id)
            Me.columnfromdat = New Global.System.Data.DataColumn("fromdat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfromdat)
            Me.columntodat = New Global.System.Data.DataColumn("todat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntodat)
            Me.columnto1 = New Global.System.Data.DataColumn("to1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto1)
            Me.columntx1 = New Global.System.Data.DataColumn("tx1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx1)
            Me.columntot1 = New Global.System.Data.DataColumn("tot1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot1)
            Me.columnto2 = New Global.System.Data.DataColumn("to2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto2)
            Me.columntx2 = New Global.System.Data.DataColumn("tx2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx2)
            Me.columntot2 = New Global.System.Data.DataColumn("tot2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot2)
            Me.columnto3 = New Global.System.Data.DataColumn("to3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto3)
            Me.columntx3 = New Global.System.Data.DataColumn("tx3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx3)
            Me.columntot3 = New Global.System.Data.DataColumn("tot3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot3)
            Me.columnto4 = New Global.System.Data.DataColumn("to4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto4)
            Me.columntx4 = New Global.System.Data.DataColumn("tx4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx4)
            Me.columntot4 = New Global.System.Data.DataColumn("tot4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot4)
            Me.columnto5 = New Global.System.Data.DataColumn("to5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto5)
            Me.columntx5 = New Global.System.Data.DataColumn("tx5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx5)
            Me.columntot5 = New Global.System.Data.DataColumn("tot5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot5)
            Me.columnto6 = New Global.System.Data.DataColumn("to6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto6)
            Me.columntx6 = New Global.System.Data.DataColumn("tx6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx6)
            Me.columntot6 = New Global.System.Data.DataColumn("tot6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot6)
            Me.columnto7 = New Global.System.Data.DataColumn("to7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto7)
            Me.columntx7 = New Global.System.Data.DataColumn("tx7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx7)
            Me.columntot7 = New Global.System.Data.DataColumn("tot7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot7)
            Me.columnto8 = New Global.System.Data.DataColumn("to8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto8)
            Me.columntx8 = New Global.System.Data.DataColumn("tx8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx8)
            Me.columntot8 = New Global.System.Data.DataColumn("tot8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot8)
            Me.columnrateother = New Global.System.Data.DataColumn("rateother", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrateother)
            Me.columnratecst1 = New Global.System.Data.DataColumn("ratecst1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnratecst1)
            Me.columnratecst2 = New Global.System.Data.DataColumn("ratecst2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnratecst2)
            Me.columnoptn = New Global.System.Data.DataColumn("optn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptn)
            Me.columnyn = New Global.System.Data.DataColumn("yn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyn)
            Me.columnEditMode = New Global.System.Data.DataColumn("EditMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditMode)
            Me.columnSAddTx1 = New Global.System.Data.DataColumn("SAddTx1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAddTx1)
            Me.columnSAddTx4 = New Global.System.Data.DataColumn("SAddTx4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAddTx4)
            Me.columnSAddTx12 = New Global.System.Data.DataColumn("SAddTx12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAddTx12)
            Me.columnSAddTxOth = New Global.System.Data.DataColumn("SAddTxOth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAddTxOth)
            Me.columnSAddTxTot = New Global.System.Data.DataColumn("SAddTxTot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAddTxTot)
            Me.columnSAddRt1 = New Global.System.Data.DataColumn("SAddRt1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAddRt1)
            Me.columnSAddRt4 = New Global.System.Data.DataColumn("SAddRt4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAddRt4)
            Me.columnSAddRt12 = New Global.System.Data.DataColumn("SAddRt12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAddRt12)
            Me.columnSAddRtOth = New Global.System.Data.DataColumn("SAddRtOth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAddRtOth)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnp1id.MaxLength = 536870910
            Me.columnfromdat.MaxLength = 536870910
            Me.columntodat.MaxLength = 536870910
            Me.columnoptn.MaxLength = 536870910
            Me.columnyn.MaxLength = 536870910
            Me.columnEditMode.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newpart2Row() As part2Row
            Return CType(Me.NewRow,part2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New part2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(part2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.part2RowChangedEvent) Is Nothing) Then
                RaiseEvent part2RowChanged(Me, New part2RowChangeEvent(CType(e.Row,part2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.part2RowChangingEvent) Is Nothing) Then
                RaiseEvent part2RowChanging(Me, New part2RowChangeEvent(CType(e.Row,part2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.part2RowDeletedEvent) Is Nothing) Then
                RaiseEvent part2RowDeleted(Me, New part2RowChangeEvent(CType(e.Row,part2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.part2RowDeletingEvent) Is Nothing) Then
                RaiseEvent part2RowDeleting(Me, New part2RowChangeEvent(CType(e.Row,part2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removepart2Row(ByVal row As part2Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
