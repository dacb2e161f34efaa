'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("setupDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class setupDs
    Inherits Global.System.Data.DataSet
    
    Private tablesetpath As setpathDataTable
    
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
            If (Not (ds.Tables("setpath")) Is Nothing) Then
                MyBase.Tables.Add(New setpathDataTable(ds.Tables("setpath")))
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
    Public ReadOnly Property setpath() As setpathDataTable
        Get
            Return Me.tablesetpath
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
        Dim cln As setupDs = CType(MyBase.Clone,setupDs)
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
            If (Not (ds.Tables("setpath")) Is Nothing) Then
                MyBase.Tables.Add(New setpathDataTable(ds.Tables("setpath")))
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
        Me.tablesetpath = CType(MyBase.Tables("setpath"),setpathDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesetpath) Is Nothing) Then
                Me.tablesetpath.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "setupDs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/setupDs.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablesetpath = New setpathDataTable()
        MyBase.Tables.Add(Me.tablesetpath)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesetpath() As Boolean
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
        Dim ds As setupDs = New setupDs()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub setpathRowChangeEventHandler(ByVal sender As Object, ByVal e As setpathRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class setpathDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnExplorer As Global.System.Data.DataColumn
        
        Private columnSoftware As Global.System.Data.DataColumn
        
        Private columnLetter As Global.System.Data.DataColumn
        
        Private columnFilemanager As Global.System.Data.DataColumn
        
        Private columnBackup As Global.System.Data.DataColumn
        
        Private columndefprinter As Global.System.Data.DataColumn
        
        Private columndlength As Global.System.Data.DataColumn
        
        Private columndtop As Global.System.Data.DataColumn
        
        Private columndleft As Global.System.Data.DataColumn
        
        Private columndpchar As Global.System.Data.DataColumn
        
        Private columndport As Global.System.Data.DataColumn
        
        Private columnwprinter As Global.System.Data.DataColumn
        
        Private columnwlength As Global.System.Data.DataColumn
        
        Private columnwtop As Global.System.Data.DataColumn
        
        Private columnwleft As Global.System.Data.DataColumn
        
        Private columnoptn As Global.System.Data.DataColumn
        
        Private columnJandate As Global.System.Data.DataColumn
        
        Private columnFebdate As Global.System.Data.DataColumn
        
        Private columnMardate As Global.System.Data.DataColumn
        
        Private columnAprdate As Global.System.Data.DataColumn
        
        Private columnMaydate As Global.System.Data.DataColumn
        
        Private columnJundate As Global.System.Data.DataColumn
        
        Private columnJuldate As Global.System.Data.DataColumn
        
        Private columnAugdate As Global.System.Data.DataColumn
        
        Private columnSepdate As Global.System.Data.DataColumn
        
        Private columnOctdate As Global.System.Data.DataColumn
        
        Private columnNovdate As Global.System.Data.DataColumn
        
        Private columnDecdate As Global.System.Data.DataColumn
        
        Private columnAprJundate As Global.System.Data.DataColumn
        
        Private columnJulSepdate As Global.System.Data.DataColumn
        
        Private columnOctDecdate As Global.System.Data.DataColumn
        
        Private columnJanMardate As Global.System.Data.DataColumn
        
        Private columnemailadd As Global.System.Data.DataColumn
        
        Private columnservname As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "setpath"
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
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExplorerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExplorer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoftwareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoftware
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LetterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilemanagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilemanager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property defprinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndefprinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dlengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndlength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dleftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndleft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dpcharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndpchar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wprinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwprinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wlengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwlength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wtopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwtop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wleftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwleft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JandateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJandate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FebdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFebdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MardateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMardate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AprdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAprdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaydateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaydate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JundateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJundate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JuldateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuldate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AugdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAugdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SepdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSepdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OctdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOctdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NovdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNovdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DecdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AprJundateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAprJundate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JulSepdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJulSepdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OctDecdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOctDecdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JanMardateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJanMardate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailaddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailadd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property servnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservname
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As setpathRow
            Get
                Return CType(Me.Rows(index),setpathRow)
            End Get
        End Property
        
        Public Event setpathRowChanging As setpathRowChangeEventHandler
        
        Public Event setpathRowChanged As setpathRowChangeEventHandler
        
        Public Event setpathRowDeleting As setpathRowChangeEventHandler
        
        Public Event setpathRowDeleted As setpathRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsetpathRow(ByVal row As setpathRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsetpathRow( _
                    ByVal Email As String,  _
                    ByVal Explorer As String,  _
                    ByVal Software As String,  _
                    ByVal Letter As String,  _
                    ByVal Filemanager As String,  _
                    ByVal Backup As String,  _
                    ByVal defprinter As Double,  _
                    ByVal dlength As Double,  _
                    ByVal dtop As Double,  _
                    ByVal dleft As Double,  _
                    ByVal dpchar As String,  _
                    ByVal dport As String,  _
                    ByVal wprinter As String,  _
                    ByVal wlength As Double,  _
                    ByVal wtop As Double,  _
                    ByVal wleft As Double,  _
                    ByVal optn As Double,  _
                    ByVal Jandate As Date,  _
                    ByVal Febdate As Date,  _
                    ByVal Mardate As Date,  _
                    ByVal Aprdate As Date,  _
                    ByVal Maydate As Date,  _
                    ByVal Jundate As Date,  _
                    ByVal Juldate As Date,  _
                    ByVal Augdate As Date,  _
                    ByVal Sepdate As Date,  _
                    ByVal Octdate As Date,  _
                    ByVal Novdate As Date,  _
                    ByVal Decdate As Date,  _
                    ByVal AprJundate As Date,  _
                    ByVal JulSepdate As Date,  _
                    ByVal OctDecdate As Date,  _
                    ByVal JanMardate As Date,  _
                    ByVal emailadd As String,  _
                    ByVal servname As String) As setpathRow
            Dim rowsetpathRow As setpathRow = CType(Me.NewRow,setpathRow)
            Dim columnValuesArray() As Object = New Object() {Email, Explorer, Software, Letter, Filemanager, Backup, defprinter, dlength, dtop, dleft, dpchar, dport, wprinter, wlength, wtop, wleft, optn, Jandate, Febdate, Mardate, Aprdate, Maydate, Jundate, Juldate, Augdate, Sepdate, Octdate, Novdate, Decdate, AprJundate, JulSepdate, OctDecdate, JanMardate, emailadd, servname}
            rowsetpathRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsetpathRow)
            Return rowsetpathRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As setpathDataTable = CType(MyBase.Clone,setpathDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New setpathDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnExplorer = MyBase.Columns("Explorer")
            Me.columnSoftware = MyBase.Columns("Software")
            Me.columnLetter = MyBase.Columns("Letter")
            Me.columnFilemanager = MyBase.Columns("Filemanager")
            Me.columnBackup = MyBase.Columns("Backup")
            Me.columndefprinter = MyBase.Columns("defprinter")
            Me.columndlength = MyBase.Columns("dlength")
            Me.columndtop = MyBase.Columns("dtop")
            Me.columndleft = MyBase.Columns("dleft")
            Me.columndpchar = MyBase.Columns("dpchar")
            Me.columndport = MyBase.Columns("dport")
            Me.columnwprinter = MyBase.Columns("wprinter")
            Me.columnwlength = MyBase.Columns("wlength")
            Me.columnwtop = MyBase.Columns("wtop")
            Me.columnwleft = MyBase.Columns("wleft")
            Me.columnoptn = MyBase.Columns("optn")
            Me.columnJandate = MyBase.Columns("Jandate")
            Me.columnFebdate = MyBase.Columns("Febdate")
            Me.columnMardate = MyBase.Columns("Mardate")
            Me.columnAprdate = MyBase.Columns("Aprdate")
            Me.columnMaydate = MyBase.Columns("Maydate")
            Me.columnJundate = MyBase.Columns("Jundate")
            Me.columnJuldate = MyBase.Columns("Juldate")
            Me.columnAugdate = MyBase.Columns("Augdate")
            Me.columnSepdate = MyBase.Columns("Sepdate")
            Me.columnOctdate = MyBase.Columns("Octdate")
            Me.columnNovdate = MyBase.Columns("Novdate")
            Me.columnDecdate = MyBase.Columns("Decdate")
            Me.columnAprJundate = MyBase.Columns("AprJundate")
            Me.columnJulSepdate = MyBase.Columns("JulSepdate")
            Me.columnOctDecdate = MyBase.Columns("OctDecdate")
            Me.columnJanMardate = MyBase.Columns("JanMardate")
            Me.columnemailadd = MyBase.Columns("emailadd")
            Me.columnservname = MyBase.Columns("servname")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnExplorer = New Global.System.Data.DataColumn("Explorer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExplorer)
            Me.columnSoftware = New Global.System.Data.DataColumn("Software", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoftware)
            Me.columnLetter = New Global.System.Data.DataColumn("Letter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLetter)
            Me.columnFilemanager = New Global.System.Data.DataColumn("Filemanager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilemanager)
            Me.columnBackup = New Global.System.Data.DataColumn("Backup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackup)
            Me.columndefprinter = New Global.System.Data.DataColumn("defprinter", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndefprinter)
            Me.columndlength = New Global.System.Data.DataColumn("dlength", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlength)
            Me.columndtop = New Global.System.Data.DataColumn("dtop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtop)
            Me.columndleft = New Global.System.Data.DataColumn("dleft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndleft)
            Me.columndpchar = New Global.System.Data.DataColumn("dpchar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndpchar)
            Me.columndport = New Global.System.Data.DataColumn("dport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndport)
            Me.columnwprinter = New Global.System.Data.DataColumn("wprinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwprinter)
            Me.columnwlength = New Global.System.Data.DataColumn("wlength", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwlength)
            Me.columnwtop = New Global.System.Data.DataColumn("wtop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwtop)
            Me.columnwleft = New Global.System.Data.DataColumn("wleft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwleft)
            Me.columnoptn = New Global.System.Data.DataColumn("optn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptn)
            Me.columnJandate = New Global.System.Data.DataColumn("Jandate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJandate)
            Me.columnFebdate = New Global.System.Data.DataColumn("Febdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFebdate)
            Me.columnMardate = New Global.System.Data.DataColumn("Mardate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardate)
            Me.columnAprdate = New Global.System.Data.DataColumn("Aprdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAprdate)
            Me.columnMaydate = New Global.System.Data.DataColumn("Maydate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaydate)
            Me.columnJundate = New Global.System.Data.DataColumn("Jundate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJundate)
            Me.columnJuldate = New Global.System.Data.DataColumn("Juldate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuldate)
            Me.columnAugdate = New Global.System.Data.DataColumn("Augdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAugdate)
            Me.columnSepdate = New Global.System.Data.DataColumn("Sepdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSepdate)
            Me.columnOctdate = New Global.System.Data.DataColumn("Octdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOctdate)
            Me.columnNovdate = New Global.System.Data.DataColumn("Novdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNovdate)
            Me.columnDecdate = New Global.System.Data.DataColumn("Decdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecdate)
            Me.columnAprJundate = New Global.System.Data.DataColumn("AprJundate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAprJundate)
            Me.columnJulSepdate = New Global.System.Data.DataColumn("JulSepdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJulSepdate)
            Me.columnOctDecdate = New Global.System.Data.DataColumn("OctDecdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOctDecdate)
            Me.columnJanMardate = New Global.System.Data.DataColumn("JanMardate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanMardate)
            Me.columnemailadd = New Global.System.Data.DataColumn("emailadd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailadd)
            Me.columnservname = New Global.System.Data.DataColumn("servname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservname)
            Me.columnEmail.MaxLength = 536870910
            Me.columnExplorer.MaxLength = 536870910
            Me.columnSoftware.MaxLength = 536870910
            Me.columnLetter.MaxLength = 536870910
            Me.columnFilemanager.MaxLength = 536870910
            Me.columnBackup.MaxLength = 536870910
            Me.columndpchar.MaxLength = 536870910
            Me.columndport.MaxLength = 536870910
            Me.columnwprinter.MaxLength = 536870910
            Me.columnemailadd.MaxLength = 536870910
            Me.columnservname.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsetpathRow() As setpathRow
            Return CType(Me.NewRow,setpathRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New setpathRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(setpathRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.setpathRowChangedEvent) Is Nothing) Then
                RaiseEvent setpathRowChanged(Me, New setpathRowChangeEvent(CType(e.Row,setpathRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.setpathRowChangingEvent) Is Nothing) Then
                RaiseEvent setpathRowChanging(Me, New setpathRowChangeEvent(CType(e.Row,setpathRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.setpathRowDeletedEvent) Is Nothing) Then
                RaiseEvent setpathRowDeleted(Me, New setpathRowChangeEvent(CType(e.Row,setpathRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.setpathRowDeletingEvent) Is Nothing) Then
                RaiseEvent setpathRowDeleting(Me, New setpathRowChangeEvent(CType(e.Row,setpathRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesetpathRow(ByVal row As setpathRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As setupDs = New setupDs()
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
            attribute2.FixedValue = "setpathDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class setpathRow
        Inherits Global.System.Data.DataRow
        
        Private tablesetpath As setpathDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesetpath = CType(Me.Table,setpathDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Explorer() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.ExplorerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Explorer' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.ExplorerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Software() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.SoftwareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Software' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.SoftwareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letter() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.LetterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.LetterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Filemanager() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.FilemanagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Filemanager' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.FilemanagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Backup() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.BackupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Backup' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.BackupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property defprinter() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.defprinterColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'defprinter' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.defprinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dlength() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.dlengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlength' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.dlengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtop() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.dtopColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtop' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.dtopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dleft() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.dleftColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dleft' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.dleftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dpchar() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.dpcharColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dpchar' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.dpcharColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dport() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.dportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dport' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.dportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wprinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.wprinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wprinter' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.wprinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wlength() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.wlengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wlength' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.wlengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wtop() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.wtopColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wtop' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.wtopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wleft() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.wleftColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wleft' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.wleftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optn() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.optnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optn' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.optnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jandate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.JandateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jandate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.JandateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Febdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.FebdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Febdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.FebdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mardate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.MardateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mardate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.MardateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aprdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.AprdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aprdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.AprdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maydate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.MaydateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maydate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.MaydateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jundate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.JundateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jundate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.JundateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Juldate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.JuldateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Juldate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.JuldateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Augdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.AugdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Augdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.AugdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sepdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.SepdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sepdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.SepdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Octdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.OctdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Octdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.OctdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Novdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.NovdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Novdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.NovdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Decdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.DecdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Decdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.DecdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AprJundate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.AprJundateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AprJundate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.AprJundateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JulSepdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.JulSepdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JulSepdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.JulSepdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OctDecdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.OctDecdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OctDecdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.OctDecdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JanMardate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.JanMardateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JanMardate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.JanMardateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailadd() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.emailaddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailadd' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.emailaddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property servname() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.servnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'servname' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.servnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tablesetpath.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExplorerNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.ExplorerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExplorerNull()
            Me(Me.tablesetpath.ExplorerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoftwareNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.SoftwareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoftwareNull()
            Me(Me.tablesetpath.SoftwareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLetterNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.LetterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLetterNull()
            Me(Me.tablesetpath.LetterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFilemanagerNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.FilemanagerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFilemanagerNull()
            Me(Me.tablesetpath.FilemanagerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackupNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.BackupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackupNull()
            Me(Me.tablesetpath.BackupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdefprinterNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.defprinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdefprinterNull()
            Me(Me.tablesetpath.defprinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdlengthNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.dlengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdlengthNull()
            Me(Me.tablesetpath.dlengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtopNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.dtopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtopNull()
            Me(Me.tablesetpath.dtopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdleftNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.dleftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdleftNull()
            Me(Me.tablesetpath.dleftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdpcharNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.dpcharColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdpcharNull()
            Me(Me.tablesetpath.dpcharColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdportNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.dportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdportNull()
            Me(Me.tablesetpath.dportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswprinterNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.wprinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwprinterNull()
            Me(Me.tablesetpath.wprinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswlengthNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.wlengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwlengthNull()
            Me(Me.tablesetpath.wlengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswtopNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.wtopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwtopNull()
            Me(Me.tablesetpath.wtopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswleftNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.wleftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwleftNull()
            Me(Me.tablesetpath.wleftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptnNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.optnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptnNull()
            Me(Me.tablesetpath.optnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJandateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.JandateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJandateNull()
            Me(Me.tablesetpath.JandateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFebdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.FebdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFebdateNull()
            Me(Me.tablesetpath.FebdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMardateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.MardateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMardateNull()
            Me(Me.tablesetpath.MardateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAprdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.AprdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAprdateNull()
            Me(Me.tablesetpath.AprdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaydateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.MaydateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaydateNull()
            Me(Me.tablesetpath.MaydateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJundateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.JundateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJundateNull()
            Me(Me.tablesetpath.JundateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJuldateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.JuldateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJuldateNull()
            Me(Me.tablesetpath.JuldateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAugdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.AugdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAugdateNull()
            Me(Me.tablesetpath.AugdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSepdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.SepdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSepdateNull()
            Me(Me.tablesetpath.SepdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOctdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.OctdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOctdateNull()
            Me(Me.tablesetpath.OctdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNovdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.NovdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNovdateNull()
            Me(Me.tablesetpath.NovdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.DecdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecdateNull()
            Me(Me.tablesetpath.DecdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAprJundateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.AprJundateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAprJundateNull()
            Me(Me.tablesetpath.AprJundateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJulSepdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.JulSepdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJulSepdateNull()
            Me(Me.tablesetpath.JulSepdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOctDecdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.OctDecdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOctDecdateNull()
            Me(Me.tablesetpath.OctDecdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJanMardateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.JanMardateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJanMardateNull()
            Me(Me.tablesetpath.JanMardateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailaddNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.emailaddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailaddNull()
            Me(Me.tablesetpath.emailaddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsservnameNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.servnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetservnameNull()
            Me(Me.tablesetpath.servnameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class setpathRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As setpathRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As setpathRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As setpathRow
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
