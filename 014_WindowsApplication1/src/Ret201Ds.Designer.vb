Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ret201Ds"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Ret201Ds
    Inherits Global.System.Data.DataSet
    
    Private tablegeneral1 As general1DataTable
    
    Private tablepart1 As part1DataTable
    
    Private tablepart2 As part2DataTable
    
    Private tablepart3 As part3DataTable
    
    Private tablepart4 As part4DataTable
    
    Private tablepart5 As part5DataTable
    
    Private tablepart6 As part6DataTable
    
    Private tableanx As anxDataTable
    
    Private tableanx3 As anx3DataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("general1")) Is Nothing) Then
                MyBase.Tables.Add(New general1DataTable(ds.Tables("general1")))
            End If
            If (Not (ds.Tables("part1")) Is Nothing) Then
                MyBase.Tables.Add(New part1DataTable(ds.Tables("part1")))
            End If
            If (Not (ds.Tables("part2")) Is Nothing) Then
                MyBase.Tables.Add(New part2DataTable(ds.Tables("part2")))
            End If
            If (Not (ds.Tables("part3")) Is Nothing) Then
                MyBase.Tables.Add(New part3DataTable(ds.Tables("part3")))
            End If
            If (Not (ds.Tables("part4")) Is Nothing) Then
                MyBase.Tables.Add(New part4DataTable(ds.Tables("part4")))
            End If
            If (Not (ds.Tables("part5")) Is Nothing) Then
                MyBase.Tables.Add(New part5DataTable(ds.Tables("part5")))
            End If
            If (Not (ds.Tables("part6")) Is Nothing) Then
                MyBase.Tables.Add(New part6DataTable(ds.Tables("part6")))
            End If
            If (Not (ds.Tables("anx")) Is Nothing) Then
                MyBase.Tables.Add(New anxDataTable(ds.Tables("anx")))
            End If
            If (Not (ds.Tables("anx3")) Is Nothing) Then
                MyBase.Tables.Add(New anx3DataTable(ds.Tables("anx3")))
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
    Public ReadOnly Property general1() As general1DataTable
        Get
            Return Me.tablegeneral1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part1() As part1DataTable
        Get
            Return Me.tablepart1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part2() As part2DataTable
        Get
            Return Me.tablepart2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part3() As part3DataTable
        Get
            Return Me.tablepart3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part4() As part4DataTable
        Get
            Return Me.tablepart4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part5() As part5DataTable
        Get
            Return Me.tablepart5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part6() As part6DataTable
        Get
            Return Me.tablepart6
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property anx() As anxDataTable
        Get
            Return Me.tableanx
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property anx3() As anx3DataTable
        Get
            Return Me.tableanx3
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
        Dim cln As Ret201Ds = CType(MyBase.Clone,Ret201Ds)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("general1")) Is Nothing) Then
                MyBase.Tables.Add(New general1DataTable(ds.Tables("general1")))
            End If
            If (Not (ds.Tables("part1")) Is Nothing) Then
                MyBase.Tables.Add(New part1DataTable(ds.Tables("part1")))
            End If
            If (Not (ds.Tables("part2")) Is Nothing) Then
                MyBase.Tables.Add(New part2DataTable(ds.Tables("part2")))
            End If
            If (Not (ds.Tables("part3")) Is Nothing) Then
                MyBase.Tables.Add(New part3DataTable(ds.Tables("part3")))
            End If
            If (Not (ds.Tables("part4")) Is Nothing) Then
                MyBase.Tables.Add(New part4DataTable(ds.Tables("part4")))
            End If
            If (Not (ds.Tables("part5")) Is Nothing) Then
                MyBase.Tables.Add(New part5DataTable(ds.Tables("part5")))
            End If
            If (Not (ds.Tables("part6")) Is Nothing) Then
                MyBase.Tables.Add(New part6DataTable(ds.Tables("part6")))
            End If
            If (Not (ds.Tables("anx")) Is Nothing) Then
                MyBase.Tables.Add(New anxDataTable(ds.Tables("anx")))
            End If
            If (Not (ds.Tables("anx3")) Is Nothing) Then
                MyBase.Tables.Add(New anx3DataTable(ds.Tables("anx3")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tablegeneral1 = CType(MyBase.Tables("general1"),general1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablegeneral1) Is Nothing) Then
                Me.tablegeneral1.InitVars
            End If
        End If
        Me.tablepart1 = CType(MyBase.Tables("part1"),part1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart1) Is Nothing) Then
                Me.tablepart1.InitVars
            End If
        End If
        Me.tablepart2 = CType(MyBase.Tables("part2"),part2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart2) Is Nothing) Then
                Me.tablepart2.InitVars
            End If
        End If
        Me.tablepart3 = CType(MyBase.Tables("part3"),part3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart3) Is Nothing) Then
                Me.tablepart3.InitVars
            End If
        End If
        Me.tablepart4 = CType(MyBase.Tables("part4"),part4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart4) Is Nothing) Then
                Me.tablepart4.InitVars
            End If
        End If
        Me.tablepart5 = CType(MyBase.Tables("part5"),part5DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart5) Is Nothing) Then
                Me.tablepart5.InitVars
            End If
        End If
        Me.tablepart6 = CType(MyBase.Tables("part6"),part6DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart6) Is Nothing) Then
                Me.tablepart6.InitVars
            End If
        End If
        Me.tableanx = CType(MyBase.Tables("anx"),anxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableanx) Is Nothing) Then
                Me.tableanx.InitVars
            End If
        End If
        Me.tableanx3 = CType(MyBase.Tables("anx3"),anx3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableanx3) Is Nothing) Then
                Me.tableanx3.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ret201Ds"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ret201Ds.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablegeneral1 = New general1DataTable
        MyBase.Tables.Add(Me.tablegeneral1)
        Me.tablepart1 = New part1DataTable
        MyBase.Tables.Add(Me.tablepart1)
        Me.tablepart2 = New part2DataTable
        MyBase.Tables.Add(Me.tablepart2)
        Me.tablepart3 = New part3DataTable
        MyBase.Tables.Add(Me.tablepart3)
        Me.tablepart4 = New part4DataTable
        MyBase.Tables.Add(Me.tablepart4)
        Me.tablepart5 = New part5DataTable
        MyBase.Tables.Add(Me.tablepart5)
        Me.tablepart6 = New part6DataTable
        MyBase.Tables.Add(Me.tablepart6)
        Me.tableanx = New anxDataTable
        MyBase.Tables.Add(Me.tableanx)
        Me.tableanx3 = New anx3DataTable
        MyBase.Tables.Add(Me.tableanx3)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegeneral1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepart1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepart2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepart3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepart4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepart5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepart6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeanx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeanx3() As Boolean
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
        Dim ds As Ret201Ds = New Ret201Ds
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub general1RowChangeEventHandler(ByVal sender As Object, ByVal e As general1RowChangeEvent)
    
    Public Delegate Sub part1RowChangeEventHandler(ByVal sender As Object, ByVal e As part1RowChangeEvent)
    
    Public Delegate Sub part2RowChangeEventHandler(ByVal sender As Object, ByVal e As part2RowChangeEvent)
    
    Public Delegate Sub part3RowChangeEventHandler(ByVal sender As Object, ByVal e As part3RowChangeEvent)
    
    Public Delegate Sub part4RowChangeEventHandler(ByVal sender As Object, ByVal e As part4RowChangeEvent)
    
    Public Delegate Sub part5RowChangeEventHandler(ByVal sender As Object, ByVal e As part5RowChangeEvent)
    
    Public Delegate Sub part6RowChangeEventHandler(ByVal sender As Object, ByVal e As part6RowChangeEvent)
    
    Public Delegate Sub anxRowChangeEventHandler(ByVal sender As Object, ByVal e As anxRowChangeEvent)
    
    Public Delegate Sub anx3RowChangeEventHandler(ByVal sender As Object, ByVal e As anx3RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class general1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columngid As Global.System.Data.DataColumn
        
        Private columnfromdat As Global.System.Data.DataColumn
        
        Private columntodat As Global.System.Data.DataColumn
        
        Private columnmonthn As Global.System.Data.DataColumn
        
        Private columntaxfno As Global.System.Data.DataColumn
        
        Private columntaxtno As Global.System.Data.DataColumn
        
        Private columnretfno As Global.System.Data.DataColumn
        
        Private columnrettno As Global.System.Data.DataColumn
        
        Private columnno1 As Global.System.Data.DataColumn
        
        Private columnno2 As Global.System.Data.DataColumn
        
        Private columnno3 As Global.System.Data.DataColumn
        
        Private columndatereturn As Global.System.Data.DataColumn
        
        Private columnacknledgeno As Global.System.Data.DataColumn
        
        Private columnplace As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        Private columntotturnover As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "general1"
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
        Public ReadOnly Property assessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fromdatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfromdat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property todatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntodat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property monthnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonthn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxfnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxfno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxtnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxtno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property retfnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnretfno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rettnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrettno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property no1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnno1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property no2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnno2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property no3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnno3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datereturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatereturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acknledgenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacknledgeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property placeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totturnoverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotturnover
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As general1Row
            Get
                Return CType(Me.Rows(index),general1Row)
            End Get
        End Property
        
        Public Event general1RowChanging As general1RowChangeEventHandler
        
        Public Event general1RowChanged As general1RowChangeEventHandler
        
        Public Event general1RowDeleting As general1RowChangeEventHandler
        
        Public Event general1RowDeleted As general1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addgeneral1Row(ByVal row As general1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addgeneral1Row( _
                    ByVal assessesid As String,  _
                    ByVal gid As String,  _
                    ByVal fromdat As String,  _
                    ByVal todat As String,  _
                    ByVal monthn As String,  _
                    ByVal taxfno As String,  _
                    ByVal taxtno As String,  _
                    ByVal retfno As String,  _
                    ByVal rettno As String,  _
                    ByVal no1 As String,  _
                    ByVal no2 As String,  _
                    ByVal no3 As String,  _
                    ByVal datereturn As String,  _
                    ByVal acknledgeno As String,  _
                    ByVal place As String,  _
                    ByVal _date As String,  _
                    ByVal totturnover As Double) As general1Row
            Dim rowgeneral1Row As general1Row = CType(Me.NewRow,general1Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, gid, fromdat, todat, monthn, taxfno, taxtno, retfno, rettno, no1, no2, no3, datereturn, acknledgeno, place, _date, totturnover}
            rowgeneral1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowgeneral1Row)
            Return rowgeneral1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As general1DataTable = CType(MyBase.Clone,general1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New general1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columngid = MyBase.Columns("gid")
            Me.columnfromdat = MyBase.Columns("fromdat")
            Me.columntodat = MyBase.Columns("todat")
            Me.columnmonthn = MyBase.Columns("monthn")
            Me.columntaxfno = MyBase.Columns("taxfno")
            Me.columntaxtno = MyBase.Columns("taxtno")
            Me.columnretfno = MyBase.Columns("retfno")
            Me.columnrettno = MyBase.Columns("rettno")
            Me.columnno1 = MyBase.Columns("no1")
            Me.columnno2 = MyBase.Columns("no2")
            Me.columnno3 = MyBase.Columns("no3")
            Me.columndatereturn = MyBase.Columns("datereturn")
            Me.columnacknledgeno = MyBase.Columns("acknledgeno")
            Me.columnplace = MyBase.Columns("place")
            Me.columndate = MyBase.Columns("date")
            Me.columntotturnover = MyBase.Columns("totturnover")
        End Sub
        
    End Class
    
End Class
