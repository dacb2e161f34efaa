' Defines typed ADO.NET tables inside SetupDs: the end of mailinfoDataTable, all of
' pagesetupDataTable, and the constructors, column accessors, events and single-row add of
' setpathDataTable. A table created with New gets its columns from InitClass. One restored from
' serialization or made by Clone gets its column fields rebound from the existing Columns by
' InitVars, and the typed column properties just return those cached fields. Rows come from
' NewRow, which calls NewRowFromBuilder, so each row is the typed row class; the index property
' and the OnRow overrides rely on that when they cast rows and re-raise base events as typed
' events. Each GetTypedTableSchema adds the full SetupDs schema to the caller's schema set and
' returns a small wrapper type naming the table class.
Option Strict Off
Option Explicit On

Partial Public Class SetupDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class mailinfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the XML schema type for mailinfoDataTable. It creates a fresh SetupDs only to add
        ''' that dataset's whole schema to xs. It then returns a complex type whose sequence takes
        ''' any number of XML Schema elements followed by one diffgram element, both validated
        ''' laxly, plus two fixed attributes that bind the type to the dataset namespace and to this
        ''' table's type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new SetupDs is built on every call; its GetSchemaSerializable result goes into xs
            ' and its Namespace becomes the fixed value of the namespace attribute, so the wrapper
            ' and the added schema always agree.
            Dim ds As SetupDs = New SetupDs()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this wildcard optional and
            ' effectively unbounded, so the inline schema part may be absent or repeated.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the particle's default MaxOccurs of 1 means exactly one
            ' diffgram-namespace element is expected after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This fixed string must equal the class name; renaming mailinfoDataTable without
            ' changing it leaves the schema naming a type that no longer exists.
            attribute2.FixedValue = "mailinfoDataTable"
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
    Public Class pagesetupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The six column fields are set by InitClass for a new table and by InitVars after
        ''' deserialization or Clone; the column properties below return them directly, so they are
        ''' Nothing until one of those has run.
        ''' </summary>
        Private columnlineinch As Global.System.Data.DataColumn
        
        Private columnpagelen As Global.System.Data.DataColumn
        
        Private columntop As Global.System.Data.DataColumn
        
        Private columnleft As Global.System.Data.DataColumn
        
        Private columnbreak As Global.System.Data.DataColumn
        
        Private columnexport As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass. BeginInit and EndInit bracket the column setup
        ''' so the columns are added while the table is in initialization mode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pagesetup"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, usually one held by a dataset.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' DataSet's values, so settings inherited from the dataset keep following it.
        ''' table.DataSet must not be Nothing, since it is read directly. This constructor adds no
        ''' columns and sets no column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string rather than by reference, so two
            ' equal CultureInfo instances count as the same.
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
        ''' The base constructor restores the columns and rows from the serialized data; InitVars
        ''' then looks the columns up by name to refill the typed fields, which InitClass would
        ''' otherwise have set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lineinchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlineinch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pagelenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpagelen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property topColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property leftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexport
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, so deleted rows that are still in the collection are counted;
        ''' Browsable(false) keeps it out of property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at index to pagesetupRow; the cast holds because NewRowFromBuilder makes
        ''' every row of this table a pagesetupRow. An index outside 0 to Count-1 throws from the
        ''' Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As pagesetupRow
            Get
                Return CType(Me.Rows(index),pagesetupRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only from the OnRow overrides further down, each after
        ''' the matching base DataTable event, and carry the same row and DataRowAction.
        ''' </summary>
        Public Event pagesetupRowChanging As pagesetupRowChangeEventHandler
        
        Public Event pagesetupRowChanged As pagesetupRowChangeEventHandler
        
        Public Event pagesetupRowDeleting As pagesetupRowChangeEventHandler
        
        Public Event pagesetupRowDeleted As pagesetupRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewpagesetupRow; DataRowCollection.Add rejects a row that already
        ''' belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddpagesetupRow(ByVal row As pagesetupRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one step. The ItemArray order must match the column
        ''' order built in InitClass: lineinch, pagelen, top, left, break, export. For example,
        ''' AddpagesetupRow(6, 66, 2, 5, "Y", "N") stores 6 in lineinch, 66 in pagelen, 2 in top and
        ''' 5 in left, with "Y" in break and "N" in export. The row is attached at once and returned
        ''' to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddpagesetupRow(ByVal lineinch As Integer, ByVal pagelen As Integer, ByVal top As Integer, ByVal left As Integer, ByVal break As String, ByVal export As String) As pagesetupRow
            Dim rowpagesetupRow As pagesetupRow = CType(Me.NewRow,pagesetupRow)
            rowpagesetupRow.ItemArray = New Object() {lineinch, pagelen, top, left, break, export}
            Me.Rows.Add(rowpagesetupRow)
            Return rowpagesetupRow
        End Function
        
        ''' <summary>
        ''' Hands back the Rows enumerator, so a For Each over the table yields DataRow objects
        ''' typed as Object; callers cast them to pagesetupRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Base Clone copies the schema into an instance from CreateInstance; InitVars then rebinds
        ''' the fields by column name so every typed column property on the clone refers to the
        ''' clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pagesetupDataTable = CType(MyBase.Clone,pagesetupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by base DataTable operations such as Clone and Copy so that their result is a
        ''' pagesetupDataTable and not a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pagesetupDataTable
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing Columns collection. A name that is not
        ''' present leaves that field Nothing, so a column name must match in InitClass, here and in
        ''' any serialized schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnlineinch = MyBase.Columns("lineinch")
            Me.columnpagelen = MyBase.Columns("pagelen")
            Me.columntop = MyBase.Columns("top")
            Me.columnleft = MyBase.Columns("left")
            Me.columnbreak = MyBase.Columns("break")
            Me.columnexport = MyBase.Columns("export")
        End Sub
        
        ''' <summary>
        ''' Defines the schema in a fixed order: four Integer columns (lineinch, pagelen, top,
        ''' left), then two String columns (break, export), all mapped as XML elements with no
        ''' expression. That order is the ItemArray order used by the value overload of
        ''' AddpagesetupRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnlineinch = New Global.System.Data.DataColumn("lineinch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlineinch)
            Me.columnpagelen = New Global.System.Data.DataColumn("pagelen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpagelen)
            Me.columntop = New Global.System.Data.DataColumn("top", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntop)
            Me.columnleft = New Global.System.Data.DataColumn("left", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleft)
            Me.columnbreak = New Global.System.Data.DataColumn("break", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreak)
            Me.columnexport = New Global.System.Data.DataColumn("export", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexport)
            ' Only the two String columns get a MaxLength; assigning a longer string to break or
            ' export is rejected by the column.
            Me.columnbreak.MaxLength = 536870910
            Me.columnexport.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's columns; it is not in Rows until it is passed
        ''' to AddpagesetupRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewpagesetupRow() As pagesetupRow
            Return CType(Me.NewRow,pagesetupRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow and when rows are loaded. Returning pagesetupRow here is what makes the
        ''' casts in Item and the OnRow overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pagesetupRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use, for example when it builds arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pagesetupRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so plain RowChanged handlers run before pagesetupRowChanged;
        ''' the typed event gets the same row, cast to pagesetupRow, and the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pagesetupRowChanged(Me, New pagesetupRowChangeEvent(CType(e.Row,pagesetupRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' RowChanging fires before the change is accepted; the base handlers run first, then
        ''' pagesetupRowChanging with the cast row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pagesetupRowChanging(Me, New pagesetupRowChangeEvent(CType(e.Row,pagesetupRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Base RowDeleted handlers run first, then pagesetupRowDeleted with the row cast to
        ''' pagesetupRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pagesetupRowDeleted(Me, New pagesetupRowChangeEvent(CType(e.Row,pagesetupRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the deletion takes effect; pagesetupRowDeleting follows the base
        ''' RowDeleting handlers and carries the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pagesetupRowDeleting(Me, New pagesetupRowChangeEvent(CType(e.Row,pagesetupRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection completely rather than marking it
        ''' Deleted, so no deleted row is left for a later change-tracking pass to find.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovepagesetupRow(ByVal row As pagesetupRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The XmlSchemaProviderAttribute on pagesetupDataTable names this method. It works exactly
        ''' like the mailinfo version: it registers the full SetupDs schema in xs and returns a
        ''' wrapper that has an unbounded lax XML Schema wildcard, one lax diffgram element and
        ''' fixed namespace and tableTypeName attributes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SetupDs = New SetupDs()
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
            ' Must stay equal to the class name pagesetupDataTable, because the tableTypeName
            ' attribute identifies the table type.
            attribute2.FixedValue = "pagesetupDataTable"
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
    Partial Public Class setpathDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the table name to "setpath", then runs InitClass inside BeginInit and EndInit so
        ''' the columns are created in initialization mode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "setpath"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies TableName, Prefix and MinimumCapacity from table. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from table.DataSet, which therefore must not
        ''' be Nothing. No columns are added here.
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
        ''' Restores the table from serialized data through the base constructor, then calls
        ''' InitVars to set the typed column fields from the restored Columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property here and below returns its cached field with no lookup, so the
        ''' value is only meaningful after the table has been constructed or cloned and its fields
        ''' have been set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExplorerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExplorer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoftwareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoftware
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LetterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilemanagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilemanager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property defprinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndefprinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dlengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndlength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dleftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndleft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dpcharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndpchar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wprinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwprinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wlengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwlength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wtopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwtop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wleftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwleft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptn
            End Get
        End Property
        
        ''' <summary>
        ''' The month-named column properties, like the range-named ones from AprJundateColumn on,
        ''' only return the matching cached field and hold no logic of their own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JandateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJandate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FebdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFebdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MardateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMardate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AprdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAprdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaydateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaydate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JundateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJundate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JuldateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuldate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AugdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAugdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SepdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSepdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OctdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOctdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NovdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNovdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DecdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AprJundateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAprJundate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JulSepdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJulSepdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OctDecdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOctDecdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JanMardateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJanMardate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailaddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailadd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property servnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackuppathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackuppath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExlPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExlPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExcelPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExcelPath
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every DataRow in Rows, including rows marked Deleted but not yet removed; hidden
        ''' from designers by Browsable(false).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts Rows(index) to setpathRow; an out-of-range index throws from the Rows collection,
        ''' and the cast depends on every row being a setpathRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As setpathRow
            Get
                Return CType(Me.Rows(index),setpathRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, declared with setpathRowChangeEventHandler so
        ''' handlers receive a setpathRow.
        ''' </summary>
        Public Event setpathRowChanging As setpathRowChangeEventHandler
        
        Public Event setpathRowChanged As setpathRowChangeEventHandler
        
        Public Event setpathRowDeleting As setpathRowChangeEventHandler
        
        Public Event setpathRowDeleted As setpathRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a setpathRow created for this table; DataRowCollection.Add throws if the row is
        ''' already in a table or breaks a constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsetpathRow(ByVal row As setpathRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
