' AssessesDs is a typed DataSet holding two typed tables, Assesses with 26 columns and macros with
' six text columns, each exposing its columns, rows and change events through strongly typed
' members. A table's InitClass creates its columns in a fixed order and stores each DataColumn in
' a field. InitVars binds those fields again by column name after a clone or a deserialization.
' NewRow is routed through NewRowFromBuilder, so rows are the typed row class, and the Add methods
' fill a row's ItemArray in that same column order. Base row notifications pass through overrides
' that raise typed events. GetTypedTableSchema supplies each table's XML schema for serialization.
Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AssessesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds a detached typed row, fills all 26 columns at once and adds it to the table,
        ''' returning the added row so callers can keep working with it. Because lumpsum is Integer
        ''' and LastWorkingDate is Date, this overload cannot store a null in either column; a
        ''' caller that needs one must build the row through NewAssessesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAssessesRow( _
                    ByVal Aname As String,  _
                    ByVal Tinno As String,  _
                    ByVal Fileno As String,  _
                    ByVal oname As String,  _
                    ByVal id As String,  _
                    ByVal status As String,  _
                    ByVal type As String,  _
                    ByVal tindate As String,  _
                    ByVal cstno As String,  _
                    ByVal cstdate As String,  _
                    ByVal area As String,  _
                    ByVal mobile As String,  _
                    ByVal panno As String,  _
                    ByVal enroll As String,  _
                    ByVal regno As String,  _
                    ByVal lumpsum As Integer,  _
                    ByVal juris As String,  _
                    ByVal tpno As String,  _
                    ByVal tpno2 As String,  _
                    ByVal city As String,  _
                    ByVal emailid As String,  _
                    ByVal website As String,  _
                    ByVal LastWorkingDate As Date,  _
                    ByVal GrpNm As String,  _
                    ByVal AdtApl As String,  _
                    ByVal eFileApl As String) As AssessesRow
            ' NewRow goes through NewRowFromBuilder, which builds an AssessesRow, so this cast
            ' succeeds and the row takes the table's schema without yet being in Rows.
            Dim rowAssessesRow As AssessesRow = CType(Me.NewRow,AssessesRow)
            ' Values are placed by column ordinal, so this array must keep the order in which
            ' InitClass adds the columns: Aname at position 0 through eFileApl at position 25.
            ' Reordering the parameters or the columns on only one side would put values in the
            ' wrong columns. A string longer than its column's MaxLength, such as a 51-character
            ' GrpNm, raises an exception here before the row is added.
            rowAssessesRow.ItemArray = New Object() {Aname, Tinno, Fileno, oname, id, status, type, tindate, cstno, cstdate, area, mobile, panno, enroll, regno, lumpsum, juris, tpno, tpno2, city, emailid, website, LastWorkingDate, GrpNm, AdtApl, eFileApl}
            ' Adding the row raises RowChanging and RowChanged with the Add action, which pass
            ' through the overrides below and reach any typed handlers.
            Me.Rows.Add(rowAssessesRow)
            Return rowAssessesRow
        End Function
        
        ''' <summary>
        ''' Enumerates the rows in Rows order, yielding them as plain objects that are the typed row
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the table's structure; InitVars then points the column fields at the clone's own
        ''' columns, so typed accessors on the clone do not keep referring to the source table's
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AssessesDataTable = CType(MyBase.Clone,AssessesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a fresh table of the same kind, for example
        ''' during Clone, so copies stay AssessesDataTable instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AssessesDataTable
        End Function
        
        ''' <summary>
        ''' Binds each column field to the column of the same name in the current Columns
        ''' collection. A column missing by that name leaves its field Nothing, because the
        ''' collection's string indexer returns Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAname = MyBase.Columns("Aname")
            Me.columnTinno = MyBase.Columns("Tinno")
            Me.columnFileno = MyBase.Columns("Fileno")
            Me.columnoname = MyBase.Columns("oname")
            Me.columnid = MyBase.Columns("id")
            Me.columnstatus = MyBase.Columns("status")
            Me.columntype = MyBase.Columns("type")
            Me.columntindate = MyBase.Columns("tindate")
            Me.columncstno = MyBase.Columns("cstno")
            Me.columncstdate = MyBase.Columns("cstdate")
            Me.columnarea = MyBase.Columns("area")
            Me.columnmobile = MyBase.Columns("mobile")
            Me.columnpanno = MyBase.Columns("panno")
            Me.columnenroll = MyBase.Columns("enroll")
            Me.columnregno = MyBase.Columns("regno")
            Me.columnlumpsum = MyBase.Columns("lumpsum")
            Me.columnjuris = MyBase.Columns("juris")
            Me.columntpno = MyBase.Columns("tpno")
            Me.columntpno2 = MyBase.Columns("tpno2")
            Me.columncity = MyBase.Columns("city")
            Me.columnemailid = MyBase.Columns("emailid")
            Me.columnwebsite = MyBase.Columns("website")
            Me.columnLastWorkingDate = MyBase.Columns("LastWorkingDate")
            Me.columnGrpNm = MyBase.Columns("GrpNm")
            Me.columnAdtApl = MyBase.Columns("AdtApl")
            Me.columneFileApl = MyBase.Columns("eFileApl")
        End Sub
        
        ''' <summary>
        ''' Creates the schema from scratch, storing each column in its field as it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Every column maps as an XML element, so each value is written as a child element of
            ' the row when the data is serialized.
            Me.columnAname = New Global.System.Data.DataColumn("Aname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAname)
            Me.columnTinno = New Global.System.Data.DataColumn("Tinno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTinno)
            Me.columnFileno = New Global.System.Data.DataColumn("Fileno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileno)
            Me.columnoname = New Global.System.Data.DataColumn("oname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoname)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columntindate = New Global.System.Data.DataColumn("tindate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntindate)
            Me.columncstno = New Global.System.Data.DataColumn("cstno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncstno)
            Me.columncstdate = New Global.System.Data.DataColumn("cstdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncstdate)
            Me.columnarea = New Global.System.Data.DataColumn("area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarea)
            Me.columnmobile = New Global.System.Data.DataColumn("mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobile)
            Me.columnpanno = New Global.System.Data.DataColumn("panno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpanno)
            Me.columnenroll = New Global.System.Data.DataColumn("enroll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenroll)
            Me.columnregno = New Global.System.Data.DataColumn("regno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregno)
            ' lumpsum is the only Integer column and gets no MaxLength, since that limit applies
            ' only to text columns.
            Me.columnlumpsum = New Global.System.Data.DataColumn("lumpsum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlumpsum)
            Me.columnjuris = New Global.System.Data.DataColumn("juris", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjuris)
            Me.columntpno = New Global.System.Data.DataColumn("tpno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpno)
            Me.columntpno2 = New Global.System.Data.DataColumn("tpno2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpno2)
            Me.columncity = New Global.System.Data.DataColumn("city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity)
            Me.columnemailid = New Global.System.Data.DataColumn("emailid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailid)
            Me.columnwebsite = New Global.System.Data.DataColumn("website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwebsite)
            ' LastWorkingDate holds Date values, so any string put into it must convert to a Date
            ' when assigned.
            Me.columnLastWorkingDate = New Global.System.Data.DataColumn("LastWorkingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastWorkingDate)
            Me.columnGrpNm = New Global.System.Data.DataColumn("GrpNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrpNm)
            Me.columnAdtApl = New Global.System.Data.DataColumn("AdtApl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdtApl)
            Me.columneFileApl = New Global.System.Data.DataColumn("eFileApl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileApl)
            ' The free-text columns take a limit of 536870910 characters.
            Me.columnAname.MaxLength = 536870910
            Me.columnTinno.MaxLength = 536870910
            Me.columnFileno.MaxLength = 536870910
            Me.columnoname.MaxLength = 536870910
            Me.columnid.MaxLength = 536870910
            Me.columnstatus.MaxLength = 536870910
            Me.columntype.MaxLength = 536870910
            Me.columntindate.MaxLength = 536870910
            Me.columncstno.MaxLength = 536870910
            Me.columncstdate.MaxLength = 536870910
            Me.columnarea.MaxLength = 536870910
            Me.columnmobile.MaxLength = 536870910
            Me.columnpanno.MaxLength = 536870910
            Me.columnenroll.MaxLength = 536870910
            Me.columnregno.MaxLength = 536870910
            Me.columnjuris.MaxLength = 536870910
            Me.columntpno.MaxLength = 536870910
            Me.columntpno2.MaxLength = 536870910
            Me.columncity.MaxLength = 536870910
            Me.columnemailid.MaxLength = 536870910
            Me.columnwebsite.MaxLength = 536870910
            ' GrpNm, AdtApl and eFileApl are capped at 50 characters; a longer value is rejected
            ' when assigned, not trimmed.
            Me.columnGrpNm.MaxLength = 50
            Me.columnAdtApl.MaxLength = 50
            Me.columneFileApl.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it is not in Rows until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAssessesRow() As AssessesRow
            Return CType(Me.NewRow,AssessesRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow, so every row this table creates is an AssessesRow, which is what the
        ''' casts in NewAssessesRow, AddAssessesRow and the event overrides rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AssessesRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use wherever it needs one, such as when it
        ''' creates arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AssessesRow)
        End Function
        
        ''' <summary>
        ''' The base handlers run first, then the typed event is raised with the row cast to
        ''' AssessesRow and the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The typed event args are built only when at least one handler is attached, so with
            ' no subscribers nothing extra is allocated.
            If (Not (Me.AssessesRowChangedEvent) Is Nothing) Then
                RaiseEvent AssessesRowChanged(Me, New AssessesRowChangeEvent(CType(e.Row,AssessesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers run before the change is committed, so an exception thrown by a handler stops
        ''' the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AssessesRowChangingEvent) Is Nothing) Then
                RaiseEvent AssessesRowChanging(Me, New AssessesRowChangeEvent(CType(e.Row,AssessesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted, carrying the same row and action the base notification
        ''' had.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AssessesRowDeletedEvent) Is Nothing) Then
                RaiseEvent AssessesRowDeleted(Me, New AssessesRowChangeEvent(CType(e.Row,AssessesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a deletion, so handlers still see the row's current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AssessesRowDeletingEvent) Is Nothing) Then
                RaiseEvent AssessesRowDeleting(Me, New AssessesRowChangeEvent(CType(e.Row,AssessesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removing takes the row out of the collection entirely instead of marking it Deleted, so
        ''' the removal is not kept as a pending change. A row that is not in this table raises an
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAssessesRow(ByVal row As AssessesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes the table for XML schema export as a sequence of any XML Schema content
        ''' followed by a DiffGram element, tagged with the dataset namespace and the table type
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh AssessesDs is built on each call only to obtain its serializable schema,
            ' which is added to the caller's schema set so the sequence below can refer to it.
            Dim ds As AssessesDs = New AssessesDs
            xs.Add(ds.GetSchemaSerializable)
            ' Allows zero or more elements from the XML Schema namespace, validated only where a
            ' matching declaration is known (Lax).
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs set to Decimal.MaxValue makes this element optional and
            ' unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires at least one element from the DiffGram namespace; MaxOccurs keeps its
            ' default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The namespace attribute is fixed to the dataset's Namespace, so readers can match
            ' the table content to the dataset schema added above.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The tableTypeName attribute is fixed to this class's name and has to change if the
            ' class is renamed.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AssessesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class macrosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field caches its DataColumn so typed accessors skip name lookups; InitClass
        ''' sets the fields and InitVars binds them again after a clone or a deserialization.
        ''' </summary>
        Private columnAlias As Global.System.Data.DataColumn
        
        Private columnmacroname As Global.System.Data.DataColumn
        
        Private columndbname As Global.System.Data.DataColumn
        
        Private columntablename As Global.System.Data.DataColumn
        
        Private columnfieldname As Global.System.Data.DataColumn
        
        Private columnid As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the name first, then builds the six columns inside BeginInit/EndInit so the table
        ''' finishes its initialization once, after all columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is what the dataset and the XML output use to identify this table, so
            ' it must match the name used in the schema.
            Me.TableName = "macros"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table; no columns or rows are created
        ''' or copied here. The source table must belong to a DataSet, since its DataSet is read
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when the source table overrides its
            ' dataset's value; otherwise this table keeps its own default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they have no
            ' dataset-level value to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization rebuilds the columns in the base constructor; InitVars then binds the
        ''' column fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column object, which can be Nothing if InitVars found no column named
        ''' Alias.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property macronameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmacroname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tablenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntablename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fieldnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfieldname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from property browsers; it returns the number of rows in Rows, including rows
        ''' marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts to the typed row; an index outside 0 to Count - 1
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As macrosRow
            Get
                Return CType(Me.Rows(index),macrosRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base row events and are raised from the overrides
        ''' further down.
        ''' </summary>
        Public Event macrosRowChanging As macrosRowChangeEventHandler
        
        Public Event macrosRowChanged As macrosRowChangeEventHandler
        
        Public Event macrosRowDeleting As macrosRowChangeEventHandler
        
        Public Event macrosRowDeleted As macrosRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewmacrosRow on this table and be detached, because the
        ''' collection throws if the row already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddmacrosRow(ByVal row As macrosRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The parameter is named _Alias because Alias is a reserved word in Visual Basic; its
        ''' value still goes into the column named Alias.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddmacrosRow(ByVal _Alias As String, ByVal macroname As String, ByVal dbname As String, ByVal tablename As String, ByVal fieldname As String, ByVal id As String) As macrosRow
            Dim rowmacrosRow As macrosRow = CType(Me.NewRow,macrosRow)
            ' Values go in by ordinal in the order InitClass adds the columns: Alias, macroname,
            ' dbname, tablename, fieldname, id.
            rowmacrosRow.ItemArray = New Object() {_Alias, macroname, dbname, tablename, fieldname, id}
            Me.Rows.Add(rowmacrosRow)
            Return rowmacrosRow
        End Function
        
        ''' <summary>
        ''' Yields rows in collection order, typed as plain objects but created as macrosRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the structure, then InitVars binds the column fields to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As macrosDataTable = CType(MyBase.Clone,macrosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create a macrosDataTable when it copies this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New macrosDataTable
        End Function
        
        ''' <summary>
        ''' Name lookups must match the names used in InitClass exactly; a name with no matching
        ''' column leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAlias = MyBase.Columns("Alias")
            Me.columnmacroname = MyBase.Columns("macroname")
            Me.columndbname = MyBase.Columns("dbname")
            Me.columntablename = MyBase.Columns("tablename")
            Me.columnfieldname = MyBase.Columns("fieldname")
            Me.columnid = MyBase.Columns("id")
        End Sub
        
        ''' <summary>
        ''' Builds all six string columns in the order that AddmacrosRow's ItemArray expects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAlias = New Global.System.Data.DataColumn("Alias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties record that the row property for this column is named
            ' _Alias while the column keeps the name Alias.
            Me.columnAlias.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Alias")
            Me.columnAlias.ExtendedProperties.Add("Generator_UserColumnName", "Alias")
            MyBase.Columns.Add(Me.columnAlias)
            Me.columnmacroname = New Global.System.Data.DataColumn("macroname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmacroname)
            Me.columndbname = New Global.System.Data.DataColumn("dbname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbname)
            Me.columntablename = New Global.System.Data.DataColumn("tablename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntablename)
            Me.columnfieldname = New Global.System.Data.DataColumn("fieldname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfieldname)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            ' All six columns share the same 536870910-character limit.
            Me.columnAlias.MaxLength = 536870910
            Me.columnmacroname.MaxLength = 536870910
            Me.columndbname.MaxLength = 536870910
            Me.columntablename.MaxLength = 536870910
            Me.columnfieldname.MaxLength = 536870910
            Me.columnid.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached macrosRow; the caller fills it and then passes it to AddmacrosRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewmacrosRow() As macrosRow
            Return CType(Me.NewRow,macrosRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow produce macrosRow instances, which the casts elsewhere in this table depend
        ''' on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New macrosRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports macrosRow as the row type to the base class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(macrosRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handlers first, then raises the typed event only when it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.macrosRowChangedEvent) Is Nothing) Then
                RaiseEvent macrosRowChanged(Me, New macrosRowChangeEvent(CType(e.Row,macrosRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers see the change before it is committed and can stop it by throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.macrosRowChangingEvent) Is Nothing) Then
                RaiseEvent macrosRowChanging(Me, New macrosRowChangeEvent(CType(e.Row,macrosRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion with the row cast to macrosRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.macrosRowDeletedEvent) Is Nothing) Then
                RaiseEvent macrosRowDeleted(Me, New macrosRowChangeEvent(CType(e.Row,macrosRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion while the row still holds its values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.macrosRowDeletingEvent) Is Nothing) Then
                RaiseEvent macrosRowDeleting(Me, New macrosRowChangeEvent(CType(e.Row,macrosRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection at once instead of marking it Deleted; a row that is
        ''' not in this table raises an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovemacrosRow(ByVal row As macrosRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute on this class, so serializers call it to get
        ''' the table's schema type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' The whole AssessesDs schema is added to the set, so the schema for this table
            ' carries the other table's definition as well.
            Dim ds As AssessesDs = New AssessesDs
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' Must match this class's name, so a rename has to update this string too.
            attribute2.FixedValue = "macrosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
