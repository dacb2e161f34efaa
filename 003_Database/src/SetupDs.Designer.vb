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
 Global.System.Xml.Serialization.XmlRootAttribute("SetupDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SetupDs
    Inherits Global.System.Data.DataSet
    
    Private tablecodes As codesDataTable
    
    Private tableFavourite As FavouriteDataTable
    
    Private tablemailinfo As mailinfoDataTable
    
    Private tablepagesetup As pagesetupDataTable
    
    Private tablesetpath As setpathDataTable
    
    Private tableworkdone As workdoneDataTable
    
    Private tableDelAnl As DelAnlDataTable
    
    Private tableImpOpt As ImpOptDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("codes")) Is Nothing) Then
                MyBase.Tables.Add(New codesDataTable(ds.Tables("codes")))
            End If
            If (Not (ds.Tables("Favourite")) Is Nothing) Then
                MyBase.Tables.Add(New FavouriteDataTable(ds.Tables("Favourite")))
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
            If (Not (ds.Tables("DelAnl")) Is Nothing) Then
                MyBase.Tables.Add(New DelAnlDataTable(ds.Tables("DelAnl")))
            End If
            If (Not (ds.Tables("ImpOpt")) Is Nothing) Then
                MyBase.Tables.Add(New ImpOptDataTable(ds.Tables("ImpOpt")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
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
    Public ReadOnly Property Favourite() As FavouriteDataTable
        Get
            Return Me.tableFavourite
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
    Public ReadOnly Property ImpOpt() As ImpOptDataTable
        Get
            Return Me.tableImpOpt
        End Get
    End Property
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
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
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("codes")) Is Nothing) Then
                MyBase.Tables.Add(New codesDataTable(ds.Tables("codes")))
            End If
            If (Not (ds.Tables("Favourite")) Is Nothing) Then
                MyBase.Tables.Add(New FavouriteDataTable(ds.Tables("Favourite")))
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
            If (Not (ds.Tables("DelAnl")) Is Nothing) Then
                MyBase.Tables.Add(New DelAnlDataTable(ds.Tables("DelAnl")))
            End If
            If (Not (ds.Tables("ImpOpt")) Is Nothing) Then
                MyBase.Tables.Add(New ImpOptDataTable(ds.Tables("ImpOpt")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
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
        Me.tableFavourite = CType(MyBase.Tables("Favourite"),FavouriteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFavourite) Is Nothing) Then
                Me.tableFavourite.InitVars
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
        Me.tableDelAnl = CType(MyBase.Tables("DelAnl"),DelAnlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDelAnl) Is Nothing) Then
                Me.tableDelAnl.InitVars
            End If
        End If
        Me.tableImpOpt = CType(MyBase.Tables("ImpOpt"),ImpOptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImpOpt) Is Nothing) Then
                Me.tableImpOpt.InitVars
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
        Me.tableFavourite = New FavouriteDataTable()
        MyBase.Tables.Add(Me.tableFavourite)
        Me.tablemailinfo = New mailinfoDataTable()
        MyBase.Tables.Add(Me.tablemailinfo)
        Me.tablepagesetup = New pagesetupDataTable()
        MyBase.Tables.Add(Me.tablepagesetup)
        Me.tablesetpath = New setpathDataTable()
        MyBase.Tables.Add(Me.tablesetpath)
        Me.tableworkdone = New workdoneDataTable()
        MyBase.Tables.Add(Me.tableworkdone)
        Me.tableDelAnl = New DelAnlDataTable()
        MyBase.Tables.Add(Me.tableDelAnl)
        Me.tableImpOpt = New ImpOptDataTable()
        MyBase.Tables.Add(Me.tableImpOpt)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecodes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFavourite() As Boolean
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
    Private Function ShouldSerializeDelAnl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeImpOpt() As Boolean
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
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class codesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            If (Not (Me.codesRowChangedEvent) Is Nothing) Then
                RaiseEvent codesRowChanged(Me, New codesRowChangeEvent(CType(e.Row,codesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.codesRowChangingEvent) Is Nothing) Then
                RaiseEvent codesRowChanging(Me, New codesRowChangeEvent(CType(e.Row,codesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.codesRowDeletedEvent) Is Nothing) Then
                RaiseEvent codesRowDeleted(Me, New codesRowChangeEvent(CType(e.Row,codesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.codesRowDeletingEvent) Is Nothing) Then
                RaiseEvent codesRowDeleting(Me, New codesRowChangeEvent(CType(e.Row,codesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecodesRow(ByVal row As codesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
