' Defines strongly typed ADO.NET tables for a DataSet. Each table builds its named, typed columns
' when it is constructed, keeps them in fields that typed properties expose, and creates its own
' row class through NewRowFromBuilder, which is why casts of its rows to that class hold. Rows
' enter through the New and Add row methods and leave through the indexer and enumerator, while
' the base DataTable's row notifications are raised again as typed events after the base handlers
' run. The column fields are set either by InitClass, when a table is built from scratch, or by
' InitVars, which looks columns up by name after deserialization or cloning, so both must use the
' same column names. GetTypedTableSchema supplies the XML schema used when a table is serialized
' on its own.
Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class stock1DataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Creates every column and adds it to Columns. The order of the Add calls fixes each
        ''' column's ordinal, so anything that fills a row by position, such as ItemArray, depends
        ''' on it. Every column here is Double except date and place, which are String. A Double
        ''' column rejects values it cannot convert: assigning the text abc to vlchrg throws, while
        ''' the same text in place is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnvlchrg = New Global.System.Data.DataColumn("vlchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlchrg)
            Me.columnvlnchrg = New Global.System.Data.DataColumn("vlnchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlnchrg)
            Me.columnvltot = New Global.System.Data.DataColumn("vltot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvltot)
            Me.columntxchrg = New Global.System.Data.DataColumn("txchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxchrg)
            Me.columntxnchrg = New Global.System.Data.DataColumn("txnchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxnchrg)
            Me.columntxtot = New Global.System.Data.DataColumn("txtot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtot)
            Me.columnamtchrg = New Global.System.Data.DataColumn("amtchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamtchrg)
            Me.columnamtnchrg = New Global.System.Data.DataColumn("amtnchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamtnchrg)
            Me.columnamttot = New Global.System.Data.DataColumn("amttot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamttot)
            Me.columnvltx = New Global.System.Data.DataColumn("vltx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvltx)
            Me.columntxtx = New Global.System.Data.DataColumn("txtx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtx)
            Me.columnamttx = New Global.System.Data.DataColumn("amttx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamttx)
            Me.columnstktot = New Global.System.Data.DataColumn("stktot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstktot)
            Me.columntaxtot = New Global.System.Data.DataColumn("taxtot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxtot)
            Me.columnamnttot = New Global.System.Data.DataColumn("amnttot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamnttot)
            Me.columnpvlchrg = New Global.System.Data.DataColumn("pvlchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpvlchrg)
            Me.columnpvlnchrg = New Global.System.Data.DataColumn("pvlnchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpvlnchrg)
            Me.columnptxchrg = New Global.System.Data.DataColumn("ptxchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptxchrg)
            Me.columnptxnchrg = New Global.System.Data.DataColumn("ptxnchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptxnchrg)
            Me.columncvlchrg = New Global.System.Data.DataColumn("cvlchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncvlchrg)
            Me.columncvlnchrg = New Global.System.Data.DataColumn("cvlnchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncvlnchrg)
            Me.columnctxchrg = New Global.System.Data.DataColumn("ctxchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctxchrg)
            Me.columnctxnchrg = New Global.System.Data.DataColumn("ctxnchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctxnchrg)
            ' The column is named date, but the two extended properties record that its typed row
            ' property is called _date, since Date is a reserved word in Visual Basic. The column
            ' name used in XML and in lookups by name stays date.
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_date")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columnplace = New Global.System.Data.DataColumn("place", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplace)
            Me.columnpyear = New Global.System.Data.DataColumn("pyear", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpyear)
            Me.columncyear = New Global.System.Data.DataColumn("cyear", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncyear)
            Me.columntaxchrg = New Global.System.Data.DataColumn("taxchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxchrg)
            Me.columntaxnchrg = New Global.System.Data.DataColumn("taxnchrg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxnchrg)
            Me.columntaxtotal = New Global.System.Data.DataColumn("taxtotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxtotal)
            ' Only the two String columns get a MaxLength, set to 536870910 characters. A longer
            ' value makes the assignment throw.
            Me.columndate.MaxLength = 536870910
            Me.columnplace.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a new, detached row shaped to this table's columns. NewRow calls
        ''' NewRowFromBuilder below, which is why the cast to stock1Row succeeds. The row is not in
        ''' the table until it is passed to Rows.Add, and its columns start as DBNull because none
        ''' sets a default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newstock1Row() As stock1Row
            Return CType(Me.NewRow,stock1Row)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a row object, for NewRow and also when
        ''' it loads or imports data. As a result, rows this table creates are stock1Row instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New stock1Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable the runtime type of its rows, so row arrays that the base class
        ''' allocates can use this element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(stock1Row)
        End Function
        
        ''' <summary>
        ''' The base class raises its untyped RowChanged event first. The typed stock1RowChanged
        ''' event then follows, with the row cast to stock1Row and the same action, such as Add or
        ''' Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent stock1RowChanged(Me, New stock1RowChangeEvent(CType(e.Row,stock1Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same order for the Changing stage, which fires before the change is committed. An
        ''' exception thrown by a handler here propagates out of the call that changed the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent stock1RowChanging(Me, New stock1RowChangeEvent(CType(e.Row,stock1Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after deletion. The row passed on is the deleted row itself, and reading its
        ''' current values throws, so only its original values and the action are usable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent stock1RowDeleted(Me, New stock1RowChangeEvent(CType(e.Row,stock1Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read. The typed event
        ''' follows the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent stock1RowDeleting(Me, New stock1RowChangeEvent(CType(e.Row,stock1Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection, whereas the row's Delete method would
        ''' leave a row in the Deleted state for a data adapter to send. After Remove, no pending
        ''' delete remains for an adapter to pick up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removestock1Row(ByVal row As stock1Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used when the table is serialized by itself. The type is a
        ''' sequence that allows any number of XML Schema elements, checked laxly, followed by one
        ''' required diffgram element, plus two attributes whose fixed values name the DataSet's
        ''' namespace and this table class. Each call creates a fresh Assesses_masterDs only to read
        ''' its schema and namespace, and adds that dataset's full schema to the caller's set xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Assesses_masterDs = New Assesses_masterDs
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' XmlSchemaAny counts occurrences as Decimal. MinOccurs 0 with MaxOccurs set to
            ' Decimal.MaxValue therefore makes this element optional and unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' With a FixedValue, a serialized table validates against this schema only if its
            ' namespace attribute carries exactly the DataSet's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "stock1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sturnoverDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached references to this table's columns. InitClass sets them for a new table, and
        ''' InitVars sets them after deserialization or cloning. Each typed column property returns
        ''' one of them, and a field whose column was not found holds Nothing.
        ''' </summary>
        Private columnAssessesid As Global.System.Data.DataColumn
        
        Private columnstid As Global.System.Data.DataColumn
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columntdate As Global.System.Data.DataColumn
        
        Private columnpermno As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' recamt through amtpaid are the table's seven Double columns. The other column fields
        ''' refer to String columns.
        ''' </summary>
        Private columnrecamt As Global.System.Data.DataColumn
        
        Private columnamtperc2 As Global.System.Data.DataColumn
        
        Private columnint As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columnded As Global.System.Data.DataColumn
        
        Private columntxpayable As Global.System.Data.DataColumn
        
        Private columnamtpaid As Global.System.Data.DataColumn
        
        Private columnchalno As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named sturnover. BeginInit and EndInit bracket InitClass, so the
        ''' columns are added as one initialization step before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sturnover"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are set only when the source differs from its own
        ''' DataSet; otherwise they are left to follow the DataSet this table joins. The source must
        ''' belong to a DataSet, because table.DataSet is read without a check and a Nothing value
        ''' throws NullReferenceException. No columns are created here, so the column fields stay
        ''' Nothing until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than as objects, so two
            ' CultureInfo instances for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization constructor. The base restores columns and rows from info, and InitVars
        ''' then points the column fields at the restored columns by name; without that step every
        ''' typed column property would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field instead of looking the column up again, so
        ''' it shows whatever InitClass or InitVars last stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstid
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
        Public ReadOnly Property permnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpermno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property recamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amtperc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamtperc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txpayableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxpayable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amtpaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamtpaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chalnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchalno
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the column named date, whose typed row property is _date, as recorded in
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same value as Rows.Count. That includes rows in the Deleted state, which
        ''' stay in the collection until changes are accepted. Browsable(false) hides the property
        ''' from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at a zero-based position in Rows, cast to sturnoverRow. An index below
        ''' 0, or at or above Count, throws from the Rows collection. With 3 rows, for example,
        ''' index 2 is the last row and index 3 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sturnoverRow
            Get
                Return CType(Me.Rows(index),sturnoverRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events. The On overrides below raise them after the
        ''' base class has raised its own.
        ''' </summary>
        Public Event sturnoverRowChanging As sturnoverRowChangeEventHandler
        
        Public Event sturnoverRowChanged As sturnoverRowChangeEventHandler
        
        Public Event sturnoverRowDeleting As sturnoverRowChangeEventHandler
        
        Public Event sturnoverRowDeleted As sturnoverRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row created by this table, normally through NewsturnoverRow. Rows.Add throws
        ''' if the row was created by another table or is already in this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsturnoverRow(ByVal row As sturnoverRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates and fills a row in one step. The 14 arguments go into ItemArray by position,
        ''' matching the order in which InitClass adds the columns. For example, the sixth argument,
        ''' recamt, lands at ordinal 5, which is the recamt column. Reordering either the array or
        ''' the Add calls would shift values into the wrong columns or make the Double conversions
        ''' fail. The row is filled while still detached, then added and returned so the caller can
        ''' keep using it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsturnoverRow(ByVal Assessesid As String, ByVal stid As String, ByVal fdate As String, ByVal tdate As String, ByVal permno As String, ByVal recamt As Double, ByVal amtperc2 As Double, ByVal int As Double, ByVal total As Double, ByVal ded As Double, ByVal txpayable As Double, ByVal amtpaid As Double, ByVal chalno As String, ByVal _date As String) As sturnoverRow
            Dim rowsturnoverRow As sturnoverRow = CType(Me.NewRow,sturnoverRow)
            Dim columnValuesArray() As Object = New Object() {Assessesid, stid, fdate, tdate, permno, recamt, amtperc2, int, total, ded, txpayable, amtpaid, chalno, _date}
            rowsturnoverRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsturnoverRow)
            Return rowsturnoverRow
        End Function
        
        ''' <summary>
        ''' Enumerates the rows as untyped objects. Each item is a sturnoverRow at runtime and can
        ''' be cast to one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, without rows, into an instance made by CreateInstance,
        ''' which is why the cast to sturnoverDataTable holds. InitVars then rebinds the column
        ''' fields, by name, to the columns the copy ends up with.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sturnoverDataTable = CType(MyBase.Clone,sturnoverDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a new empty table of this type, as Clone does.
        ''' Returning a plain DataTable here would make the cast in Clone fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sturnoverDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads every column field from Columns by name. A name that is not present gives
        ''' Nothing, so these names must match the ones InitClass uses exactly: date, for example,
        ''' not _date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAssessesid = MyBase.Columns("Assessesid")
            Me.columnstid = MyBase.Columns("stid")
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columntdate = MyBase.Columns("tdate")
            Me.columnpermno = MyBase.Columns("permno")
            Me.columnrecamt = MyBase.Columns("recamt")
            Me.columnamtperc2 = MyBase.Columns("amtperc2")
            Me.columnint = MyBase.Columns("int")
            Me.columntotal = MyBase.Columns("total")
            Me.columnded = MyBase.Columns("ded")
            Me.columntxpayable = MyBase.Columns("txpayable")
            Me.columnamtpaid = MyBase.Columns("amtpaid")
            Me.columnchalno = MyBase.Columns("chalno")
            Me.columndate = MyBase.Columns("date")
        End Sub
        
        ''' <summary>
        ''' Adds the 14 columns in the order AddsturnoverRow expects: five String columns, then
        ''' seven Double columns, then chalno and date as String columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAssessesid = New Global.System.Data.DataColumn("Assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssessesid)
            Me.columnstid = New Global.System.Data.DataColumn("stid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstid)
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columntdate = New Global.System.Data.DataColumn("tdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdate)
            Me.columnpermno = New Global.System.Data.DataColumn("permno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpermno)
            Me.columnrecamt = New Global.System.Data.DataColumn("recamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecamt)
            Me.columnamtperc2 = New Global.System.Data.DataColumn("amtperc2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamtperc2)
            Me.columnint = New Global.System.Data.DataColumn("int", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columnded = New Global.System.Data.DataColumn("ded", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnded)
            Me.columntxpayable = New Global.System.Data.DataColumn("txpayable", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxpayable)
            Me.columnamtpaid = New Global.System.Data.DataColumn("amtpaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamtpaid)
            Me.columnchalno = New Global.System.Data.DataColumn("chalno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchalno)
            ' As in stock1, the extended properties record _date as the row property name for the
            ' date column, whose own name stays date.
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_date")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            ' Each String column, and only those, gets MaxLength 536870910. An assignment longer
            ' than that throws, while the Double columns have no MaxLength set.
            Me.columnAssessesid.MaxLength = 536870910
            Me.columnstid.MaxLength = 536870910
            Me.columnfdate.MaxLength = 536870910
            Me.columntdate.MaxLength = 536870910
            Me.columnpermno.MaxLength = 536870910
            Me.columnchalno.MaxLength = 536870910
            Me.columndate.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached row already typed as sturnoverRow. It joins the table only through
        ''' AddsturnoverRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsturnoverRow() As sturnoverRow
            Return CType(Me.NewRow,sturnoverRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this for each row it creates, so rows made by this table are
        ''' sturnoverRow instances and the casts in the indexer and events hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sturnoverRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable that its rows are sturnoverRow, for row arrays it allocates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sturnoverRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged event runs first, then sturnoverRowChanged with the typed row and
        ''' the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sturnoverRowChanged(Me, New sturnoverRowChangeEvent(CType(e.Row,sturnoverRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed: base handlers first, then the typed ones. A
        ''' throwing handler stops the call that changed the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sturnoverRowChanging(Me, New sturnoverRowChangeEvent(CType(e.Row,sturnoverRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row passed here is already deleted, so only its original values and the action can
        ''' be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sturnoverRowDeleted(Me, New sturnoverRowChangeEvent(CType(e.Row,sturnoverRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires while the row is still readable, before deletion, with base handlers ahead of
        ''' typed ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sturnoverRowDeleting(Me, New sturnoverRowChangeEvent(CType(e.Row,sturnoverRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row outright, leaving no Deleted state for an adapter, and the row stops
        ''' counting toward Count immediately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesturnoverRow(ByVal row As sturnoverRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the same schema shape as the stock1 version: optional, unbounded XML Schema
        ''' elements, then one required diffgram element. Only the fixed tableTypeName differs,
        ''' naming sturnoverDataTable, and each call again creates a fresh Assesses_masterDs and
        ''' adds its schema to xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Assesses_masterDs = New Assesses_masterDs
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
            attribute2.FixedValue = "sturnoverDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class supplierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds an empty table named supplier and runs InitClass between BeginInit and EndInit,
        ''' as the other tables do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "supplier"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from a table that must belong to a DataSet, because
        ''' table.DataSet is read without a check. CaseSensitive, Locale and Namespace are taken
        ''' from the source only where they differ from that DataSet's values. Prefix and
        ''' MinimumCapacity are always copied. No columns are added here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compares the locales by culture name, so equal cultures held in separate CultureInfo
            ' objects do not trigger an override.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
    End Class
    
End Class
