Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class F203DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property usedexempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusedexemp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As F203Row
            Get
                Return CType(Me.Rows(index),F203Row)
            End Get
        End Property
        
        Public Event F203RowChanging As F203RowChangeEventHandler
        
        Public Event F203RowChanged As F203RowChangeEventHandler
        
        Public Event F203RowDeleting As F203RowChangeEventHandler
        
        Public Event F203RowDeleted As F203RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddF203Row(ByVal row As F203Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddF203Row( _
                    ByVal assessesid As String,  _
                    ByVal ret203id As String,  _
                    ByVal month As Integer,  _
                    ByVal elegissuedby As String,  _
                    ByVal elegcertno As String,  _
                    ByVal elegdate As String,  _
                    ByVal certissuedby As String,  _
                    ByVal certno As String,  _
                    ByVal certdate As String,  _
                    ByVal relevantno As String,  _
                    ByVal grtdfper As String,  _
                    ByVal grtdtper As String,  _
                    ByVal exempamt As Double,  _
                    ByVal addexempamt As Double,  _
                    ByVal exempcertno As String,  _
                    ByVal exempdate As String,  _
                    ByVal totexempamt As Double,  _
                    ByVal totavailamt As Double,  _
                    ByVal balamt As Double,  _
                    ByVal availment As Double,  _
                    ByVal tx13 As Double,  _
                    ByVal interest13 As Double,  _
                    ByVal penalty13 As Double,  _
                    ByVal tx14 As Double,  _
                    ByVal interest14 As Double,  _
                    ByVal penalty14 As Double,  _
                    ByVal fdate As String,  _
                    ByVal tdate As String,  _
                    ByVal usedexemp As Double) As F203Row
            Dim rowF203Row As F203Row = CType(Me.NewRow,F203Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, ret203id, month, elegissuedby, elegcertno, elegdate, certissuedby, certno, certdate, relevantno, grtdfper, grtdtper, exempamt, addexempamt, exempcertno, exempdate, totexempamt, totavailamt, balamt, availment, tx13, interest13, penalty13, tx14, interest14, penalty14, fdate, tdate, usedexemp}
            rowF203Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowF203Row)
            Return rowF203Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As F203DataTable = CType(MyBase.Clone,F203DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New F203DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnret203id = MyBase.Columns("ret203id")
            Me.columnmonth = MyBase.Columns("month")
            Me.columnelegissuedby = MyBase.Columns("elegissuedby")
            Me.columnelegcertno = MyBase.Columns("elegcertno")
            Me.columnelegdate = MyBase.Columns("elegdate")
            Me.columncertissuedby = MyBase.Columns("certissuedby")
            Me.columncertno = MyBase.Columns("certno")
            Me.columncertdate = MyBase.Columns("certdate")
            Me.columnrelevantno = MyBase.Columns("relevantno")
            Me.columngrtdfper = MyBase.Columns("grtdfper")
            Me.columngrtdtper = MyBase.Columns("grtdtper")
            Me.columnexempamt = MyBase.Columns("exempamt")
            Me.columnaddexempamt = MyBase.Columns("addexempamt")
            Me.columnexempcertno = MyBase.Columns("exempcertno")
            Me.columnexempdate = MyBase.Columns("exempdate")
            Me.columntotexempamt = MyBase.Columns("totexempamt")
            Me.columntotavailamt = MyBase.Columns("totavailamt")
            Me.columnbalamt = MyBase.Columns("balamt")
            Me.columnavailment = MyBase.Columns("availment")
            Me.columntx13 = MyBase.Columns("tx13")
            Me.columninterest13 = MyBase.Columns("interest13")
            Me.columnpenalty13 = MyBase.Columns("penalty13")
            Me.columntx14 = MyBase.Columns("tx14")
            Me.columninterest14 = MyBase.Columns("interest14")
            Me.columnpenalty14 = MyBase.Columns("penalty14")
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columntdate = MyBase.Columns("tdate")
            Me.columnusedexemp = MyBase.Columns("usedexemp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnret203id = New Global.System.Data.DataColumn("ret203id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnret203id)
            Me.columnmonth = New Global.System.Data.DataColumn("month", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonth)
            Me.columnelegissuedby = New Global.System.Data.DataColumn("elegissuedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelegissuedby)
            Me.columnelegcertno = New Global.System.Data.DataColumn("elegcertno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelegcertno)
            Me.columnelegdate = New Global.System.Data.DataColumn("elegdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelegdate)
            Me.columncertissuedby = New Global.System.Data.DataColumn("certissuedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncertissuedby)
            Me.columncertno = New Global.System.Data.DataColumn("certno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncertno)
            Me.columncertdate = New Global.System.Data.DataColumn("certdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncertdate)
            Me.columnrelevantno = New Global.System.Data.DataColumn("relevantno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelevantno)
            Me.columngrtdfper = New Global.System.Data.DataColumn("grtdfper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrtdfper)
            Me.columngrtdtper = New Global.System.Data.DataColumn("grtdtper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrtdtper)
            Me.columnexempamt = New Global.System.Data.DataColumn("exempamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexempamt)
            Me.columnaddexempamt = New Global.System.Data.DataColumn("addexempamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddexempamt)
            Me.columnexempcertno = New Global.System.Data.DataColumn("exempcertno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexempcertno)
            Me.columnexempdate = New Global.System.Data.DataColumn("exempdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexempdate)
            Me.columntotexempamt = New Global.System.Data.DataColumn("totexempamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotexempamt)
            Me.columntotavailamt = New Global.System.Data.DataColumn("totavailamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotavailamt)
            Me.columnbalamt = New Global.System.Data.DataColumn("balamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbalamt)
            Me.columnavailment = New Global.System.Data.DataColumn("availment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavailment)
            Me.columntx13 = New Global.System.Data.DataColumn("tx13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx13)
            Me.columninterest13 = New Global.System.Data.DataColumn("interest13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest13)
            Me.columnpenalty13 = New Global.System.Data.DataColumn("penalty13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty13)
            Me.columntx14 = New Global.System.Data.DataColumn("tx14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx14)
            Me.columninterest14 = New Global.System.Data.DataColumn("interest14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest14)
            Me.columnpenalty14 = New Global.System.Data.DataColumn("penalty14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty14)
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columntdate = New Global.System.Data.DataColumn("tdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdate)
            Me.columnusedexemp = New Global.System.Data.DataColumn("usedexemp", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusedexemp)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnret203id.MaxLength = 536870910
            Me.columnelegissuedby.MaxLength = 536870910
            Me.columnelegcertno.MaxLength = 536870910
            Me.columnelegdate.MaxLength = 536870910
            Me.columncertissuedby.MaxLength = 536870910
            Me.columncertno.MaxLength = 536870910
            Me.columncertdate.MaxLength = 536870910
            Me.columnrelevantno.MaxLength = 536870910
            Me.columngrtdfper.MaxLength = 536870910
            Me.columngrtdtper.MaxLength = 536870910
            Me.columnexempcertno.MaxLength = 536870910
            Me.columnexempdate.MaxLength = 536870910
            Me.columnfdate.MaxLength = 536870910
            Me.columntdate.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewF203Row() As F203Row
            Return CType(Me.NewRow,F203Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New F203Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(F203Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent F203RowChanged(Me, New F203RowChangeEvent(CType(e.Row,F203Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent F203RowChanging(Me, New F203RowChangeEvent(CType(e.Row,F203Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent F203RowDeleted(Me, New F203RowChangeEvent(CType(e.Row,F203Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent F203RowDeleting(Me, New F203RowChangeEvent(CType(e.Row,F203Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveF203Row(ByVal row As F203Row)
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
            attribute2.FixedValue = "F203DataTable"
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
    Partial Public Class F204DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnret204id As Global.System.Data.DataColumn
        
        Private columnmonth As Global.System.Data.DataColumn
        
        Private columnissuedby As Global.System.Data.DataColumn
        
        Private columnno As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        Private columnperfdef As Global.System.Data.DataColumn
        
        Private columnpertdef As Global.System.Data.DataColumn
        
        Private columnamtgrtd As Global.System.Data.DataColumn
        
        Private columnaddamt As Global.System.Data.DataColumn
        
        Private columndateaddamt As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columntotavail As Global.System.Data.DataColumn
        
        Private columnbaldef As Global.System.Data.DataColumn
        
        Private columnavailment As Global.System.Data.DataColumn
        
        Private columntx11 As Global.System.Data.DataColumn
        
        Private columninterest11 As Global.System.Data.DataColumn
        
        Private columnpenalty11 As Global.System.Data.DataColumn
        
        Private columntx12 As Global.System.Data.DataColumn
        
        Private columninterest12 As Global.System.Data.DataColumn
        
        Private columnpenalty12 As Global.System.Data.DataColumn
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columntdate As Global.System.Data.DataColumn
        
        Private columnusedef As Global.System.Data.DataColumn
        
        Private columnresno As Global.System.Data.DataColumn
        
        Private columnresdate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "F204"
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
        Public ReadOnly Property ret204idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnret204id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property monthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property issuedbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnissuedby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property perfdefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperfdef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pertdefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpertdef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amtgrtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamtgrtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateaddamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateaddamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totavailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotavail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property baldefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbaldef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property availmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavailment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interest11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property penalty11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenalty11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interest12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property penalty12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenalty12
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
        Public ReadOnly Property usedefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusedef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property resnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property resdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As F204Row
            Get
                Return CType(Me.Rows(index),F204Row)
            End Get
        End Property
        
        Public Event F204RowChanging As F204RowChangeEventHandler
        
        Public Event F204RowChanged As F204RowChangeEventHandler
        
        Public Event F204RowDeleting As F204RowChangeEventHandler
        
        Public Event F204RowDeleted As F204RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddF204Row(ByVal row As F204Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddF204Row( _
                    ByVal assessesid As String,  _
                    ByVal ret204id As String,  _
                    ByVal month As Integer,  _
                    ByVal issuedby As String,  _
                    ByVal no As String,  _
                    ByVal _date As String,  _
                    ByVal perfdef As String,  _
                    ByVal pertdef As String,  _
                    ByVal amtgrtd As Double,  _
                    ByVal addamt As Double,  _
                    ByVal dateaddamt As String,  _
                    ByVal total As Double,  _
                    ByVal totavail As Double,  _
                    ByVal baldef As Double,  _
                    ByVal availment As Double,  _
                    ByVal tx11 As Double,  _
                    ByVal interest11 As Double,  _
                    ByVal penalty11 As Double,  _
                    ByVal tx12 As Double,  _
                    ByVal interest12 As Double,  _
                    ByVal penalty12 As Double,  _
                    ByVal fdate As String,  _
                    ByVal tdate As String,  _
                    ByVal usedef As Double,  _
                    ByVal resno As String,  _
                    ByVal resdate As String) As F204Row
            Dim rowF204Row As F204Row = CType(Me.NewRow,F204Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, ret204id, month, issuedby, no, _date, perfdef, pertdef, amtgrtd, addamt, dateaddamt, total, totavail, baldef, availment, tx11, interest11, penalty11, tx12, interest12, penalty12, fdate, tdate, usedef, resno, resdate}
            rowF204Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowF204Row)
            Return rowF204Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As F204DataTable = CType(MyBase.Clone,F204DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New F204DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnret204id = MyBase.Columns("ret204id")
            Me.columnmonth = MyBase.Columns("month")
            Me.columnissuedby = MyBase.Columns("issuedby")
            Me.columnno = MyBase.Columns("no")
            Me.columndate = MyBase.Columns("date")
            Me.columnperfdef = MyBase.Columns("perfdef")
            Me.columnpertdef = MyBase.Columns("pertdef")
            Me.columnamtgrtd = MyBase.Columns("amtgrtd")
            Me.columnaddamt = MyBase.Columns("addamt")
            Me.columndateaddamt = MyBase.Columns("dateaddamt")
            Me.columntotal = MyBase.Columns("total")
            Me.columntotavail = MyBase.Columns("totavail")
            Me.columnbaldef = MyBase.Columns("baldef")
            Me.columnavailment = MyBase.Columns("availment")
            Me.columntx11 = MyBase.Columns("tx11")
            Me.columninterest11 = MyBase.Columns("interest11")
            Me.columnpenalty11 = MyBase.Columns("penalty11")
            Me.columntx12 = MyBase.Columns("tx12")
            Me.columninterest12 = MyBase.Columns("interest12")
            Me.columnpenalty12 = MyBase.Columns("penalty12")
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columntdate = MyBase.Columns("tdate")
            Me.columnusedef = MyBase.Columns("usedef")
            Me.columnresno = MyBase.Columns("resno")
            Me.columnresdate = MyBase.Columns("resdate")
        End Sub
        
    End Class
    
End Class
