' Defines typed DataTable classes nested in the Assesses_masterDs DataSet, each of which keeps
' DataColumn references in fields and returns them through read-only *Column properties. The
' parameterless constructor of each table sets the table name and then builds its columns inside
' BeginInit/EndInit. The serialization constructor re-binds those fields by column name through
' InitVars, and ContStoverDataTable.Clone does the same. ContStoverDataTable creates its rows as
' ContStoverRow through NewRowFromBuilder and raises the base row-change notifications again as
' typed events that carry that row. Its GetTypedTableSchema builds an XML schema type that refers
' to the whole dataset's schema.
Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContStoverDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references, shared by the *Column properties, AddContStoverRow's value
        ''' order and the row type. InitClass sets them when the table is built from scratch, and
        ''' InitVars sets them after deserialization or cloning; until then each is Nothing.
        ''' </summary>
        Private columnRefId As Global.System.Data.DataColumn
        
        Private columnContId As Global.System.Data.DataColumn
        
        Private columnInvDt As Global.System.Data.DataColumn
        
        Private columnInvNo As Global.System.Data.DataColumn
        
        Private columnContNm As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Amt holds a Double, while the two id columns hold Decimal, so any amount read from this
        ''' column carries binary floating-point rounding.
        ''' </summary>
        Private columnAmt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty ContStover table with its six columns already defined, ready for rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Sets the name before the columns are created; a containing DataSet looks up a table
            ' by this name, and it is used as the element name in the table's XML.
            Me.TableName = "ContStover"
            ' BeginInit/EndInit bracket column creation so that the DataTable defers its
            ' initialization-dependent work until every column exists.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table that must belong to a DataSet: table.DataSet is
        ''' dereferenced, so a standalone table raises NullReferenceException. This constructor adds
        ''' no columns and does not call InitVars, so the column fields stay Nothing until InitVars
        ''' runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's. Otherwise this table keeps following the dataset's values and does not
            ' pin a copy of them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compares locales by their string form (the culture name), so two distinct
            ' CultureInfo objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, with no comparison against the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns and rows from the serialized data, so only
        ''' InitVars is needed to bind the fields. Calling InitClass here would add columns with
        ''' names that already exist and throw a DuplicateNameException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field as it stands, so it yields Nothing on a
        ''' table created by the Friend constructor before InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count, including rows marked Deleted that have not yet been accepted.
        ''' Browsable(false) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast always succeeds because NewRowFromBuilder creates every row as ContStoverRow.
        ''' An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContStoverRow
            Get
                Return CType(Me.Rows(index),ContStoverRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each typed event is raised from the matching On* override, after the base class has
        ''' raised its untyped DataTable event.
        ''' </summary>
        Public Event ContStoverRowChanging As ContStoverRowChangeEventHandler
        
        Public Event ContStoverRowChanged As ContStoverRowChangeEventHandler
        
        Public Event ContStoverRowDeleting As ContStoverRowChangeEventHandler
        
        Public Event ContStoverRowDeleted As ContStoverRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewContStoverRow and must be detached. Adding a row
        ''' that already belongs to a table throws an ArgumentException from Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContStoverRow(ByVal row As ContStoverRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills a new row by position. For example, AddContStoverRow(1D, 5D, d, "I7", "X", 250.0)
        ''' puts 1 in RefId, 5 in ContId, d in InvDt, "I7" in InvNo, "X" in ContNm and 250.0 in Amt,
        ''' then adds the row and returns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContStoverRow(ByVal RefId As Decimal, ByVal ContId As Decimal, ByVal InvDt As Date, ByVal InvNo As String, ByVal ContNm As String, ByVal Amt As Double) As ContStoverRow
            Dim rowContStoverRow As ContStoverRow = CType(Me.NewRow,ContStoverRow)
            ' ItemArray assigns by column ordinal, so this array must stay in the order InitClass
            ' adds the columns. Reordering either one alone would put values into the wrong
            ' columns or fail the type conversion.
            rowContStoverRow.ItemArray = New Object() {RefId, ContId, InvDt, InvNo, ContNm, Amt}
            Me.Rows.Add(rowContStoverRow)
            Return rowContStoverRow
        End Function
        
        ''' <summary>
        ''' Lets For Each run directly over the table. Items come from Rows and are typed as Object,
        ''' so callers cast each one to ContStoverRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the data, and it builds the new table through
        ''' CreateInstance, which is why the cast to ContStoverDataTable succeeds. InitVars then
        ''' points the clone's fields at the columns the clone actually holds, matched by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContStoverDataTable = CType(MyBase.Clone,ContStoverDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a new table of the same kind (in Clone, for
        ''' example), so the result keeps this typed class and does not fall back to a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContStoverDataTable
        End Function
        
        ''' <summary>
        ''' Binds each field by column name. A name missing from Columns leaves that field as
        ''' Nothing, and the mistake shows up only when the matching property or row accessor is
        ''' used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRefId = MyBase.Columns("RefId")
            Me.columnContId = MyBase.Columns("ContId")
            Me.columnInvDt = MyBase.Columns("InvDt")
            Me.columnInvNo = MyBase.Columns("InvNo")
            Me.columnContNm = MyBase.Columns("ContNm")
            Me.columnAmt = MyBase.Columns("Amt")
        End Sub
        
        ''' <summary>
        ''' Called only from the public constructor, between BeginInit and EndInit. Adding columns
        ''' to a table that already has them would throw on the duplicate names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element of the row's XML
            ' element. No AllowDBNull, Unique or key settings are applied, so the DataTable
            ' defaults (nullable, no constraints) hold.
            Me.columnRefId = New Global.System.Data.DataColumn("RefId", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefId)
            Me.columnContId = New Global.System.Data.DataColumn("ContId", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContId)
            Me.columnInvDt = New Global.System.Data.DataColumn("InvDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvDt)
            Me.columnInvNo = New Global.System.Data.DataColumn("InvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvNo)
            Me.columnContNm = New Global.System.Data.DataColumn("ContNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContNm)
            Me.columnAmt = New Global.System.Data.DataColumn("Amt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmt)
            ' Caps the length of InvNo and ContNm values at this number. The Decimal, Date and
            ' Double columns have no length cap.
            Me.columnInvNo.MaxLength = 536870910
            Me.columnContNm.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that already has this table's schema. It joins the table only
        ''' once AddContStoverRow(row) is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContStoverRow() As ContStoverRow
            Return CType(Me.NewRow,ContStoverRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this to create every row, which is what makes each ContStoverRow cast in
        ''' this class valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContStoverRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports ContStoverRow as the row type to the base DataTable, which uses it when it
        ''' creates typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContStoverRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so the untyped RowChanged handlers run before
        ''' ContStoverRowChanged, and e.Action (Add, Change, Commit and so on) is passed through
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ContStoverRowChanged(Me, New ContStoverRowChangeEvent(CType(e.Row,ContStoverRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' If a base RowChanging handler throws to veto the change, the exception leaves this
        ''' method and ContStoverRowChanging is not raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ContStoverRowChanging(Me, New ContStoverRowChangeEvent(CType(e.Row,ContStoverRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a deletion. The row passed in is in the Deleted state, so reading its
        ''' current values throws a DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ContStoverRowDeleted(Me, New ContStoverRowChangeEvent(CType(e.Row,ContStoverRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, so handlers can still read the row's current
        ''' values here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ContStoverRowDeleting(Me, New ContStoverRowChangeEvent(CType(e.Row,ContStoverRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so the row leaves the table
        ''' with no Deleted state and a data adapter update will not send a delete for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContStoverRow(ByVal row As ContStoverRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes the table to XmlSerializer as a complex type. The type is a sequence of any
        ''' elements from the XML Schema namespace (zero or more) and from the diffgram namespace
        ''' (at least one), plus two fixed attributes. Each call creates a whole new
        ''' Assesses_masterDs just to read its schema and namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Assesses_masterDs = New Assesses_masterDs
            ' Adds the full dataset schema to the caller's schema set, so the tableTypeName
            ' attribute and the diffgram content can be resolved against it.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means the inline schema elements may be
            ' absent or repeated without limit.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element,
            ' which carries the row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed value ties any serialized instance to the dataset's namespace; XML that
            ' gives a different namespace attribute does not match this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' Names the concrete table class so that the schema set identifies which typed table
            ' inside the dataset this type stands for.
            attribute2.FixedValue = "ContStoverDataTable"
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
    Partial Public Class CSTApplDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds an empty CSTAppl table and defines its columns inside BeginInit/EndInit,
        ''' following the same order of steps as ContStoverDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass. The DataSet and the XML serialization both
            ' identify this table by this name.
            Me.TableName = "CSTAppl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table in the owning DataSet; as with ContStover,
        ''' table.DataSet must not be Nothing. No columns are added and the column fields are not
        ''' bound here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only settings that differ from the dataset's are copied onto this table; the rest
            ' keep following the dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization path: the base constructor restores the columns, and InitVars re-binds
        ''' every field by name instead of creating the columns again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Every CSTAppl column property returns its cached field unchanged, so a field that
        ''' InitClass or InitVars has not bound comes back as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOAdd
            End Get
        End Property
        
        ''' <summary>
        ''' God1 to God3, Brch1 to Brch3 and Bus1 to Bus5 are separate columns, each with its own
        ''' accessor. Nothing in these properties links the numbered columns to one another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property God1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGod1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property God2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGod2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property God3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGod3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brch1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrch1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brch2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrch2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brch3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrch3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bus1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBus1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bus2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBus2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bus3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBus3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bus4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBus4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bus5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBus5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reg1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReg1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Law1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaw1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reg2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReg2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Law2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaw2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemberofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLang
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScriptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScript
            End Get
        End Property
        
        ''' <summary>
        ''' BusStart and FirstSale are separate columns; these accessors apply no ordering or check
        ''' between their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstSaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstSale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YrTyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYrTy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcTyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTy
            End Get
        End Property
        
        ''' <summary>
        ''' AcFrom and AcTo are separate columns; these accessors apply no range check between them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Resale1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnResale1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Resale2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnResale2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mfg1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMfg1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mfg2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMfg2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMine1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMine2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenDist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenDist1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenDist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenDist2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pckng1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPckng1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pckng2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPckng2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InForm1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInForm1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InForm2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInForm2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InForm3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInForm3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApplFullNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplFullNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RelStColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelSt
            End Get
        End Property
        
        ''' <summary>
        ''' ApplDt, ApplNm and the Bname, Add and AppDes accessors that follow each expose a
        ''' distinct column. Renaming a column breaks the by-name lookup in InitVars for that
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApplDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApplNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppDesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppDes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtOrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OfficerNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfficerNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OfficerDesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfficerDes
            End Get
        End Property
        
        ''' <summary>
        ''' Prdfrom and Prdto are separate columns; these accessors apply no ordering between them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrdfromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrdfrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrdtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrdto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTAmt
            End Get
        End Property
        
        ''' <summary>
        ''' The PnlSec, PnlAct and PnlAmt columns come in two numbered sets. These accessors compute
        ''' nothing from them, and Tot below is a plain column in this code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PnlSec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPnlSec1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PnlAct1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPnlAct1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PnlAmt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPnlAmt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PnlSec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPnlSec2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PnlAct2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPnlAct2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PnlAmt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPnlAmt2
            End Get
        End Property
        
        ''' <summary>
        ''' Tot is exposed as a plain column. These accessors neither compute it nor check it
        ''' against CSTAmt or the penalty amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApDesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApDes
            End Get
        End Property
        
        ''' <summary>
        ''' OwnNm, OwnCertNo, OwnDist, OwnPO and OwnCity are independent columns, each reached
        ''' through its own cached field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnCertNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnCertNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnDist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnPO
            End Get
        End Property
        
        ''' <summary>
        ''' OwnCity is the last column accessor for CSTAppl; like the others, it depends on
        ''' InitClass or InitVars having bound its field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnCity
            End Get
        End Property
        
    End Class
    
End Class
