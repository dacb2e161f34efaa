' Defines two typed DataTable classes nested in the Assesses_masterDs DataSet: godownDataTable,
' with twelve String and Double columns, and infoDataTable, with seven String columns. A freshly
' constructed table builds its columns in InitClass. After deserialization or Clone, InitVars
' instead looks the existing columns up by name and stores them in the column fields, so the typed
' column properties always point at columns the table really holds. Every row the base class
' creates comes from NewRowFromBuilder, which is why the indexer, the Add methods and the
' row-event overrides can cast rows to the typed row class. GetTypedTableSchema supplies the XML
' schema used when a table is serialized on its own.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class godownDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets TableName before building columns. BeginInit and EndInit bracket InitClass, so the
        ''' column additions are treated as one initialization step rather than as separate live
        ''' schema changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "godown"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table that must belong to a DataSet, since
        ''' its DataSet is read. No columns are created here, so the column fields stay Nothing
        ''' until InitVars runs after columns with the expected names exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' TableName is copied unconditionally. CaseSensitive, Locale and Namespace below are
            ' copied only when the source table overrides its DataSet's value, so otherwise they
            ' follow the DataSet this table joins.
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings, not by object reference, so two
            ' equal cultures count as the same setting.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no DataSet-level counterpart to inherit, so they are
            ' always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized data. InitClass is
        ''' not run on this path, so InitVars must rebind the column fields by name or every column
        ''' property would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field set by InitClass or InitVars. If InitVars
        ''' found no column with the expected name, the property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property godownidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngodownid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property branchidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbranchid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hsncodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhsncode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property opnbalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopnbal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property outtaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnouttax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clsbalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclsbal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property apprxvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapprxval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fromdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfromdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property todateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntodate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Rows.Count, which also counts rows marked Deleted whose deletion has not yet
        ''' been accepted. Browsable(false) hides it from property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes every row a godownRow. An index
        ''' outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As godownRow
            Get
                Return CType(Me.Rows(index),godownRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must have come from this table's NewgodownRow and must not already be in Rows;
        ''' otherwise the Rows collection rejects it with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddgodownRow(ByVal row As godownRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go into ItemArray by position, so the parameter order must match the column order
        ''' built in InitClass. For example, the third argument, branchid, lands in the third
        ''' column, which is typed Double. Reordering the columns in InitClass without changing this
        ''' array would put values into the wrong columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddgodownRow(ByVal assessesid As String, ByVal godownid As String, ByVal branchid As Double, ByVal name As String, ByVal hsncode As String, ByVal opnbal As Double, ByVal intax As Double, ByVal outtax As Double, ByVal clsbal As Double, ByVal apprxval As Double, ByVal fromdate As String, ByVal todate As String) As godownRow
            Dim rowgodownRow As godownRow = CType(Me.NewRow,godownRow)
            Dim columnValuesArray() As Object = New Object() {assessesid, godownid, branchid, name, hsncode, opnbal, intax, outtax, clsbal, apprxval, fromdate, todate}
            ' ItemArray is set while the row is still detached. A value that cannot convert to its
            ' column's type throws here, before Rows.Add, so the table is left unchanged.
            rowgodownRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgodownRow)
            Return rowgodownRow
        End Function
        
        ''' <summary>
        ''' Enumerates the Rows collection, so For Each over the table yields each row as Object,
        ''' and callers cast it to godownRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone makes the new table through CreateInstance and copies the schema.
        ''' InitVars then re-points the column fields, by name, at the columns the clone actually
        ''' holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As godownDataTable = CType(MyBase.Clone,godownDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations that make a new table, such as Clone and Copy, produce this typed
        ''' class instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New godownDataTable
        End Function
        
        ''' <summary>
        ''' Column lookups are by name, so a column renamed in InitClass must be renamed here too. A
        ''' name with no match leaves that field Nothing without raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columngodownid = MyBase.Columns("godownid")
            Me.columnbranchid = MyBase.Columns("branchid")
            Me.columnname = MyBase.Columns("name")
            Me.columnhsncode = MyBase.Columns("hsncode")
            Me.columnopnbal = MyBase.Columns("opnbal")
            Me.columnintax = MyBase.Columns("intax")
            Me.columnouttax = MyBase.Columns("outtax")
            Me.columnclsbal = MyBase.Columns("clsbal")
            Me.columnapprxval = MyBase.Columns("apprxval")
            Me.columnfromdate = MyBase.Columns("fromdate")
            Me.columntodate = MyBase.Columns("todate")
        End Sub
        
        ''' <summary>
        ''' The order of Columns.Add calls fixes the column ordinals that AddgodownRow's value array
        ''' relies on. Every column has no expression and MappingType.Element, so each is written as
        ''' a child element when the table is serialized to XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columngodownid = New Global.System.Data.DataColumn("godownid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngodownid)
            Me.columnbranchid = New Global.System.Data.DataColumn("branchid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranchid)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnhsncode = New Global.System.Data.DataColumn("hsncode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhsncode)
            Me.columnopnbal = New Global.System.Data.DataColumn("opnbal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopnbal)
            Me.columnintax = New Global.System.Data.DataColumn("intax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintax)
            Me.columnouttax = New Global.System.Data.DataColumn("outtax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnouttax)
            Me.columnclsbal = New Global.System.Data.DataColumn("clsbal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclsbal)
            Me.columnapprxval = New Global.System.Data.DataColumn("apprxval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapprxval)
            Me.columnfromdate = New Global.System.Data.DataColumn("fromdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfromdate)
            Me.columntodate = New Global.System.Data.DataColumn("todate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntodate)
            ' MaxLength only affects String columns, so it is set on the six String columns and
            ' not on the six Double columns. Assigning a longer string to one of these columns
            ' throws.
            Me.columnassessesid.MaxLength = 536870910
            Me.columngodownid.MaxLength = 536870910
            Me.columnname.MaxLength = 536870910
            Me.columnhsncode.MaxLength = 536870910
            Me.columnfromdate.MaxLength = 536870910
            Me.columntodate.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's schema. The row is not in the table until
        ''' it is passed to AddgodownRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewgodownRow() As godownRow
            Return CType(Me.NewRow,godownRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow, and also when rows are loaded or merged. It makes every row a
        ''' godownRow, which the casts in Item, NewgodownRow and the event overrides depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New godownRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the typed row class, so arrays of rows it creates, such as results
        ''' from Select, can hold godownRow elements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(godownRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so handlers of the plain RowChanged event see the change
        ''' before handlers of godownRowChanged. e.Action carries whether the row was added,
        ''' changed, committed or rolled back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent godownRowChanged(Me, New godownRowChangeEvent(CType(e.Row,godownRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied, with the same row and action that the base
        ''' RowChanging event reports.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent godownRowChanging(Me, New godownRowChangeEvent(CType(e.Row,godownRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a deletion. The row is still passed along, although its current values can
        ''' no longer be read directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent godownRowDeleted(Me, New godownRowChangeEvent(CType(e.Row,godownRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a row is marked Deleted, while its values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent godownRowDeleting(Me, New godownRowChangeEvent(CType(e.Row,godownRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted, so no
        ''' pending deletion remains for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovegodownRow(ByVal row As godownRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called through XmlSchemaProviderAttribute when the table is serialized on its own. It
        ''' first adds the whole Assesses_masterDs schema to xs, then returns a complex type whose
        ''' content is an inline schema followed by diffgram data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A new DataSet is built on every call, only to get its serializable schema and its
            ' Namespace.
            Dim ds As Assesses_masterDs = New Assesses_masterDs
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, so
            ' an inline schema may appear any number of times. Lax processing validates those
            ' elements only when a matching definition is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard requires at least one diffgram element. MaxOccurs is left at its
            ' default, which limits it to one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to the DataSet's Namespace, tying this type to the
            ' schema added to xs above.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' The fixed tableTypeName lets a reader match the serialized data with this table
            ' class.
            attribute2.FixedValue = "godownDataTable"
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
    Public Class infoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The seven column fields are assigned either by InitClass or by InitVars and are read
        ''' back by the matching column properties.
        ''' </summary>
        Private columntover As Global.System.Data.DataColumn
        
        Private columntaxable As Global.System.Data.DataColumn
        
        Private columnregactno As Global.System.Data.DataColumn
        
        Private columndatereg As Global.System.Data.DataColumn
        
        Private columnesttover As Global.System.Data.DataColumn
        
        Private columnauthper As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a fresh table named info with its seven String columns, bracketing InitClass with
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "info"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Mirrors godownDataTable's copying constructor: settings that differ from the source's
        ''' DataSet are copied, and the column fields stay Nothing until InitVars runs.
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
        ''' Restores the serialized columns and rows, then binds the fields by name, because
        ''' InitClass is skipped on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns Nothing if InitVars found no column named tover; the other column properties
        ''' below behave the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntover
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regactnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregactno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatereg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property esttoverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnesttover
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property authperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauthper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows marked Deleted but not yet accepted, because it reads Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast relies on NewRowFromBuilder creating infoRow instances. An out-of-range index
        ''' throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As infoRow
            Get
                Return CType(Me.Rows(index),infoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised from the OnRow overrides below, always after the base event
        ''' of the same kind. Handlers receive the row already typed as infoRow, together with the
        ''' DataRowAction.
        ''' </summary>
        Public Event infoRowChanging As infoRowChangeEventHandler
        
        Public Event infoRowChanged As infoRowChangeEventHandler
        
        Public Event infoRowDeleting As infoRowChangeEventHandler
        
        Public Event infoRowDeleted As infoRowChangeEventHandler
        
        ''' <summary>
        ''' Accepts only a detached row made by this table, such as one from NewinfoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddinfoRow(ByVal row As infoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' All seven parameters are String, matching the column types, and their order must follow
        ''' the column order in InitClass. For example, the first value fills tover and the last
        ''' fills status.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddinfoRow(ByVal tover As String, ByVal taxable As String, ByVal regactno As String, ByVal datereg As String, ByVal esttover As String, ByVal authper As String, ByVal status As String) As infoRow
            Dim rowinfoRow As infoRow = CType(Me.NewRow,infoRow)
            Dim columnValuesArray() As Object = New Object() {tover, taxable, regactno, datereg, esttover, authper, status}
            rowinfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowinfoRow)
            Return rowinfoRow
        End Function
        
        ''' <summary>
        ''' Yields the rows as Object. For Each callers cast each one to infoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars runs on the clone so that its column fields refer to its own columns, not to
        ''' this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As infoDataTable = CType(MyBase.Clone,infoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New infoDataTable
        End Function
        
        ''' <summary>
        ''' Looks columns up by name only, so the names must stay in step with InitClass. A missing
        ''' name leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntover = MyBase.Columns("tover")
            Me.columntaxable = MyBase.Columns("taxable")
            Me.columnregactno = MyBase.Columns("regactno")
            Me.columndatereg = MyBase.Columns("datereg")
            Me.columnesttover = MyBase.Columns("esttover")
            Me.columnauthper = MyBase.Columns("authper")
            Me.columnstatus = MyBase.Columns("status")
        End Sub
        
        ''' <summary>
        ''' The order of Columns.Add fixes the ordinals that AddinfoRow's positional array fills.
        ''' Each column is written as an XML element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntover = New Global.System.Data.DataColumn("tover", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntover)
            Me.columntaxable = New Global.System.Data.DataColumn("taxable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxable)
            Me.columnregactno = New Global.System.Data.DataColumn("regactno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregactno)
            Me.columndatereg = New Global.System.Data.DataColumn("datereg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatereg)
            Me.columnesttover = New Global.System.Data.DataColumn("esttover", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnesttover)
            Me.columnauthper = New Global.System.Data.DataColumn("authper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauthper)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            ' All seven columns are String, so each one gets the same MaxLength limit, and a
            ' longer value throws on assignment.
            Me.columntover.MaxLength = 536870910
            Me.columntaxable.MaxLength = 536870910
            Me.columnregactno.MaxLength = 536870910
            Me.columndatereg.MaxLength = 536870910
            Me.columnesttover.MaxLength = 536870910
            Me.columnauthper.MaxLength = 536870910
            Me.columnstatus.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewinfoRow() As infoRow
            Return CType(Me.NewRow,infoRow)
        End Function
        
        ''' <summary>
        ''' Makes every row created or loaded by the base class an infoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New infoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(infoRow)
        End Function
        
        ''' <summary>
        ''' Plain RowChanged handlers run first, then infoRowChanged handlers receive the typed row
        ''' and the action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent infoRowChanged(Me, New infoRowChangeEvent(CType(e.Row,infoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent infoRowChanging(Me, New infoRowChangeEvent(CType(e.Row,infoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent infoRowDeleted(Me, New infoRowChangeEvent(CType(e.Row,infoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent infoRowDeleting(Me, New infoRowChangeEvent(CType(e.Row,infoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so no pending deletion is kept
        ''' for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveinfoRow(ByVal row As infoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Produces the same shape as godownDataTable's schema type, with a zero-or-more XML Schema
        ''' wildcard and a required diffgram wildcard, and registers the full DataSet schema in xs
        ''' before building it.
        ''' </summary>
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
            ' The fixed type name here identifies infoDataTable, which is all that distinguishes
            ' this schema type from godownDataTable's.
            attribute2.FixedValue = "infoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
