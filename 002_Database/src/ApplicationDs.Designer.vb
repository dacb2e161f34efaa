'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ApplicationDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ApplicationDs
    Inherits Global.System.Data.DataSet
    
    Private tableApp601 As App601DataTable
    
    Private tableexemption As exemptionDataTable
    
    Private tablelumpsum As lumpsumDataTable
    
    Private tablerefund As refundDataTable
    
    Private tablesepreturn As sepreturnDataTable
    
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
            If (Not (ds.Tables("App601")) Is Nothing) Then
                MyBase.Tables.Add(New App601DataTable(ds.Tables("App601")))
            End If
            If (Not (ds.Tables("exemption")) Is Nothing) Then
                MyBase.Tables.Add(New exemptionDataTable(ds.Tables("exemption")))
            End If
            If (Not (ds.Tables("lumpsum")) Is Nothing) Then
                MyBase.Tables.Add(New lumpsumDataTable(ds.Tables("lumpsum")))
            End If
            If (Not (ds.Tables("refund")) Is Nothing) Then
                MyBase.Tables.Add(New refundDataTable(ds.Tables("refund")))
            End If
            If (Not (ds.Tables("sepreturn")) Is Nothing) Then
                MyBase.Tables.Add(New sepreturnDataTable(ds.Tables("sepreturn")))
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
    Public ReadOnly Property App601() As App601DataTable
        Get
            Return Me.tableApp601
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property exemption() As exemptionDataTable
        Get
            Return Me.tableexemption
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lumpsum() As lumpsumDataTable
        Get
            Return Me.tablelumpsum
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property refund() As refundDataTable
        Get
            Return Me.tablerefund
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sepreturn() As sepreturnDataTable
        Get
            Return Me.tablesepreturn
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
        Dim cln As ApplicationDs = CType(MyBase.Clone,ApplicationDs)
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
            If (Not (ds.Tables("App601")) Is Nothing) Then
                MyBase.Tables.Add(New App601DataTable(ds.Tables("App601")))
            End If
            If (Not (ds.Tables("exemption")) Is Nothing) Then
                MyBase.Tables.Add(New exemptionDataTable(ds.Tables("exemption")))
            End If
            If (Not (ds.Tables("lumpsum")) Is Nothing) Then
                MyBase.Tables.Add(New lumpsumDataTable(ds.Tables("lumpsum")))
            End If
            If (Not (ds.Tables("refund")) Is Nothing) Then
                MyBase.Tables.Add(New refundDataTable(ds.Tables("refund")))
            End If
            If (Not (ds.Tables("sepreturn")) Is Nothing) Then
                MyBase.Tables.Add(New sepreturnDataTable(ds.Tables("sepreturn")))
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
        Me.tableApp601 = CType(MyBase.Tables("App601"),App601DataTable)
        If (initTable = true) Then
            If (Not (Me.tableApp601) Is Nothing) Then
                Me.tableApp601.InitVars
            End If
        End If
        Me.tableexemption = CType(MyBase.Tables("exemption"),exemptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexemption) Is Nothing) Then
                Me.tableexemption.InitVars
            End If
        End If
        Me.tablelumpsum = CType(MyBase.Tables("lumpsum"),lumpsumDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelumpsum) Is Nothing) Then
                Me.tablelumpsum.InitVars
            End If
        End If
        Me.tablerefund = CType(MyBase.Tables("refund"),refundDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerefund) Is Nothing) Then
                Me.tablerefund.InitVars
            End If
        End If
        Me.tablesepreturn = CType(MyBase.Tables("sepreturn"),sepreturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesepreturn) Is Nothing) Then
                Me.tablesepreturn.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ApplicationDs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ApplicationDs.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableApp601 = New App601DataTable()
        MyBase.Tables.Add(Me.tableApp601)
        Me.tableexemption = New exemptionDataTable()
        MyBase.Tables.Add(Me.tableexemption)
        Me.tablelumpsum = New lumpsumDataTable()
        MyBase.Tables.Add(Me.tablelumpsum)
        Me.tablerefund = New refundDataTable()
        MyBase.Tables.Add(Me.tablerefund)
        Me.tablesepreturn = New sepreturnDataTable()
        MyBase.Tables.Add(Me.tablesepreturn)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeApp601() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeexemption() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelumpsum() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerefund() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesepreturn() As Boolean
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
        Dim ds As ApplicationDs = New ApplicationDs()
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
    Partial Public Class App601DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columndealid As Global.System.Data.DataColumn
        
        Private columnrecid As Global.System.Data.DataColumn
        
        Private columndealname As Global.System.Data.DataColumn
        
        Private columnfirm As Global.System.Data.DataColumn
        
        Private columnadd As Global.System.Data.DataColumn
        
        Private columncity As Global.System.Data.DataColumn
        
        Private columnpassed As Global.System.Data.DataColumn
        
        Private columnexname1 As Global.System.Data.DataColumn
        
        Private columnplace1 As Global.System.Data.DataColumn
        
        Private columnmonth1 As Global.System.Data.DataColumn
        
        Private columnyear1 As Global.System.Data.DataColumn
        
        Private columncopy1 As Global.System.Data.DataColumn
        
        Private columnacquired As Global.System.Data.DataColumn
        
        Private columnexname2 As Global.System.Data.DataColumn
        
        Private columnplace2 As Global.System.Data.DataColumn
        
        Private columnmonth2 As Global.System.Data.DataColumn
        
        Private columnyear2 As Global.System.Data.DataColumn
        
        Private columncopy2 As Global.System.Data.DataColumn
        
        Private columnSr1 As Global.System.Data.DataColumn
        
        Private columnNm1 As Global.System.Data.DataColumn
        
        Private columnAdd1 As Global.System.Data.DataColumn
        
        Private columnPeriod1 As Global.System.Data.DataColumn
        
        Private columnPost1 As Global.System.Data.DataColumn
        
        Private columnReas1 As Global.System.Data.DataColumn
        
        Private columnSr2 As Global.System.Data.DataColumn
        
        Private columnNm2 As Global.System.Data.DataColumn
        
        Private columnAdd2 As Global.System.Data.DataColumn
        
        Private columnPeriod2 As Global.System.Data.DataColumn
        
        Private columnPost2 As Global.System.Data.DataColumn
        
        Private columnReas2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "App601"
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
        Public ReadOnly Property dealidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndealid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property recidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dealnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndealname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property firmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property passedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exname1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnexname1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property place1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnplace1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property month1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonth1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property year1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnyear1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copy1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncopy1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acquiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacquired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exname2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnexname2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property place2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnplace2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property month2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonth2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property year2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnyear2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property copy2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncopy2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nm1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNm1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Add1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Period1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Post1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPost1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reas1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReas1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nm2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNm2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Add2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Period2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Post2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPost2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reas2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReas2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As App601Row
            Get
                Return CType(Me.Rows(index),App601Row)
            End Get
        End Property
        
        Public Event App601RowChanging As App601RowChangeEventHandler
        
        Public Event App601RowChanged As App601RowChangeEventHandler
        
        Public Event App601RowDeleting As App601RowChangeEventHandler
        
        Public Event App601RowDeleted As App601RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddApp601Row(ByVal row As App601Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddApp601Row( _
                    ByVal dealid As String,  _
                    ByVal recid As Integer,  _
                    ByVal dealname As String,  _
                    ByVal firm As String,  _
                    ByVal add As String,  _
                    ByVal city As String,  _
                    ByVal passed As String,  _
                    ByVal exname1 As String,  _
                    ByVal place1 As String,  _
                    ByVal month1 As String,  _
                    ByVal year1 As String,  _
                    ByVal copy1 As String,  _
                    ByVal acquired As String,  _
                    ByVal exname2 As String,  _
                    ByVal place2 As String,  _
                    ByVal month2 As String,  _
                    ByVal year2 As String,  _
                    ByVal copy2 As String,  _
                    ByVal Sr1 As Integer,  _
                    ByVal Nm1 As String,  _
                    ByVal Add1 As String,  _
                    ByVal Period1 As String,  _
                    ByVal Post1 As String,  _
                    ByVal Reas1 As String,  _
                    ByVal Sr2 As Integer,  _
                    ByVal Nm2 As String,  _
                    ByVal Add2 As String,  _
                    ByVal Period2 As String,  _
                    ByVal Post2 As String,  _
                    ByVal Reas2 As String) As App601Row
            Dim rowApp601Row As App601Row = CType(Me.NewRow,App601Row)
            Dim columnValuesArray() As Object = New Object() {dealid, recid, dealname, firm, add, city, passed, exname1, place1, month1, year1, copy1, acquired, exname2, place2, month2, year2, copy2, Sr1, Nm1, Add1, Period1, Post1, Reas1, Sr2, Nm2, Add2, Period2, Post2, Reas2}
            rowApp601Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowApp601Row)
            Return rowApp601Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As App601DataTable = CType(MyBase.Clone,App601DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New App601DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndealid = MyBase.Columns("dealid")
            Me.columnrecid = MyBase.Columns("recid")
            Me.columndealname = MyBase.Columns("dealname")
            Me.columnfirm = MyBase.Columns("firm")
            Me.columnadd = MyBase.Columns("add")
            Me.columncity = MyBase.Columns("city")
            Me.columnpassed = MyBase.Columns("passed")
            Me.columnexname1 = MyBase.Columns("exname1")
            Me.columnplace1 = MyBase.Columns("place1")
            Me.columnmonth1 = MyBase.Columns("month1")
            Me.columnyear1 = MyBase.Columns("year1")
            Me.columncopy1 = MyBase.Columns("copy1")
            Me.columnacquired = MyBase.Columns("acquired")
            Me.columnexname2 = MyBase.Columns("exname2")
            Me.columnplace2 = MyBase.Columns("place2")
            Me.columnmonth2 = MyBase.Columns("month2")
            Me.columnyear2 = MyBase.Columns("year2")
            Me.columncopy2 = MyBase.Columns("copy2")
            Me.columnSr1 = MyBase.Columns("Sr1")
            Me.columnNm1 = MyBase.Columns("Nm1")
            Me.columnAdd1 = MyBase.Columns("Add1")
            Me.columnPeriod1 = MyBase.Columns("Period1")
            Me.columnPost1 = MyBase.Columns("Post1")
            Me.columnReas1 = MyBase.Columns("Reas1")
            Me.columnSr2 = MyBase.Columns("Sr2")
            Me.columnNm2 = MyBase.Columns("Nm2")
            Me.columnAdd2 = MyBase.Columns("Add2")
            Me.columnPeriod2 = MyBase.Columns("Period2")
            Me.columnPost2 = MyBase.Columns("Post2")
            Me.columnReas2 = MyBase.Columns("Reas2")
        End Sub
        
    End Class
    
End Class
