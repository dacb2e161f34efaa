' Holds letter records in memory as a typed DataSet with one table of nine columns, a typed row
' class, a row-change event-args class and a delegate for the typed events. The dataset creates
' the table in InitClass and keeps it in a cached field. InitVars re-points that field, and the
' table's column fields, by name whenever the tables collection is rebuilt: after deserialization,
' cloning, XML reads or removal of a table. The table builds every row through NewRowFromBuilder,
' and each row property reads and writes through the column fields cached on its table. Row
' changes raised by DataTable are passed on as typed events carrying the row and the action.
Imports System.Runtime.Serialization
Imports System.Xml


<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRootAttribute("LetterMasterDs"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class LetterMasterDs
    Inherits DataSet

    ''' <summary>
    ''' Typed reference to the table named "LetterMaster" in MyBase.Tables. It is Nothing when no
    ''' such table exists. It must be refreshed through InitVars after the tables collection is
    ''' rebuilt, or LetterMaster would return a table that is no longer in the set.
    ''' </summary>
    Private tableLetterMaster As LetterMasterDataTable

    ''' <summary>
    ''' Starts as IncludeSchema, so serialized output carries its schema unless a caller changes the
    ''' mode. Clone copies this value by hand.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedDelegate
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedDelegate1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate1
            AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate1
            Return
        End If
        ' The schema must be in place before GetSerializationData runs, because the rows need
        ' their columns to exist.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
            ' The schema goes into a plain DataSet first, so its LetterMaster table can be wrapped
            ' as a LetterMasterDataTable before anything is merged into this instance.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no LetterMaster table, no typed table is added. The Merge then
            ' brings in whatever tables the schema holds, and InitVars leaves tableLetterMaster as
            ' Nothing.
            If (Not (ds.Tables("LetterMaster")) Is Nothing) Then
                ' The copy constructor copies only the name and table-level settings, not the
                ' columns. The Merge below, with MissingSchemaAction.Add, supplies the columns.
                MyBase.Tables.Add(New LetterMasterDataTable(ds.Tables("LetterMaster")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' Dataset-level settings are copied before the Merge, so the merge runs under the
            ' incoming case sensitivity, locale and constraint setting.
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars runs only after the Merge, because the column fields can only bind once the
            ' merged columns exist.
            Me.InitVars()
        Else
            ' When the schema is excluded, the schema text is read straight into this instance.
            Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Loads the rows from the payload into the structure built above.
        Me.GetSerializationData(info, context)
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Handlers are attached last, so the table additions during deserialization go through no
        ' SchemaChanged call.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    ''' <summary>
    ''' Returns the cached typed table. It is Nothing if the last deserialization or XML read
    ''' produced no LetterMaster table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LetterMaster() As LetterMasterDataTable
        Get
            Return Me.tableLetterMaster
        End Get
    End Property

    ''' <summary>
    ''' Overrides the base mode with the field above. The serialization paths in this class test the
    ''' mode to decide whether to rebuild from an embedded schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.BrowsableAttribute(True), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal Value As SchemaSerializationMode)
            Me._schemaSerializationMode = Value
        End Set
    End Property

    ''' <summary>
    ''' Same collection as the base class, hidden from designer serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Same collection as the base class, hidden from designer serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As DataSet
        Dim cln As LetterMasterDs = CType(MyBase.Clone, LetterMasterDs)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the table created by InitClass, so the typed table built from the
            ' incoming XML can be added under the same name without a clash.
            Me.Reset()
            Dim ds As DataSet = New DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("LetterMaster")) Is Nothing) Then
                MyBase.Tables.Add(New LetterMasterDataTable(ds.Tables("LetterMaster")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream positioned at its end, so it is rewound to 0 before
        ' reading, or the reader would find no content.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing table yields Nothing. A table with this name that is a plain DataTable, not a
        ' LetterMasterDataTable, makes the cast throw InvalidCastException.
        Me.tableLetterMaster = CType(MyBase.Tables("LetterMaster"), LetterMasterDataTable)
        If (initTable = True) Then
            If (Not (Me.tableLetterMaster) Is Nothing) Then
                Me.tableLetterMaster.InitVars()
            End If
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "LetterMasterDs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/LetterMasterDs.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        Me.tableLetterMaster = New LetterMasterDataTable()
        MyBase.Tables.Add(Me.tableLetterMaster)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeLetterMaster() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As LetterMasterDs = New LetterMasterDs()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function

    ''' <summary>
    ''' Signature shared by all four typed row events on the table.
    ''' </summary>
    Public Delegate Sub LetterMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As LetterMasterRowChangeEvent)

    <Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class LetterMasterDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These fields are set by InitClass for new tables and by InitVars when columns arrive
        ''' another way (merge, clone, deserialization). The row properties fail with a
        ''' NullReferenceException while they are Nothing.
        ''' </summary>
        Private columnDealerid As DataColumn
        Private columnFilename As DataColumn
        Private columnCategory As DataColumn
        Private columnDesc As DataColumn
        Private columnByWhom As DataColumn
        Private columnDate As DataColumn
        Private columnTime As DataColumn
        Private columnYear As DataColumn
        Private columnmain As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "LetterMaster"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form. A source table and dataset that both
            ' report the same culture name leave Locale untouched.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DealeridColumn() As DataColumn
            Get
                Return Me.columnDealerid
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FilenameColumn() As DataColumn
            Get
                Return Me.columnFilename
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CategoryColumn() As DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescColumn() As DataColumn
            Get
                Return Me.columnDesc
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ByWhomColumn() As DataColumn
            Get
                Return Me.columnByWhom
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DateColumn() As DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TimeColumn() As DataColumn
            Get
                Return Me.columnTime
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property YearColumn() As DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property mainColumn() As DataColumn
            Get
                Return Me.columnmain
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LetterMasterRow
            Get
                Return CType(Me.Rows(index), LetterMasterRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by OnRowChanging after the base handling, before a change is committed.
        ''' </summary>
        Public Event LetterMasterRowChanging As LetterMasterRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowChanged once a change is applied.
        ''' </summary>
        Public Event LetterMasterRowChanged As LetterMasterRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleting before a row is deleted.
        ''' </summary>
        Public Event LetterMasterRowDeleting As LetterMasterRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleted after a row is deleted.
        ''' </summary>
        Public Event LetterMasterRowDeleted As LetterMasterRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddLetterMasterRow(ByVal row As LetterMasterRow)
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddLetterMasterRow(ByVal Dealerid As String, ByVal Filename As String, ByVal Category As String, ByVal Desc As String, ByVal ByWhom As String, ByVal _Date As Date, ByVal Time As String, ByVal Year As String, ByVal main As String) As LetterMasterRow
            Dim rowLetterMasterRow As LetterMasterRow = CType(Me.NewRow, LetterMasterRow)
            rowLetterMasterRow.ItemArray = New Object() {Dealerid, Filename, Category, Desc, ByWhom, _Date, Time, Year, main}
            ' Rows.Add triggers the change notifications, so the typed changing and changed events
            ' fire for the new row.
            Me.Rows.Add(rowLetterMasterRow)
            Return rowLetterMasterRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As LetterMasterDataTable = CType(MyBase.Clone, LetterMasterDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New LetterMasterDataTable()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnDealerid = MyBase.Columns("Dealerid")
            Me.columnFilename = MyBase.Columns("Filename")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnDesc = MyBase.Columns("Desc")
            Me.columnByWhom = MyBase.Columns("ByWhom")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnTime = MyBase.Columns("Time")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnmain = MyBase.Columns("main")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnDealerid = New DataColumn("Dealerid", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerid)
            Me.columnFilename = New DataColumn("Filename", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilename)
            Me.columnCategory = New DataColumn("Category", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnDesc = New DataColumn("Desc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc)
            Me.columnByWhom = New DataColumn("ByWhom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnByWhom)
            Me.columnDate = New DataColumn("Date", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' Records that the row property for the column "Date" is named _Date.
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Date")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnTime = New DataColumn("Time", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime)
            Me.columnYear = New DataColumn("Year", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnmain = New DataColumn("main", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmain)
            Me.columnDealerid.MaxLength = 536870910
            Me.columnFilename.MaxLength = 536870910
            Me.columnCategory.MaxLength = 536870910
            Me.columnDesc.MaxLength = 536870910
            Me.columnByWhom.MaxLength = 536870910
            Me.columnTime.MaxLength = 536870910
            Me.columnYear.MaxLength = 536870910
            Me.columnmain.MaxLength = 536870910
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewLetterMasterRow() As LetterMasterRow
            Return CType(Me.NewRow, LetterMasterRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New LetterMasterRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(LetterMasterRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LetterMasterRowChanged(Me, New LetterMasterRowChangeEvent(CType(e.Row, LetterMasterRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LetterMasterRowChanging(Me, New LetterMasterRowChangeEvent(CType(e.Row, LetterMasterRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LetterMasterRowDeleted(Me, New LetterMasterRowChangeEvent(CType(e.Row, LetterMasterRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LetterMasterRowDeleting(Me, New LetterMasterRowChangeEvent(CType(e.Row, LetterMasterRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveLetterMasterRow(ByVal row As LetterMasterRow)
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LetterMasterDs = New LetterMasterDs()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 makes the inline schema part optional.
            any1.MinOccurs = New Decimal(0)
            ' MaxOccurs of Decimal.MaxValue makes that part unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LetterMasterDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LetterMasterRow
        Inherits DataRow

        ''' <summary>
        ''' Owning table, kept so each property can reach its cached column field.
        ''' </summary>
        Private tableLetterMaster As LetterMasterDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableLetterMaster = CType(Me.Table, LetterMasterDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Dealerid() As String
            Get
                Try
                    Return CType(Me(Me.tableLetterMaster.DealeridColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Dealerid' in table 'LetterMaster' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableLetterMaster.DealeridColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Filename() As String
            Get
                Try
                    Return CType(Me(Me.tableLetterMaster.FilenameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Filename' in table 'LetterMaster' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableLetterMaster.FilenameColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Category() As String
            Get
                Try
                    Return CType(Me(Me.tableLetterMaster.CategoryColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Category' in table 'LetterMaster' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableLetterMaster.CategoryColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Desc() As String
            Get
                Try
                    Return CType(Me(Me.tableLetterMaster.DescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Desc' in table 'LetterMaster' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableLetterMaster.DescColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ByWhom() As String
            Get
                Try
                    Return CType(Me(Me.tableLetterMaster.ByWhomColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ByWhom' in table 'LetterMaster' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableLetterMaster.ByWhomColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableLetterMaster.DateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Date' in table 'LetterMaster' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableLetterMaster.DateColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Time() As String
            Get
                Try
                    Return CType(Me(Me.tableLetterMaster.TimeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Time' in table 'LetterMaster' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableLetterMaster.TimeColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Year() As String
            Get
                Try
                    Return CType(Me(Me.tableLetterMaster.YearColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Year' in table 'LetterMaster' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableLetterMaster.YearColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property main() As String
            Get
                Try
                    Return CType(Me(Me.tableLetterMaster.mainColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'main' in table 'LetterMaster' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableLetterMaster.mainColumn) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDealeridNull() As Boolean
            Return Me.IsNull(Me.tableLetterMaster.DealeridColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDealeridNull()
            Me(Me.tableLetterMaster.DealeridColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFilenameNull() As Boolean
            Return Me.IsNull(Me.tableLetterMaster.FilenameColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFilenameNull()
            Me(Me.tableLetterMaster.FilenameColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableLetterMaster.CategoryColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCategoryNull()
            Me(Me.tableLetterMaster.CategoryColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescNull() As Boolean
            Return Me.IsNull(Me.tableLetterMaster.DescColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescNull()
            Me(Me.tableLetterMaster.DescColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsByWhomNull() As Boolean
            Return Me.IsNull(Me.tableLetterMaster.ByWhomColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetByWhomNull()
            Me(Me.tableLetterMaster.ByWhomColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableLetterMaster.DateColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_DateNull()
            Me(Me.tableLetterMaster.DateColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTimeNull() As Boolean
            Return Me.IsNull(Me.tableLetterMaster.TimeColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTimeNull()
            Me(Me.tableLetterMaster.TimeColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsYearNull() As Boolean
            Return Me.IsNull(Me.tableLetterMaster.YearColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetYearNull()
            Me(Me.tableLetterMaster.YearColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmainNull() As Boolean
            Return Me.IsNull(Me.tableLetterMaster.mainColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmainNull()
            Me(Me.tableLetterMaster.mainColumn) = System.Convert.DBNull
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LetterMasterRowChangeEvent
        Inherits EventArgs

        Private eventRow As LetterMasterRow

        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As LetterMasterRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As LetterMasterRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
