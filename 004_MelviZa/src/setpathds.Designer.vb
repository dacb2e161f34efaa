Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SetPathDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SetPathDs
    Inherits Global.System.Data.DataSet

    Private tableSetpath As SetpathDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Setpath")) Is Nothing) Then
                MyBase.Tables.Add(New SetpathDataTable(ds.Tables("Setpath")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Setpath() As SetpathDataTable
        Get
            Return Me.tableSetpath
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SetPathDs = CType(MyBase.Clone, SetPathDs)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Setpath")) Is Nothing) Then
                MyBase.Tables.Add(New SetpathDataTable(ds.Tables("Setpath")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSetpath = CType(MyBase.Tables("Setpath"), SetpathDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSetpath) Is Nothing) Then
                Me.tableSetpath.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "SetPathDs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SetPathDs.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSetpath = New SetpathDataTable()
        MyBase.Tables.Add(Me.tableSetpath)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSetpath() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As SetPathDs = New SetPathDs()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function

    Public Delegate Sub SetpathRowChangeEventHandler(ByVal sender As Object, ByVal e As SetpathRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class SetpathDataTable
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

        Private columnResize As Global.System.Data.DataColumn

        Private columnNSite As Global.System.Data.DataColumn

        Private columnBackuppath As Global.System.Data.DataColumn

        Private columnExlPath As Global.System.Data.DataColumn

        Private columnExcelPath As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Setpath"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ExplorerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExplorer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SoftwareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoftware
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LetterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FilemanagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilemanager
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BackupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackup
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property defprinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndefprinter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dlengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndlength
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dtopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtop
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dleftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndleft
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dpcharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndpchar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndport
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property wprinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwprinter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property wlengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwlength
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property wtopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwtop
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property wleftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwleft
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property optnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property JandateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJandate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FebdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFebdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MardateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMardate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AprdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAprdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MaydateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaydate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property JundateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJundate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property JuldateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuldate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AugdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAugdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SepdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSepdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OctdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOctdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NovdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNovdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DecdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AprJundateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAprJundate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property JulSepdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJulSepdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OctDecdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOctDecdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property JanMardateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJanMardate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property emailaddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailadd
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property servnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ResizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResize
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NSiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSite
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BackuppathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackuppath
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ExlPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExlPath
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ExcelPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExcelPath
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SetpathRow
            Get
                Return CType(Me.Rows(index), SetpathRow)
            End Get
        End Property

        Public Event SetpathRowChanging As SetpathRowChangeEventHandler

        Public Event SetpathRowChanged As SetpathRowChangeEventHandler

        Public Event SetpathRowDeleting As SetpathRowChangeEventHandler

        Public Event SetpathRowDeleted As SetpathRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddSetpathRow(ByVal row As SetpathRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddSetpathRow(ByVal Email As String, ByVal Explorer As String, ByVal Software As String, ByVal Letter As String, ByVal Filemanager As String, ByVal Backup As String, ByVal defprinter As Double, ByVal dlength As Double, ByVal dtop As Double, ByVal dleft As Double, ByVal dpchar As String, ByVal dport As String, ByVal wprinter As String, ByVal wlength As Double, ByVal wtop As Double, ByVal wleft As Double, ByVal optn As Double, ByVal Jandate As Date, ByVal Febdate As Date, ByVal Mardate As Date, ByVal Aprdate As Date, ByVal Maydate As Date, ByVal Jundate As Date, ByVal Juldate As Date, ByVal Augdate As Date, ByVal Sepdate As Date, ByVal Octdate As Date, ByVal Novdate As Date, ByVal Decdate As Date, ByVal AprJundate As Date, ByVal JulSepdate As Date, ByVal OctDecdate As Date, ByVal JanMardate As Date, ByVal emailadd As String, ByVal servname As String, ByVal Resize As Integer, ByVal NSite As String, ByVal Backuppath As String, ByVal ExlPath As String, ByVal ExcelPath As String) As SetpathRow
            Dim rowSetpathRow As SetpathRow = CType(Me.NewRow, SetpathRow)
            rowSetpathRow.ItemArray = New Object() {Email, Explorer, Software, Letter, Filemanager, Backup, defprinter, dlength, dtop, dleft, dpchar, dport, wprinter, wlength, wtop, wleft, optn, Jandate, Febdate, Mardate, Aprdate, Maydate, Jundate, Juldate, Augdate, Sepdate, Octdate, Novdate, Decdate, AprJundate, JulSepdate, OctDecdate, JanMardate, emailadd, servname, Resize, NSite, Backuppath, ExlPath, ExcelPath}
            Me.Rows.Add(rowSetpathRow)
            Return rowSetpathRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SetpathDataTable = CType(MyBase.Clone, SetpathDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SetpathDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            Me.columnResize = MyBase.Columns("Resize")
            Me.columnNSite = MyBase.Columns("NSite")
            Me.columnBackuppath = MyBase.Columns("Backuppath")
            Me.columnExlPath = MyBase.Columns("ExlPath")
            Me.columnExcelPath = MyBase.Columns("ExcelPath")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            Me.columnResize = New Global.System.Data.DataColumn("Resize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResize)
            Me.columnNSite = New Global.System.Data.DataColumn("NSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSite)
            Me.columnBackuppath = New Global.System.Data.DataColumn("Backuppath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackuppath)
            Me.columnExlPath = New Global.System.Data.DataColumn("ExlPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExlPath)
            Me.columnExcelPath = New Global.System.Data.DataColumn("ExcelPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcelPath)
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
            Me.columnNSite.MaxLength = 50
            Me.columnBackuppath.MaxLength = 536870910
            Me.columnExlPath.MaxLength = 50
            Me.columnExcelPath.MaxLength = 536870910
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewSetpathRow() As SetpathRow
            Return CType(Me.NewRow, SetpathRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SetpathRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SetpathRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SetpathRowChangedEvent) Is Nothing) Then
                RaiseEvent SetpathRowChanged(Me, New SetpathRowChangeEvent(CType(e.Row, SetpathRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SetpathRowChangingEvent) Is Nothing) Then
                RaiseEvent SetpathRowChanging(Me, New SetpathRowChangeEvent(CType(e.Row, SetpathRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SetpathRowDeletedEvent) Is Nothing) Then
                RaiseEvent SetpathRowDeleted(Me, New SetpathRowChangeEvent(CType(e.Row, SetpathRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SetpathRowDeletingEvent) Is Nothing) Then
                RaiseEvent SetpathRowDeleting(Me, New SetpathRowChangeEvent(CType(e.Row, SetpathRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveSetpathRow(ByVal row As SetpathRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SetPathDs = New SetPathDs()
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
            attribute2.FixedValue = "SetpathDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SetpathRow
        Inherits Global.System.Data.DataRow

        Private tableSetpath As SetpathDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSetpath = CType(Me.Table, SetpathDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Email() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.EmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.EmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Explorer() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.ExplorerColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Explorer' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.ExplorerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Software() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.SoftwareColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Software' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.SoftwareColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Letter() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.LetterColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.LetterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Filemanager() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.FilemanagerColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Filemanager' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.FilemanagerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Backup() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.BackupColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Backup' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.BackupColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property defprinter() As Double
            Get
                Try
                    Return CType(Me(Me.tableSetpath.defprinterColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'defprinter' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableSetpath.defprinterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dlength() As Double
            Get
                Try
                    Return CType(Me(Me.tableSetpath.dlengthColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlength' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableSetpath.dlengthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dtop() As Double
            Get
                Try
                    Return CType(Me(Me.tableSetpath.dtopColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtop' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableSetpath.dtopColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dleft() As Double
            Get
                Try
                    Return CType(Me(Me.tableSetpath.dleftColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dleft' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableSetpath.dleftColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dpchar() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.dpcharColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dpchar' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.dpcharColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dport() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.dportColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dport' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.dportColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property wprinter() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.wprinterColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wprinter' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.wprinterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property wlength() As Double
            Get
                Try
                    Return CType(Me(Me.tableSetpath.wlengthColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wlength' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableSetpath.wlengthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property wtop() As Double
            Get
                Try
                    Return CType(Me(Me.tableSetpath.wtopColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wtop' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableSetpath.wtopColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property wleft() As Double
            Get
                Try
                    Return CType(Me(Me.tableSetpath.wleftColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wleft' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableSetpath.wleftColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property optn() As Double
            Get
                Try
                    Return CType(Me(Me.tableSetpath.optnColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optn' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableSetpath.optnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Jandate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.JandateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jandate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.JandateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Febdate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.FebdateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Febdate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.FebdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mardate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.MardateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mardate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.MardateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Aprdate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.AprdateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aprdate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.AprdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Maydate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.MaydateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maydate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.MaydateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Jundate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.JundateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jundate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.JundateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Juldate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.JuldateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Juldate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.JuldateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Augdate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.AugdateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Augdate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.AugdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sepdate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.SepdateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sepdate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.SepdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Octdate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.OctdateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Octdate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.OctdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Novdate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.NovdateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Novdate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.NovdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Decdate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.DecdateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Decdate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.DecdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AprJundate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.AprJundateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AprJundate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.AprJundateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property JulSepdate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.JulSepdateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JulSepdate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.JulSepdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OctDecdate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.OctDecdateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OctDecdate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.OctDecdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property JanMardate() As Date
            Get
                Try
                    Return CType(Me(Me.tableSetpath.JanMardateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JanMardate' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSetpath.JanMardateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property emailadd() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.emailaddColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailadd' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.emailaddColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property servname() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.servnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'servname' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.servnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Resize() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSetpath.ResizeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resize' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSetpath.ResizeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NSite() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.NSiteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSite' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.NSiteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Backuppath() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.BackuppathColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Backuppath' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.BackuppathColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ExlPath() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.ExlPathColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExlPath' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.ExlPathColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ExcelPath() As String
            Get
                Try
                    Return CType(Me(Me.tableSetpath.ExcelPathColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExcelPath' in table 'Setpath' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSetpath.ExcelPathColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.EmailColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmailNull()
            Me(Me.tableSetpath.EmailColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExplorerNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.ExplorerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExplorerNull()
            Me(Me.tableSetpath.ExplorerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoftwareNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.SoftwareColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoftwareNull()
            Me(Me.tableSetpath.SoftwareColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLetterNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.LetterColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLetterNull()
            Me(Me.tableSetpath.LetterColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFilemanagerNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.FilemanagerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFilemanagerNull()
            Me(Me.tableSetpath.FilemanagerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBackupNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.BackupColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBackupNull()
            Me(Me.tableSetpath.BackupColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdefprinterNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.defprinterColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdefprinterNull()
            Me(Me.tableSetpath.defprinterColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdlengthNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.dlengthColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdlengthNull()
            Me(Me.tableSetpath.dlengthColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdtopNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.dtopColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdtopNull()
            Me(Me.tableSetpath.dtopColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdleftNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.dleftColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdleftNull()
            Me(Me.tableSetpath.dleftColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdpcharNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.dpcharColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdpcharNull()
            Me(Me.tableSetpath.dpcharColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdportNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.dportColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdportNull()
            Me(Me.tableSetpath.dportColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IswprinterNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.wprinterColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetwprinterNull()
            Me(Me.tableSetpath.wprinterColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IswlengthNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.wlengthColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetwlengthNull()
            Me(Me.tableSetpath.wlengthColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IswtopNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.wtopColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetwtopNull()
            Me(Me.tableSetpath.wtopColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IswleftNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.wleftColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetwleftNull()
            Me(Me.tableSetpath.wleftColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsoptnNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.optnColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetoptnNull()
            Me(Me.tableSetpath.optnColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJandateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.JandateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJandateNull()
            Me(Me.tableSetpath.JandateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFebdateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.FebdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFebdateNull()
            Me(Me.tableSetpath.FebdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMardateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.MardateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMardateNull()
            Me(Me.tableSetpath.MardateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAprdateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.AprdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAprdateNull()
            Me(Me.tableSetpath.AprdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMaydateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.MaydateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMaydateNull()
            Me(Me.tableSetpath.MaydateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJundateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.JundateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJundateNull()
            Me(Me.tableSetpath.JundateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJuldateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.JuldateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJuldateNull()
            Me(Me.tableSetpath.JuldateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAugdateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.AugdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAugdateNull()
            Me(Me.tableSetpath.AugdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSepdateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.SepdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSepdateNull()
            Me(Me.tableSetpath.SepdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOctdateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.OctdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOctdateNull()
            Me(Me.tableSetpath.OctdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNovdateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.NovdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNovdateNull()
            Me(Me.tableSetpath.NovdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDecdateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.DecdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDecdateNull()
            Me(Me.tableSetpath.DecdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAprJundateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.AprJundateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAprJundateNull()
            Me(Me.tableSetpath.AprJundateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJulSepdateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.JulSepdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJulSepdateNull()
            Me(Me.tableSetpath.JulSepdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOctDecdateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.OctDecdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOctDecdateNull()
            Me(Me.tableSetpath.OctDecdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJanMardateNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.JanMardateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJanMardateNull()
            Me(Me.tableSetpath.JanMardateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemailaddNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.emailaddColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemailaddNull()
            Me(Me.tableSetpath.emailaddColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsservnameNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.servnameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetservnameNull()
            Me(Me.tableSetpath.servnameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsResizeNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.ResizeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetResizeNull()
            Me(Me.tableSetpath.ResizeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNSiteNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.NSiteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNSiteNull()
            Me(Me.tableSetpath.NSiteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBackuppathNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.BackuppathColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBackuppathNull()
            Me(Me.tableSetpath.BackuppathColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExlPathNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.ExlPathColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExlPathNull()
            Me(Me.tableSetpath.ExlPathColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExcelPathNull() As Boolean
            Return Me.IsNull(Me.tableSetpath.ExcelPathColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExcelPathNull()
            Me(Me.tableSetpath.ExcelPathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SetpathRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SetpathRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As SetpathRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As SetpathRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
