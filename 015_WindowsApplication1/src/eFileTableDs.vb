'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("eFileTableDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class eFileTableDs
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed table, read by the eFileTable property. InitVars must rebind
    ''' it whenever the Tables collection loses a member, the set is cloned, or the set is rebuilt
    ''' from serialized data. Otherwise it would keep pointing at a table that no longer belongs to
    ''' this set.
    ''' </summary>
    Private tableeFileTable As eFileTableDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, so serialized output carries the XML schema unless a caller changes
    ''' the property. InitClass assigns the same value again during construction, so the two stay in
    ''' step even if this initializer were removed.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        ' InitClass creates the typed table and adds it to Tables. The change handlers are
        ' attached only after this call, so the initial Add is never seen by SchemaChanged.
        ' SchemaChanged would ignore an Add anyway, since it reacts only to removals.
        Me.InitClass
        ' One delegate instance serves both the Tables and the Relations collections. A removal
        ' from either one runs InitVars again, so the cached table field cannot outlive its table.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary path: the tables come back whole from the stream, so only the cached table field
        ' needs fetching. InitVars(False) looks the table up by name and leaves the table's own
        ' column fields untouched.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' The early Return skips the whole XML-schema path below, including
            ' GetSerializationData. That means the binary path never reads the "XmlSchema" entry.
            Return
        End If
        ' The "XmlSchema" entry holds the schema as text. Both branches parse it through a
        ' StringReader wrapped in an XmlTextReader, so a missing or malformed entry fails here
        ' before any table exists.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema branch: the schema is loaded into a scratch DataSet first. Its settings
        ' and tables can then be copied onto this typed instance, instead of letting ReadXmlSchema
        ' create plain DataTable objects directly in this set.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is created only when the stored schema has a table named eFileTable.
            ' If it does not, InitVars on the last line of this branch finds no such table and the
            ' cached field ends up Nothing.
            If (Not (ds.Tables("eFileTable")) Is Nothing) Then
                ' The copy constructor takes only table-level settings (name, case rule, locale,
                ' namespace, prefix, capacity), not columns. The columns arrive through the Merge
                ' call below.
                MyBase.Tables.Add(New eFileTableDataTable(ds.Tables("eFileTable")))
            End If
            ' Dataset-level settings are copied one by one from the scratch set before the merge.
            ' Name, prefix, namespace, locale, case sensitivity and constraint enforcement then
            ' match what was serialized.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add fills the empty typed
            ' table with the scratch table's columns. It also adds any other tables or relations
            ' the schema defines, because this set has none of its own at this point.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached table field and every column field now that the merge has
            ' supplied the columns. Before this call the typed table's column fields are all
            ' Nothing.
            Me.InitVars
        Else
            ' ExcludeSchema branch: the stored schema text is read straight into this set, with no
            ' scratch DataSet and no typed-table copy step.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized row data only after the schema is in place, so the incoming values
        ' have columns to land in.
        Me.GetSerializationData(info, context)
        ' The handlers are attached at the very end, so the table additions and merges above never
        ' trigger SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached typed table without looking it up. The result is Nothing after the table
    ''' has been removed from Tables, or when a loaded schema had no eFileTable. Callers that may
    ''' meet either case must check before use.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property eFileTable() As eFileTableDataTable
        Get
            Return Me.tableeFileTable
        End Get
    End Property
    
    ''' <summary>
    ''' Backed by a private field rather than the base storage. Clone copies this value explicitly
    ''' so that a clone serializes with the same schema mode as its source.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadowed only to attach Hidden designer visibility. It hands back the base collection
    ''' unchanged, so adding or removing through it behaves exactly as on the base DataSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same as Tables: shadowed only for the Hidden designer attribute, returning the base
    ''' Relations collection as is.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Runs the same BeginInit, InitClass and EndInit sequence as the public constructor,
    ''' rebuilding the fixed schema on request from the base class. Unlike the constructor, it
    ''' attaches no change handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type. InitVars then points the
    ''' clone's cached field at the table inside the clone rather than at any table of the source.
    ''' The schema mode is copied explicitly because it lives in this class's own field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As eFileTableDs = CType(MyBase.Clone,eFileTableDs)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returns False so designers do not persist the Tables collection; the schema is rebuilt in
    ''' code by InitClass on every construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returns False for the same reason as ShouldSerializeTables: no relations are created in
    ''' code, and none need persisting by designers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this set back from XML. It mirrors the serialization constructor, taking the
    ''' scratch-DataSet path when the XML carries its schema and a direct ReadXml otherwise. Both
    ''' paths end with InitVars so the cached fields match the tables actually present.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the set of tables and relations, including the typed table built by
            ' InitClass. The cached field stays stale until InitVars at the end of this branch
            ' runs.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch DataSet reads both the schema and the rows from the same reader. The
            ' Merge below therefore brings data as well as columns into the typed table.
            ds.ReadXml(reader)
            If (Not (ds.Tables("eFileTable")) Is Nothing) Then
                MyBase.Tables.Add(New eFileTableDataTable(ds.Tables("eFileTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies the scratch rows
            ' and adds whatever columns, tables or relations this set lacks after Reset.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an included schema, the XML data is read into the existing typed table,
            ' whose columns were already created by InitClass. InitVars then refreshes the cached
            ' fields in case ReadXml changed the tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Serializes this set's schema into memory and parses it back as an XmlSchema object. Both
    ''' GetTypedDataSetSchema and GetTypedTableSchema use the result for their comparison and
    ''' registration.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds to the start after writing. Without this, the reader would begin at the end of
        ' the stream and find no schema to read.
        stream.Position = 0
        ' A Nothing validation handler makes XmlSchema.Read throw on schema errors instead of
        ' reporting them through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that always rebinds the table's column fields too.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. The field becomes Nothing if no such table exists. The CType
        ' throws InvalidCastException if a table named eFileTable exists but is a plain DataTable
        ' rather than the typed table.
        Me.tableeFileTable = CType(MyBase.Tables("eFileTable"),eFileTableDataTable)
        ' Only when initTable is True and the table exists are its column fields rebound. The
        ' binary deserialization path passes False and leaves them alone.
        If (initTable = true) Then
            If (Not (Me.tableeFileTable) Is Nothing) Then
                Me.tableeFileTable.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset-level XML name, prefix and namespace, turns on constraint enforcement, and
    ''' creates exactly one table with no relations. Both the public constructor and
    ''' InitializeDerivedDataSet depend on this exact content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "eFileTableDs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/eFileTableDs.xsd"
        ' Constraint enforcement is on, although this table defines no keys or unique columns of
        ' its own. The only column-level check set in this class is the string MaxLength limit on
        ' the table's columns.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Creates the typed table, whose own constructor builds all 34 columns, then adds it to
        ' the base collection. The cached field and the collection therefore start out referring
        ' to the same object.
        Me.tableeFileTable = New eFileTableDataTable()
        MyBase.Tables.Add(Me.tableeFileTable)
    End Sub
    
    ''' <summary>
    ''' Returns False so designers do not persist the eFileTable property's contents separately; the
    ''' table is rebuilt by InitClass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeeFileTable() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts only to removals from Tables or Relations by rebinding the cached fields. If
    ''' eFileTable is removed, the lookup in InitVars returns Nothing and the field is cleared.
    ''' Adding a table later does not update the field through this handler; only the next removal,
    ''' Clone, or reload does.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Called through the XmlSchemaProvider attribute when an XML serializer needs this type's
    ''' schema. It returns a complex type holding a single xs:any wildcard in this set's namespace.
    ''' It also makes sure the schema set holds the full dataset schema, adding it unless a
    ''' byte-identical copy is already registered under that namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A whole new instance is built only to read its namespace and produce its serialized
        ' schema. Each call therefore pays the full construction cost.
        Dim ds As eFileTableDs = New eFileTableDs()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard's namespace is the dataset namespace set in InitClass. Content from that
        ' namespace is accepted inside the returned type.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The byte comparison runs only when the schema set already has at least one schema under
        ' the same target namespace. Otherwise control goes straight to the Add below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This set's schema is serialized once into s1. Each candidate from the schema set
                ' is serialized into s2, which is cleared with SetLength(0) before each reuse so
                ' leftovers from a longer earlier candidate cannot remain.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A length mismatch rules a candidate out without reading any bytes. Equal
                    ' lengths lead to a byte-by-byte walk from position 0 in both streams.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each test reads one byte from each stream, so both positions advance
                        ' even on the mismatching byte. With two 1200-byte streams that differ at
                        ' index 40, the loop stops with s1.Position 41. With identical streams it
                        ' stops at 1200.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Only a walk that consumed all of s1 counts as a match. The method then
                        ' returns without adding, so an identical schema is never registered
                        ' twice.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema shares the namespace or none matched byte for byte. In the second
        ' case the set ends up with two differing schemas under one namespace, which XmlSchemaSet
        ' may reject when it compiles.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature for the four typed row events. It passes the sender together with an argument
    ''' object carrying the typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub eFileTableRowChangeEventHandler(ByVal sender As Object, ByVal e As eFileTableRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class eFileTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field caches the DataColumn created in InitClass or found by name in
        ''' InitVars. Accessors and row properties read these fields directly, so a field left
        ''' Nothing makes the matching row property fail. Id is column index 0 and the only Double
        ''' column.
        ''' </summary>
        Private columnId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DName is column index 1, String, with MaxLength set in InitClass.
        ''' </summary>
        Private columnDName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TIN is column index 2, String, with the same MaxLength as DName.
        ''' </summary>
        Private columnTIN As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CST is column index 3, String.
        ''' </summary>
        Private columnCST As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' eFileApl is column index 4, String.
        ''' </summary>
        Private columneFileApl As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AdtApl is column index 5, String.
        ''' </summary>
        Private columnAdtApl As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' EfileDt1 is column index 6. EfileDt1 to EfileDt12 run consecutively up to index 17, all
        ''' String with MaxLength set.
        ''' </summary>
        Private columnEfileDt1 As Global.System.Data.DataColumn
        
        Private columnEfileDt2 As Global.System.Data.DataColumn
        
        Private columnEfileDt3 As Global.System.Data.DataColumn
        
        Private columnEfileDt4 As Global.System.Data.DataColumn
        
        Private columnEfileDt5 As Global.System.Data.DataColumn
        
        Private columnEfileDt6 As Global.System.Data.DataColumn
        
        Private columnEfileDt7 As Global.System.Data.DataColumn
        
        Private columnEfileDt8 As Global.System.Data.DataColumn
        
        Private columnEfileDt9 As Global.System.Data.DataColumn
        
        Private columnEfileDt10 As Global.System.Data.DataColumn
        
        Private columnEfileDt11 As Global.System.Data.DataColumn
        
        Private columnEfileDt12 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AdtDt sits at column index 18, between EfileDt12 and EfileDt13. Code that fills
        ''' ItemArray positionally must place it there.
        ''' </summary>
        Private columnAdtDt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' EfileDt13 is column index 19. Unlike EfileDt1 to EfileDt12, InitClass gives it no
        ''' MaxLength, so it keeps the DataColumn default of -1 (no limit).
        ''' </summary>
        Private columnEfileDt13 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Efileno1 is column index 20. Efileno1 to Efileno13 run through index 32, all String, and
        ''' none gets a MaxLength in InitClass.
        ''' </summary>
        Private columnEfileno1 As Global.System.Data.DataColumn
        
        Private columnEfileno2 As Global.System.Data.DataColumn
        
        Private columnEfileno3 As Global.System.Data.DataColumn
        
        Private columnEfileno4 As Global.System.Data.DataColumn
        
        Private columnEfileno5 As Global.System.Data.DataColumn
        
        Private columnEfileno6 As Global.System.Data.DataColumn
        
        Private columnEfileno7 As Global.System.Data.DataColumn
        
        Private columnEfileno8 As Global.System.Data.DataColumn
        
        Private columnEfileno9 As Global.System.Data.DataColumn
        
        Private columnEfileno10 As Global.System.Data.DataColumn
        
        Private columnEfileno11 As Global.System.Data.DataColumn
        
        Private columnEfileno12 As Global.System.Data.DataColumn
        
        Private columnEfileno13 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' FileNo is the last column, index 33, and the only one limited to 255 characters.
        ''' </summary>
        Private columnFileNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "eFileTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table differs
            ' from its own DataSet. A value the source merely inherited is then left to be
            ' inherited from whichever DataSet this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three inherited
            ' settings above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the field cached by InitClass or InitVars, not a fresh lookup. It is Nothing
        ''' when the table was rebuilt from a schema that lacked this column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileAplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileApl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdtAplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdtApl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt12
            End Get
        End Property
        
        ''' <summary>
        ''' AdtDt's accessor; the column sits at index 18, between EfileDt12 and EfileDt13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdtDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdtDt
            End Get
        End Property
        
        ''' <summary>
        ''' EfileDt13's accessor; the column has no MaxLength limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno13
            End Get
        End Property
        
        ''' <summary>
        ''' FileNo's accessor; values in this column are limited to 255 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileNo
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count. Rows that are marked Deleted but not yet accepted still count, since
        ''' they stay in the collection until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows. An out-of-range index throws from the Rows collection, and the
        ''' CType always succeeds because NewRowFromBuilder makes every row an eFileTableRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As eFileTableRow
            Get
                Return CType(Me.Rows(index),eFileTableRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the base OnRowChanging processing, only when a handler is attached. The
        ''' same holds for the Changed, Deleting and Deleted events below.
        ''' </summary>
        Public Event eFileTableRowChanging As eFileTableRowChangeEventHandler
        
        Public Event eFileTableRowChanged As eFileTableRowChangeEventHandler
        
        Public Event eFileTableRowDeleting As eFileTableRowChangeEventHandler
        
        Public Event eFileTableRowDeleted As eFileTableRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewRow or NeweFileTableRow on this table. Rows.Add throws if the row
        ''' already belongs to this or another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddeFileTableRow(ByVal row As eFileTableRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. Id is the only non-String parameter, so a
        ''' numeric id must be passed as Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddeFileTableRow( _
                    ByVal Id As Double,  _
                    ByVal DName As String,  _
                    ByVal TIN As String,  _
                    ByVal CST As String,  _
                    ByVal eFileApl As String,  _
                    ByVal AdtApl As String,  _
                    ByVal EfileDt1 As String,  _
                    ByVal EfileDt2 As String,  _
                    ByVal EfileDt3 As String,  _
                    ByVal EfileDt4 As String,  _
                    ByVal EfileDt5 As String,  _
                    ByVal EfileDt6 As String,  _
                    ByVal EfileDt7 As String,  _
                    ByVal EfileDt8 As String,  _
                    ByVal EfileDt9 As String,  _
                    ByVal EfileDt10 As String,  _
                    ByVal EfileDt11 As String,  _
                    ByVal EfileDt12 As String,  _
                    ByVal AdtDt As String,  _
                    ByVal EfileDt13 As String,  _
                    ByVal Efileno1 As String,  _
                    ByVal Efileno2 As String,  _
                    ByVal Efileno3 As String,  _
                    ByVal Efileno4 As String,  _
                    ByVal Efileno5 As String,  _
                    ByVal Efileno6 As String,  _
                    ByVal Efileno7 As String,  _
                    ByVal Efileno8 As String,  _
                    ByVal Efileno9 As String,  _
                    ByVal Efileno10 As String,  _
                    ByVal Efileno11 As String,  _
                    ByVal Efileno12 As String,  _
                    ByVal Efileno13 As String,  _
                    ByVal FileNo As String) As eFileTableRow
            ' NewRow goes through NewRowFromBuilder, so the cast to eFileTableRow cannot fail. The
            ' row stays detached until the Add below.
            Dim rowAddeFileTableRow As eFileTableRow = CType(Me.NewRow,eFileTableRow)
            ' Values are placed by position and must follow the column order from InitClass: Id at
            ' 0, DName at 1, and so on through AdtDt at 18, EfileDt13 at 19, the thirteen Efileno
            ' values at 20 to 32, and FileNo at 33. A parameter reordered here without reordering
            ' InitClass would silently store values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {Id, DName, TIN, CST, eFileApl, AdtApl, EfileDt1, EfileDt2, EfileDt3, EfileDt4, EfileDt5, EfileDt6, EfileDt7, EfileDt8, EfileDt9, EfileDt10, EfileDt11, EfileDt12, AdtDt, EfileDt13, Efileno1, Efileno2, Efileno3, Efileno4, Efileno5, Efileno6, Efileno7, Efileno8, Efileno9, Efileno10, Efileno11, Efileno12, Efileno13, FileNo}
            ' Assigning ItemArray checks each value against its column. A FileNo of 300
            ' characters, for example, exceeds the 255 limit and throws before the row is added.
            rowAddeFileTableRow.ItemArray = columnValuesArray
            ' Adding the row raises the base row events and so the typed eFileTableRowChanging and
            ' eFileTableRowChanged events with action Add.
            Me.Rows.Add(rowAddeFileTableRow)
            Return rowAddeFileTableRow
        End Function
        
        ''' <summary>
        ''' Enumerates the base Rows collection, so For Each over the table yields eFileTableRow
        ''' objects typed as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the columns but not the cached fields. InitVars makes the clone's
        ''' fields point at its own columns instead of staying empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As eFileTableDataTable = CType(MyBase.Clone,eFileTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy create an instance of this typed table rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New eFileTableDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds all 34 column fields by name. A name absent from Columns leaves its field
        ''' Nothing, and later use of the matching row property then fails on a Nothing column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnDName = MyBase.Columns("DName")
            Me.columnTIN = MyBase.Columns("TIN")
            Me.columnCST = MyBase.Columns("CST")
            Me.columneFileApl = MyBase.Columns("eFileApl")
            Me.columnAdtApl = MyBase.Columns("AdtApl")
            Me.columnEfileDt1 = MyBase.Columns("EfileDt1")
            Me.columnEfileDt2 = MyBase.Columns("EfileDt2")
            Me.columnEfileDt3 = MyBase.Columns("EfileDt3")
            Me.columnEfileDt4 = MyBase.Columns("EfileDt4")
            Me.columnEfileDt5 = MyBase.Columns("EfileDt5")
            Me.columnEfileDt6 = MyBase.Columns("EfileDt6")
            Me.columnEfileDt7 = MyBase.Columns("EfileDt7")
            Me.columnEfileDt8 = MyBase.Columns("EfileDt8")
            Me.columnEfileDt9 = MyBase.Columns("EfileDt9")
            Me.columnEfileDt10 = MyBase.Columns("EfileDt10")
            Me.columnEfileDt11 = MyBase.Columns("EfileDt11")
            Me.columnEfileDt12 = MyBase.Columns("EfileDt12")
            Me.columnAdtDt = MyBase.Columns("AdtDt")
            Me.columnEfileDt13 = MyBase.Columns("EfileDt13")
            Me.columnEfileno1 = MyBase.Columns("Efileno1")
            Me.columnEfileno2 = MyBase.Columns("Efileno2")
            Me.columnEfileno3 = MyBase.Columns("Efileno3")
            Me.columnEfileno4 = MyBase.Columns("Efileno4")
            Me.columnEfileno5 = MyBase.Columns("Efileno5")
            Me.columnEfileno6 = MyBase.Columns("Efileno6")
            Me.columnEfileno7 = MyBase.Columns("Efileno7")
            Me.columnEfileno8 = MyBase.Columns("Efileno8")
            Me.columnEfileno9 = MyBase.Columns("Efileno9")
            Me.columnEfileno10 = MyBase.Columns("Efileno10")
            Me.columnEfileno11 = MyBase.Columns("Efileno11")
            Me.columnEfileno12 = MyBase.Columns("Efileno12")
            Me.columnEfileno13 = MyBase.Columns("Efileno13")
            Me.columnFileNo = MyBase.Columns("FileNo")
        End Sub
        
        ''' <summary>
        ''' Creates the 34 columns in the fixed order that AddeFileTableRow's ItemArray relies on.
        ''' Each column is mapped as an XML element and given no expression. String length limits
        ''' are set only after all columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Id is the only Double column; no MaxLength applies, since that setting only concerns
            ' string columns.
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnDName = New Global.System.Data.DataColumn("DName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDName)
            Me.columnTIN = New Global.System.Data.DataColumn("TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN)
            Me.columnCST = New Global.System.Data.DataColumn("CST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCST)
            Me.columneFileApl = New Global.System.Data.DataColumn("eFileApl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileApl)
            Me.columnAdtApl = New Global.System.Data.DataColumn("AdtApl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdtApl)
            Me.columnEfileDt1 = New Global.System.Data.DataColumn("EfileDt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt1)
            Me.columnEfileDt2 = New Global.System.Data.DataColumn("EfileDt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt2)
            Me.columnEfileDt3 = New Global.System.Data.DataColumn("EfileDt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt3)
            Me.columnEfileDt4 = New Global.System.Data.DataColumn("EfileDt4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt4)
            Me.columnEfileDt5 = New Global.System.Data.DataColumn("EfileDt5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt5)
            Me.columnEfileDt6 = New Global.System.Data.DataColumn("EfileDt6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt6)
            Me.columnEfileDt7 = New Global.System.Data.DataColumn("EfileDt7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt7)
            Me.columnEfileDt8 = New Global.System.Data.DataColumn("EfileDt8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt8)
            Me.columnEfileDt9 = New Global.System.Data.DataColumn("EfileDt9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt9)
            Me.columnEfileDt10 = New Global.System.Data.DataColumn("EfileDt10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt10)
            Me.columnEfileDt11 = New Global.System.Data.DataColumn("EfileDt11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt11)
            Me.columnEfileDt12 = New Global.System.Data.DataColumn("EfileDt12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt12)
            Me.columnAdtDt = New Global.System.Data.DataColumn("AdtDt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdtDt)
            Me.columnEfileDt13 = New Global.System.Data.DataColumn("EfileDt13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt13)
            Me.columnEfileno1 = New Global.System.Data.DataColumn("Efileno1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno1)
            Me.columnEfileno2 = New Global.System.Data.DataColumn("Efileno2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno2)
            Me.columnEfileno3 = New Global.System.Data.DataColumn("Efileno3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno3)
            Me.columnEfileno4 = New Global.System.Data.DataColumn("Efileno4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno4)
            Me.columnEfileno5 = New Global.System.Data.DataColumn("Efileno5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno5)
            Me.columnEfileno6 = New Global.System.Data.DataColumn("Efileno6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno6)
            Me.columnEfileno7 = New Global.System.Data.DataColumn("Efileno7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno7)
            Me.columnEfileno8 = New Global.System.Data.DataColumn("Efileno8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno8)
            Me.columnEfileno9 = New Global.System.Data.DataColumn("Efileno9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno9)
            Me.columnEfileno10 = New Global.System.Data.DataColumn("Efileno10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno10)
            Me.columnEfileno11 = New Global.System.Data.DataColumn("Efileno11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno11)
            Me.columnEfileno12 = New Global.System.Data.DataColumn("Efileno12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno12)
            Me.columnEfileno13 = New Global.System.Data.DataColumn("Efileno13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno13)
            Me.columnFileNo = New Global.System.Data.DataColumn("FileNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileNo)
            ' DName through EfileDt12, plus AdtDt, share the same large MaxLength. Setting a
            ' longer string into any of them throws ArgumentException.
            Me.columnDName.MaxLength = 536870910
            Me.columnTIN.MaxLength = 536870910
            Me.columnCST.MaxLength = 536870910
            Me.columneFileApl.MaxLength = 536870910
            Me.columnAdtApl.MaxLength = 536870910
            Me.columnEfileDt1.MaxLength = 536870910
            Me.columnEfileDt2.MaxLength = 536870910
            Me.columnEfileDt3.MaxLength = 536870910
            Me.columnEfileDt4.MaxLength = 536870910
            Me.columnEfileDt5.MaxLength = 536870910
            Me.columnEfileDt6.MaxLength = 536870910
            Me.columnEfileDt7.MaxLength = 536870910
            Me.columnEfileDt8.MaxLength = 536870910
            Me.columnEfileDt9.MaxLength = 536870910
            Me.columnEfileDt10.MaxLength = 536870910
            Me.columnEfileDt11.MaxLength = 536870910
            Me.columnEfileDt12.MaxLength = 536870910
            ' AdtDt gets the same limit as the EfileDt columns even though it follows EfileDt12 in
            ' column order. EfileDt13 and Efileno1 to Efileno13 get no limit at all.
            Me.columnAdtDt.MaxLength = 536870910
            ' FileNo is the only column with a small limit. A 255-character value is accepted and
            ' a 256-character value throws on assignment.
            Me.columnFileNo.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with default values. It becomes part of the table only
        ''' after AddeFileTableRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NeweFileTableRow() As eFileTableRow
            Return CType(Me.NewRow,eFileTableRow)
        End Function
        
        ''' <summary>
        ''' Hook used by NewRow and by loading code. Creating the typed row here is what makes every
        ''' row in this table an eFileTableRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New eFileTableRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type to use when it builds typed row arrays, such as those
        ''' returned by Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(eFileTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so base-level RowChanged subscribers see the change
            ' before the typed event fires. The typed event is raised only if its hidden event
            ' field shows a subscriber.
            MyBase.OnRowChanged(e)
            If (Not (Me.eFileTableRowChangedEvent) Is Nothing) Then
                RaiseEvent eFileTableRowChanged(Me, New eFileTableRowChangeEvent(CType(e.Row,eFileTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' As in OnRowChanged: base processing first, then the typed Changing event with the
            ' same row and action.
            MyBase.OnRowChanging(e)
            If (Not (Me.eFileTableRowChangingEvent) Is Nothing) Then
                RaiseEvent eFileTableRowChanging(Me, New eFileTableRowChangeEvent(CType(e.Row,eFileTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row passed here has already been deleted. Reading its current values from a
            ' handler may throw, since deleted rows keep only their original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.eFileTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent eFileTableRowDeleted(Me, New eFileTableRowChangeEvent(CType(e.Row,eFileTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fired before the deletion takes effect, so handlers can still read the row's current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.eFileTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent eFileTableRowDeleting(Me, New eFileTableRowChangeEvent(CType(e.Row,eFileTableRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, rather than marking it Deleted.
        ''' No deletion is then recorded for a later save of changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveeFileTableRow(ByVal row As eFileTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type when it is serialized on its own. It returns a
        ''' complex type with two wildcards and two fixed attributes, and registers the dataset
        ''' schema in the schema set unless a byte-identical copy is already there. The comparison
        ''' steps match GetTypedDataSetSchema exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dataset instance is built here only to read its namespace and serialized
            ' schema.
            Dim ds As eFileTableDs = New eFileTableDs()
            ' First wildcard: any number of elements from the XML Schema namespace, zero allowed,
            ' processed laxly. This is where an inline schema can appear.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: at least one element from the diffgram namespace, processed laxly,
            ' which carries the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the dataset namespace and the table type name, so the
            ' serialized content states which typed table it belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "eFileTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison runs only when the schema set already has a schema under the same
            ' target namespace; otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Same byte walk as in the dataset schema provider. Reading one byte
                            ' per stream per test means a mismatch at index 40 stops with Position
                            ' 41, short of the length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Full consumption of s1 means the stored schema matches this one byte
                            ' for byte, so it is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the schema when nothing under its namespace matched byte for byte. Two schemas
            ' for one namespace can then coexist in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class eFileTableRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table, taken once in the constructor. Every property, IsNull and SetNull
        ''' call goes through it to reach the right column objects.
        ''' </summary>
        Private tableeFileTable As eFileTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeFileTable = CType(Me.Table,eFileTableDataTable)
        End Sub
        
        ''' <summary>
        ''' A DBNull in Id makes the Double cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException. Callers should test IsIdNull first. The setter takes only a
        ''' Double, so clearing the value must go through SetIdNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Double
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.IdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String getters follow the same rule as Id: DBNull makes the cast fail, and the message
        ''' names the column. The setter writes through the row indexer, so column limits such as
        ''' MaxLength apply, and a row already in the table raises the change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DName() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.DNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DName' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.DNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TIN follows the same DBNull-to-StrongTypingException rule. Setting a value longer than
        ''' the column's MaxLength throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIN' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CST() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.CSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CST' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.CSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileApl() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.eFileAplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileApl' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.eFileAplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdtApl() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.AdtAplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdtApl' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.AdtAplColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EfileDt1 to EfileDt12 behave the same: DBNull reads throw StrongTypingException, and
        ''' over-long writes are rejected by the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt1' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt2' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt3() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt3' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt4() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt4' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt5() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt5' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt6() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt6' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt7() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt7' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt8() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt8' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt9() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt9' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt10() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt10' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt11() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt11' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt12() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt12' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AdtDt is read and written like the EfileDt columns and carries the same length limit,
        ''' despite sitting between EfileDt12 and EfileDt13 in column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdtDt() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.AdtDtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdtDt' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.AdtDtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EfileDt13 has no MaxLength, so any length of string is accepted on write. Reading DBNull
        ''' still throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt13() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt13' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt13Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Efileno1 to Efileno13 behave alike: no length limit on write, and a
        ''' StrongTypingException on reading a DBNull value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno1' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno2' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno3() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno3' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno4() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno4' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno5() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno5' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno6() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno6' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno7() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno7' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno8() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno8' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno9() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno9' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno10() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno10' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno11() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno11' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno12() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno12' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno13() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno13' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno13Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FileNo writes longer than 255 characters throw; reading DBNull throws
        ''' StrongTypingException as for the other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.FileNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileNo' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.FileNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The safe test before reading Id. It reports True for DBNull, including on a new row
        ''' whose Id was never set, since this column has no default value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.IdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Id, the only way to clear it because the typed setter accepts only a
        ''' Double. On a row in the table this raises the change events like any other write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableeFileTable.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each IsXNull and SetXNull pair below works like the Id pair. The test checks for DBNull
        ''' in that column, and the setter writes Convert.DBNull through the row indexer, so reading
        ''' the typed property afterwards throws until a real value is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDNameNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.DNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDNameNull()
            Me(Me.tableeFileTable.DNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTINNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.TINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTINNull()
            Me(Me.tableeFileTable.TINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.CSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTNull()
            Me(Me.tableeFileTable.CSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseFileAplNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.eFileAplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteFileAplNull()
            Me(Me.tableeFileTable.eFileAplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdtAplNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.AdtAplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdtAplNull()
            Me(Me.tableeFileTable.AdtAplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt1Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt1Null()
            Me(Me.tableeFileTable.EfileDt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt2Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt2Null()
            Me(Me.tableeFileTable.EfileDt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt3Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt3Null()
            Me(Me.tableeFileTable.EfileDt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt4Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt4Null()
            Me(Me.tableeFileTable.EfileDt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt5Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt5Null()
            Me(Me.tableeFileTable.EfileDt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt6Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt6Null()
            Me(Me.tableeFileTable.EfileDt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt7Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt7Null()
            Me(Me.tableeFileTable.EfileDt7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt8Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt8Null()
            Me(Me.tableeFileTable.EfileDt8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt9Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt9Null()
            Me(Me.tableeFileTable.EfileDt9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt10Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt10Null()
            Me(Me.tableeFileTable.EfileDt10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt11Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt11Null()
            Me(Me.tableeFileTable.EfileDt11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt12Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt12Null()
            Me(Me.tableeFileTable.EfileDt12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdtDtNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.AdtDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdtDtNull()
            Me(Me.tableeFileTable.AdtDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt13Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt13Null()
            Me(Me.tableeFileTable.EfileDt13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno1Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno1Null()
            Me(Me.tableeFileTable.Efileno1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno2Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno2Null()
            Me(Me.tableeFileTable.Efileno2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno3Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno3Null()
            Me(Me.tableeFileTable.Efileno3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno4Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno4Null()
            Me(Me.tableeFileTable.Efileno4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno5Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno5Null()
            Me(Me.tableeFileTable.Efileno5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno6Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno6Null()
            Me(Me.tableeFileTable.Efileno6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno7Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno7Null()
            Me(Me.tableeFileTable.Efileno7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno8Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno8Null()
            Me(Me.tableeFileTable.Efileno8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno9Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno9Null()
            Me(Me.tableeFileTable.Efileno9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno10Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno10Null()
            Me(Me.tableeFileTable.Efileno10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno11Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno11Null()
            Me(Me.tableeFileTable.Efileno11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno12Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno12Null()
            Me(Me.tableeFileTable.Efileno12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno13Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno13Null()
            Me(Me.tableeFileTable.Efileno13Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The null check for the last column, FileNo; it follows the same pattern as every other
        ''' IsXNull method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileNoNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.FileNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileNoNull()
            Me(Me.tableeFileTable.FileNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class eFileTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, exactly as cast from the base event arguments by the table's
        ''' On... overrides.
        ''' </summary>
        Private eventRow As eFileTableRow
        
        ''' <summary>
        ''' The base DataRowAction passed through unchanged, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As eFileTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As eFileTableRow
            Get
                ' Read-only, so handlers cannot swap the row that the event reports.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Read-only copy of the action that triggered the event, letting one handler tell
                ' adds, changes and deletions apart.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
