'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ret3B"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class Ret3B
    Inherits Global.System.Data.DataSet
    
    Private tableret3B As ret3BDataTable
    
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
            If (Not (ds.Tables("ret3B")) Is Nothing) Then
                MyBase.Tables.Add(New ret3BDataTable(ds.Tables("ret3B")))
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
    Public ReadOnly Property _ret3B() As ret3BDataTable
        Get
            Return Me.tableret3B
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
        Dim cln As Ret3B = CType(MyBase.Clone,Ret3B)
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
            If (Not (ds.Tables("ret3B")) Is Nothing) Then
                MyBase.Tables.Add(New ret3BDataTable(ds.Tables("ret3B")))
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
        Me.tableret3B = CType(MyBase.Tables("ret3B"),ret3BDataTable)
        If (initTable = true) Then
            If (Not (Me.tableret3B) Is Nothing) Then
                Me.tableret3B.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ret3B"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ret3B.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableret3B = New ret3BDataTable()
        MyBase.Tables.Add(Me.tableret3B)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_ret3B() As Boolean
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
        Dim ds As Ret3B = New Ret3B()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub ret3BRowChangeEventHandler(ByVal sender As Object, ByVal e As ret3BRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ret3BDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAssessesid As Global.System.Data.DataColumn
        
        Private columngrstosales As Global.System.Data.DataColumn
        
        Private columnlessa As Global.System.Data.DataColumn
        
        Private columnlessb As Global.System.Data.DataColumn
        
        Private columnlessc As Global.System.Data.DataColumn
        
        Private columnlessd As Global.System.Data.DataColumn
        
        Private columnlesse As Global.System.Data.DataColumn
        
        Private columnlessf As Global.System.Data.DataColumn
        
        Private columnlesstotal As Global.System.Data.DataColumn
        
        Private columnbalance12 As Global.System.Data.DataColumn
        
        Private columndeda As Global.System.Data.DataColumn
        
        Private columndedb As Global.System.Data.DataColumn
        
        Private columndedc As Global.System.Data.DataColumn
        
        Private columndedd As Global.System.Data.DataColumn
        
        Private columndede As Global.System.Data.DataColumn
        
        Private columndedf As Global.System.Data.DataColumn
        
        Private columndedtotal As Global.System.Data.DataColumn
        
        Private columnbalance34 As Global.System.Data.DataColumn
        
        Private columnded8A As Global.System.Data.DataColumn
        
        Private columnnettxinstate As Global.System.Data.DataColumn
        
        Private columntxrate11 As Global.System.Data.DataColumn
        
        Private columnsaleto11 As Global.System.Data.DataColumn
        
        Private columntx11 As Global.System.Data.DataColumn
        
        Private columntxrate12 As Global.System.Data.DataColumn
        
        Private columnsaleto12 As Global.System.Data.DataColumn
        
        Private columntx12 As Global.System.Data.DataColumn
        
        Private columntxrate13 As Global.System.Data.DataColumn
        
        Private columnsaleto13 As Global.System.Data.DataColumn
        
        Private columntx13 As Global.System.Data.DataColumn
        
        Private columntxrate14 As Global.System.Data.DataColumn
        
        Private columnsaleto14 As Global.System.Data.DataColumn
        
        Private columntx14 As Global.System.Data.DataColumn
        
        Private columntxrate15 As Global.System.Data.DataColumn
        
        Private columnsaleto15 As Global.System.Data.DataColumn
        
        Private columntx15 As Global.System.Data.DataColumn
        
        Private columntxrate21 As Global.System.Data.DataColumn
        
        Private columnsaleto21 As Global.System.Data.DataColumn
        
        Private columntx21 As Global.System.Data.DataColumn
        
        Private columntxrate22 As Global.System.Data.DataColumn
        
        Private columnsaleto22 As Global.System.Data.DataColumn
        
        Private columntx22 As Global.System.Data.DataColumn
        
        Private columntxrate23 As Global.System.Data.DataColumn
        
        Private columnsaleto23 As Global.System.Data.DataColumn
        
        Private columntx23 As Global.System.Data.DataColumn
        
        Private columntxrate24 As Global.System.Data.DataColumn
        
        Private columnsaleto24 As Global.System.Data.DataColumn
        
        Private columntx24 As Global.System.Data.DataColumn
        
        Private columntxrate25 As Global.System.Data.DataColumn
        
        Private columnsaleto25 As Global.System.Data.DataColumn
        
        Private columntx25 As Global.System.Data.DataColumn
        
        Private columnvalgood6A As Global.System.Data.DataColumn
        
        Private columnformC As Global.System.Data.DataColumn
        
        Private columnvalC As Global.System.Data.DataColumn
        
        Private columnformEI As Global.System.Data.DataColumn
        
        Private columnvalEI As Global.System.Data.DataColumn
        
        Private columnformEII As Global.System.Data.DataColumn
        
        Private columnvalEII As Global.System.Data.DataColumn
        
        Private columnformF As Global.System.Data.DataColumn
        
        Private columnvalF As Global.System.Data.DataColumn
        
        Private columnformH As Global.System.Data.DataColumn
        
        Private columnvalH As Global.System.Data.DataColumn
        
        Private columnformI As Global.System.Data.DataColumn
        
        Private columnvalI As Global.System.Data.DataColumn
        
        Private columncstamt As Global.System.Data.DataColumn
        
        Private columninterest As Global.System.Data.DataColumn
        
        Private columnpenalty As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columnlessamt As Global.System.Data.DataColumn
        
        Private columntottxpay As Global.System.Data.DataColumn
        
        Private columnnettxpay As Global.System.Data.DataColumn
        
        Private columnnettxpaid As Global.System.Data.DataColumn
        
        Private columnnetoutstd As Global.System.Data.DataColumn
        
        Private columnchalno As Global.System.Data.DataColumn
        
        Private columnchalamt As Global.System.Data.DataColumn
        
        Private columnelgcertno As Global.System.Data.DataColumn
        
        Private columnissuedate1 As Global.System.Data.DataColumn
        
        Private columnexempcertno As Global.System.Data.DataColumn
        
        Private columnissuedate2 As Global.System.Data.DataColumn
        
        Private columnvdate1 As Global.System.Data.DataColumn
        
        Private columnvdate2 As Global.System.Data.DataColumn
        
        Private columntotalceiling As Global.System.Data.DataColumn
        
        Private columnopnblnc As Global.System.Data.DataColumn
        
        Private columntottxdef As Global.System.Data.DataColumn
        
        Private columnclsblnc As Global.System.Data.DataColumn
        
        Private column3Bid As Global.System.Data.DataColumn
        
        Private columnmonthid As Global.System.Data.DataColumn
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columntdate As Global.System.Data.DataColumn
        
        Private columnChlDt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ret3B"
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
        Public ReadOnly Property AssessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property grstosalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrstosales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lessaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlessa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lessbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlessb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lesscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlessc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lessdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlessd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lesseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlesse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lessfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlessf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lesstotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlesstotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property balance12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbalance12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndedb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndedc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndedd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndedf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndedtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property balance34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbalance34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ded8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnded8A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettxinstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettxinstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valgood6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalgood6A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formEIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformEII
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valEIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalEII
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cstamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncstamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property penaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenalty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lessamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlessamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tottxpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntottxpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettxpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettxpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettxpaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettxpaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property netoutstdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnetoutstd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chalnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchalno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chalamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchalamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property elgcertnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnelgcertno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property issuedate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnissuedate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exempcertnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexempcertno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property issuedate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnissuedate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vdate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvdate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vdate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvdate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalceilingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalceiling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property opnblncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopnblnc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tottxdefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntottxdef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clsblncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclsblnc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _3BidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column3Bid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property monthidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonthid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChlDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChlDt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ret3BRow
            Get
                Return CType(Me.Rows(index),ret3BRow)
            End Get
        End Property
        
        Public Event ret3BRowChanging As ret3BRowChangeEventHandler
        
        Public Event ret3BRowChanged As ret3BRowChangeEventHandler
        
        Public Event ret3BRowDeleting As ret3BRowChangeEventHandler
        
        Public Event ret3BRowDeleted As ret3BRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addret3BRow(ByVal row As ret3BRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addret3BRow( _
                    ByVal Assessesid As String,  _
                    ByVal grstosales As Double,  _
                    ByVal lessa As Double,  _
                    ByVal lessb As Double,  _
                    ByVal lessc As Double,  _
                    ByVal lessd As Double,  _
                    ByVal lesse As Double,  _
                    ByVal lessf As Double,  _
                    ByVal lesstotal As Double,  _
                    ByVal balance12 As Double,  _
                    ByVal deda As Double,  _
                    ByVal dedb As Double,  _
                    ByVal dedc As Double,  _
                    ByVal dedd As Double,  _
                    ByVal dede As Double,  _
                    ByVal dedf As Double,  _
                    ByVal dedtotal As Double,  _
                    ByVal balance34 As Double,  _
                    ByVal ded8A As Double,  _
                    ByVal nettxinstate As Double,  _
                    ByVal txrate11 As Double,  _
                    ByVal saleto11 As Double,  _
                    ByVal tx11 As Double,  _
                    ByVal txrate12 As Double,  _
                    ByVal saleto12 As Double,  _
                    ByVal tx12 As Double,  _
                    ByVal txrate13 As Double,  _
                    ByVal saleto13 As Double,  _
                    ByVal tx13 As Double,  _
                    ByVal txrate14 As Double,  _
                    ByVal saleto14 As Double,  _
                    ByVal tx14 As Double,  _
                    ByVal txrate15 As Double,  _
                    ByVal saleto15 As Double,  _
                    ByVal tx15 As Double,  _
                    ByVal txrate21 As Double,  _
                    ByVal saleto21 As Double,  _
                    ByVal tx21 As Double,  _
                    ByVal txrate22 As Double,  _
                    ByVal saleto22 As Double,  _
                    ByVal tx22 As Double,  _
                    ByVal txrate23 As Double,  _
                    ByVal saleto23 As Double,  _
                    ByVal tx23 As Double,  _
                    ByVal txrate24 As Double,  _
                    ByVal saleto24 As Double,  _
                    ByVal tx24 As Double,  _
                    ByVal txrate25 As Double,  _
                    ByVal saleto25 As Double,  _
                    ByVal tx25 As Double,  _
                    ByVal valgood6A As Double,  _
                    ByVal formC As Double,  _
                    ByVal valC As Double,  _
                    ByVal formEI As Double,  _
                    ByVal valEI As Double,  _
                    ByVal formEII As Double,  _
                    ByVal valEII As Double,  _
                    ByVal formF As Double,  _
                    ByVal valF As Double,  _
                    ByVal formH As Double,  _
                    ByVal valH As Double,  _
                    ByVal formI As Double,  _
                    ByVal valI As Double,  _
                    ByVal cstamt As Double,  _
                    ByVal interest As Double,  _
                    ByVal penalty As Double,  _
                    ByVal total As Double,  _
                    ByVal lessamt As Double,  _
                    ByVal tottxpay As Double,  _
                    ByVal nettxpay As Double,  _
                    ByVal nettxpaid As Double,  _
                    ByVal netoutstd As Double,  _
                    ByVal chalno As String,  _
                    ByVal chalamt As Double,  _
                    ByVal elgcertno As String,  _
                    ByVal issuedate1 As String,  _
                    ByVal exempcertno As String,  _
                    ByVal issuedate2 As String,  _
                    ByVal vdate1 As String,  _
                    ByVal vdate2 As String,  _
                    ByVal totalceiling As Double,  _
                    ByVal opnblnc As Double,  _
                    ByVal tottxdef As Double,  _
                    ByVal clsblnc As Double,  _
                    ByVal _3Bid As String,  _
                    ByVal monthid As Double,  _
                    ByVal fdate As String,  _
                    ByVal tdate As String,  _
                    ByVal ChlDt As String) As ret3BRow
            Dim rowret3BRow As ret3BRow = CType(Me.NewRow,ret3BRow)
            Dim columnValuesArray() As Object = New Object() {Assessesid, grstosales, lessa, lessb, lessc, lessd, lesse, lessf, lesstotal, balance12, deda, dedb, dedc, dedd, dede, dedf, dedtotal, balance34, ded8A, nettxinstate, txrate11, saleto11, tx11, txrate12, saleto12, tx12, txrate13, saleto13, tx13, txrate14, saleto14, tx14, txrate15, saleto15, tx15, txrate21, saleto21, tx21, txrate22, saleto22, tx22, txrate23, saleto23, tx23, txrate24, saleto24, tx24, txrate25, saleto25, tx25, valgood6A, formC, valC, formEI, valEI, formEII, valEII, formF, valF, formH, valH, formI, valI, cstamt, interest, penalty, total, lessamt, tottxpay, nettxpay, nettxpaid, netoutstd, chalno, chalamt, elgcertno, issuedate1, exempcertno, issuedate2, vdate1, vdate2, totalceiling, opnblnc, tottxdef, clsblnc, _3Bid, monthid, fdate, tdate, ChlDt}
            rowret3BRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowret3BRow)
            Return rowret3BRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ret3BDataTable = CType(MyBase.Clone,ret3BDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ret3BDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAssessesid = MyBase.Columns("Assessesid")
            Me.columngrstosales = MyBase.Columns("grstosales")
            Me.columnlessa = MyBase.Columns("lessa")
            Me.columnlessb = MyBase.Columns("lessb")
            Me.columnlessc = MyBase.Columns("lessc")
            Me.columnlessd = MyBase.Columns("lessd")
            Me.columnlesse = MyBase.Columns("lesse")
            Me.columnlessf = MyBase.Columns("lessf")
            Me.columnlesstotal = MyBase.Columns("lesstotal")
            Me.columnbalance12 = MyBase.Columns("balance12")
            Me.columndeda = MyBase.Columns("deda")
            Me.columndedb = MyBase.Columns("dedb")
            Me.columndedc = MyBase.Columns("dedc")
            Me.columndedd = MyBase.Columns("dedd")
            Me.columndede = MyBase.Columns("dede")
            Me.columndedf = MyBase.Columns("dedf")
            Me.columndedtotal = MyBase.Columns("dedtotal")
            Me.columnbalance34 = MyBase.Columns("balance34")
            Me.columnded8A = MyBase.Columns("ded8A")
            Me.columnnettxinstate = MyBase.Columns("nettxinstate")
            Me.columntxrate11 = MyBase.Columns("txrate11")
            Me.columnsaleto11 = MyBase.Columns("saleto11")
            Me.columntx11 = MyBase.Columns("tx11")
            Me.columntxrate12 = MyBase.Columns("txrate12")
            Me.columnsaleto12 = MyBase.Columns("saleto12")
            Me.columntx12 = MyBase.Columns("tx12")
            Me.columntxrate13 = MyBase.Columns("txrate13")
            Me.columnsaleto13 = MyBase.Columns("saleto13")
            Me.columntx13 = MyBase.Columns("tx13")
            Me.columntxrate14 = MyBase.Columns("txrate14")
            Me.columnsaleto14 = MyBase.Columns("saleto14")
            Me.columntx14 = MyBase.Columns("tx14")
            Me.columntxrate15 = MyBase.Columns("txrate15")
            Me.columnsaleto15 = MyBase.Columns("saleto15")
            Me.columntx15 = MyBase.Columns("tx15")
            Me.columntxrate21 = MyBase.Columns("txrate21")
            Me.columnsaleto21 = MyBase.Columns("saleto21")
            Me.columntx21 = MyBase.Columns("tx21")
            Me.columntxrate22 = MyBase.Columns("txrate22")
            Me.columnsaleto22 = MyBase.Columns("saleto22")
            Me.columntx22 = MyBase.Columns("tx22")
            Me.columntxrate23 = MyBase.Columns("txrate23")
            Me.columnsaleto23 = MyBase.Columns("saleto23")
            Me.columntx23 = MyBase.Columns("tx23")
            Me.columntxrate24 = MyBase.Columns("txrate24")
            Me.columnsaleto24 = MyBase.Columns("saleto24")
            Me.columntx24 = MyBase.Columns("tx24")
            Me.columntxrate25 = MyBase.Columns("txrate25")
            Me.columnsaleto25 = MyBase.Columns("saleto25")
            Me.columntx25 = MyBase.Columns("tx25")
            Me.columnvalgood6A = MyBase.Columns("valgood6A")
            Me.columnformC = MyBase.Columns("formC")
            Me.columnvalC = MyBase.Columns("valC")
            Me.columnformEI = MyBase.Columns("formEI")
            Me.columnvalEI = MyBase.Columns("valEI")
            Me.columnformEII = MyBase.Columns("formEII")
            Me.columnvalEII = MyBase.Columns("valEII")
            Me.columnformF = MyBase.Columns("formF")
            Me.columnvalF = MyBase.Columns("valF")
            Me.columnformH = MyBase.Columns("formH")
            Me.columnvalH = MyBase.Columns("valH")
            Me.columnformI = MyBase.Columns("formI")
            Me.columnvalI = MyBase.Columns("valI")
            Me.columncstamt = MyBase.Columns("cstamt")
            Me.columninterest = MyBase.Columns("interest")
            Me.columnpenalty = MyBase.Columns("penalty")
            Me.columntotal = MyBase.Columns("total")
            Me.columnlessamt = MyBase.Columns("lessamt")
            Me.columntottxpay = MyBase.Columns("tottxpay")
            Me.columnnettxpay = MyBase.Columns("nettxpay")
            Me.columnnettxpaid = MyBase.Columns("nettxpaid")
            Me.columnnetoutstd = MyBase.Columns("netoutstd")
            Me.columnchalno = MyBase.Columns("chalno")
            Me.columnchalamt = MyBase.Columns("chalamt")
            Me.columnelgcertno = MyBase.Columns("elgcertno")
            Me.columnissuedate1 = MyBase.Columns("issuedate1")
            Me.columnexempcertno = MyBase.Columns("exempcertno")
            Me.columnissuedate2 = MyBase.Columns("issuedate2")
            Me.columnvdate1 = MyBase.Columns("vdate1")
            Me.columnvdate2 = MyBase.Columns("vdate2")
            Me.columntotalceiling = MyBase.Columns("totalceiling")
            Me.columnopnblnc = MyBase.Columns("opnblnc")
            Me.columntottxdef = MyBase.Columns("tottxdef")
            Me.columnclsblnc = MyBase.Columns("clsblnc")
            Me.column3Bid = MyBase.Columns("3Bid")
            Me.columnmonthid = MyBase.Columns("monthid")
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columntdate = MyBase.Columns("tdate")
            Me.columnChlDt = MyBase.Columns("ChlDt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAssessesid = New Global.System.Data.DataColumn("Assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssessesid)
            Me.columngrstosales = New Global.System.Data.DataColumn("grstosales", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrstosales)
            Me.columnlessa = New Global.System.Data.DataColumn("lessa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlessa)
            Me.columnlessb = New Global.System.Data.DataColumn("lessb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlessb)
            Me.columnlessc = New Global.System.Data.DataColumn("lessc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlessc)
            Me.columnlessd = New Global.System.Data.DataColumn("lessd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlessd)
            Me.columnlesse = New Global.System.Data.DataColumn("lesse", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlesse)
            Me.columnlessf = New Global.System.Data.DataColumn("lessf", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlessf)
            Me.columnlesstotal = New Global.System.Data.DataColumn("lesstotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlesstotal)
            Me.columnbalance12 = New Global.System.Data.DataColumn("balance12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbalance12)
            Me.columndeda = New Global.System.Data.DataColumn("deda", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeda)
            Me.columndedb = New Global.System.Data.DataColumn("dedb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndedb)
            Me.columndedc = New Global.System.Data.DataColumn("dedc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndedc)
            Me.columndedd = New Global.System.Data.DataColumn("dedd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndedd)
            Me.columndede = New Global.System.Data.DataColumn("dede", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndede)
            Me.columndedf = New Global.System.Data.DataColumn("dedf", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndedf)
            Me.columndedtotal = New Global.System.Data.DataColumn("dedtotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndedtotal)
            Me.columnbalance34 = New Global.System.Data.DataColumn("balance34", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbalance34)
            Me.columnded8A = New Global.System.Data.DataColumn("ded8A", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnded8A)
            Me.columnnettxinstate = New Global.System.Data.DataColumn("nettxinstate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnettxinstate)
            Me.columntxrate11 = New Global.System.Data.DataColumn("txrate11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate11)
            Me.columnsaleto11 = New Global.System.Data.DataColumn("saleto11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto11)
            Me.columntx11 = New Global.System.Data.DataColumn("tx11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx11)
            Me.columntxrate12 = New Global.System.Data.DataColumn("txrate12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate12)
            Me.columnsaleto12 = New Global.System.Data.DataColumn("saleto12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto12)
            Me.columntx12 = New Global.System.Data.DataColumn("tx12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx12)
            Me.columntxrate13 = New Global.System.Data.DataColumn("txrate13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate13)
            Me.columnsaleto13 = New Global.System.Data.DataColumn("saleto13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto13)
            Me.columntx13 = New Global.System.Data.DataColumn("tx13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx13)
            Me.columntxrate14 = New Global.System.Data.DataColumn("txrate14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate14)
            Me.columnsaleto14 = New Global.System.Data.DataColumn("saleto14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto14)
            Me.columntx14 = New Global.System.Data.DataColumn("tx14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx14)
            Me.columntxrate15 = New Global.System.Data.DataColumn("txrate15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate15)
            Me.columnsaleto15 = New Global.System.Data.DataColumn("saleto15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto15)
            Me.columntx15 = New Global.System.Data.DataColumn("tx15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx15)
            Me.columntxrate21 = New Global.System.Data.DataColumn("txrate21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate21)
            Me.columnsaleto21 = New Global.System.Data.DataColumn("saleto21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto21)
            Me.columntx21 = New Global.System.Data.DataColumn("tx21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx21)
            Me.columntxrate22 = New Global.System.Data.DataColumn("txrate22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate22)
            Me.columnsaleto22 = New Global.System.Data.DataColumn("saleto22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto22)
            Me.columntx22 = New Global.System.Data.DataColumn("tx22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx22)
            Me.columntxrate23 = New Global.System.Data.DataColumn("txrate23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate23)
            Me.columnsaleto23 = New Global.System.Data.DataColumn("saleto23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto23)
            Me.columntx23 = New Global.System.Data.DataColumn("tx23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx23)
            Me.columntxrate24 = New Global.System.Data.DataColumn("txrate24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate24)
            Me.columnsaleto24 = New Global.System.Data.DataColumn("saleto24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto24)
            Me.columntx24 = New Global.System.Data.DataColumn("tx24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx24)
            Me.columntxrate25 = New Global.System.Data.DataColumn("txrate25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate25)
            Me.columnsaleto25 = New Global.System.Data.DataColumn("saleto25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto25)
            Me.columntx25 = New Global.System.Data.DataColumn("tx25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx25)
            Me.columnvalgood6A = New Global.System.Data.DataColumn("valgood6A", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalgood6A)
            Me.columnformC = New Global.System.Data.DataColumn("formC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformC)
            Me.columnvalC = New Global.System.Data.DataColumn("valC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalC)
            Me.columnformEI = New Global.System.Data.DataColumn("formEI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformEI)
            Me.columnvalEI = New Global.System.Data.DataColumn("valEI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalEI)
            Me.columnformEII = New Global.System.Data.DataColumn("formEII", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformEII)
            Me.columnvalEII = New Global.System.Data.DataColumn("valEII", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalEII)
            Me.columnformF = New Global.System.Data.DataColumn("formF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformF)
            Me.columnvalF = New Global.System.Data.DataColumn("valF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalF)
            Me.columnformH = New Global.System.Data.DataColumn("formH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformH)
            Me.columnvalH = New Global.System.Data.DataColumn("valH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalH)
            Me.columnformI = New Global.System.Data.DataColumn("formI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformI)
            Me.columnvalI = New Global.System.Data.DataColumn("valI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalI)
            Me.columncstamt = New Global.System.Data.DataColumn("cstamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncstamt)
            Me.columninterest = New Global.System.Data.DataColumn("interest", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest)
            Me.columnpenalty = New Global.System.Data.DataColumn("penalty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columnlessamt = New Global.System.Data.DataColumn("lessamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlessamt)
            Me.columntottxpay = New Global.System.Data.DataColumn("tottxpay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntottxpay)
            Me.columnnettxpay = New Global.System.Data.DataColumn("nettxpay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnettxpay)
            Me.columnnettxpaid = New Global.System.Data.DataColumn("nettxpaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnettxpaid)
            Me.columnnetoutstd = New Global.System.Data.DataColumn("netoutstd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnetoutstd)
            Me.columnchalno = New Global.System.Data.DataColumn("chalno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchalno)
            Me.columnchalamt = New Global.System.Data.DataColumn("chalamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchalamt)
            Me.columnelgcertno = New Global.System.Data.DataColumn("elgcertno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelgcertno)
            Me.columnissuedate1 = New Global.System.Data.DataColumn("issuedate1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnissuedate1)
            Me.columnexempcertno = New Global.System.Data.DataColumn("exempcertno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexempcertno)
            Me.columnissuedate2 = New Global.System.Data.DataColumn("issuedate2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnissuedate2)
            Me.columnvdate1 = New Global.System.Data.DataColumn("vdate1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdate1)
            Me.columnvdate2 = New Global.System.Data.DataColumn("vdate2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdate2)
            Me.columntotalceiling = New Global.System.Data.DataColumn("totalceiling", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalceiling)
            Me.columnopnblnc = New Global.System.Data.DataColumn("opnblnc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopnblnc)
            Me.columntottxdef = New Global.System.Data.DataColumn("tottxdef", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntottxdef)
            Me.columnclsblnc = New Global.System.Data.DataColumn("clsblnc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclsblnc)
            Me.column3Bid = New Global.System.Data.DataColumn("3Bid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column3Bid.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_3Bid")
            Me.column3Bid.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_3BidColumn")
            Me.column3Bid.ExtendedProperties.Add("Generator_UserColumnName", "3Bid")
            MyBase.Columns.Add(Me.column3Bid)
            Me.columnmonthid = New Global.System.Data.DataColumn("monthid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonthid)
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columntdate = New Global.System.Data.DataColumn("tdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdate)
            Me.columnChlDt = New Global.System.Data.DataColumn("ChlDt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChlDt)
            Me.columnAssessesid.MaxLength = 536870910
            Me.columnchalno.MaxLength = 536870910
            Me.columnelgcertno.MaxLength = 536870910
            Me.columnissuedate1.MaxLength = 536870910
            Me.columnexempcertno.MaxLength = 536870910
            Me.columnissuedate2.MaxLength = 536870910
            Me.columnvdate1.MaxLength = 536870910
            Me.columnvdate2.MaxLength = 536870910
            Me.column3Bid.MaxLength = 536870910
            Me.columnfdate.MaxLength = 536870910
            Me.columntdate.MaxLength = 536870910
            Me.columnChlDt.DefaultValue = CType("",String)
            Me.columnChlDt.MaxLength = 536870910
            Me.ExtendedProperties.Add("Generator_TablePropName", "_ret3B")
            Me.ExtendedProperties.Add("Generator_UserTableName", "ret3B")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newret3BRow() As ret3BRow
            Return CType(Me.NewRow,ret3BRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ret3BRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ret3BRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ret3BRowChanged(Me, New ret3BRowChangeEvent(CType(e.Row,ret3BRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ret3BRowChanging(Me, New ret3BRowChangeEvent(CType(e.Row,ret3BRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ret3BRowDeleted(Me, New ret3BRowChangeEvent(CType(e.Row,ret3BRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ret3BRowDeleting(Me, New ret3BRowChangeEvent(CType(e.Row,ret3BRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeret3BRow(ByVal row As ret3BRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Ret3B = New Ret3B()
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
            attribute2.FixedValue = "ret3BDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ret3BRow
        Inherits Global.System.Data.DataRow
        
        Private tableret3B As ret3BDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableret3B = CType(Me.Table,ret3BDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.AssessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assessesid' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.AssessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grstosales() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.grstosalesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grstosales' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.grstosalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lessa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lessaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lessa' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lessaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lessb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lessbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lessb' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lessbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lessc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lesscColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lessc' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lesscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lessd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lessdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lessd' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lessdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lesse() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lesseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lesse' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lesseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lessf() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lessfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lessf' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lessfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lesstotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lesstotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lesstotal' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lesstotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property balance12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.balance12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'balance12' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.balance12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deda() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.dedaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deda' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.dedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dedb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.dedbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dedb' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.dedbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dedc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.dedcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dedc' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.dedcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dedd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.deddColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dedd' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.deddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dede() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.dedeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dede' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.dedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dedf() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.dedfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dedf' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.dedfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dedtotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.dedtotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dedtotal' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.dedtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property balance34() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.balance34Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'balance34' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.balance34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ded8A() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.ded8AColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ded8A' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.ded8AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettxinstate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.nettxinstateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettxinstate' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.nettxinstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate11' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto11' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx11' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate12' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto12' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx12' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate13' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto13' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx13' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate14' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto14' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx14' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate15' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto15' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx15' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate21' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto21' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx21' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate22' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto22' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx22' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate23() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate23' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto23() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto23' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx23() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx23' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate24() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate24' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto24() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto24' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx24() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx24' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate25() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate25' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto25() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto25' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx25() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx25' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valgood6A() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valgood6AColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valgood6A' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valgood6AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.formCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formC' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.formCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valC' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formEI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.formEIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formEI' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.formEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valEI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valEIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valEI' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formEII() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.formEIIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formEII' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.formEIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valEII() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valEIIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valEII' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valEIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.formFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formF' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.formFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valF' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.formHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formH' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.formHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valH' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.formIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formI' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.formIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valI' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cstamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.cstamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cstamt' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.cstamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interest() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.interestColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interest' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.interestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property penalty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.penaltyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'penalty' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.penaltyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.totalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lessamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lessamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lessamt' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lessamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tottxpay() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tottxpayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tottxpay' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tottxpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettxpay() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.nettxpayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettxpay' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.nettxpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettxpaid() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.nettxpaidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettxpaid' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.nettxpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property netoutstd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.netoutstdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'netoutstd' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.netoutstdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chalno() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.chalnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chalno' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.chalnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chalamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.chalamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chalamt' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.chalamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property elgcertno() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.elgcertnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elgcertno' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.elgcertnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property issuedate1() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.issuedate1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'issuedate1' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.issuedate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exempcertno() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.exempcertnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exempcertno' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.exempcertnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property issuedate2() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.issuedate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'issuedate2' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.issuedate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vdate1() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.vdate1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vdate1' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.vdate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vdate2() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.vdate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vdate2' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.vdate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totalceiling() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.totalceilingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totalceiling' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.totalceilingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opnblnc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.opnblncColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opnblnc' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.opnblncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tottxdef() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tottxdefColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tottxdef' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tottxdefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clsblnc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.clsblncColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clsblnc' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.clsblncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _3Bid() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B._3BidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '3Bid' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B._3BidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property monthid() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.monthidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'monthid' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.monthidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.fdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fdate' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.fdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdate' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChlDt() As String
            Get
                If Me.IsChlDtNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableret3B.ChlDtColumn),String)
                End If
            End Get
            Set
                Me(Me.tableret3B.ChlDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssessesidNull() As Boolean
            Return Me.IsNull(Me.tableret3B.AssessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssessesidNull()
            Me(Me.tableret3B.AssessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgrstosalesNull() As Boolean
            Return Me.IsNull(Me.tableret3B.grstosalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgrstosalesNull()
            Me(Me.tableret3B.grstosalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslessaNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lessaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlessaNull()
            Me(Me.tableret3B.lessaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslessbNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lessbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlessbNull()
            Me(Me.tableret3B.lessbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslesscNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lesscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlesscNull()
            Me(Me.tableret3B.lesscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslessdNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lessdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlessdNull()
            Me(Me.tableret3B.lessdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslesseNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lesseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlesseNull()
            Me(Me.tableret3B.lesseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslessfNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lessfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlessfNull()
            Me(Me.tableret3B.lessfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslesstotalNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lesstotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlesstotalNull()
            Me(Me.tableret3B.lesstotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbalance12Null() As Boolean
            Return Me.IsNull(Me.tableret3B.balance12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbalance12Null()
            Me(Me.tableret3B.balance12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedaNull() As Boolean
            Return Me.IsNull(Me.tableret3B.dedaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedaNull()
            Me(Me.tableret3B.dedaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedbNull() As Boolean
            Return Me.IsNull(Me.tableret3B.dedbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedbNull()
            Me(Me.tableret3B.dedbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedcNull() As Boolean
            Return Me.IsNull(Me.tableret3B.dedcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedcNull()
            Me(Me.tableret3B.dedcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeddNull() As Boolean
            Return Me.IsNull(Me.tableret3B.deddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeddNull()
            Me(Me.tableret3B.deddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedeNull() As Boolean
            Return Me.IsNull(Me.tableret3B.dedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedeNull()
            Me(Me.tableret3B.dedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedfNull() As Boolean
            Return Me.IsNull(Me.tableret3B.dedfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedfNull()
            Me(Me.tableret3B.dedfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedtotalNull() As Boolean
            Return Me.IsNull(Me.tableret3B.dedtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedtotalNull()
            Me(Me.tableret3B.dedtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbalance34Null() As Boolean
            Return Me.IsNull(Me.tableret3B.balance34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbalance34Null()
            Me(Me.tableret3B.balance34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isded8ANull() As Boolean
            Return Me.IsNull(Me.tableret3B.ded8AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setded8ANull()
            Me(Me.tableret3B.ded8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnettxinstateNull() As Boolean
            Return Me.IsNull(Me.tableret3B.nettxinstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnettxinstateNull()
            Me(Me.tableret3B.nettxinstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate11Null() As Boolean
            Return Me.IsNull(Me.tableret3B.txrate11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate11Null()
            Me(Me.tableret3B.txrate11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto11Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto11Null()
            Me(Me.tableret3B.saleto11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx11Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx11Null()
            Me(Me.tableret3B.tx11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate12Null() As Boolean
            Return Me.IsNull(Me.tableret3B.txrate12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate12Null()
            Me(Me.tableret3B.txrate12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto12Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto12Null()
            Me(Me.tableret3B.saleto12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx12Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx12Null()
            Me(Me.tableret3B.tx12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate13Null() As Boolean
            Return Me.IsNull(Me.tableret3B.txrate13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate13Null()
            Me(Me.tableret3B.txrate13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto13Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto13Null()
            Me(Me.tableret3B.saleto13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx13Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx13Null()
            Me(Me.tableret3B.tx13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate14Null() As Boolean
            Return Me.IsNull(Me.tableret3B.txrate14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate14Null()
            Me(Me.tableret3B.txrate14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto14Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto14Null()
            Me(Me.tableret3B.saleto14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx14Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx14Null()
            Me(Me.tableret3B.tx14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate15Null() As Boolean
            Return Me.IsNull(Me.tableret3B.txrate15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate15Null()
            Me(Me.tableret3B.txrate15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto15Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto15Null()
            Me(Me.tableret3B.saleto15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx15Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx15Null()
            Me(Me.tableret3B.tx15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate21Null() As Boolean
            Return Me.IsNull(Me.tableret3B.txrate21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate21Null()
            Me(Me.tableret3B.txrate21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto21Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto21Null()
            Me(Me.tableret3B.saleto21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx21Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx21Null()
            Me(Me.tableret3B.tx21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate22Null() As Boolean
            Return Me.IsNull(Me.tableret3B.txrate22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate22Null()
            Me(Me.tableret3B.txrate22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto22Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto22Null()
            Me(Me.tableret3B.saleto22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx22Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx22Null()
            Me(Me.tableret3B.tx22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate23Null() As Boolean
            Return Me.IsNull(Me.tableret3B.txrate23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate23Null()
            Me(Me.tableret3B.txrate23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto23Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto23Null()
            Me(Me.tableret3B.saleto23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx23Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx23Null()
            Me(Me.tableret3B.tx23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate24Null() As Boolean
            Return Me.IsNull(Me.tableret3B.txrate24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate24Null()
            Me(Me.tableret3B.txrate24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto24Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto24Null()
            Me(Me.tableret3B.saleto24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx24Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx24Null()
            Me(Me.tableret3B.tx24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate25Null() As Boolean
            Return Me.IsNull(Me.tableret3B.txrate25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate25Null()
            Me(Me.tableret3B.txrate25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto25Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto25Null()
            Me(Me.tableret3B.saleto25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx25Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx25Null()
            Me(Me.tableret3B.tx25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvalgood6ANull() As Boolean
            Return Me.IsNull(Me.tableret3B.valgood6AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvalgood6ANull()
            Me(Me.tableret3B.valgood6AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsformCNull() As Boolean
            Return Me.IsNull(Me.tableret3B.formCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetformCNull()
            Me(Me.tableret3B.formCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalCNull() As Boolean
            Return Me.IsNull(Me.tableret3B.valCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalCNull()
            Me(Me.tableret3B.valCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsformEINull() As Boolean
            Return Me.IsNull(Me.tableret3B.formEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetformEINull()
            Me(Me.tableret3B.formEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalEINull() As Boolean
            Return Me.IsNull(Me.tableret3B.valEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalEINull()
            Me(Me.tableret3B.valEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsformEIINull() As Boolean
            Return Me.IsNull(Me.tableret3B.formEIIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetformEIINull()
            Me(Me.tableret3B.formEIIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalEIINull() As Boolean
            Return Me.IsNull(Me.tableret3B.valEIIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalEIINull()
            Me(Me.tableret3B.valEIIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsformFNull() As Boolean
            Return Me.IsNull(Me.tableret3B.formFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetformFNull()
            Me(Me.tableret3B.formFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalFNull() As Boolean
            Return Me.IsNull(Me.tableret3B.valFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalFNull()
            Me(Me.tableret3B.valFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsformHNull() As Boolean
            Return Me.IsNull(Me.tableret3B.formHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetformHNull()
            Me(Me.tableret3B.formHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalHNull() As Boolean
            Return Me.IsNull(Me.tableret3B.valHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalHNull()
            Me(Me.tableret3B.valHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsformINull() As Boolean
            Return Me.IsNull(Me.tableret3B.formIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetformINull()
            Me(Me.tableret3B.formIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalINull() As Boolean
            Return Me.IsNull(Me.tableret3B.valIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalINull()
            Me(Me.tableret3B.valIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscstamtNull() As Boolean
            Return Me.IsNull(Me.tableret3B.cstamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcstamtNull()
            Me(Me.tableret3B.cstamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinterestNull() As Boolean
            Return Me.IsNull(Me.tableret3B.interestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinterestNull()
            Me(Me.tableret3B.interestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspenaltyNull() As Boolean
            Return Me.IsNull(Me.tableret3B.penaltyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpenaltyNull()
            Me(Me.tableret3B.penaltyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableret3B.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tableret3B.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslessamtNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lessamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlessamtNull()
            Me(Me.tableret3B.lessamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstottxpayNull() As Boolean
            Return Me.IsNull(Me.tableret3B.tottxpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettottxpayNull()
            Me(Me.tableret3B.tottxpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnettxpayNull() As Boolean
            Return Me.IsNull(Me.tableret3B.nettxpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnettxpayNull()
            Me(Me.tableret3B.nettxpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnettxpaidNull() As Boolean
            Return Me.IsNull(Me.tableret3B.nettxpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnettxpaidNull()
            Me(Me.tableret3B.nettxpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnetoutstdNull() As Boolean
            Return Me.IsNull(Me.tableret3B.netoutstdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnetoutstdNull()
            Me(Me.tableret3B.netoutstdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschalnoNull() As Boolean
            Return Me.IsNull(Me.tableret3B.chalnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchalnoNull()
            Me(Me.tableret3B.chalnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschalamtNull() As Boolean
            Return Me.IsNull(Me.tableret3B.chalamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchalamtNull()
            Me(Me.tableret3B.chalamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IselgcertnoNull() As Boolean
            Return Me.IsNull(Me.tableret3B.elgcertnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetelgcertnoNull()
            Me(Me.tableret3B.elgcertnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isissuedate1Null() As Boolean
            Return Me.IsNull(Me.tableret3B.issuedate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setissuedate1Null()
            Me(Me.tableret3B.issuedate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexempcertnoNull() As Boolean
            Return Me.IsNull(Me.tableret3B.exempcertnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexempcertnoNull()
            Me(Me.tableret3B.exempcertnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isissuedate2Null() As Boolean
            Return Me.IsNull(Me.tableret3B.issuedate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setissuedate2Null()
            Me(Me.tableret3B.issuedate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvdate1Null() As Boolean
            Return Me.IsNull(Me.tableret3B.vdate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvdate1Null()
            Me(Me.tableret3B.vdate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvdate2Null() As Boolean
            Return Me.IsNull(Me.tableret3B.vdate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvdate2Null()
            Me(Me.tableret3B.vdate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalceilingNull() As Boolean
            Return Me.IsNull(Me.tableret3B.totalceilingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalceilingNull()
            Me(Me.tableret3B.totalceilingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopnblncNull() As Boolean
            Return Me.IsNull(Me.tableret3B.opnblncColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopnblncNull()
            Me(Me.tableret3B.opnblncColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstottxdefNull() As Boolean
            Return Me.IsNull(Me.tableret3B.tottxdefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettottxdefNull()
            Me(Me.tableret3B.tottxdefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclsblncNull() As Boolean
            Return Me.IsNull(Me.tableret3B.clsblncColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclsblncNull()
            Me(Me.tableret3B.clsblncColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_3BidNull() As Boolean
            Return Me.IsNull(Me.tableret3B._3BidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_3BidNull()
            Me(Me.tableret3B._3BidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmonthidNull() As Boolean
            Return Me.IsNull(Me.tableret3B.monthidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmonthidNull()
            Me(Me.tableret3B.monthidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfdateNull() As Boolean
            Return Me.IsNull(Me.tableret3B.fdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfdateNull()
            Me(Me.tableret3B.fdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdateNull() As Boolean
            Return Me.IsNull(Me.tableret3B.tdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdateNull()
            Me(Me.tableret3B.tdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChlDtNull() As Boolean
            Return Me.IsNull(Me.tableret3B.ChlDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChlDtNull()
            Me(Me.tableret3B.ChlDtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ret3BRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ret3BRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ret3BRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ret3BRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
