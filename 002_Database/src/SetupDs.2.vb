' Defines strongly typed tables nested inside SetupDs: codesDataTable contributes only its XML
' schema provider, while DelAnlDataTable and FavouriteDataTable are complete tables whose rows are
' DelAnlRow and FavouriteRow. A new table runs BeginInit, InitClass and EndInit to build its
' columns and cache them in private fields. InitVars re-reads those fields by column name after
' Clone or deserialization, when the columns come from elsewhere. NewRowFromBuilder makes every
' row the typed row class, so the casts in the indexer, the Add methods and the event overrides
' hold. Each On* override calls the base first and then raises a typed event carrying the same row
' and action.
Imports System.Runtime.Serialization
Imports System.Xml

Partial Public Class SetupDs
    Inherits DataSet
    
    Partial Public Class codesDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute on the typed tables, so XmlSerializer calls
        ''' this static method to get the XML type of a table instead of reflecting over the class.
        ''' The type admits an optional inline schema followed by one diffgram, and it carries two
        ''' fixed attributes that identify the dataset namespace and the table class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway SetupDs exists only so its full schema can be added to the caller's set
            ' and its Namespace read below. Each call builds a new dataset.
            Dim ds As SetupDs = New SetupDs()
            xs.Add(ds.GetSchemaSerializable)
            ' The first wildcard admits any number of elements from the XML Schema namespace,
            ' including none (MinOccurs 0, MaxOccurs unbounded). Lax processing validates them
            ' only where a matching declaration is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one diffgram element: MinOccurs is 1 and MaxOccurs
            ' keeps its default of 1. This matches the order in which a DataTable writes its
            ' optional schema and then its diffgram data.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes have one allowed value. This one ties the serialized table to the
            ' dataset's namespace, and the next one records the table class name so a reader can
            ' tell which typed table the XML belongs to.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "codesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DelAnlDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' These cached column references are filled either by InitClass when the table builds its
        ''' own columns or by InitVars when the columns already exist. Until one of them runs, the
        ''' field and its ...Column property are Nothing.
        ''' </summary>
        Private columnRecId As DataColumn
        
        Private columnDealNm As DataColumn
        
        Private columnTinNo As DataColumn
        
        Private columnCstNo As DataColumn
        
        Private columnAssYr As DataColumn
        
        Private columnAssNo As DataColumn
        
        Private columnAssDt As DataColumn
        
        Private columnRem1 As DataColumn
        
        Private columnRem2 As DataColumn
        
        Private columnRem3 As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DelAnl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrode its dataset's value. Otherwise this table keeps following whatever dataset
            ' it ends up in. Locales are compared by their string names.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns the column object cached by InitClass or InitVars.
        ''' Callers can use it to index rows or read column metadata without looking the column up
        ''' by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecIdColumn() As DataColumn
            Get
                Return Me.columnRecId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DealNmColumn() As DataColumn
            Get
                Return Me.columnDealNm
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TinNoColumn() As DataColumn
            Get
                Return Me.columnTinNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CstNoColumn() As DataColumn
            Get
                Return Me.columnCstNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssYrColumn() As DataColumn
            Get
                Return Me.columnAssYr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssNoColumn() As DataColumn
            Get
                Return Me.columnAssNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssDtColumn() As DataColumn
            Get
                Return Me.columnAssDt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rem1Column() As DataColumn
            Get
                Return Me.columnRem1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rem2Column() As DataColumn
            Get
                Return Me.columnRem2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rem3Column() As DataColumn
            Get
                Return Me.columnRem3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DelAnlRow
            Get
                Return CType(Me.Rows(index),DelAnlRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised from the On* overrides below after the base DataTable
        ''' events. The row in the event args is already cast to DelAnlRow.
        ''' </summary>
        Public Event DelAnlRowChanging As DelAnlRowChangeEventHandler
        
        Public Event DelAnlRowChanged As DelAnlRowChangeEventHandler
        
        Public Event DelAnlRowDeleting As DelAnlRowChangeEventHandler
        
        Public Event DelAnlRowDeleted As DelAnlRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDelAnlRow(ByVal row As DelAnlRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDelAnlRow(ByVal RecId As Decimal, ByVal DealNm As String, ByVal TinNo As String, ByVal CstNo As String, ByVal AssYr As String, ByVal AssNo As String, ByVal AssDt As String, ByVal Rem1 As String, ByVal Rem2 As String, ByVal Rem3 As String) As DelAnlRow
            Dim rowDelAnlRow As DelAnlRow = CType(Me.NewRow,DelAnlRow)
            Dim columnValuesArray() As Object = New Object() {RecId, DealNm, TinNo, CstNo, AssYr, AssNo, AssDt, Rem1, Rem2, Rem3}
            rowDelAnlRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDelAnlRow)
            Return rowDelAnlRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As DelAnlDataTable = CType(MyBase.Clone,DelAnlDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New DelAnlDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRecId = MyBase.Columns("RecId")
            Me.columnDealNm = MyBase.Columns("DealNm")
            Me.columnTinNo = MyBase.Columns("TinNo")
            Me.columnCstNo = MyBase.Columns("CstNo")
            Me.columnAssYr = MyBase.Columns("AssYr")
            Me.columnAssNo = MyBase.Columns("AssNo")
            Me.columnAssDt = MyBase.Columns("AssDt")
            Me.columnRem1 = MyBase.Columns("Rem1")
            Me.columnRem2 = MyBase.Columns("Rem2")
            Me.columnRem3 = MyBase.Columns("Rem3")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRecId = New DataColumn("RecId", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecId)
            Me.columnDealNm = New DataColumn("DealNm", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealNm)
            Me.columnTinNo = New DataColumn("TinNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTinNo)
            Me.columnCstNo = New DataColumn("CstNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCstNo)
            Me.columnAssYr = New DataColumn("AssYr", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssYr)
            Me.columnAssNo = New DataColumn("AssNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssNo)
            Me.columnAssDt = New DataColumn("AssDt", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssDt)
            Me.columnRem1 = New DataColumn("Rem1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRem1)
            Me.columnRem2 = New DataColumn("Rem2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRem2)
            Me.columnRem3 = New DataColumn("Rem3", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRem3)
            ' MaxLength applies only to the string columns, so RecId is left out. Assigning a
            ' string longer than the limit is rejected with an exception.
            Me.columnDealNm.MaxLength = 536870910
            Me.columnTinNo.MaxLength = 536870910
            Me.columnCstNo.MaxLength = 536870910
            Me.columnAssYr.MaxLength = 536870910
            Me.columnAssNo.MaxLength = 536870910
            Me.columnAssDt.MaxLength = 536870910
            Me.columnRem1.MaxLength = 536870910
            Me.columnRem2.MaxLength = 536870910
            Me.columnRem3.MaxLength = 536870910
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDelAnlRow() As DelAnlRow
            Return CType(Me.NewRow,DelAnlRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New DelAnlRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(DelAnlRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DelAnlRowChangedEvent) Is Nothing) Then
                RaiseEvent DelAnlRowChanged(Me, New DelAnlRowChangeEvent(CType(e.Row,DelAnlRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DelAnlRowChangingEvent) Is Nothing) Then
                RaiseEvent DelAnlRowChanging(Me, New DelAnlRowChangeEvent(CType(e.Row,DelAnlRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DelAnlRowDeletedEvent) Is Nothing) Then
                RaiseEvent DelAnlRowDeleted(Me, New DelAnlRowChangeEvent(CType(e.Row,DelAnlRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DelAnlRowDeletingEvent) Is Nothing) Then
                RaiseEvent DelAnlRowDeleting(Me, New DelAnlRowChangeEvent(CType(e.Row,DelAnlRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDelAnlRow(ByVal row As DelAnlRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SetupDs = New SetupDs()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            attribute2.FixedValue = "DelAnlDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FavouriteDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached references to the five Favourite columns. They are set by InitClass on
        ''' construction or by InitVars after Clone or deserialization.
        ''' </summary>
        Private columnSite As DataColumn
        
        Private columnfolder As DataColumn
        
        Private columnEntType As DataColumn
        
        Private columnPrmt As DataColumn
        
        Private columnTabId As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Favourite"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteColumn() As DataColumn
            Get
                Return Me.columnSite
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property folderColumn() As DataColumn
            Get
                Return Me.columnfolder
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntTypeColumn() As DataColumn
            Get
                Return Me.columnEntType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrmtColumn() As DataColumn
            Get
                Return Me.columnPrmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TabIdColumn() As DataColumn
            Get
                Return Me.columnTabId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FavouriteRow
            Get
                Return CType(Me.Rows(index),FavouriteRow)
            End Get
        End Property
        
        Public Event FavouriteRowChanging As FavouriteRowChangeEventHandler
        
        Public Event FavouriteRowChanged As FavouriteRowChangeEventHandler
        
        Public Event FavouriteRowDeleting As FavouriteRowChangeEventHandler
        
        Public Event FavouriteRowDeleted As FavouriteRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFavouriteRow(ByVal row As FavouriteRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFavouriteRow(ByVal Site As String, ByVal folder As String, ByVal EntType As Double, ByVal Prmt As String, ByVal TabId As Double) As FavouriteRow
            Dim rowFavouriteRow As FavouriteRow = CType(Me.NewRow,FavouriteRow)
            Dim columnValuesArray() As Object = New Object() {Site, folder, EntType, Prmt, TabId}
            rowFavouriteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFavouriteRow)
            Return rowFavouriteRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As FavouriteDataTable = CType(MyBase.Clone,FavouriteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New FavouriteDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSite = MyBase.Columns("Site")
            Me.columnfolder = MyBase.Columns("folder")
            Me.columnEntType = MyBase.Columns("EntType")
            Me.columnPrmt = MyBase.Columns("Prmt")
            Me.columnTabId = MyBase.Columns("TabId")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSite = New DataColumn("Site", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSite)
            Me.columnfolder = New DataColumn("folder", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfolder)
            Me.columnEntType = New DataColumn("EntType", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntType)
            Me.columnPrmt = New DataColumn("Prmt", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrmt)
            Me.columnTabId = New DataColumn("TabId", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabId)
            ' The unique constraint is named "Constraint1" and covers only TabId. The False
            ' argument means it is not the table's primary key.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnTabId}, false))
            Me.columnSite.MaxLength = 536870910
            Me.columnfolder.MaxLength = 536870910
            ' Prmt has a much smaller cap than the other string columns. For example, assigning a
            ' 101-character value is rejected with an exception, while 100 characters are
            ' accepted.
            Me.columnPrmt.MaxLength = 100
            ' Keeps the column's Unique flag in line with the constraint added above, so TabId
            ' reports itself as unique.
            Me.columnTabId.Unique = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFavouriteRow() As FavouriteRow
            Return CType(Me.NewRow,FavouriteRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New FavouriteRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FavouriteRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FavouriteRowChangedEvent) Is Nothing) Then
                RaiseEvent FavouriteRowChanged(Me, New FavouriteRowChangeEvent(CType(e.Row,FavouriteRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FavouriteRowChangingEvent) Is Nothing) Then
                RaiseEvent FavouriteRowChanging(Me, New FavouriteRowChangeEvent(CType(e.Row,FavouriteRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FavouriteRowDeletedEvent) Is Nothing) Then
                RaiseEvent FavouriteRowDeleted(Me, New FavouriteRowChangeEvent(CType(e.Row,FavouriteRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FavouriteRowDeletingEvent) Is Nothing) Then
                RaiseEvent FavouriteRowDeleting(Me, New FavouriteRowChangeEvent(CType(e.Row,FavouriteRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFavouriteRow(ByVal row As FavouriteRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
