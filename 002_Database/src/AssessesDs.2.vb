' Defines strongly typed tables nested in the AssessesDs DataSet: one with three string columns,
' one pairing two Double columns with two string columns, and a third that exposes eight column
' properties and typed row events. Each table builds its columns in InitClass when it is
' constructed directly, and rebinds its cached column fields by name in InitVars after cloning or
' deserialization, so the typed column properties always point at the table's own DataColumn
' objects. Rows are created through the base NewRow, which calls NewRowFromBuilder, so rows come
' back as the table's typed row class. Base row notifications are re-raised as typed events, and
' GetTypedTableSchema describes each table to XML serialization.
Option Strict Off
Option Explicit On

Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Table of three string columns, cond, colname and val, whose rows are setquaryRow objects.
    ''' The XmlSchemaProvider attribute makes XML serialization call GetTypedTableSchema instead of
    ''' inferring a schema from the members.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class setquaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references. They are set by InitClass on direct construction and by
        ''' InitVars otherwise, and stay Nothing until one of them runs.
        ''' </summary>
        Private columncond As Global.System.Data.DataColumn
        
        Private columncolname As Global.System.Data.DataColumn
        
        Private columnval As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket column creation so the table finishes initializing once,
        ''' after all three columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "setquary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a typed shell from an untyped table, copying only the case sensitivity, locale
        ''' and namespace that differ from the owning DataSet, so matching settings keep following
        ''' the DataSet. table.DataSet must not be Nothing, or the comparisons throw. Columns are
        ''' not copied here, and the column fields stay Nothing until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString, not by object
            ' identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' binds the fields to them. Without this call the column properties would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property condColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncond
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count. Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the stored row to the typed row. An index outside 0 to Count - 1 throws from the
        ''' Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As setquaryRow
            Get
                Return CType(Me.Rows(index),setquaryRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised from the OnRow overrides below, after the base DataTable
        ''' events have fired.
        ''' </summary>
        Public Event setquaryRowChanging As setquaryRowChangeEventHandler
        
        Public Event setquaryRowChanged As setquaryRowChangeEventHandler
        
        Public Event setquaryRowDeleting As setquaryRowChangeEventHandler
        
        Public Event setquaryRowDeleted As setquaryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsetquaryRow(ByVal row As setquaryRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are assigned positionally through ItemArray, so their order must match the column
        ''' order set up in InitClass. For example, ("a", "b", "c") puts "a" in cond, "b" in colname
        ''' and "c" in val. The row is added to the table before it is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsetquaryRow(ByVal cond As String, ByVal colname As String, ByVal val As String) As setquaryRow
            Dim rowsetquaryRow As setquaryRow = CType(Me.NewRow,setquaryRow)
            Dim columnValuesArray() As Object = New Object() {cond, colname, val}
            rowsetquaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsetquaryRow)
            Return rowsetquaryRow
        End Function
        
        ''' <summary>
        ''' Lets For Each walk the rows in collection order. Each item comes back typed as Object,
        ''' so callers cast to setquaryRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained through CreateInstance.
        ''' InitVars then re-reads the columns by name, so the clone's cached fields refer to its
        ''' own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As setquaryDataTable = CType(MyBase.Clone,setquaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New setquaryDataTable
        End Function
        
        ''' <summary>
        ''' Looks columns up by name. A name that is absent leaves the matching field Nothing, so
        ''' renaming a column in InitClass requires the same change here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncond = MyBase.Columns("cond")
            Me.columncolname = MyBase.Columns("colname")
            Me.columnval = MyBase.Columns("val")
        End Sub
        
        ''' <summary>
        ''' The order of the Columns.Add calls fixes the ordinal positions that AddsetquaryRow
        ''' relies on when it fills ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncond = New Global.System.Data.DataColumn("cond", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncond)
            Me.columncolname = New Global.System.Data.DataColumn("colname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolname)
            Me.columnval = New Global.System.Data.DataColumn("val", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval)
            ' Assigning a longer string to any of these columns makes the DataRow throw instead of
            ' storing it.
            Me.columncond.MaxLength = 536870910
            Me.columncolname.MaxLength = 536870910
            Me.columnval.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that carries the table's schema. It joins the table only when
        ''' passed to AddsetquaryRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsetquaryRow() As setquaryRow
            Return CType(Me.NewRow,setquaryRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this factory, which is why the casts to setquaryRow elsewhere in
        ''' the class hold for rows this table creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New setquaryRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type to use when it builds row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(setquaryRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers are notified before typed
        ''' ones. The event field is checked for Nothing to skip allocating the wrapper when no one
        ''' is listening.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.setquaryRowChangedEvent) Is Nothing) Then
                RaiseEvent setquaryRowChanged(Me, New setquaryRowChangeEvent(CType(e.Row,setquaryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed, carrying the same DataRowAction the base event
        ''' reported.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.setquaryRowChangingEvent) Is Nothing) Then
                RaiseEvent setquaryRowChanging(Me, New setquaryRowChangeEvent(CType(e.Row,setquaryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been deleted, with the typed row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.setquaryRowDeletedEvent) Is Nothing) Then
                RaiseEvent setquaryRowDeleted(Me, New setquaryRowChangeEvent(CType(e.Row,setquaryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a row is deleted, using the same base-first ordering as the other
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.setquaryRowDeletingEvent) Is Nothing) Then
                RaiseEvent setquaryRowDeleting(Me, New setquaryRowChangeEvent(CType(e.Row,setquaryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the collection entirely, unlike DataRow.Delete, which leaves the
        ''' row in place marked as Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesetquaryRow(ByVal row As setquaryRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Adds the full AssessesDs schema to xs, then returns a complex type whose sequence has
        ''' two parts: any number of XML Schema elements, followed by one required diffgram element,
        ''' both validated laxly. Two fixed attributes carry the DataSet namespace and this table's
        ''' type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AssessesDs = New AssessesDs
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how an unbounded occurrence count is expressed on XmlSchemaAny.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram block mandatory, while the schema block before it may
            ' be absent.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The namespace value is read from a freshly built AssessesDs, so it always matches
            ' the DataSet's declared namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "setquaryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Table pairing the Double columns Repid and colsize with the string columns fldname and
    ''' header. Its rows are StoreDetRow objects, and it is built and rebound in the same way as
    ''' setquaryDataTable.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class StoreDetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references, filled by InitClass or InitVars and read through the column
        ''' properties below.
        ''' </summary>
        Private columnRepid As Global.System.Data.DataColumn
        
        Private columnfldname As Global.System.Data.DataColumn
        
        Private columncolsize As Global.System.Data.DataColumn
        
        Private columnheader As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the four columns between BeginInit and EndInit under the table name StoreDet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StoreDet"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the case sensitivity, locale and namespace that differ from the source's
        ''' DataSet. The source table must belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Restores the columns from serialized data, then rebinds the cached fields through
        ''' InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RepidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fldnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfldname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property headerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader
            End Get
        End Property
        
        ''' <summary>
        ''' Row count, kept hidden from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access by position. An out-of-range index throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As StoreDetRow
            Get
                Return CType(Me.Rows(index),StoreDetRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by the OnRow overrides below after the base events.
        ''' </summary>
        Public Event StoreDetRowChanging As StoreDetRowChangeEventHandler
        
        Public Event StoreDetRowChanged As StoreDetRowChangeEventHandler
        
        Public Event StoreDetRowDeleting As StoreDetRowChangeEventHandler
        
        Public Event StoreDetRowDeleted As StoreDetRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStoreDetRow(ByVal row As StoreDetRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills Repid, fldname, colsize and header in that order through ItemArray. For example,
        ''' (3, "Qty", 12.5, "Quantity") stores 3.0 in Repid and 12.5 in colsize.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStoreDetRow(ByVal Repid As Double, ByVal fldname As String, ByVal colsize As Double, ByVal header As String) As StoreDetRow
            Dim rowStoreDetRow As StoreDetRow = CType(Me.NewRow,StoreDetRow)
            Dim columnValuesArray() As Object = New Object() {Repid, fldname, colsize, header}
            rowStoreDetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStoreDetRow)
            Return rowStoreDetRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base Clone, InitVars points the clone's fields at the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StoreDetDataTable = CType(MyBase.Clone,StoreDetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StoreDetDataTable
        End Function
        
        ''' <summary>
        ''' Name lookups must match the names used in InitClass, or the fields and column properties
        ''' become Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRepid = MyBase.Columns("Repid")
            Me.columnfldname = MyBase.Columns("fldname")
            Me.columncolsize = MyBase.Columns("colsize")
            Me.columnheader = MyBase.Columns("header")
        End Sub
        
        ''' <summary>
        ''' MaxLength is set only on the two String columns, since it applies to string data. The
        ''' two Double columns accept any Double value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRepid = New Global.System.Data.DataColumn("Repid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepid)
            Me.columnfldname = New Global.System.Data.DataColumn("fldname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfldname)
            Me.columncolsize = New Global.System.Data.DataColumn("colsize", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolsize)
            Me.columnheader = New Global.System.Data.DataColumn("header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader)
            Me.columnfldname.MaxLength = 536870910
            Me.columnheader.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that must be added with AddStoreDetRow before it belongs to
        ''' the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewStoreDetRow() As StoreDetRow
            Return CType(Me.NewRow,StoreDetRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow, so rows this table creates are StoreDetRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StoreDetRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StoreDetRow)
        End Function
        
        ''' <summary>
        ''' Base handler first, then the typed event, but only when it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.StoreDetRowChangedEvent) Is Nothing) Then
                RaiseEvent StoreDetRowChanged(Me, New StoreDetRowChangeEvent(CType(e.Row,StoreDetRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed notification before a change is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.StoreDetRowChangingEvent) Is Nothing) Then
                RaiseEvent StoreDetRowChanging(Me, New StoreDetRowChangeEvent(CType(e.Row,StoreDetRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed notification after a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.StoreDetRowDeletedEvent) Is Nothing) Then
                RaiseEvent StoreDetRowDeleted(Me, New StoreDetRowChangeEvent(CType(e.Row,StoreDetRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed notification before a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.StoreDetRowDeletingEvent) Is Nothing) Then
                RaiseEvent StoreDetRowDeleting(Me, New StoreDetRowChangeEvent(CType(e.Row,StoreDetRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveStoreDetRow(ByVal row As StoreDetRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema shape as the setquaryDataTable version, with tableTypeName fixed to
        ''' StoreDetDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AssessesDs = New AssessesDs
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
            attribute2.FixedValue = "StoreDetDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class StoreRepDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the table name StoreRep and runs InitClass between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StoreRep"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the source's settings only where they differ from its DataSet, which must not be
        ''' Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' The deserialization path relies on InitVars to rebind the column fields that the
        ''' properties below return.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field as is, so it is Nothing until the fields
        ''' have been bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RepidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RepNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property genbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngenby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gendateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngendate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property flagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pagelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpagel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property landColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnland
            End Get
        End Property
        
        ''' <summary>
        ''' Row count, hidden from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row by position, casting the stored DataRow to StoreRepRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As StoreRepRow
            Get
                Return CType(Me.Rows(index),StoreRepRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events that pass StoreRepRow instances to StoreRepRowChangeEventHandler
        ''' subscribers.
        ''' </summary>
        Public Event StoreRepRowChanging As StoreRepRowChangeEventHandler
        
        Public Event StoreRepRowChanged As StoreRepRowChangeEventHandler
        
    End Class
    
End Class
