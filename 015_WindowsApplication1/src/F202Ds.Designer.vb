'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("F202Ds"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class F202Ds
    Inherits Global.System.Data.DataSet
    
    Private tableF202_1 As F202_1DataTable
    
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
            If (Not (ds.Tables("F202_1")) Is Nothing) Then
                MyBase.Tables.Add(New F202_1DataTable(ds.Tables("F202_1")))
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
    Public ReadOnly Property F202_1() As F202_1DataTable
        Get
            Return Me.tableF202_1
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
        Dim cln As F202Ds = CType(MyBase.Clone,F202Ds)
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
            If (Not (ds.Tables("F202_1")) Is Nothing) Then
                MyBase.Tables.Add(New F202_1DataTable(ds.Tables("F202_1")))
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
        Me.tableF202_1 = CType(MyBase.Tables("F202_1"),F202_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableF202_1) Is Nothing) Then
                Me.tableF202_1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "F202Ds"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/F202Ds.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableF202_1 = New F202_1DataTable()
        MyBase.Tables.Add(Me.tableF202_1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeF202_1() As Boolean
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
        Dim ds As F202Ds = New F202Ds()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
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
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub F202_1RowChangeEventHandler(ByVal sender As Object, ByVal e As F202_1RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class F202_1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnret202id As Global.System.Data.DataColumn
        
        Private columnmonth As Global.System.Data.DataColumn
        
        Private columntot As Global.System.Data.DataColumn
        
        Private columnresoldval As Global.System.Data.DataColumn
        
        Private columnresoldtax As Global.System.Data.DataColumn
        
        Private columnmanuperc As Global.System.Data.DataColumn
        
        Private columnmanuval As Global.System.Data.DataColumn
        
        Private columnmanutax As Global.System.Data.DataColumn
        
        Private columntotval As Global.System.Data.DataColumn
        
        Private columntottax As Global.System.Data.DataColumn
        
        Private columnpturn As Global.System.Data.DataColumn
        
        Private columnpexempt As Global.System.Data.DataColumn
        
        Private columnpfromreg As Global.System.Data.DataColumn
        
        Private columnpfromunreg As Global.System.Data.DataColumn
        
        Private columnpurch1 As Global.System.Data.DataColumn
        
        Private columnamt1 As Global.System.Data.DataColumn
        
        Private columnpurch4 As Global.System.Data.DataColumn
        
        Private columnamt4 As Global.System.Data.DataColumn
        
        Private columnpurch12 As Global.System.Data.DataColumn
        
        Private columnamt12 As Global.System.Data.DataColumn
        
        Private columnpercentoth As Global.System.Data.DataColumn
        
        Private columnpurchoth As Global.System.Data.DataColumn
        
        Private columnamtoth As Global.System.Data.DataColumn
        
        Private columntotpurch As Global.System.Data.DataColumn
        
        Private columnlumpsumt As Global.System.Data.DataColumn
        
        Private columntaxonpurch As Global.System.Data.DataColumn
        
        Private columninterest As Global.System.Data.DataColumn
        
        Private columnpenalty As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columndateofpay As Global.System.Data.DataColumn
        
        Private columnchalno As Global.System.Data.DataColumn
        
        Private columnbank As Global.System.Data.DataColumn
        
        Private columnstottoprevyr As Global.System.Data.DataColumn
        
        Private columnstottoperiod As Global.System.Data.DataColumn
        
        Private columnptottoprevyr As Global.System.Data.DataColumn
        
        Private columnptottoperiod As Global.System.Data.DataColumn
        
        Private columntoretailinvoice As Global.System.Data.DataColumn
        
        Private columnpermissionno As Global.System.Data.DataColumn
        
        Private columnretfrmno As Global.System.Data.DataColumn
        
        Private columnrettono As Global.System.Data.DataColumn
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columntdate As Global.System.Data.DataColumn
        
        Private columnchalamt As Global.System.Data.DataColumn
        
        Private columnresoldperc As Global.System.Data.DataColumn
        
        Private columnexemptsale As Global.System.Data.DataColumn
        
        Private columnEditMode As Global.System.Data.DataColumn
        
        Private columnpurch40 As Global.System.Data.DataColumn
        
        Private columnamt40 As Global.System.Data.DataColumn
        
        Private columnpurch120 As Global.System.Data.DataColumn
        
        Private columnamt120 As Global.System.Data.DataColumn
        
        Private columnpurch41 As Global.System.Data.DataColumn
        
        Private columnamt41 As Global.System.Data.DataColumn
        
        Private columnpurch125 As Global.System.Data.DataColumn
        
        Private columnamt125 As Global.System.Data.DataColumn
        
        Private columnINCSALE1 As Global.System.Data.DataColumn
        
        Private columnINCSALE2 As Global.System.Data.DataColumn
        
        Private columnINCPURCH As Global.System.Data.DataColumn
        
        Private columnREVRSCRDT As Global.System.Data.DataColumn
        
        Private columnTDSCRDT As Global.System.Data.DataColumn
        
        Private columnDEPUS22 As Global.System.Data.DataColumn
        
        Private columnNETTAXPAY As Global.System.Data.DataColumn
        
        Private columnOUTREFUND As Global.System.Data.DataColumn
        
        Private columnREGTAX4 As Global.System.Data.DataColumn
        
        Private columnADDTAX4 As Global.System.Data.DataColumn
        
        Private columnREGTAX125 As Global.System.Data.DataColumn
        
        Private columnADDTAX125 As Global.System.Data.DataColumn
        
        Private columnREGTAXOTH As Global.System.Data.DataColumn
        
        Private columnADDTAXOTH As Global.System.Data.DataColumn
        
        Private columnOTHADRATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "F202_1"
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
        Public ReadOnly Property ret202idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnret202id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property monthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property resoldvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresoldval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property resoldtaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresoldtax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property manupercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmanuperc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property manuvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmanuval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property manutaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmanutax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tottaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntottax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pexemptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpexempt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pfromregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpfromreg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pfromunregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpfromunreg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property percentothColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpercentoth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purchothColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurchoth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amtothColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamtoth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totpurchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotpurch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lumpsumtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlumpsumt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxonpurchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxonpurch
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
        Public ReadOnly Property dateofpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateofpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chalnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchalno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stottoprevyrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstottoprevyr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stottoperiodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstottoperiod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptottoprevyrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptottoprevyr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptottoperiodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptottoperiod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toretailinvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntoretailinvoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property permissionnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpermissionno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property retfrmnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnretfrmno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rettonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrettono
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
        Public ReadOnly Property chalamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchalamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property resoldpercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresoldperc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exemptsaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexemptsale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditMode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amt40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch120Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch120
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amt120Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt120
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amt41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch125Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch125
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amt125Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt125
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INCSALE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCSALE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INCSALE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCSALE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INCPURCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCPURCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REVRSCRDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREVRSCRDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TDSCRDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDSCRDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEPUS22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPUS22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NETTAXPAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETTAXPAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OUTREFUNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOUTREFUND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGTAX4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGTAX4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDTAX4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDTAX4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGTAX125Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGTAX125
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDTAX125Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDTAX125
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGTAXOTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGTAXOTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDTAXOTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDTAXOTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTHADRATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHADRATE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As F202_1Row
            Get
                Return CType(Me.Rows(index),F202_1Row)
            End Get
        End Property
        
        Public Event F202_1RowChanging As F202_1RowChangeEventHandler
        
        Public Event F202_1RowChanged As F202_1RowChangeEventHandler
        
        Public Event F202_1RowDeleting As F202_1RowChangeEventHandler
        
        Public Event F202_1RowDeleted As F202_1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddF202_1Row(ByVal row As F202_1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddF202_1Row( _
                    ByVal assessesid As String,  _
                    ByVal ret202id As String,  _
                    ByVal month As Integer,  _
                    ByVal tot As Double,  _
                    ByVal resoldval As Double,  _
                    ByVal resoldtax As Double,  _
                    ByVal manuperc As Double,  _
                    ByVal manuval As Double,  _
                    ByVal manutax As Double,  _
                    ByVal totval As Double,  _
                    ByVal tottax As Double,  _
                    ByVal pturn As Double,  _
                    ByVal pexempt As Double,  _
                    ByVal pfromreg As Double,  _
                    ByVal pfromunreg As Double,  _
                    ByVal purch1 As Double,  _
                    ByVal amt1 As Double,  _
                    ByVal purch4 As Double,  _
                    ByVal amt4 As Double,  _
                    ByVal purch12 As Double,  _
                    ByVal amt12 As Double,  _
                    ByVal percentoth As Double,  _
                    ByVal purchoth As Double,  _
                    ByVal amtoth As Double,  _
                    ByVal totpurch As Double,  _
                    ByVal lumpsumt As Double,  _
                    ByVal taxonpurch As Double,  _
                    ByVal interest As Double,  _
                    ByVal penalty As Double,  _
                    ByVal total As Double,  _
                    ByVal dateofpay As String,  _
                    ByVal chalno As String,  _
                    ByVal bank As String,  _
                    ByVal stottoprevyr As Double,  _
                    ByVal stottoperiod As Double,  _
                    ByVal ptottoprevyr As Double,  _
                    ByVal ptottoperiod As Double,  _
                    ByVal toretailinvoice As Double,  _
                    ByVal permissionno As String,  _
                    ByVal retfrmno As String,  _
                    ByVal rettono As String,  _
                    ByVal fdate As String,  _
                    ByVal tdate As String,  _
                    ByVal chalamt As Double,  _
                    ByVal resoldperc As Double,  _
                    ByVal exemptsale As Double,  _
                    ByVal EditMode As String,  _
                    ByVal purch40 As Double,  _
                    ByVal amt40 As Double,  _
                    ByVal purch120 As Double,  _
                    ByVal amt120 As Double,  _
                    ByVal purch41 As Double,  _
                    ByVal amt41 As Double,  _
                    ByVal purch125 As Double,  _
                    ByVal amt125 As Double,  _
                    ByVal INCSALE1 As Double,  _
                    ByVal INCSALE2 As Double,  _
                    ByVal INCPURCH As Double,  _
                    ByVal REVRSCRDT As Double,  _
                    ByVal TDSCRDT As Double,  _
                    ByVal DEPUS22 As Double,  _
                    ByVal NETTAXPAY As Double,  _
                    ByVal OUTREFUND As Double,  _
                    ByVal REGTAX4 As Double,  _
                    ByVal ADDTAX4 As Double,  _
                    ByVal REGTAX125 As Double,  _
                    ByVal ADDTAX125 As Double,  _
                    ByVal REGTAXOTH As Double,  _
                    ByVal ADDTAXOTH As Double,  _
                    ByVal OTHADRATE As Double) As F202_1Row
            Dim rowF202_1Row As F202_1Row = CType(Me.NewRow,F202_1Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, ret202id, month, tot, resoldval, resoldtax, manuperc, manuval, manutax, totval, tottax, pturn, pexempt, pfromreg, pfromunreg, purch1, amt1, purch4, amt4, purch12, amt12, percentoth, purchoth, amtoth, totpurch, lumpsumt, taxonpurch, interest, penalty, total, dateofpay, chalno, bank, stottoprevyr, stottoperiod, ptottoprevyr, ptottoperiod, toretailinvoice, permissionno, retfrmno, rettono, fdate, tdate, chalamt, resoldperc, exemptsale, EditMode, purch40, amt40, purch120, amt120, purch41, amt41, purch125, amt125, INCSALE1, INCSALE2, INCPURCH, REVRSCRDT, TDSCRDT, DEPUS22, NETTAXPAY, OUTREFUND, REGTAX4, ADDTAX4, REGTAX125, ADDTAX125, REGTAXOTH, ADDTAXOTH, OTHADRATE}
            rowF202_1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowF202_1Row)
            Return rowF202_1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As F202_1DataTable = CType(MyBase.Clone,F202_1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New F202_1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnret202id = MyBase.Columns("ret202id")
            Me.columnmonth = MyBase.Columns("month")
            Me.columntot = MyBase.Columns("tot")
            Me.columnresoldval = MyBase.Columns("resoldval")
            Me.columnresoldtax = MyBase.Columns("resoldtax")
            Me.columnmanuperc = MyBase.Columns("manuperc")
            Me.columnmanuval = MyBase.Columns("manuval")
            Me.columnmanutax = MyBase.Columns("manutax")
            Me.columntotval = MyBase.Columns("totval")
            Me.columntottax = MyBase.Columns("tottax")
            Me.columnpturn = MyBase.Columns("pturn")
            Me.columnpexempt = MyBase.Columns("pexempt")
            Me.columnpfromreg = MyBase.Columns("pfromreg")
            Me.columnpfromunreg = MyBase.Columns("pfromunreg")
            Me.columnpurch1 = MyBase.Columns("purch1")
            Me.columnamt1 = MyBase.Columns("amt1")
            Me.columnpurch4 = MyBase.Columns("purch4")
            Me.columnamt4 = MyBase.Columns("amt4")
            Me.columnpurch12 = MyBase.Columns("purch12")
            Me.columnamt12 = MyBase.Columns("amt12")
            Me.columnpercentoth = MyBase.Columns("percentoth")
            Me.columnpurchoth = MyBase.Columns("purchoth")
            Me.columnamtoth = MyBase.Columns("amtoth")
            Me.columntotpurch = MyBase.Columns("totpurch")
            Me.columnlumpsumt = MyBase.Columns("lumpsumt")
            Me.columntaxonpurch = MyBase.Columns("taxonpurch")
            Me.columninterest = MyBase.Columns("interest")
            Me.columnpenalty = MyBase.Columns("penalty")
            Me.columntotal = MyBase.Columns("total")
            Me.columndateofpay = MyBase.Columns("dateofpay")
            Me.columnchalno = MyBase.Columns("chalno")
            Me.columnbank = MyBase.Columns("bank")
            Me.columnstottoprevyr = MyBase.Columns("stottoprevyr")
            Me.columnstottoperiod = MyBase.Columns("stottoperiod")
            Me.columnptottoprevyr = MyBase.Columns("ptottoprevyr")
            Me.columnptottoperiod = MyBase.Columns("ptottoperiod")
            Me.columntoretailinvoice = MyBase.Columns("toretailinvoice")
            Me.columnpermissionno = MyBase.Columns("permissionno")
            Me.columnretfrmno = MyBase.Columns("retfrmno")
            Me.columnrettono = MyBase.Columns("rettono")
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columntdate = MyBase.Columns("tdate")
            Me.columnchalamt = MyBase.Columns("chalamt")
            Me.columnresoldperc = MyBase.Columns("resoldperc")
            Me.columnexemptsale = MyBase.Columns("exemptsale")
            Me.columnEditMode = MyBase.Columns("EditMode")
            Me.columnpurch40 = MyBase.Columns("purch40")
            Me.columnamt40 = MyBase.Columns("amt40")
            Me.columnpurch120 = MyBase.Columns("purch120")
            Me.columnamt120 = MyBase.Columns("amt120")
            Me.columnpurch41 = MyBase.Columns("purch41")
            Me.columnamt41 = MyBase.Columns("amt41")
            Me.columnpurch125 = MyBase.Columns("purch125")
            Me.columnamt125 = MyBase.Columns("amt125")
            Me.columnINCSALE1 = MyBase.Columns("INCSALE1")
            Me.columnINCSALE2 = MyBase.Columns("INCSALE2")
            Me.columnINCPURCH = MyBase.Columns("INCPURCH")
            Me.columnREVRSCRDT = MyBase.Columns("REVRSCRDT")
            Me.columnTDSCRDT = MyBase.Columns("TDSCRDT")
            Me.columnDEPUS22 = MyBase.Columns("DEPUS22")
            Me.columnNETTAXPAY = MyBase.Columns("NETTAXPAY")
            Me.columnOUTREFUND = MyBase.Columns("OUTREFUND")
            Me.columnREGTAX4 = MyBase.Columns("REGTAX4")
            Me.columnADDTAX4 = MyBase.Columns("ADDTAX4")
            Me.columnREGTAX125 = MyBase.Columns("REGTAX125")
            Me.columnADDTAX125 = MyBase.Columns("ADDTAX125")
            Me.columnREGTAXOTH = MyBase.Columns("REGTAXOTH")
            Me.columnADDTAXOTH = MyBase.Columns("ADDTAXOTH")
            Me.columnOTHADRATE = MyBase.Columns("OTHADRATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnret202id = New Global.System.Data.DataColumn("ret202id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnret202id)
            Me.columnmonth = New Global.System.Data.DataColumn("month", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonth)
            Me.columntot = New Global.System.Data.DataColumn("tot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot)
            Me.columnresoldval = New Global.System.Data.DataColumn("resoldval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresoldval)
            Me.columnresoldtax = New Global.System.Data.DataColumn("resoldtax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresoldtax)
            Me.columnmanuperc = New Global.System.Data.DataColumn("manuperc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanuperc)
            Me.columnmanuval = New Global.System.Data.DataColumn("manuval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanuval)
            Me.columnmanutax = New Global.System.Data.DataColumn("manutax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanutax)
            Me.columntotval = New Global.System.Data.DataColumn("totval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotval)
            Me.columntottax = New Global.System.Data.DataColumn("tottax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntottax)
            Me.columnpturn = New Global.System.Data.DataColumn("pturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpturn)
            Me.columnpexempt = New Global.System.Data.DataColumn("pexempt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpexempt)
            Me.columnpfromreg = New Global.System.Data.DataColumn("pfromreg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpfromreg)
            Me.columnpfromunreg = New Global.System.Data.DataColumn("pfromunreg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpfromunreg)
            Me.columnpurch1 = New Global.System.Data.DataColumn("purch1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch1)
            Me.columnamt1 = New Global.System.Data.DataColumn("amt1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt1)
            Me.columnpurch4 = New Global.System.Data.DataColumn("purch4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch4)
            Me.columnamt4 = New Global.System.Data.DataColumn("amt4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt4)
            Me.columnpurch12 = New Global.System.Data.DataColumn("purch12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch12)
            Me.columnamt12 = New Global.System.Data.DataColumn("amt12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt12)
            Me.columnpercentoth = New Global.System.Data.DataColumn("percentoth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpercentoth)
            Me.columnpurchoth = New Global.System.Data.DataColumn("purchoth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurchoth)
            Me.columnamtoth = New Global.System.Data.DataColumn("amtoth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamtoth)
            Me.columntotpurch = New Global.System.Data.DataColumn("totpurch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotpurch)
            Me.columnlumpsumt = New Global.System.Data.DataColumn("lumpsumt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlumpsumt)
            Me.columntaxonpurch = New Global.System.Data.DataColumn("taxonpurch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxonpurch)
            Me.columninterest = New Global.System.Data.DataColumn("interest", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest)
            Me.columnpenalty = New Global.System.Data.DataColumn("penalty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columndateofpay = New Global.System.Data.DataColumn("dateofpay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateofpay)
            Me.columnchalno = New Global.System.Data.DataColumn("chalno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchalno)
            Me.columnbank = New Global.System.Data.DataColumn("bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank)
            Me.columnstottoprevyr = New Global.System.Data.DataColumn("stottoprevyr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstottoprevyr)
            Me.columnstottoperiod = New Global.System.Data.DataColumn("stottoperiod", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstottoperiod)
            Me.columnptottoprevyr = New Global.System.Data.DataColumn("ptottoprevyr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptottoprevyr)
            Me.columnptottoperiod = New Global.System.Data.DataColumn("ptottoperiod", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptottoperiod)
            Me.columntoretailinvoice = New Global.System.Data.DataColumn("toretailinvoice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoretailinvoice)
            Me.columnpermissionno = New Global.System.Data.DataColumn("permissionno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpermissionno)
            Me.columnretfrmno = New Global.System.Data.DataColumn("retfrmno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnretfrmno)
            Me.columnrettono = New Global.System.Data.DataColumn("rettono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrettono)
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columntdate = New Global.System.Data.DataColumn("tdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdate)
            Me.columnchalamt = New Global.System.Data.DataColumn("chalamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchalamt)
            Me.columnresoldperc = New Global.System.Data.DataColumn("resoldperc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresoldperc)
            Me.columnexemptsale = New Global.System.Data.DataColumn("exemptsale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexemptsale)
            Me.columnEditMode = New Global.System.Data.DataColumn("EditMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditMode)
            Me.columnpurch40 = New Global.System.Data.DataColumn("purch40", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch40)
            Me.columnamt40 = New Global.System.Data.DataColumn("amt40", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt40)
            Me.columnpurch120 = New Global.System.Data.DataColumn("purch120", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch120)
            Me.columnamt120 = New Global.System.Data.DataColumn("amt120", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt120)
            Me.columnpurch41 = New Global.System.Data.DataColumn("purch41", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch41)
            Me.columnamt41 = New Global.System.Data.DataColumn("amt41", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt41)
            Me.columnpurch125 = New Global.System.Data.DataColumn("purch125", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurch125)
            Me.columnamt125 = New Global.System.Data.DataColumn("amt125", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt125)
            Me.columnINCSALE1 = New Global.System.Data.DataColumn("INCSALE1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCSALE1)
            Me.columnINCSALE2 = New Global.System.Data.DataColumn("INCSALE2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCSALE2)
            Me.columnINCPURCH = New Global.System.Data.DataColumn("INCPURCH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCPURCH)
            Me.columnREVRSCRDT = New Global.System.Data.DataColumn("REVRSCRDT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVRSCRDT)
            Me.columnTDSCRDT = New Global.System.Data.DataColumn("TDSCRDT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDSCRDT)
            Me.columnDEPUS22 = New Global.System.Data.DataColumn("DEPUS22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPUS22)
            Me.columnNETTAXPAY = New Global.System.Data.DataColumn("NETTAXPAY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETTAXPAY)
            Me.columnOUTREFUND = New Global.System.Data.DataColumn("OUTREFUND", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUTREFUND)
            Me.columnREGTAX4 = New Global.System.Data.DataColumn("REGTAX4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGTAX4)
            Me.columnADDTAX4 = New Global.System.Data.DataColumn("ADDTAX4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDTAX4)
            Me.columnREGTAX125 = New Global.System.Data.DataColumn("REGTAX125", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGTAX125)
            Me.columnADDTAX125 = New Global.System.Data.DataColumn("ADDTAX125", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDTAX125)
            Me.columnREGTAXOTH = New Global.System.Data.DataColumn("REGTAXOTH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGTAXOTH)
            Me.columnADDTAXOTH = New Global.System.Data.DataColumn("ADDTAXOTH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDTAXOTH)
            Me.columnOTHADRATE = New Global.System.Data.DataColumn("OTHADRATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHADRATE)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnret202id.MaxLength = 536870910
            Me.columndateofpay.MaxLength = 536870910
            Me.columnchalno.MaxLength = 536870910
            Me.columnbank.MaxLength = 536870910
            Me.columnpermissionno.MaxLength = 536870910
            Me.columnretfrmno.MaxLength = 536870910
            Me.columnrettono.MaxLength = 536870910
            Me.columnfdate.MaxLength = 536870910
            Me.columntdate.MaxLength = 536870910
            Me.columnEditMode.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewF202_1Row() As F202_1Row
            Return CType(Me.NewRow,F202_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New F202_1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(F202_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent F202_1RowChanged(Me, New F202_1RowChangeEvent(CType(e.Row,F202_1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent F202_1RowChanging(Me, New F202_1RowChangeEvent(CType(e.Row,F202_1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent F202_1RowDeleted(Me, New F202_1RowChangeEvent(CType(e.Row,F202_1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent F202_1RowDeleting(Me, New F202_1RowChangeEvent(CType(e.Row,F202_1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveF202_1Row(ByVal row As F202_1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As F202Ds = New F202Ds()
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
            attribute2.FixedValue = "F202_1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class F202_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableF202_1 As F202_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableF202_1 = CType(Me.Table,F202_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ret202id() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.ret202idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ret202id' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.ret202idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property month() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.monthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'month' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.monthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.totColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.totColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resoldval() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.resoldvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resoldval' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.resoldvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resoldtax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.resoldtaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resoldtax' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.resoldtaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manuperc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.manupercColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manuperc' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.manupercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manuval() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.manuvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manuval' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.manuvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manutax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.manutaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manutax' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.manutaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totval() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.totvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totval' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.totvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tottax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.tottaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tottax' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.tottaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pturn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.pturnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pturn' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.pturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pexempt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.pexemptColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pexempt' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.pexemptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pfromreg() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.pfromregColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pfromreg' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.pfromregColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pfromunreg() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.pfromunregColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pfromunreg' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.pfromunregColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.purch1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch1' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.purch1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amt1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.amt1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt1' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.amt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.purch4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch4' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.purch4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amt4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.amt4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt4' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.amt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.purch12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch12' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.purch12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amt12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.amt12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt12' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.amt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property percentoth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.percentothColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'percentoth' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.percentothColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purchoth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.purchothColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purchoth' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.purchothColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amtoth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.amtothColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amtoth' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.amtothColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totpurch() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.totpurchColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totpurch' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.totpurchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lumpsumt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.lumpsumtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lumpsumt' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.lumpsumtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxonpurch() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.taxonpurchColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxonpurch' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.taxonpurchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interest() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.interestColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interest' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.interestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property penalty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.penaltyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'penalty' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.penaltyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.totalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateofpay() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.dateofpayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateofpay' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.dateofpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chalno() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.chalnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chalno' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.chalnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bank() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.bankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.bankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stottoprevyr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.stottoprevyrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stottoprevyr' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.stottoprevyrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stottoperiod() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.stottoperiodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stottoperiod' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.stottoperiodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptottoprevyr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.ptottoprevyrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptottoprevyr' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.ptottoprevyrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptottoperiod() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.ptottoperiodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptottoperiod' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.ptottoperiodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toretailinvoice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.toretailinvoiceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toretailinvoice' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.toretailinvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property permissionno() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.permissionnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'permissionno' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.permissionnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retfrmno() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.retfrmnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'retfrmno' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.retfrmnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rettono() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.rettonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rettono' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.rettonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.fdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fdate' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.fdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.tdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdate' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.tdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chalamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.chalamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chalamt' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.chalamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resoldperc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.resoldpercColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resoldperc' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.resoldpercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exemptsale() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.exemptsaleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exemptsale' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.exemptsaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.EditModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditMode' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.EditModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch40() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.purch40Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch40' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.purch40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amt40() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.amt40Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt40' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.amt40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch120() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.purch120Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch120' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.purch120Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amt120() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.amt120Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt120' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.amt120Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch41() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.purch41Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch41' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.purch41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amt41() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.amt41Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt41' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.amt41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch125() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.purch125Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch125' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.purch125Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amt125() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.amt125Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt125' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.amt125Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INCSALE1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.INCSALE1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCSALE1' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.INCSALE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INCSALE2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.INCSALE2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCSALE2' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.INCSALE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INCPURCH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.INCPURCHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCPURCH' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.INCPURCHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVRSCRDT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.REVRSCRDTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVRSCRDT' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.REVRSCRDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TDSCRDT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.TDSCRDTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDSCRDT' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.TDSCRDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPUS22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.DEPUS22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPUS22' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.DEPUS22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NETTAXPAY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.NETTAXPAYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETTAXPAY' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.NETTAXPAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OUTREFUND() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.OUTREFUNDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OUTREFUND' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.OUTREFUNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGTAX4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.REGTAX4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGTAX4' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.REGTAX4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDTAX4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.ADDTAX4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDTAX4' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.ADDTAX4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGTAX125() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.REGTAX125Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGTAX125' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.REGTAX125Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDTAX125() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.ADDTAX125Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDTAX125' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.ADDTAX125Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGTAXOTH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.REGTAXOTHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGTAXOTH' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.REGTAXOTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDTAXOTH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.ADDTAXOTHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDTAXOTH' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.ADDTAXOTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTHADRATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.OTHADRATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHADRATE' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.OTHADRATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableF202_1.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isret202idNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.ret202idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setret202idNull()
            Me(Me.tableF202_1.ret202idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmonthNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.monthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmonthNull()
            Me(Me.tableF202_1.monthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.totColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotNull()
            Me(Me.tableF202_1.totColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresoldvalNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.resoldvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresoldvalNull()
            Me(Me.tableF202_1.resoldvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresoldtaxNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.resoldtaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresoldtaxNull()
            Me(Me.tableF202_1.resoldtaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmanupercNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.manupercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmanupercNull()
            Me(Me.tableF202_1.manupercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmanuvalNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.manuvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmanuvalNull()
            Me(Me.tableF202_1.manuvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmanutaxNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.manutaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmanutaxNull()
            Me(Me.tableF202_1.manutaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotvalNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.totvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotvalNull()
            Me(Me.tableF202_1.totvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstottaxNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.tottaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettottaxNull()
            Me(Me.tableF202_1.tottaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspturnNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.pturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpturnNull()
            Me(Me.tableF202_1.pturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspexemptNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.pexemptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpexemptNull()
            Me(Me.tableF202_1.pexemptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspfromregNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.pfromregColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpfromregNull()
            Me(Me.tableF202_1.pfromregColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspfromunregNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.pfromunregColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpfromunregNull()
            Me(Me.tableF202_1.pfromunregColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch1Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.purch1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch1Null()
            Me(Me.tableF202_1.purch1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isamt1Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.amt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setamt1Null()
            Me(Me.tableF202_1.amt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch4Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.purch4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch4Null()
            Me(Me.tableF202_1.purch4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isamt4Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.amt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setamt4Null()
            Me(Me.tableF202_1.amt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch12Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.purch12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch12Null()
            Me(Me.tableF202_1.purch12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isamt12Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.amt12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setamt12Null()
            Me(Me.tableF202_1.amt12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspercentothNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.percentothColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpercentothNull()
            Me(Me.tableF202_1.percentothColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspurchothNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.purchothColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpurchothNull()
            Me(Me.tableF202_1.purchothColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamtothNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.amtothColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamtothNull()
            Me(Me.tableF202_1.amtothColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotpurchNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.totpurchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotpurchNull()
            Me(Me.tableF202_1.totpurchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslumpsumtNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.lumpsumtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlumpsumtNull()
            Me(Me.tableF202_1.lumpsumtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxonpurchNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.taxonpurchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxonpurchNull()
            Me(Me.tableF202_1.taxonpurchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinterestNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.interestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinterestNull()
            Me(Me.tableF202_1.interestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspenaltyNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.penaltyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpenaltyNull()
            Me(Me.tableF202_1.penaltyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tableF202_1.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdateofpayNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.dateofpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdateofpayNull()
            Me(Me.tableF202_1.dateofpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschalnoNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.chalnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchalnoNull()
            Me(Me.tableF202_1.chalnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbankNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.bankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbankNull()
            Me(Me.tableF202_1.bankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstottoprevyrNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.stottoprevyrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstottoprevyrNull()
            Me(Me.tableF202_1.stottoprevyrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstottoperiodNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.stottoperiodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstottoperiodNull()
            Me(Me.tableF202_1.stottoperiodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptottoprevyrNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.ptottoprevyrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptottoprevyrNull()
            Me(Me.tableF202_1.ptottoprevyrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptottoperiodNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.ptottoperiodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptottoperiodNull()
            Me(Me.tableF202_1.ptottoperiodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstoretailinvoiceNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.toretailinvoiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettoretailinvoiceNull()
            Me(Me.tableF202_1.toretailinvoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspermissionnoNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.permissionnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpermissionnoNull()
            Me(Me.tableF202_1.permissionnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsretfrmnoNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.retfrmnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetretfrmnoNull()
            Me(Me.tableF202_1.retfrmnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrettonoNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.rettonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrettonoNull()
            Me(Me.tableF202_1.rettonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfdateNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.fdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfdateNull()
            Me(Me.tableF202_1.fdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdateNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.tdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdateNull()
            Me(Me.tableF202_1.tdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschalamtNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.chalamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchalamtNull()
            Me(Me.tableF202_1.chalamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresoldpercNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.resoldpercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresoldpercNull()
            Me(Me.tableF202_1.resoldpercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexemptsaleNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.exemptsaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexemptsaleNull()
            Me(Me.tableF202_1.exemptsaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditModeNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.EditModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditModeNull()
            Me(Me.tableF202_1.EditModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch40Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.purch40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch40Null()
            Me(Me.tableF202_1.purch40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isamt40Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.amt40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setamt40Null()
            Me(Me.tableF202_1.amt40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch120Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.purch120Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch120Null()
            Me(Me.tableF202_1.purch120Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isamt120Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.amt120Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setamt120Null()
            Me(Me.tableF202_1.amt120Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch41Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.purch41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch41Null()
            Me(Me.tableF202_1.purch41Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isamt41Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.amt41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setamt41Null()
            Me(Me.tableF202_1.amt41Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch125Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.purch125Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch125Null()
            Me(Me.tableF202_1.purch125Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isamt125Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.amt125Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setamt125Null()
            Me(Me.tableF202_1.amt125Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINCSALE1Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.INCSALE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINCSALE1Null()
            Me(Me.tableF202_1.INCSALE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINCSALE2Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.INCSALE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINCSALE2Null()
            Me(Me.tableF202_1.INCSALE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINCPURCHNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.INCPURCHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINCPURCHNull()
            Me(Me.tableF202_1.INCPURCHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVRSCRDTNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.REVRSCRDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVRSCRDTNull()
            Me(Me.tableF202_1.REVRSCRDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTDSCRDTNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.TDSCRDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTDSCRDTNull()
            Me(Me.tableF202_1.TDSCRDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPUS22Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.DEPUS22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPUS22Null()
            Me(Me.tableF202_1.DEPUS22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNETTAXPAYNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.NETTAXPAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNETTAXPAYNull()
            Me(Me.tableF202_1.NETTAXPAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOUTREFUNDNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.OUTREFUNDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOUTREFUNDNull()
            Me(Me.tableF202_1.OUTREFUNDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGTAX4Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.REGTAX4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGTAX4Null()
            Me(Me.tableF202_1.REGTAX4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDTAX4Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.ADDTAX4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDTAX4Null()
            Me(Me.tableF202_1.ADDTAX4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGTAX125Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.REGTAX125Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGTAX125Null()
            Me(Me.tableF202_1.REGTAX125Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDTAX125Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.ADDTAX125Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDTAX125Null()
            Me(Me.tableF202_1.ADDTAX125Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGTAXOTHNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.REGTAXOTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGTAXOTHNull()
            Me(Me.tableF202_1.REGTAXOTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDTAXOTHNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.ADDTAXOTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDTAXOTHNull()
            Me(Me.tableF202_1.ADDTAXOTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTHADRATENull() As Boolean
            Return Me.IsNull(Me.tableF202_1.OTHADRATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTHADRATENull()
            Me(Me.tableF202_1.OTHADRATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class F202_1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As F202_1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As F202_1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As F202_1Row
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
