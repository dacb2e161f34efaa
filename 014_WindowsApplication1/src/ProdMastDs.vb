' Defines a typed DataSet that holds one table, production_master, with 21 columns: assessesid,
' tom, electno and ssize are String and the other 17 are Double. The default constructor builds
' the fixed schema through InitClass. The deserialization paths (the serialization constructor and
' ReadXmlSerializable) rebuild it from schema text instead and then call InitVars so the cached
' table and column fields point at the objects actually held in the collections. SchemaChanged
' runs InitVars again whenever a table or relation is removed, so those cached fields never
' outlive their objects. Each production_masterRow reads and writes its values through its table's
' cached column fields. The table turns the base row events into typed events carrying a
' production_masterRowChangeEvent.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ProdMastDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ProdMastDs
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it when the schema is built, and
    ''' InitVars re-reads it by name after cloning, deserializing or a removal. The
    ''' production_master property returns this field instead of searching Tables.
    ''' </summary>
    Private tableproduction_master As production_masterDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, and InitClass assigns the same value again. The
    ''' SchemaSerializationMode override reads and writes only this field, so Clone copies it by
    ''' hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the fixed schema with InitClass between BeginInit and EndInit. It then hooks
    ''' SchemaChanged to both the Tables and Relations collections, so removing the table clears the
    ''' cached field instead of leaving it pointing at a detached table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup so the DataSet treats the whole InitClass
        ' call as one initialization.
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both collections; SchemaChanged acts only on Remove, so the
        ' Add done in InitClass does nothing here.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. It passes false to the base so that this code, not the base,
    ''' decides how the schema is rebuilt, and it takes one of three routes: binary, XML with the
    ''' schema included, or XML with the schema excluded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary route the tables are expected in MyBase.Tables already. InitVars(False)
        ' rebinds only the table field and leaves the table's column fields as they are, and the
        ' early Return skips GetSerializationData below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In both XML routes the schema text is stored in info under the key "XmlSchema" and read
        ' back as a String.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the text is parsed into a scratch DataSet first, and its table is
        ' wrapped in a typed table and merged in, so the table placed in this set is a
        ' production_masterDataTable and not a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' When the schema text has no table of that name, nothing is added; the InitVars call
            ' below then leaves the cached field Nothing and the production_master property
            ' returns Nothing.
            If (Not (ds.Tables("production_master")) Is Nothing) Then
                ' The wrapping constructor copies only table-level settings and adds no columns,
                ' so this typed table has no columns until the Merge below supplies them.
                MyBase.Tables.Add(New production_masterDataTable(ds.Tables("production_master")))
            End If
            ' DataSet-level settings are copied from the scratch set before merging, so this set
            ' keeps the name, prefix, namespace, locale, case rule and constraint setting that
            ' were serialized.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add brings in the scratch
            ' set's columns, and any other tables it holds, into the tables added above.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Full InitVars: rebinds the table field and then the table's 21 column fields by
            ' name, now that Merge has created the columns.
            Me.InitVars
        Else
            ' With ExcludeSchema the schema text is read straight into this DataSet and no scratch
            ' set or typed wrapping is used.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized row data from info into the tables now present.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, as in the default constructor, so later removals of tables
        ' or relations keep the cached field current.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the one table. It returns the cached field, which is Nothing when the table
    ''' was removed or missing from a deserialized schema. Browsable(False) hides it from the
    ''' property grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property production_master() As production_masterDataTable
        Get
            Return Me.tableproduction_master
        End Get
    End Property
    
    ''' <summary>
    ''' Override backed only by _schemaSerializationMode. It is marked Browsable and Visible, so the
    ''' designer shows and persists the chosen mode.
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
    ''' Shadows the base property only to attach Hidden designer visibility; it returns the same
    ''' base collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same as Tables: it exists only for the Hidden designer attribute and hands back the base
    ''' Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Override the base DataSet calls when it needs the typed schema rebuilt. It repeats the
    ''' default constructor's InitClass step inside BeginInit/EndInit but attaches no SchemaChanged
    ''' handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies structure into a new ProdMastDs. InitVars then rebinds the copy's
    ''' cached table and column fields to the tables the copy really holds, and the serialization
    ''' mode is copied explicitly because it lives in a field of this class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ProdMastDs = CType(MyBase.Clone,ProdMastDs)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps the designer from writing the Tables collection into form code; the
    ''' schema always comes from InitClass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, for Relations; this DataSet defines no relations of its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' XML read path used when the DataSet is filled through XML serialization. With an included
    ''' schema it follows the same wrap-and-merge route as the deserialization constructor;
    ''' otherwise it reads the XML into the existing typed table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties Tables and Relations first so the merge below does not meet the table
            ' InitClass created. The cached field is stale from here until InitVars runs after the
            ' merge.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' The whole document, schema and data, is read into the scratch set; the Merge below
            ' then carries the rows as well as the columns.
            ds.ReadXml(reader)
            If (Not (ds.Tables("production_master")) Is Nothing) Then
                MyBase.Tables.Add(New production_masterDataTable(ds.Tables("production_master")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an included schema the rows go into the table already in this set. InitVars
            ' then refreshes the cached fields in case reading added columns or tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this DataSet's schema as an XmlSchema object by writing it to a MemoryStream and
    ''' parsing it back. GetTypedDataSetSchema and GetTypedTableSchema use it to fill the schema
    ''' set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is needed because writing leaves the position at the end, where the reader
        ' would find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Convenience overload that always refreshes the table's column fields as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name each time. A missing table yields Nothing through CType. A table
    ''' of that name that is not a production_masterDataTable makes the cast throw
    ''' InvalidCastException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableproduction_master = CType(MyBase.Tables("production_master"),production_masterDataTable)
        ' Only the binary deserialization route passes False, skipping the column-field refresh on
        ' the table.
        If (initTable = true) Then
            If (Not (Me.tableproduction_master) Is Nothing) Then
                Me.tableproduction_master.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the DataSet's fixed identity and creates and adds the one typed table. It is called
    ''' from the default constructor and InitializeDerivedDataSet, each time inside
    ''' BeginInit/EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ProdMastDs"
        Me.Prefix = ""
        ' This namespace is written into XML and schema output. GetTypedDataSetSchema reads it for
        ' its xs:any element, and GetTypedTableSchema reads it for the fixed "namespace"
        ' attribute.
        Me.Namespace = "http://tempuri.org/ProdMastDs.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The typed table's own default constructor runs its InitClass, so the table arrives with
        ' all 21 columns before it is added.
        Me.tableproduction_master = New production_masterDataTable
        MyBase.Tables.Add(Me.tableproduction_master)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the designer from persisting the production_master property; the table
    ''' is rebuilt by InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproduction_master() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Runs for any change to Tables or Relations but acts only on Remove. After a removal InitVars
    ''' re-reads the table by name, so removing production_master leaves the cached field Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the XmlSchemaProviderAttribute on the class. It adds the full
    ''' DataSet schema to xs and returns a complex type whose only content is one xs:any in this
    ''' DataSet's namespace. Each call builds a new ProdMastDs just to read that schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ProdMastDs = New ProdMastDs
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events; the argument carries the typed row
    ''' and the DataRowAction.
    ''' </summary>
    Public Delegate Sub production_masterRowChangeEventHandler(ByVal sender As Object, ByVal e As production_masterRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class production_masterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field caches the DataColumn of the same name. InitClass creates them, and
        ''' InitVars looks them up again by name, so they are Nothing if a column is missing. Every
        ''' row property reads its value through one of these fields.
        ''' </summary>
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnlmt As Global.System.Data.DataColumn
        
        Private columnlqty As Global.System.Data.DataColumn
        
        Private columnlval As Global.System.Data.DataColumn
        
        Private columnimt As Global.System.Data.DataColumn
        
        Private columniqty As Global.System.Data.DataColumn
        
        Private columnival As Global.System.Data.DataColumn
        
        Private columntom As Global.System.Data.DataColumn
        
        Private columnnom As Global.System.Data.DataColumn
        
        Private columnvom As Global.System.Data.DataColumn
        
        Private columnactprod As Global.System.Data.DataColumn
        
        Private columnnosemp As Global.System.Data.DataColumn
        
        Private columntotsal As Global.System.Data.DataColumn
        
        Private columnelectno As Global.System.Data.DataColumn
        
        Private columneunit As Global.System.Data.DataColumn
        
        Private columneamt As Global.System.Data.DataColumn
        
        Private columnfunit As Global.System.Data.DataColumn
        
        Private columnfamt As Global.System.Data.DataColumn
        
        Private columnssize As Global.System.Data.DataColumn
        
        Private columnrent As Global.System.Data.DataColumn
        
        Private columnappval As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, so the table already has its final name when it is
        ''' built and later added to the DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "production_master"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table taken from a scratch DataSet during deserialization; the table must belong
        ''' to a DataSet, since its settings are compared with table.DataSet's. Case sensitivity,
        ''' locale and namespace are copied only when they differ from the DataSet's, so matching
        ''' values stay inherited from whichever DataSet holds this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, so two cultures with the same name, such as
            ' en-US and en-US, count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally. No columns are created here;
            ' the caller's Merge supplies them.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table from info, and InitVars then binds the 21 column
        ''' fields to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors like this one return the cached field, which InitClass or InitVars
        ''' sets; they give Nothing in the short window between the wrapping constructor and the
        ''' Merge that adds the columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lqtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property imtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iqtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnival
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property actprodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactprod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nosempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnosemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totsalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotsal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property electnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnelectno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eunitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneunit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property funitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfunit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property famtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ssizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnssize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property appvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappval
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that are still in the
        ''' collection until changes are accepted. Browsable(False) keeps it out of the property
        ''' grid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional typed indexer; an index outside 0 to Count-1 makes Rows throw. The cast
        ''' succeeds because NewRowFromBuilder makes every row in this table a production_masterRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As production_masterRow
            Get
                Return CType(Me.Rows(index),production_masterRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the On... overrides below, each after the base
        ''' handler has run. The Changing and Deleting events come before the change is applied.
        ''' </summary>
        Public Event production_masterRowChanging As production_masterRowChangeEventHandler
        
        Public Event production_masterRowChanged As production_masterRowChangeEventHandler
        
        Public Event production_masterRowDeleting As production_masterRowChangeEventHandler
        
        Public Event production_masterRowDeleted As production_masterRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by Newproduction_masterRow. Rows.Add rejects a row that already belongs
        ''' to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addproduction_masterRow(ByVal row As production_masterRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from 21 values in one call. The values are taken positionally, so
        ''' their order must match the column order set in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addproduction_masterRow( _
                    ByVal assessesid As String,  _
                    ByVal lmt As Double,  _
                    ByVal lqty As Double,  _
                    ByVal lval As Double,  _
                    ByVal imt As Double,  _
                    ByVal iqty As Double,  _
                    ByVal ival As Double,  _
                    ByVal tom As String,  _
                    ByVal nom As Double,  _
                    ByVal vom As Double,  _
                    ByVal actprod As Double,  _
                    ByVal nosemp As Double,  _
                    ByVal totsal As Double,  _
                    ByVal electno As String,  _
                    ByVal eunit As Double,  _
                    ByVal eamt As Double,  _
                    ByVal funit As Double,  _
                    ByVal famt As Double,  _
                    ByVal ssize As String,  _
                    ByVal rent As Double,  _
                    ByVal appval As Double) As production_masterRow
            Dim rowproduction_masterRow As production_masterRow = CType(Me.NewRow,production_masterRow)
            ' Positional mapping: the first value, assessesid, goes to column 0, the eighth, tom,
            ' to column 7, and the last, appval, to column 20. Because the numeric parameters are
            ' non-nullable Double, this overload cannot leave a numeric column DBNull; call the
            ' Set...Null methods afterwards for that.
            Dim columnValuesArray() As Object = New Object() {assessesid, lmt, lqty, lval, imt, iqty, ival, tom, nom, vom, actprod, nosemp, totsal, electno, eunit, eamt, funit, famt, ssize, rent, appval}
            ' The row is still detached here, so filling it does not touch Rows; Rows.Add on the
            ' next line then raises the Changing and Changed events with the Add action.
            rowproduction_masterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowproduction_masterRow)
            Return rowproduction_masterRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, yielding production_masterRow objects typed as Object, so
        ''' callers of For Each must cast or declare the loop variable as the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Base Clone copies the columns into a new typed table; InitVars then rebinds the copy's
        ''' cached column fields to those columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As production_masterDataTable = CType(MyBase.Clone,production_masterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns a new table built with the default constructor, so the instance the base
        ''' receives already carries the InitClass columns and the typed row factory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New production_masterDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name. The name indexer returns Nothing for an absent
        ''' column, so a schema lacking a column leaves that field Nothing, and the matching row
        ''' property then fails when used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnlmt = MyBase.Columns("lmt")
            Me.columnlqty = MyBase.Columns("lqty")
            Me.columnlval = MyBase.Columns("lval")
            Me.columnimt = MyBase.Columns("imt")
            Me.columniqty = MyBase.Columns("iqty")
            Me.columnival = MyBase.Columns("ival")
            Me.columntom = MyBase.Columns("tom")
            Me.columnnom = MyBase.Columns("nom")
            Me.columnvom = MyBase.Columns("vom")
            Me.columnactprod = MyBase.Columns("actprod")
            Me.columnnosemp = MyBase.Columns("nosemp")
            Me.columntotsal = MyBase.Columns("totsal")
            Me.columnelectno = MyBase.Columns("electno")
            Me.columneunit = MyBase.Columns("eunit")
            Me.columneamt = MyBase.Columns("eamt")
            Me.columnfunit = MyBase.Columns("funit")
            Me.columnfamt = MyBase.Columns("famt")
            Me.columnssize = MyBase.Columns("ssize")
            Me.columnrent = MyBase.Columns("rent")
            Me.columnappval = MyBase.Columns("appval")
        End Sub
        
        ''' <summary>
        ''' Adds the 21 columns in a fixed order, which is the order Addproduction_masterRow and
        ''' ItemArray rely on. None sets AllowDBNull or DefaultValue, so every column accepts DBNull
        ''' and a new row starts with DBNull everywhere.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The arguments are the name, the data type, Nothing for no expression (a stored, not
            ' computed, column) and MappingType.Element, so each value is written as a child
            ' element in XML.
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnlmt = New Global.System.Data.DataColumn("lmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlmt)
            Me.columnlqty = New Global.System.Data.DataColumn("lqty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlqty)
            Me.columnlval = New Global.System.Data.DataColumn("lval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlval)
            Me.columnimt = New Global.System.Data.DataColumn("imt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimt)
            Me.columniqty = New Global.System.Data.DataColumn("iqty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniqty)
            Me.columnival = New Global.System.Data.DataColumn("ival", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnival)
            Me.columntom = New Global.System.Data.DataColumn("tom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntom)
            Me.columnnom = New Global.System.Data.DataColumn("nom", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnom)
            Me.columnvom = New Global.System.Data.DataColumn("vom", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvom)
            Me.columnactprod = New Global.System.Data.DataColumn("actprod", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactprod)
            Me.columnnosemp = New Global.System.Data.DataColumn("nosemp", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnosemp)
            Me.columntotsal = New Global.System.Data.DataColumn("totsal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotsal)
            Me.columnelectno = New Global.System.Data.DataColumn("electno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelectno)
            Me.columneunit = New Global.System.Data.DataColumn("eunit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneunit)
            Me.columneamt = New Global.System.Data.DataColumn("eamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneamt)
            Me.columnfunit = New Global.System.Data.DataColumn("funit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfunit)
            Me.columnfamt = New Global.System.Data.DataColumn("famt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamt)
            Me.columnssize = New Global.System.Data.DataColumn("ssize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnssize)
            Me.columnrent = New Global.System.Data.DataColumn("rent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrent)
            Me.columnappval = New Global.System.Data.DataColumn("appval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappval)
            ' MaxLength is set only on the four String columns; assigning a longer string to one
            ' of them throws instead of storing it.
            Me.columnassessesid.MaxLength = 536870910
            Me.columntom.MaxLength = 536870910
            Me.columnelectno.MaxLength = 536870910
            Me.columnssize.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema and DBNull in every column. It is not in
        ''' Rows until passed to Addproduction_masterRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newproduction_masterRow() As production_masterRow
            Return CType(Me.NewRow,production_masterRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this for every row it creates, which is why every row here is a
        ''' production_masterRow and the casts in the indexer and event overrides hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New production_masterRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it wherever it needs the
        ''' row type, for example to build arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(production_masterRow)
        End Function
        
        ''' <summary>
        ''' The base runs first, so handlers of the untyped RowChanged event see the change before
        ''' the typed one. The typed argument object is built only when
        ''' production_masterRowChangedEvent, the event's backing delegate, has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.production_masterRowChangedEvent) Is Nothing) Then
                RaiseEvent production_masterRowChanged(Me, New production_masterRowChangeEvent(CType(e.Row,production_masterRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowChanging, raised before a proposed value or added row is committed;
        ''' an exception thrown by a handler there stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.production_masterRowChangingEvent) Is Nothing) Then
                RaiseEvent production_masterRowChanging(Me, New production_masterRowChangeEvent(CType(e.Row,production_masterRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowDeleted, raised after the row has been marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.production_masterRowDeletedEvent) Is Nothing) Then
                RaiseEvent production_masterRowDeleted(Me, New production_masterRowChangeEvent(CType(e.Row,production_masterRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowDeleting, raised before the row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.production_masterRowDeletingEvent) Is Nothing) Then
                RaiseEvent production_masterRowDeleting(Me, New production_masterRowChangeEvent(CType(e.Row,production_masterRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion at once, so the row leaves the
        ''' collection and no pending deletion is left for later processing; use the row's Delete
        ''' method to keep one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeproduction_masterRow(ByVal row As production_masterRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table used alone. It adds the full DataSet schema to xs and
        ''' returns a type holding any number of elements from the XML Schema namespace, then one
        ''' element from the diffgram namespace. It also carries two fixed attributes naming this
        ''' DataSet's namespace and the typed table class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ProdMastDs = New ProdMastDs
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum, so any count of
            ' schema elements may appear, including none given MinOccurs 0.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one diffgram
            ' element. Lax processing validates its content only where a matching schema is known.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "production_masterDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class production_masterRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cast once in the constructor, so every property can reach the
        ''' cached column fields without casting Table again.
        ''' </summary>
        Private tableproduction_master As production_masterDataTable
        
        ''' <summary>
        ''' Reached only through the table's NewRowFromBuilder, where the builder ties the row to a
        ''' production_masterDataTable, so the cast of Table here succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproduction_master = CType(Me.Table,production_masterDataTable)
        End Sub
        
        ''' <summary>
        ''' Getter pattern used by every property: a DBNull cell cannot be cast to String or Double,
        ''' and the resulting InvalidCastException is rethrown as StrongTypingException with the
        ''' original as inner exception. Check IsassessesidNull first when the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setters store through the cached column. On a row already in the table each
                ' assignment raises the Changing and Changed events with the Change action, and a
                ' String longer than MaxLength is rejected.
                Me(Me.tableproduction_master.assessesidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Trace for a Double column: after SetlmtNull, IslmtNull returns True and reading lmt
        ''' throws StrongTypingException; after assigning lmt = 2.5 the getter returns 2.5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.lmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lmt' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.lmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lqty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.lqtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lqty' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.lqtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lval() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.lvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lval' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.lvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property imt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.imtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imt' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.imtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iqty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.iqtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iqty' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.iqtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ival() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.ivalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ival' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.ivalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tom is one of the four String columns, so the MaxLength set in InitClass applies to the
        ''' setter here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tom() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.tomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tom' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.tomColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' nom follows the Double pattern. A brand-new row holds DBNull in this column, so reading
        ''' it before assigning a value throws rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.nomColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nom' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.nomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vom() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.vomColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vom' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.vomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property actprod() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.actprodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'actprod' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.actprodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nosemp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.nosempColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nosemp' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.nosempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totsal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.totsalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totsal' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.totsalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' electno is a String column; an empty string is a stored value, distinct from DBNull, so
        ''' IselectnoNull returns False for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property electno() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.electnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'electno' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.electnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eunit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.eunitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eunit' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.eunitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.eamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eamt' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.eamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property funit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.funitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'funit' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.funitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property famt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.famtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'famt' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.famtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ssize is the last of the four String columns and is subject to the same MaxLength rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ssize() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.ssizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ssize' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.ssizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rent() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.rentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rent' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.rentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' appval sits in the last column position, 20, which matches the last argument of
        ''' Addproduction_masterRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appval() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.appvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appval' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.appvalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null checks like this one defer to DataRow.IsNull, which returns True for a DBNull cell;
        ''' call them before the matching getter to avoid the StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.assessesidColumn)
        End Function
        
        ''' <summary>
        ''' Setting a column to null stores Convert.DBNull through the same indexer as the setters,
        ''' so it raises the same change events as any other assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableproduction_master.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslmtNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.lmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlmtNull()
            Me(Me.tableproduction_master.lmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslqtyNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.lqtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlqtyNull()
            Me(Me.tableproduction_master.lqtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslvalNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.lvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlvalNull()
            Me(Me.tableproduction_master.lvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimtNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.imtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimtNull()
            Me(Me.tableproduction_master.imtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiqtyNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.iqtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetiqtyNull()
            Me(Me.tableproduction_master.iqtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsivalNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.ivalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetivalNull()
            Me(Me.tableproduction_master.ivalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' tom, a String column, is tested the same way; a stored empty string is not null here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstomNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.tomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettomNull()
            Me(Me.tableproduction_master.tomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.nomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableproduction_master.nomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvomNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.vomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvomNull()
            Me(Me.tableproduction_master.vomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsactprodNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.actprodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetactprodNull()
            Me(Me.tableproduction_master.actprodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnosempNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.nosempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnosempNull()
            Me(Me.tableproduction_master.nosempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotsalNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.totsalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotsalNull()
            Me(Me.tableproduction_master.totsalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IselectnoNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.electnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetelectnoNull()
            Me(Me.tableproduction_master.electnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseunitNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.eunitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteunitNull()
            Me(Me.tableproduction_master.eunitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseamtNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.eamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteamtNull()
            Me(Me.tableproduction_master.eamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfunitNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.funitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfunitNull()
            Me(Me.tableproduction_master.funitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfamtNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.famtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfamtNull()
            Me(Me.tableproduction_master.famtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsssizeNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.ssizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetssizeNull()
            Me(Me.tableproduction_master.ssizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrentNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.rentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrentNull()
            Me(Me.tableproduction_master.rentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Last null check; together with SetappvalNull it covers the last of the 21 columns,
        ''' matching the order in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappvalNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.appvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappvalNull()
            Me(Me.tableproduction_master.appvalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class production_masterRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row the event refers to, taken from the base event argument and cast in the
        ''' table's On... overrides.
        ''' </summary>
        Private eventRow As production_masterRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event, for example Add, Change or Delete, telling
        ''' handlers what happened to the row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built only in the table's four On... overrides, and there only when the matching typed
        ''' event has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As production_masterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Read-only typed access to the affected row; during the Deleting and Deleted events the
        ''' row is already marked deleted or about to be.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As production_masterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only access to the action value passed by the base DataTable event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
