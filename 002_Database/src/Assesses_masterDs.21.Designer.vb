Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class part4DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnp1id As Global.System.Data.DataColumn
        
        Private columnfromdat As Global.System.Data.DataColumn
        
        Private columntodat As Global.System.Data.DataColumn
        
        Private columnc1 As Global.System.Data.DataColumn
        
        Private columnc2 As Global.System.Data.DataColumn
        
        Private columnc3 As Global.System.Data.DataColumn
        
        Private columnc4 As Global.System.Data.DataColumn
        
        Private columnc5 As Global.System.Data.DataColumn
        
        Private columnc6 As Global.System.Data.DataColumn
        
        Private columnc7 As Global.System.Data.DataColumn
        
        Private columnc8 As Global.System.Data.DataColumn
        
        Private columnstkcrdt As Global.System.Data.DataColumn
        
        Private columnAdjAmt As Global.System.Data.DataColumn
        
        Private columnGrsAmt As Global.System.Data.DataColumn
        
        Private columnTotRed As Global.System.Data.DataColumn
        
        Private columnNetCrdt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "part4"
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
        Public ReadOnly Property c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stkcrdtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstkcrdt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdjAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GrsAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrsAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotRedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotRed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetCrdtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetCrdt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As part4Row
            Get
                Return CType(Me.Rows(index),part4Row)
            End Get
        End Property
        
        Public Event part4RowChanging As part4RowChangeEventHandler
        
        Public Event part4RowChanged As part4RowChangeEventHandler
        
        Public Event part4RowDeleting As part4RowChangeEventHandler
        
        Public Event part4RowDeleted As part4RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addpart4Row(ByVal row As part4Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addpart4Row( _
                    ByVal assessesid As String,  _
                    ByVal p1id As String,  _
                    ByVal fromdat As String,  _
                    ByVal todat As String,  _
                    ByVal c1 As Double,  _
                    ByVal c2 As Double,  _
                    ByVal c3 As Double,  _
                    ByVal c4 As Double,  _
                    ByVal c5 As Double,  _
                    ByVal c6 As Double,  _
                    ByVal c7 As Double,  _
                    ByVal c8 As Double,  _
                    ByVal stkcrdt As Double,  _
                    ByVal AdjAmt As Double,  _
                    ByVal GrsAmt As Double,  _
                    ByVal TotRed As Double,  _
                    ByVal NetCrdt As Double) As part4Row
            Dim rowpart4Row As part4Row = CType(Me.NewRow,part4Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, p1id, fromdat, todat, c1, c2, c3, c4, c5, c6, c7, c8, stkcrdt, AdjAmt, GrsAmt, TotRed, NetCrdt}
            rowpart4Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowpart4Row)
            Return rowpart4Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As part4DataTable = CType(MyBase.Clone,part4DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New part4DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnp1id = MyBase.Columns("p1id")
            Me.columnfromdat = MyBase.Columns("fromdat")
            Me.columntodat = MyBase.Columns("todat")
            Me.columnc1 = MyBase.Columns("c1")
            Me.columnc2 = MyBase.Columns("c2")
            Me.columnc3 = MyBase.Columns("c3")
            Me.columnc4 = MyBase.Columns("c4")
            Me.columnc5 = MyBase.Columns("c5")
            Me.columnc6 = MyBase.Columns("c6")
            Me.columnc7 = MyBase.Columns("c7")
            Me.columnc8 = MyBase.Columns("c8")
            Me.columnstkcrdt = MyBase.Columns("stkcrdt")
            Me.columnAdjAmt = MyBase.Columns("AdjAmt")
            Me.columnGrsAmt = MyBase.Columns("GrsAmt")
            Me.columnTotRed = MyBase.Columns("TotRed")
            Me.columnNetCrdt = MyBase.Columns("NetCrdt")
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
            Me.columnc1 = New Global.System.Data.DataColumn("c1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc1)
            Me.columnc2 = New Global.System.Data.DataColumn("c2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc2)
            Me.columnc3 = New Global.System.Data.DataColumn("c3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc3)
            Me.columnc4 = New Global.System.Data.DataColumn("c4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc4)
            Me.columnc5 = New Global.System.Data.DataColumn("c5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc5)
            Me.columnc6 = New Global.System.Data.DataColumn("c6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc6)
            Me.columnc7 = New Global.System.Data.DataColumn("c7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc7)
            Me.columnc8 = New Global.System.Data.DataColumn("c8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc8)
            Me.columnstkcrdt = New Global.System.Data.DataColumn("stkcrdt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstkcrdt)
            Me.columnAdjAmt = New Global.System.Data.DataColumn("AdjAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjAmt)
            Me.columnGrsAmt = New Global.System.Data.DataColumn("GrsAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrsAmt)
            Me.columnTotRed = New Global.System.Data.DataColumn("TotRed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotRed)
            Me.columnNetCrdt = New Global.System.Data.DataColumn("NetCrdt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetCrdt)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnp1id.MaxLength = 536870910
            Me.columnfromdat.MaxLength = 536870910
            Me.columntodat.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newpart4Row() As part4Row
            Return CType(Me.NewRow,part4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New part4Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(part4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent part4RowChanged(Me, New part4RowChangeEvent(CType(e.Row,part4Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent part4RowChanging(Me, New part4RowChangeEvent(CType(e.Row,part4Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent part4RowDeleted(Me, New part4RowChangeEvent(CType(e.Row,part4Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent part4RowDeleting(Me, New part4RowChangeEvent(CType(e.Row,part4Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removepart4Row(ByVal row As part4Row)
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
            attribute2.FixedValue = "part4DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class part5DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnp1id As Global.System.Data.DataColumn
        
        Private columnfromdat As Global.System.Data.DataColumn
        
        Private columntodat As Global.System.Data.DataColumn
        
        Private columnval1 As Global.System.Data.DataColumn
        
        Private columnval2 As Global.System.Data.DataColumn
        
        Private columnval3 As Global.System.Data.DataColumn
        
        Private columnval4 As Global.System.Data.DataColumn
        
        Private columnval5 As Global.System.Data.DataColumn
        
        Private columnval6 As Global.System.Data.DataColumn
        
        Private columnval7 As Global.System.Data.DataColumn
        
        Private columnval182 As Global.System.Data.DataColumn
        
        Private columntot18 As Global.System.Data.DataColumn
        
        Private columnEditMode As Global.System.Data.DataColumn
        
        Private columnURDTx As Global.System.Data.DataColumn
        
        Private columnTotTx As Global.System.Data.DataColumn
        
        Private columnAdjAnnx As Global.System.Data.DataColumn
        
        Private columnRemis41 As Global.System.Data.DataColumn
        
        Private columnExcsClmRef As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "part5"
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
        Public ReadOnly Property val1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val182Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval182
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tot18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntot18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditMode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property URDTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURDTx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotTx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdjAnnxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjAnnx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Remis41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemis41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExcsClmRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExcsClmRef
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As part5Row
            Get
                Return CType(Me.Rows(index),part5Row)
            End Get
        End Property
        
        Public Event part5RowChanging As part5RowChangeEventHandler
        
        Public Event part5RowChanged As part5RowChangeEventHandler
        
        Public Event part5RowDeleting As part5RowChangeEventHandler
        
        Public Event part5RowDeleted As part5RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addpart5Row(ByVal row As part5Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addpart5Row(ByVal assessesid As String, ByVal p1id As String, ByVal fromdat As String, ByVal todat As String, ByVal val1 As Double, ByVal val2 As Double, ByVal val3 As Double, ByVal val4 As Double, ByVal val5 As Double, ByVal val6 As Double, ByVal val7 As Double, ByVal val182 As Double, ByVal tot18 As Double, ByVal EditMode As String, ByVal URDTx As Double, ByVal TotTx As Double, ByVal AdjAnnx As Double, ByVal Remis41 As Double, ByVal ExcsClmRef As Double) As part5Row
            Dim rowpart5Row As part5Row = CType(Me.NewRow,part5Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, p1id, fromdat, todat, val1, val2, val3, val4, val5, val6, val7, val182, tot18, EditMode, URDTx, TotTx, AdjAnnx, Remis41, ExcsClmRef}
            rowpart5Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowpart5Row)
            Return rowpart5Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As part5DataTable = CType(MyBase.Clone,part5DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New part5DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnp1id = MyBase.Columns("p1id")
            Me.columnfromdat = MyBase.Columns("fromdat")
            Me.columntodat = MyBase.Columns("todat")
            Me.columnval1 = MyBase.Columns("val1")
            Me.columnval2 = MyBase.Columns("val2")
            Me.columnval3 = MyBase.Columns("val3")
            Me.columnval4 = MyBase.Columns("val4")
            Me.columnval5 = MyBase.Columns("val5")
            Me.columnval6 = MyBase.Columns("val6")
            Me.columnval7 = MyBase.Columns("val7")
            Me.columnval182 = MyBase.Columns("val182")
            Me.columntot18 = MyBase.Columns("tot18")
            Me.columnEditMode = MyBase.Columns("EditMode")
            Me.columnURDTx = MyBase.Columns("URDTx")
            Me.columnTotTx = MyBase.Columns("TotTx")
            Me.columnAdjAnnx = MyBase.Columns("AdjAnnx")
            Me.columnRemis41 = MyBase.Columns("Remis41")
            Me.columnExcsClmRef = MyBase.Columns("ExcsClmRef")
        End Sub
        
    End Class
    
End Class
