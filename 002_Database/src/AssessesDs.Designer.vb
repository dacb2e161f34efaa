Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AssessesDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Private tableAssesses As AssessesDataTable
    
    Private tablemacros As macrosDataTable
    
    Private tablepaiddet As paiddetDataTable
    
    Private tableqrybuild As qrybuildDataTable
    
    Private tableSaveQry As SaveQryDataTable
    
    Private tablesetquary As setquaryDataTable
    
    Private tableStoreDet As StoreDetDataTable
    
    Private tableStoreRep As StoreRepDataTable
    
    Private tableDISPATCH As DISPATCHDataTable
    
    Private tableFileDet As FileDetDataTable
    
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
            If (Not (ds.Tables("Assesses")) Is Nothing) Then
                MyBase.Tables.Add(New AssessesDataTable(ds.Tables("Assesses")))
            End If
            If (Not (ds.Tables("macros")) Is Nothing) Then
                MyBase.Tables.Add(New macrosDataTable(ds.Tables("macros")))
            End If
            If (Not (ds.Tables("paiddet")) Is Nothing) Then
                MyBase.Tables.Add(New paiddetDataTable(ds.Tables("paiddet")))
            End If
            If (Not (ds.Tables("qrybuild")) Is Nothing) Then
                MyBase.Tables.Add(New qrybuildDataTable(ds.Tables("qrybuild")))
            End If
            If (Not (ds.Tables("SaveQry")) Is Nothing) Then
                MyBase.Tables.Add(New SaveQryDataTable(ds.Tables("SaveQry")))
            End If
            If (Not (ds.Tables("setquary")) Is Nothing) Then
                MyBase.Tables.Add(New setquaryDataTable(ds.Tables("setquary")))
            End If
            If (Not (ds.Tables("StoreDet")) Is Nothing) Then
                MyBase.Tables.Add(New StoreDetDataTable(ds.Tables("StoreDet")))
            End If
            If (Not (ds.Tables("StoreRep")) Is Nothing) Then
                MyBase.Tables.Add(New StoreRepDataTable(ds.Tables("StoreRep")))
            End If
            If (Not (ds.Tables("DISPATCH")) Is Nothing) Then
                MyBase.Tables.Add(New DISPATCHDataTable(ds.Tables("DISPATCH")))
            End If
            If (Not (ds.Tables("FileDet")) Is Nothing) Then
                MyBase.Tables.Add(New FileDetDataTable(ds.Tables("FileDet")))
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
    Public ReadOnly Property Assesses() As AssessesDataTable
        Get
            Return Me.tableAssesses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property macros() As macrosDataTable
        Get
            Return Me.tablemacros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paiddet() As paiddetDataTable
        Get
            Return Me.tablepaiddet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qrybuild() As qrybuildDataTable
        Get
            Return Me.tableqrybuild
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SaveQry() As SaveQryDataTable
        Get
            Return Me.tableSaveQry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property setquary() As setquaryDataTable
        Get
            Return Me.tablesetquary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StoreDet() As StoreDetDataTable
        Get
            Return Me.tableStoreDet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StoreRep() As StoreRepDataTable
        Get
            Return Me.tableStoreRep
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DISPATCH() As DISPATCHDataTable
        Get
            Return Me.tableDISPATCH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FileDet() As FileDetDataTable
        Get
            Return Me.tableFileDet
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
        Dim cln As AssessesDs = CType(MyBase.Clone,AssessesDs)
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
            If (Not (ds.Tables("Assesses")) Is Nothing) Then
                MyBase.Tables.Add(New AssessesDataTable(ds.Tables("Assesses")))
            End If
            If (Not (ds.Tables("macros")) Is Nothing) Then
                MyBase.Tables.Add(New macrosDataTable(ds.Tables("macros")))
            End If
            If (Not (ds.Tables("paiddet")) Is Nothing) Then
                MyBase.Tables.Add(New paiddetDataTable(ds.Tables("paiddet")))
            End If
            If (Not (ds.Tables("qrybuild")) Is Nothing) Then
                MyBase.Tables.Add(New qrybuildDataTable(ds.Tables("qrybuild")))
            End If
            If (Not (ds.Tables("SaveQry")) Is Nothing) Then
                MyBase.Tables.Add(New SaveQryDataTable(ds.Tables("SaveQry")))
            End If
            If (Not (ds.Tables("setquary")) Is Nothing) Then
                MyBase.Tables.Add(New setquaryDataTable(ds.Tables("setquary")))
            End If
            If (Not (ds.Tables("StoreDet")) Is Nothing) Then
                MyBase.Tables.Add(New StoreDetDataTable(ds.Tables("StoreDet")))
            End If
            If (Not (ds.Tables("StoreRep")) Is Nothing) Then
                MyBase.Tables.Add(New StoreRepDataTable(ds.Tables("StoreRep")))
            End If
            If (Not (ds.Tables("DISPATCH")) Is Nothing) Then
                MyBase.Tables.Add(New DISPATCHDataTable(ds.Tables("DISPATCH")))
            End If
            If (Not (ds.Tables("FileDet")) Is Nothing) Then
                MyBase.Tables.Add(New FileDetDataTable(ds.Tables("FileDet")))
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
        Me.tableAssesses = CType(MyBase.Tables("Assesses"),AssessesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAssesses) Is Nothing) Then
                Me.tableAssesses.InitVars
            End If
        End If
        Me.tablemacros = CType(MyBase.Tables("macros"),macrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemacros) Is Nothing) Then
                Me.tablemacros.InitVars
            End If
        End If
        Me.tablepaiddet = CType(MyBase.Tables("paiddet"),paiddetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaiddet) Is Nothing) Then
                Me.tablepaiddet.InitVars
            End If
        End If
        Me.tableqrybuild = CType(MyBase.Tables("qrybuild"),qrybuildDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqrybuild) Is Nothing) Then
                Me.tableqrybuild.InitVars
            End If
        End If
        Me.tableSaveQry = CType(MyBase.Tables("SaveQry"),SaveQryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSaveQry) Is Nothing) Then
                Me.tableSaveQry.InitVars
            End If
        End If
        Me.tablesetquary = CType(MyBase.Tables("setquary"),setquaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesetquary) Is Nothing) Then
                Me.tablesetquary.InitVars
            End If
        End If
        Me.tableStoreDet = CType(MyBase.Tables("StoreDet"),StoreDetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStoreDet) Is Nothing) Then
                Me.tableStoreDet.InitVars
            End If
        End If
        Me.tableStoreRep = CType(MyBase.Tables("StoreRep"),StoreRepDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStoreRep) Is Nothing) Then
                Me.tableStoreRep.InitVars
            End If
        End If
        Me.tableDISPATCH = CType(MyBase.Tables("DISPATCH"),DISPATCHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDISPATCH) Is Nothing) Then
                Me.tableDISPATCH.InitVars
            End If
        End If
        Me.tableFileDet = CType(MyBase.Tables("FileDet"),FileDetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFileDet) Is Nothing) Then
                Me.tableFileDet.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AssessesDs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AssessesDs.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAssesses = New AssessesDataTable()
        MyBase.Tables.Add(Me.tableAssesses)
        Me.tablemacros = New macrosDataTable()
        MyBase.Tables.Add(Me.tablemacros)
        Me.tablepaiddet = New paiddetDataTable()
        MyBase.Tables.Add(Me.tablepaiddet)
        Me.tableqrybuild = New qrybuildDataTable()
        MyBase.Tables.Add(Me.tableqrybuild)
        Me.tableSaveQry = New SaveQryDataTable()
        MyBase.Tables.Add(Me.tableSaveQry)
        Me.tablesetquary = New setquaryDataTable()
        MyBase.Tables.Add(Me.tablesetquary)
        Me.tableStoreDet = New StoreDetDataTable()
        MyBase.Tables.Add(Me.tableStoreDet)
        Me.tableStoreRep = New StoreRepDataTable()
        MyBase.Tables.Add(Me.tableStoreRep)
        Me.tableDISPATCH = New DISPATCHDataTable()
        MyBase.Tables.Add(Me.tableDISPATCH)
        Me.tableFileDet = New FileDetDataTable()
        MyBase.Tables.Add(Me.tableFileDet)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAssesses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemacros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepaiddet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqrybuild() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSaveQry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesetquary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStoreDet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStoreRep() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDISPATCH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFileDet() As Boolean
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
        Dim ds As AssessesDs = New AssessesDs()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AssessesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAname As Global.System.Data.DataColumn
        
        Private columnTinno As Global.System.Data.DataColumn
        
        Private columnFileno As Global.System.Data.DataColumn
        
        Private columnoname As Global.System.Data.DataColumn
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columntindate As Global.System.Data.DataColumn
        
        Private columncstno As Global.System.Data.DataColumn
        
        Private columncstdate As Global.System.Data.DataColumn
        
        Private columnarea As Global.System.Data.DataColumn
        
        Private columnmobile As Global.System.Data.DataColumn
        
        Private columnpanno As Global.System.Data.DataColumn
        
        Private columnenroll As Global.System.Data.DataColumn
        
        Private columnregno As Global.System.Data.DataColumn
        
        Private columnlumpsum As Global.System.Data.DataColumn
        
        Private columnjuris As Global.System.Data.DataColumn
        
        Private columntpno As Global.System.Data.DataColumn
        
        Private columntpno2 As Global.System.Data.DataColumn
        
        Private columncity As Global.System.Data.DataColumn
        
        Private columnemailid As Global.System.Data.DataColumn
        
        Private columnwebsite As Global.System.Data.DataColumn
        
        Private columnLastWorkingDate As Global.System.Data.DataColumn
        
        Private columnGrpNm As Global.System.Data.DataColumn
        
        Private columnAdtApl As Global.System.Data.DataColumn
        
        Private columneFileApl As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Assesses"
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
        Public ReadOnly Property AnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TinnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTinno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property onameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tindateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntindate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cstnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncstno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cstdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncstdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property areaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pannoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpanno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property enrollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenroll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lumpsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlumpsum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jurisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuris
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tpnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntpno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tpno2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntpno2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property websiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastWorkingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastWorkingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GrpNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrpNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdtAplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdtApl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileAplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileApl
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AssessesRow
            Get
                Return CType(Me.Rows(index),AssessesRow)
            End Get
        End Property
        
        Public Event AssessesRowChanging As AssessesRowChangeEventHandler
        
        Public Event AssessesRowChanged As AssessesRowChangeEventHandler
        
        Public Event AssessesRowDeleting As AssessesRowChangeEventHandler
        
        Public Event AssessesRowDeleted As AssessesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAssessesRow(ByVal row As AssessesRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
