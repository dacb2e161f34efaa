' Holds application settings in memory as a typed DataSet with eight named tables, and defines the
' "codes" table as a typed table with one integer column and nine string columns. Each public
' table property returns a field, and InitVars keeps those fields pointing at the live tables in
' MyBase.Tables. The three ways of building an instance all end by binding those fields: the
' default constructor uses InitClass, serialization uses the protected constructor, and XML
' loading uses ReadXmlSerializable. SchemaChanged re-runs InitVars when a table or relation is
' removed, so a removed table's property reads Nothing afterward. The codes table wraps each row
' as codesRow and re-raises the base row events as typed events.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SetupDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class SetupDs
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each of these eight fields caches the table of the same name in MyBase.Tables. InitVars
    ''' overwrites them by name lookup, so any of them can be Nothing when that table is absent, for
    ''' example after loading a schema that lacks it.
    ''' </summary>
    Private tablecodes As codesDataTable
    
    Private tableDelAnl As DelAnlDataTable
    
    Private tableFavourite As FavouriteDataTable
    
    Private tableImpOpt As ImpOptDataTable
    
    Private tablemailinfo As mailinfoDataTable
    
    Private tablepagesetup As pagesetupDataTable
    
    Private tablesetpath As setpathDataTable
    
    Private tableworkdone As workdoneDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema,
    ''' InitClass sets it again, and Clone copies it explicitly to the copy.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema build in InitClass so that the eight tables and
        ' their columns are added as one initialization step.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections. SchemaChanged only reacts to removals, so the eight
        ' adds made in InitClass never trigger a rebind.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base constructor not to build the schema itself. The code below
        ' restores it in one of two ways, depending on how the instance was serialized.
        MyBase.New(info, context, false)
        ' In binary form the base has already restored the tables as typed instances with their
        ' columns. Only the dataset-level fields need binding here, so InitVars(false) skips each
        ' table's own InitVars. The early Return also skips the XmlSchema read and
        ' GetSerializationData below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML string under the "XmlSchema" entry and is needed by both
        ' branches below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first read into a plain DataSet, and each of the eight
        ' known names found there is wrapped in its typed class. If the schema holds only "codes"
        ' and "setpath", just those two typed tables are added here, and after InitVars the other
        ' six fields are Nothing.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("codes")) Is Nothing) Then
                MyBase.Tables.Add(New codesDataTable(ds.Tables("codes")))
            End If
            If (Not (ds.Tables("DelAnl")) Is Nothing) Then
                MyBase.Tables.Add(New DelAnlDataTable(ds.Tables("DelAnl")))
            End If
            If (Not (ds.Tables("Favourite")) Is Nothing) Then
                MyBase.Tables.Add(New FavouriteDataTable(ds.Tables("Favourite")))
            End If
            If (Not (ds.Tables("ImpOpt")) Is Nothing) Then
                MyBase.Tables.Add(New ImpOptDataTable(ds.Tables("ImpOpt")))
            End If
            If (Not (ds.Tables("mailinfo")) Is Nothing) Then
                MyBase.Tables.Add(New mailinfoDataTable(ds.Tables("mailinfo")))
            End If
            If (Not (ds.Tables("pagesetup")) Is Nothing) Then
                MyBase.Tables.Add(New pagesetupDataTable(ds.Tables("pagesetup")))
            End If
            If (Not (ds.Tables("setpath")) Is Nothing) Then
                MyBase.Tables.Add(New setpathDataTable(ds.Tables("setpath")))
            End If
            If (Not (ds.Tables("workdone")) Is Nothing) Then
                MyBase.Tables.Add(New workdoneDataTable(ds.Tables("workdone")))
            End If
            ' Dataset-level settings are copied before Merge so that the merged tables and columns
            ' are created under the same name, namespace, locale and case rules.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add supplies the columns that the typed copy
            ' constructors leave out. It also adds any table in the schema that is not among the
            ' eight names as a plain DataTable.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This calls InitVars with initTable true, so each typed table also binds its column
            ' fields to the columns that Merge just added.
            Me.InitVars
        Else
            ' Without an embedded schema mode, the schema string is read directly into this
            ' instance instead of going through the typed wrappers.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists in one of the two forms above, because
        ' the data is mapped onto those tables and columns.
        Me.GetSerializationData(info, context)
        ' The non-binary paths attach the removal handler here at the end. The binary path
        ' attaches its own handler before it returns early.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property codes() As codesDataTable
        Get
            Return Me.tablecodes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DelAnl() As DelAnlDataTable
        Get
            Return Me.tableDelAnl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Favourite() As FavouriteDataTable
        Get
            Return Me.tableFavourite
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImpOpt() As ImpOptDataTable
        Get
            Return Me.tableImpOpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mailinfo() As mailinfoDataTable
        Get
            Return Me.tablemailinfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pagesetup() As pagesetupDataTable
        Get
            Return Me.tablepagesetup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property setpath() As setpathDataTable
        Get
            Return Me.tablesetpath
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property workdone() As workdoneDataTable
        Get
            Return Me.tableworkdone
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so that the mode is kept in a field of this class, which Clone and InitClass set
    ''' directly.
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
    ''' Shadows the base collection only to mark it Hidden for designer serialization. It returns
    ''' the same MyBase.Tables that InitVars reads from.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' As with Tables, this returns the base collection unchanged and only hides it from designer
    ''' serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone produces a SetupDs with a copied schema, but this class's cached table
        ' fields are not yet bound to that copy's tables. InitVars binds them, and the
        ' serialization mode is copied here because it lives in a field of this class.
        Dim cln As SetupDs = CType(MyBase.Clone,SetupDs)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' XML loading path. When the XML carries an embedded schema, the existing tables are
        ' discarded and rebuilt from what was read; otherwise the XML is read directly into the
        ' current typed tables.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the current tables. Each removal raises SchemaChanged, so the cached
            ' fields are rebound and turn Nothing before the new tables are added.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reading into a plain DataSet first loads both the schema and the rows, which Merge
            ' below then carries into the typed tables.
            ds.ReadXml(reader)
            If (Not (ds.Tables("codes")) Is Nothing) Then
                MyBase.Tables.Add(New codesDataTable(ds.Tables("codes")))
            End If
            If (Not (ds.Tables("DelAnl")) Is Nothing) Then
                MyBase.Tables.Add(New DelAnlDataTable(ds.Tables("DelAnl")))
            End If
            If (Not (ds.Tables("Favourite")) Is Nothing) Then
                MyBase.Tables.Add(New FavouriteDataTable(ds.Tables("Favourite")))
            End If
            If (Not (ds.Tables("ImpOpt")) Is Nothing) Then
                MyBase.Tables.Add(New ImpOptDataTable(ds.Tables("ImpOpt")))
            End If
            If (Not (ds.Tables("mailinfo")) Is Nothing) Then
                MyBase.Tables.Add(New mailinfoDataTable(ds.Tables("mailinfo")))
            End If
            If (Not (ds.Tables("pagesetup")) Is Nothing) Then
                MyBase.Tables.Add(New pagesetupDataTable(ds.Tables("pagesetup")))
            End If
            If (Not (ds.Tables("setpath")) Is Nothing) Then
                MyBase.Tables.Add(New setpathDataTable(ds.Tables("setpath")))
            End If
            If (Not (ds.Tables("workdone")) Is Nothing) Then
                MyBase.Tables.Add(New workdoneDataTable(ds.Tables("workdone")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Unlike the serialization constructor, this Merge brings in rows as well as columns,
            ' because ds was filled by ReadXml rather than by ReadXmlSchema.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema, the data is read into the tables already built by
            ' InitClass, and InitVars then rebinds the fields in case the read changed the
            ' collection.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to an in-memory stream and parsed back, so the XmlSchema returned
        ' always reflects the current tables and columns.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required because the writer leaves the position at the end. Without it the
        ' reader would start at the end of the stream and find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecodes = CType(MyBase.Tables("codes"),codesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecodes) Is Nothing) Then
                Me.tablecodes.InitVars
            End If
        End If
        Me.tableDelAnl = CType(MyBase.Tables("DelAnl"),DelAnlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDelAnl) Is Nothing) Then
                Me.tableDelAnl.InitVars
            End If
        End If
        Me.tableFavourite = CType(MyBase.Tables("Favourite"),FavouriteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFavourite) Is Nothing) Then
                Me.tableFavourite.InitVars
            End If
        End If
        Me.tableImpOpt = CType(MyBase.Tables("ImpOpt"),ImpOptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImpOpt) Is Nothing) Then
                Me.tableImpOpt.InitVars
            End If
        End If
        Me.tablemailinfo = CType(MyBase.Tables("mailinfo"),mailinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemailinfo) Is Nothing) Then
                Me.tablemailinfo.InitVars
            End If
        End If
        Me.tablepagesetup = CType(MyBase.Tables("pagesetup"),pagesetupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepagesetup) Is Nothing) Then
                Me.tablepagesetup.InitVars
            End If
        End If
        Me.tablesetpath = CType(MyBase.Tables("setpath"),setpathDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesetpath) Is Nothing) Then
                Me.tablesetpath.InitVars
            End If
        End If
        Me.tableworkdone = CType(MyBase.Tables("workdone"),workdoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableworkdone) Is Nothing) Then
                Me.tableworkdone.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "SetupDs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SetupDs.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecodes = New codesDataTable()
        MyBase.Tables.Add(Me.tablecodes)
        Me.tableDelAnl = New DelAnlDataTable()
        MyBase.Tables.Add(Me.tableDelAnl)
        Me.tableFavourite = New FavouriteDataTable()
        MyBase.Tables.Add(Me.tableFavourite)
        Me.tableImpOpt = New ImpOptDataTable()
        MyBase.Tables.Add(Me.tableImpOpt)
        Me.tablemailinfo = New mailinfoDataTable()
        MyBase.Tables.Add(Me.tablemailinfo)
        Me.tablepagesetup = New pagesetupDataTable()
        MyBase.Tables.Add(Me.tablepagesetup)
        Me.tablesetpath = New setpathDataTable()
        MyBase.Tables.Add(Me.tablesetpath)
        Me.tableworkdone = New workdoneDataTable()
        MyBase.Tables.Add(Me.tableworkdone)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecodes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDelAnl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFavourite() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeImpOpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemailinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepagesetup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesetpath() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeworkdone() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As SetupDs = New SetupDs()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class codesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The ten column fields are set in one of two ways: InitClass sets them for a newly built
        ''' table, and InitVars sets them by name lookup after cloning or deserialization.
        ''' </summary>
        Private columncode As Global.System.Data.DataColumn
        
        Private columnDesc As Global.System.Data.DataColumn
        
        Private columnon1 As Global.System.Data.DataColumn
        
        Private columnon2 As Global.System.Data.DataColumn
        
        Private columnon3 As Global.System.Data.DataColumn
        
        Private columnon4 As Global.System.Data.DataColumn
        
        Private columnoff1 As Global.System.Data.DataColumn
        
        Private columnoff2 As Global.System.Data.DataColumn
        
        Private columnoff3 As Global.System.Data.DataColumn
        
        Private columnoff4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "codes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' If the source table is case sensitive but its DataSet is not, the table setting is
            ' copied. If the two agree, CaseSensitive is left unset here so that it follows the
            ' owning DataSet.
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
        Public ReadOnly Property codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property on1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnon1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnon2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property on3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnon3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property on4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnon4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property off1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoff1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoff2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property off3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoff3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property off4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoff4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As codesRow
            Get
                Return CType(Me.Rows(index),codesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events are raised by the OnRow overrides below, each after the base
        ''' handler has run.
        ''' </summary>
        Public Event codesRowChanging As codesRowChangeEventHandler
        
        Public Event codesRowChanged As codesRowChangeEventHandler
        
        Public Event codesRowDeleting As codesRowChangeEventHandler
        
        Public Event codesRowDeleted As codesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcodesRow(ByVal row As codesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcodesRow(ByVal code As Integer, ByVal Desc As String, ByVal on1 As String, ByVal on2 As String, ByVal on3 As String, ByVal on4 As String, ByVal off1 As String, ByVal off2 As String, ByVal off3 As String, ByVal off4 As String) As codesRow
            Dim rowcodesRow As codesRow = CType(Me.NewRow,codesRow)
            Dim columnValuesArray() As Object = New Object() {code, Desc, on1, on2, on3, on4, off1, off2, off3, off4}
            rowcodesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcodesRow)
            Return rowcodesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As codesDataTable = CType(MyBase.Clone,codesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New codesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncode = MyBase.Columns("code")
            Me.columnDesc = MyBase.Columns("Desc")
            Me.columnon1 = MyBase.Columns("on1")
            Me.columnon2 = MyBase.Columns("on2")
            Me.columnon3 = MyBase.Columns("on3")
            Me.columnon4 = MyBase.Columns("on4")
            Me.columnoff1 = MyBase.Columns("off1")
            Me.columnoff2 = MyBase.Columns("off2")
            Me.columnoff3 = MyBase.Columns("off3")
            Me.columnoff4 = MyBase.Columns("off4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Every column has no default expression and uses MappingType.Element, so in XML each
            ' value is written as a child element of its row. Only code is typed Integer; the
            ' other nine columns hold strings.
            Me.columncode = New Global.System.Data.DataColumn("code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncode)
            Me.columnDesc = New Global.System.Data.DataColumn("Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc)
            Me.columnon1 = New Global.System.Data.DataColumn("on1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnon1)
            Me.columnon2 = New Global.System.Data.DataColumn("on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnon2)
            Me.columnon3 = New Global.System.Data.DataColumn("on3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnon3)
            Me.columnon4 = New Global.System.Data.DataColumn("on4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnon4)
            Me.columnoff1 = New Global.System.Data.DataColumn("off1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoff1)
            Me.columnoff2 = New Global.System.Data.DataColumn("off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoff2)
            Me.columnoff3 = New Global.System.Data.DataColumn("off3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoff3)
            Me.columnoff4 = New Global.System.Data.DataColumn("off4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoff4)
            ' The nine string columns get this MaxLength, and assigning a longer string to one of
            ' them is rejected. The Integer column code has no length limit.
            Me.columnDesc.MaxLength = 536870910
            Me.columnon1.MaxLength = 536870910
            Me.columnon2.MaxLength = 536870910
            Me.columnon3.MaxLength = 536870910
            Me.columnon4.MaxLength = 536870910
            Me.columnoff1.MaxLength = 536870910
            Me.columnoff2.MaxLength = 536870910
            Me.columnoff3.MaxLength = 536870910
            Me.columnoff4.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcodesRow() As codesRow
            Return CType(Me.NewRow,codesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New codesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(codesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent codesRowChanged(Me, New codesRowChangeEvent(CType(e.Row,codesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a change is committed. The typed event follows the base notification
            ' in the same order as OnRowChanged.
            MyBase.OnRowChanging(e)
            RaiseEvent codesRowChanging(Me, New codesRowChangeEvent(CType(e.Row,codesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is already in the Deleted state, so a handler of
            ' codesRowDeleted should not read its current values.
            MyBase.OnRowDeleted(e)
            RaiseEvent codesRowDeleted(Me, New codesRowChangeEvent(CType(e.Row,codesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent codesRowDeleting(Me, New codesRowChangeEvent(CType(e.Row,codesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecodesRow(ByVal row As codesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
