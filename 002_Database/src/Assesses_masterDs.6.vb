' Two typed tables nested in the Assesses_masterDs DataSet, sale213 and sales, fix their column
' layout and hand out rows that are already cast to their own row classes. For a new table,
' InitClass creates the columns and stores each one in a private field; after Clone or
' deserialization, InitVars binds those fields again by looking the columns up by name. Rows come
' from NewRowFromBuilder, which is why the casts in Item, New...Row and the event overrides hold.
' Each row-event override calls the base event first and then raises a typed event.
' GetTypedTableSchema describes either table for XML serialization, using a temporary
' Assesses_masterDs to supply the schema.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sale213DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column accessors return the cached fields and never look a column up by name, so
        ''' they point at the right column only after InitClass or InitVars has run on this
        ''' instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lost2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlost2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property remainstkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremainstk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleid
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the same value as Rows.Count. Browsable(false) keeps it out of property grids and
        ''' designers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result. An index outside 0 to Count-1 throws from
        ''' the Rows collection, not from here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sale213Row
            Get
                Return CType(Me.Rows(index),sale213Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row that was built beforehand, usually with Newsale213Row. Rows.Add throws if the
        ''' row already belongs to this table or to another one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addsale213Row(ByVal row As sale213Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it already attached. The parameters
        ''' follow the column order created by InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addsale213Row(ByVal Assessesid As String, ByVal _date As String, ByVal soldofday As Double, ByVal lost1 As Double, ByVal lost2 As Double, ByVal remainstk As Double, ByVal total As Double, ByVal fdate As String, ByVal saleid As String) As sale213Row
            Dim rowsale213Row As sale213Row = CType(Me.NewRow,sale213Row)
            ' ItemArray assigns values by position, so this array must match the order in which
            ' InitClass adds the columns. For example, the third argument, soldofday = 5, lands in
            ' the third column. If the columns are reordered, values move into the wrong columns
            ' or fail their type conversion.
            rowsale213Row.ItemArray = New Object() {Assessesid, _date, soldofday, lost1, lost2, remainstk, total, fdate, saleid}
            ' Rows.Add triggers the OnRowChanging and OnRowChanged overrides below with action Add
            ' before the row is returned.
            Me.Rows.Add(rowsale213Row)
            Return rowsale213Row
        End Function
        
        ''' <summary>
        ''' Yields the rows typed as Object. A For Each loop declared with sale213Row works because
        ''' every row comes from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema into a table created by CreateInstance. InitVars then
        ''' points the copy's column fields at the copy's own columns by name, so its accessors do
        ''' not return Nothing or this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sale213DataTable = CType(MyBase.Clone,sale213DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this when it needs an empty table of the same kind, as in Clone.
        ''' Returning sale213DataTable is what lets the CType in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sale213DataTable
        End Function
        
        ''' <summary>
        ''' Columns(name) returns Nothing for a name it does not find, so a column renamed in
        ''' InitClass but not here leaves its field Nothing without any error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAssessesid = MyBase.Columns("Assessesid")
            Me.columndate = MyBase.Columns("date")
            Me.columnsoldofday = MyBase.Columns("soldofday")
            Me.columnlost1 = MyBase.Columns("lost1")
            Me.columnlost2 = MyBase.Columns("lost2")
            Me.columnremainstk = MyBase.Columns("remainstk")
            Me.columntotal = MyBase.Columns("total")
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columnsaleid = MyBase.Columns("saleid")
        End Sub
        
        ''' <summary>
        ''' Creates the nine columns in the order that Addsale213Row depends on. It must run only
        ''' once per table, because adding a second column with an existing name to Columns throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAssessesid = New Global.System.Data.DataColumn("Assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssessesid)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties store _date as the row property name for the column named
            ' date, matching the _date parameter in Addsale213Row. They are metadata only and do
            ' not change how values are stored.
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_date")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columnsoldofday = New Global.System.Data.DataColumn("soldofday", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsoldofday)
            Me.columnlost1 = New Global.System.Data.DataColumn("lost1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlost1)
            Me.columnlost2 = New Global.System.Data.DataColumn("lost2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlost2)
            Me.columnremainstk = New Global.System.Data.DataColumn("remainstk", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremainstk)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columnsaleid = New Global.System.Data.DataColumn("saleid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleid)
            ' The four String columns share one MaxLength limit, and assigning a longer string to
            ' any of them throws. The Double columns get no limit because MaxLength applies only
            ' to text.
            Me.columnAssessesid.MaxLength = 536870910
            Me.columndate.MaxLength = 536870910
            Me.columnfdate.MaxLength = 536870910
            Me.columnsaleid.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's schema but is not yet in Rows. Fill it,
        ''' then pass it to Addsale213Row(row) to attach it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newsale213Row() As sale213Row
            Return CType(Me.NewRow,sale213Row)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every row it makes, including NewRow and rows loaded from data.
        ''' That guarantees every row is a sale213Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sale213Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable which row class to use when it allocates arrays of rows for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sale213Row)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so the untyped RowChanged event fires before the typed one.
        ''' The check on the event field skips creating the event arguments when no handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sale213RowChangedEvent) Is Nothing) Then
                RaiseEvent sale213RowChanged(Me, New sale213RowChangeEvent(CType(e.Row,sale213Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception thrown by a typed Changing handler propagates out of this override, so it
        ''' cancels the change just as a base RowChanging handler would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sale213RowChangingEvent) Is Nothing) Then
                RaiseEvent sale213RowChanging(Me, New sale213RowChangeEvent(CType(e.Row,sale213Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after the row is marked deleted. Handlers then get the row already cast to
        ''' sale213Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sale213RowDeletedEvent) Is Nothing) Then
                RaiseEvent sale213RowDeleted(Me, New sale213RowChangeEvent(CType(e.Row,sale213Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, with the same order as above: the base event
        ''' first, then the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sale213RowDeletingEvent) Is Nothing) Then
                RaiseEvent sale213RowDeleting(Me, New sale213RowChangeEvent(CType(e.Row,sale213Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of only marking it deleted the way
        ''' row.Delete does. A row that is not in this table makes Remove throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removesale213Row(ByVal row As sale213Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns the complex type that XmlSchemaProvider uses for this table. It is a sequence of
        ''' any number of XML Schema elements followed by one required diffgram element, with fixed
        ''' attributes naming the DataSet namespace and this table's class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Assesses_masterDs = New Assesses_masterDs
            ' A new Assesses_masterDs is created only to add its full schema to xs and to read its
            ' Namespace. No rows from this table go into the schema.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows zero or more inline schema
            ' elements. Lax processing validates them only where a matching definition is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, makes exactly one diffgram
            ' element required after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' A fixed value means any instance that carries this attribute must use the DataSet's
            ' own namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' A fixed value identifies which typed table class the serialized content belongs to,
            ' so that the sales table's schema can be told apart.
            attribute2.FixedValue = "sale213DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class salesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each of these fields is set by InitClass for a new table, or by InitVars after Clone or
        ''' deserialization. The accessors below return them directly.
        ''' </summary>
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnsaleid As Global.System.Data.DataColumn
        
        Private columninvno As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnrcno As Global.System.Data.DataColumn
        
        Private columngtotal As Global.System.Data.DataColumn
        
        Private columnmonth As Global.System.Data.DataColumn
        
        Private columncustno As Global.System.Data.DataColumn
        
        Private columngbill As Global.System.Data.DataColumn
        
        Private columngtax As Global.System.Data.DataColumn
        
        Private columnddate As Global.System.Data.DataColumn
        
        Private columnAddTx As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets TableName to sales before building the columns. BeginInit and EndInit wrap
        ''' InitClass so the column setup is handled as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sales"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table. It adds no columns and runs
        ''' neither InitClass nor InitVars, so every column field stays Nothing on this path.
        ''' table.DataSet must be set, or the comparisons below throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet. Settings the source inherits from its DataSet therefore stay
            ' inherited here instead of becoming fixed values.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name: two en-US cultures give equal strings, so nothing is
            ' copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison to the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitClass is not run on this path, so InitVars has to bind the fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The accessors return the cached fields, so they are only as current as the last run of
        ''' InitClass or InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rcnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrcno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property monthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property custnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gbillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngbill
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gtaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ddateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnddate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddTx
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, hidden from property grids by Browsable(false).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access with a cast to salesRow. An out-of-range index throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As salesRow
            Get
                Return CType(Me.Rows(index),salesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed events pass a salesRowChangeEvent holding the row already cast. The On...
        ''' overrides below raise them, each after its base event.
        ''' </summary>
        Public Event salesRowChanging As salesRowChangeEventHandler
        
        Public Event salesRowChanged As salesRowChangeEventHandler
        
        Public Event salesRowDeleting As salesRowChangeEventHandler
        
        Public Event salesRowDeleted As salesRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row made with NewsalesRow. A row already in a table makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsalesRow(ByVal row As salesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The 13 parameters follow the column order of InitClass. custno is an Integer and ddate
        ''' is a Date, while _date and month are plain strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsalesRow(ByVal assessesid As String, ByVal saleid As String, ByVal invno As String, ByVal _date As String, ByVal name As String, ByVal rcno As String, ByVal gtotal As Double, ByVal month As String, ByVal custno As Integer, ByVal gbill As Double, ByVal gtax As Double, ByVal ddate As Date, ByVal AddTx As Double) As salesRow
            Dim rowsalesRow As salesRow = CType(Me.NewRow,salesRow)
            ' Values are placed by position, so the fourth value, _date, goes to the String column
            ' date, and the twelfth, ddate, goes to the Date column ddate. Reordering columns in
            ' InitClass would shift these values.
            rowsalesRow.ItemArray = New Object() {assessesid, saleid, invno, _date, name, rcno, gtotal, month, custno, gbill, gtax, ddate, AddTx}
            ' Adding the row fires salesRowChanging and then salesRowChanged with action Add.
            Me.Rows.Add(rowsalesRow)
            Return rowsalesRow
        End Function
        
        ''' <summary>
        ''' The enumerator returns Object items, and each of them is a salesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The clone's column fields are rebound by InitVars to the clone's own columns. Without
        ''' that step, its accessors would not reflect the copied schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As salesDataTable = CType(MyBase.Clone,salesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by DataTable to create empty copies, so a Clone result can be cast to
        ''' salesDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New salesDataTable
        End Function
        
        ''' <summary>
        ''' A missing name leaves its field Nothing without an error, so these names must stay in
        ''' step with the ones in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnsaleid = MyBase.Columns("saleid")
            Me.columninvno = MyBase.Columns("invno")
            Me.columndate = MyBase.Columns("date")
            Me.columnname = MyBase.Columns("name")
            Me.columnrcno = MyBase.Columns("rcno")
            Me.columngtotal = MyBase.Columns("gtotal")
            Me.columnmonth = MyBase.Columns("month")
            Me.columncustno = MyBase.Columns("custno")
            Me.columngbill = MyBase.Columns("gbill")
            Me.columngtax = MyBase.Columns("gtax")
            Me.columnddate = MyBase.Columns("ddate")
            Me.columnAddTx = MyBase.Columns("AddTx")
        End Sub
        
        ''' <summary>
        ''' Creates the 13 columns in the order AddsalesRow depends on. It runs once per new table,
        ''' because a duplicate column name would make Columns.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnsaleid = New Global.System.Data.DataColumn("saleid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleid)
            Me.columninvno = New Global.System.Data.DataColumn("invno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvno)
            ' date is stored as a String, and ddate further down is stored as a Date. Assigning
            ' text to ddate goes through DataColumn conversion and throws if the text cannot be
            ' parsed.
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Records _date as the row property name for the column date, matching the _date
            ' parameter of AddsalesRow.
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_date")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnrcno = New Global.System.Data.DataColumn("rcno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcno)
            Me.columngtotal = New Global.System.Data.DataColumn("gtotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtotal)
            Me.columnmonth = New Global.System.Data.DataColumn("month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonth)
            Me.columncustno = New Global.System.Data.DataColumn("custno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustno)
            Me.columngbill = New Global.System.Data.DataColumn("gbill", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngbill)
            Me.columngtax = New Global.System.Data.DataColumn("gtax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtax)
            Me.columnddate = New Global.System.Data.DataColumn("ddate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnddate)
            Me.columnAddTx = New Global.System.Data.DataColumn("AddTx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddTx)
            ' Only the seven String columns receive this MaxLength limit, and a longer string
            ' assigned to them throws. The numeric and Date columns are left without a limit.
            Me.columnassessesid.MaxLength = 536870910
            Me.columnsaleid.MaxLength = 536870910
            Me.columninvno.MaxLength = 536870910
            Me.columndate.MaxLength = 536870910
            Me.columnname.MaxLength = 536870910
            Me.columnrcno.MaxLength = 536870910
            Me.columnmonth.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Gives a detached salesRow with this schema. It joins Rows only through AddsalesRow(row).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsalesRow() As salesRow
            Return CType(Me.NewRow,salesRow)
        End Function
        
        ''' <summary>
        ''' Every row the table creates, from NewRow or from loaded data, goes through here, which
        ''' keeps the salesRow casts valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New salesRow(builder)
        End Function
        
        ''' <summary>
        ''' Names salesRow as the row class for arrays of rows that DataTable allocates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(salesRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged event runs first. The typed event is raised only when a handler is
        ''' attached, which avoids creating unused arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.salesRowChangedEvent) Is Nothing) Then
                RaiseEvent salesRowChanged(Me, New salesRowChangeEvent(CType(e.Row,salesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception thrown by a handler here cancels the pending change, as it would with the
        ''' base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.salesRowChangingEvent) Is Nothing) Then
                RaiseEvent salesRowChanging(Me, New salesRowChangeEvent(CType(e.Row,salesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The typed event raised after deletion carries the row cast to salesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.salesRowDeletedEvent) Is Nothing) Then
                RaiseEvent salesRowDeleted(Me, New salesRowChangeEvent(CType(e.Row,salesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, in the same base-then-typed order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.salesRowDeletingEvent) Is Nothing) Then
                RaiseEvent salesRowDeleting(Me, New salesRowChangeEvent(CType(e.Row,salesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row immediately, unlike Delete, which only marks it. A row from another
        ''' table makes Remove throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesalesRow(ByVal row As salesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the same XML schema type as the sale213 version. Only the fixed tableTypeName
        ''' value differs, naming salesDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Assesses_masterDs = New Assesses_masterDs
            ' A new DataSet supplies the whole schema to xs on each call. The schema does not
            ' depend on this table's rows.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, and it comes after the optional XML Schema
            ' elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "salesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
