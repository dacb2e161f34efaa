Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class F204DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnret204id = New Global.System.Data.DataColumn("ret204id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnret204id)
            Me.columnmonth = New Global.System.Data.DataColumn("month", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonth)
            Me.columnissuedby = New Global.System.Data.DataColumn("issuedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnissuedby)
            Me.columnno = New Global.System.Data.DataColumn("no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_date")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columnperfdef = New Global.System.Data.DataColumn("perfdef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperfdef)
            Me.columnpertdef = New Global.System.Data.DataColumn("pertdef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpertdef)
            Me.columnamtgrtd = New Global.System.Data.DataColumn("amtgrtd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamtgrtd)
            Me.columnaddamt = New Global.System.Data.DataColumn("addamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddamt)
            Me.columndateaddamt = New Global.System.Data.DataColumn("dateaddamt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateaddamt)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columntotavail = New Global.System.Data.DataColumn("totavail", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotavail)
            Me.columnbaldef = New Global.System.Data.DataColumn("baldef", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaldef)
            Me.columnavailment = New Global.System.Data.DataColumn("availment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavailment)
            Me.columntx11 = New Global.System.Data.DataColumn("tx11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx11)
            Me.columninterest11 = New Global.System.Data.DataColumn("interest11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest11)
            Me.columnpenalty11 = New Global.System.Data.DataColumn("penalty11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty11)
            Me.columntx12 = New Global.System.Data.DataColumn("tx12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx12)
            Me.columninterest12 = New Global.System.Data.DataColumn("interest12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest12)
            Me.columnpenalty12 = New Global.System.Data.DataColumn("penalty12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty12)
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columntdate = New Global.System.Data.DataColumn("tdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdate)
            Me.columnusedef = New Global.System.Data.DataColumn("usedef", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusedef)
            Me.columnresno = New Global.System.Data.DataColumn("resno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresno)
            Me.columnresdate = New Global.System.Data.DataColumn("resdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdate)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnret204id.MaxLength = 536870910
            Me.columnissuedby.MaxLength = 536870910
            Me.columnno.MaxLength = 536870910
            Me.columndate.MaxLength = 536870910
            Me.columnperfdef.MaxLength = 536870910
            Me.columnpertdef.MaxLength = 536870910
            Me.columndateaddamt.MaxLength = 536870910
            Me.columnfdate.MaxLength = 536870910
            Me.columntdate.MaxLength = 536870910
            Me.columnresno.MaxLength = 536870910
            Me.columnresdate.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewF204Row() As F204Row
            Return CType(Me.NewRow,F204Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New F204Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(F204Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.F204RowChangedEvent) Is Nothing) Then
                RaiseEvent F204RowChanged(Me, New F204RowChangeEvent(CType(e.Row,F204Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.F204RowChangingEvent) Is Nothing) Then
                RaiseEvent F204RowChanging(Me, New F204RowChangeEvent(CType(e.Row,F204Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.F204RowDeletedEvent) Is Nothing) Then
                RaiseEvent F204RowDeleted(Me, New F204RowChangeEvent(CType(e.Row,F204Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.F204RowDeletingEvent) Is Nothing) Then
                RaiseEvent F204RowDeleting(Me, New F204RowChangeEvent(CType(e.Row,F204Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveF204Row(ByVal row As F204Row)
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
            attribute2.FixedValue = "F204DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class general1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columngid As Global.System.Data.DataColumn
        
        Private columnfromdat As Global.System.Data.DataColumn
        
        Private columntodat As Global.System.Data.DataColumn
        
        Private columnmonthn As Global.System.Data.DataColumn
        
        Private columntaxfno As Global.System.Data.DataColumn
        
        Private columntaxtno As Global.System.Data.DataColumn
        
        Private columnretfno As Global.System.Data.DataColumn
        
        Private columnrettno As Global.System.Data.DataColumn
        
        Private columnno1 As Global.System.Data.DataColumn
        
        Private columnno2 As Global.System.Data.DataColumn
        
        Private columnno3 As Global.System.Data.DataColumn
        
        Private columndatereturn As Global.System.Data.DataColumn
        
        Private columnacknledgeno As Global.System.Data.DataColumn
        
        Private columnplace As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        Private columntotturnover As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "general1"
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
        Public ReadOnly Property gidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngid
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
        Public ReadOnly Property monthnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonthn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxfnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxfno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxtnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxtno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property retfnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnretfno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rettnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrettno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property no1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnno1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property no2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnno2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property no3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnno3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datereturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatereturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acknledgenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacknledgeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property placeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totturnoverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotturnover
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As general1Row
            Get
                Return CType(Me.Rows(index),general1Row)
            End Get
        End Property
        
        Public Event general1RowChanging As general1RowChangeEventHandler
        
        Public Event general1RowChanged As general1RowChangeEventHandler
        
        Public Event general1RowDeleting As general1RowChangeEventHandler
        
        Public Event general1RowDeleted As general1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addgeneral1Row(ByVal row As general1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addgeneral1Row(ByVal assessesid As String, ByVal gid As String, ByVal fromdat As String, ByVal todat As String, ByVal monthn As String, ByVal taxfno As String, ByVal taxtno As String, ByVal retfno As String, ByVal rettno As String, ByVal no1 As String, ByVal no2 As String, ByVal no3 As String, ByVal datereturn As String, ByVal acknledgeno As String, ByVal place As String, ByVal _date As String, ByVal totturnover As Double) As general1Row
            Dim rowgeneral1Row As general1Row = CType(Me.NewRow,general1Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, gid, fromdat, todat, monthn, taxfno, taxtno, retfno, rettno, no1, no2, no3, datereturn, acknledgeno, place, _date, totturnover}
            rowgeneral1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowgeneral1Row)
            Return rowgeneral1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As general1DataTable = CType(MyBase.Clone,general1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New general1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columngid = MyBase.Columns("gid")
            Me.columnfromdat = MyBase.Columns("fromdat")
            Me.columntodat = MyBase.Columns("todat")
            Me.columnmonthn = MyBase.Columns("monthn")
            Me.columntaxfno = MyBase.Columns("taxfno")
            Me.columntaxtno = MyBase.Columns("taxtno")
            Me.columnretfno = MyBase.Columns("retfno")
            Me.columnrettno = MyBase.Columns("rettno")
            Me.columnno1 = MyBase.Columns("no1")
            Me.columnno2 = MyBase.Columns("no2")
            Me.columnno3 = MyBase.Columns("no3")
            Me.columndatereturn = MyBase.Columns("datereturn")
            Me.columnacknledgeno = MyBase.Columns("acknledgeno")
            Me.columnplace = MyBase.Columns("place")
            Me.columndate = MyBase.Columns("date")
            Me.columntotturnover = MyBase.Columns("totturnover")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columngid = New Global.System.Data.DataColumn("gid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngid)
            Me.columnfromdat = New Global.System.Data.DataColumn("fromdat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfromdat)
            Me.columntodat = New Global.System.Data.DataColumn("todat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntodat)
            Me.columnmonthn = New Global.System.Data.DataColumn("monthn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonthn)
            Me.columntaxfno = New Global.System.Data.DataColumn("taxfno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxfno)
            Me.columntaxtno = New Global.System.Data.DataColumn("taxtno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxtno)
            Me.columnretfno = New Global.System.Data.DataColumn("retfno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnretfno)
            Me.columnrettno = New Global.System.Data.DataColumn("rettno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrettno)
            Me.columnno1 = New Global.System.Data.DataColumn("no1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno1)
            Me.columnno2 = New Global.System.Data.DataColumn("no2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno2)
            Me.columnno3 = New Global.System.Data.DataColumn("no3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno3)
            Me.columndatereturn = New Global.System.Data.DataColumn("datereturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatereturn)
            Me.columnacknledgeno = New Global.System.Data.DataColumn("acknledgeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacknledgeno)
            Me.columnplace = New Global.System.Data.DataColumn("place", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplace)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_date")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columntotturnover = New Global.System.Data.DataColumn("totturnover", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotturnover)
            Me.columnassessesid.MaxLength = 536870910
            Me.columngid.MaxLength = 536870910
            Me.columnfromdat.MaxLength = 536870910
            Me.columntodat.MaxLength = 536870910
            Me.columnmonthn.MaxLength = 536870910
            Me.columntaxfno.MaxLength = 536870910
            Me.columntaxtno.MaxLength = 536870910
            Me.columnretfno.MaxLength = 536870910
            Me.columnrettno.MaxLength = 536870910
            Me.columnno1.MaxLength = 536870910
            Me.columnno2.MaxLength = 536870910
            Me.columnno3.MaxLength = 536870910
            Me.columndatereturn.MaxLength = 536870910
            Me.columnacknledgeno.MaxLength = 536870910
            Me.columnplace.MaxLength = 536870910
            Me.columndate.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newgeneral1Row() As general1Row
            Return CType(Me.NewRow,general1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New general1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(general1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.general1RowChangedEvent) Is Nothing) Then
                RaiseEvent general1RowChanged(Me, New general1RowChangeEvent(CType(e.Row,general1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.general1RowChangingEvent) Is Nothing) Then
                RaiseEvent general1RowChanging(Me, New general1RowChangeEvent(CType(e.Row,general1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.general1RowDeletedEvent) Is Nothing) Then
                RaiseEvent general1RowDeleted(Me, New general1RowChangeEvent(CType(e.Row,general1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.general1RowDeletingEvent) Is Nothing) Then
                RaiseEvent general1RowDeleting(Me, New general1RowChangeEvent(CType(e.Row,general1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removegeneral1Row(ByVal row As general1Row)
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
            attribute2.FixedValue = "general1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class godownDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columngodownid As Global.System.Data.DataColumn
        
        Private columnbranchid As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnhsncode As Global.System.Data.DataColumn
        
        Private columnopnbal As Global.System.Data.DataColumn
        
        Private columnintax As Global.System.Data.DataColumn
        
        Private columnouttax As Global.System.Data.DataColumn
        
        Private columnclsbal As Global.System.Data.DataColumn
        
        Private columnapprxval As Global.System.Data.DataColumn
        
        Private columnfromdate As Global.System.Data.DataColumn
        
        Private columntodate As Global.System.Data.DataColumn
        
        Public Event godownRowChanging As godownRowChangeEventHandler
        
        Public Event godownRowChanged As godownRowChangeEventHandler
        
        Public Event godownRowDeleting As godownRowChangeEventHandler
        
        Public Event godownRowDeleted As godownRowChangeEventHandler
        
    End Class
    
End Class
