' Defines table classes for a typed DataSet. Each table keeps its columns in private DataColumn
' fields, creates rows of its own row class and raises typed events after the base DataTable row
' events. The public constructors build the columns through InitClass between BeginInit and
' EndInit. InitVars re-binds the same fields by column name after cloning or deserialization, so
' field names, column names and column order must stay in step across these methods. A shared
' GetTypedTableSchema method describes each table for XML serialization by adding the whole
' DataSet schema to the caller's schema set and returning a small wrapper type.
Option Strict Off
Option Explicit On

Partial Public Class ApplicationDs
    Inherits Global.System.Data.DataSet

    Partial Public Class App601DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Creates 30 columns in a fixed order, and that order is the position order for ItemArray.
        ''' Adding, removing or reordering a column here shifts every positional assignment to this
        ''' table's rows. MappingType.Element makes each column serialize as a child element in XML
        ''' rather than as an attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columndealid = New Global.System.Data.DataColumn("dealid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndealid)
            ' recid, Sr1 and Sr2 are the only Integer columns in this table. Every other column
            ' holds text, including the month, year and period values, so callers must convert
            ' numbers to strings before storing them.
            Me.columnrecid = New Global.System.Data.DataColumn("recid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecid)
            Me.columndealname = New Global.System.Data.DataColumn("dealname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndealname)
            Me.columnfirm = New Global.System.Data.DataColumn("firm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirm)
            Me.columnadd = New Global.System.Data.DataColumn("add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadd)
            Me.columncity = New Global.System.Data.DataColumn("city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity)
            Me.columnpassed = New Global.System.Data.DataColumn("passed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassed)
            Me.columnexname1 = New Global.System.Data.DataColumn("exname1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexname1)
            Me.columnplace1 = New Global.System.Data.DataColumn("place1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplace1)
            Me.columnmonth1 = New Global.System.Data.DataColumn("month1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonth1)
            Me.columnyear1 = New Global.System.Data.DataColumn("year1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyear1)
            Me.columncopy1 = New Global.System.Data.DataColumn("copy1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopy1)
            Me.columnacquired = New Global.System.Data.DataColumn("acquired", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacquired)
            Me.columnexname2 = New Global.System.Data.DataColumn("exname2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexname2)
            Me.columnplace2 = New Global.System.Data.DataColumn("place2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplace2)
            Me.columnmonth2 = New Global.System.Data.DataColumn("month2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonth2)
            Me.columnyear2 = New Global.System.Data.DataColumn("year2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyear2)
            Me.columncopy2 = New Global.System.Data.DataColumn("copy2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncopy2)
            ' Sr1 through Reas1 and Sr2 through Reas2 form two parallel groups of six columns. A
            ' change to one group usually needs the same change in the other group, in the fields,
            ' the accessors and any positional row helpers.
            Me.columnSr1 = New Global.System.Data.DataColumn("Sr1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSr1)
            Me.columnNm1 = New Global.System.Data.DataColumn("Nm1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNm1)
            Me.columnAdd1 = New Global.System.Data.DataColumn("Add1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdd1)
            Me.columnPeriod1 = New Global.System.Data.DataColumn("Period1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod1)
            Me.columnPost1 = New Global.System.Data.DataColumn("Post1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPost1)
            Me.columnReas1 = New Global.System.Data.DataColumn("Reas1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReas1)
            Me.columnSr2 = New Global.System.Data.DataColumn("Sr2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSr2)
            Me.columnNm2 = New Global.System.Data.DataColumn("Nm2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNm2)
            Me.columnAdd2 = New Global.System.Data.DataColumn("Add2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdd2)
            Me.columnPeriod2 = New Global.System.Data.DataColumn("Period2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod2)
            Me.columnPost2 = New Global.System.Data.DataColumn("Post2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPost2)
            Me.columnReas2 = New Global.System.Data.DataColumn("Reas2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReas2)
            ' MaxLength applies only to string columns, which is why recid, Sr1 and Sr2 get no
            ' limit. Storing a longer string into a limited column throws when the value is set.
            ' For example, a 51-character firm value is rejected, while 50 characters are
            ' accepted.
            Me.columndealid.MaxLength = 50
            ' dealname and add are the only columns in this table with the 536870910 limit. They
            ' accept much longer text than the 50-character columns around them.
            Me.columndealname.MaxLength = 536870910
            Me.columnfirm.MaxLength = 50
            Me.columnadd.MaxLength = 536870910
            Me.columncity.MaxLength = 50
            Me.columnpassed.MaxLength = 50
            Me.columnexname1.MaxLength = 50
            Me.columnplace1.MaxLength = 50
            Me.columnmonth1.MaxLength = 50
            Me.columnyear1.MaxLength = 50
            Me.columncopy1.MaxLength = 50
            Me.columnacquired.MaxLength = 50
            Me.columnexname2.MaxLength = 50
            Me.columnplace2.MaxLength = 50
            Me.columnmonth2.MaxLength = 50
            Me.columnyear2.MaxLength = 50
            Me.columncopy2.MaxLength = 50
            Me.columnNm1.MaxLength = 50
            Me.columnAdd1.MaxLength = 50
            Me.columnPeriod1.MaxLength = 50
            Me.columnPost1.MaxLength = 50
            Me.columnReas1.MaxLength = 50
            Me.columnNm2.MaxLength = 50
            Me.columnAdd2.MaxLength = 50
            Me.columnPeriod2.MaxLength = 50
            Me.columnPost2.MaxLength = 50
            Me.columnReas2.MaxLength = 50
        End Sub

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast cannot fail. The returned row is
        ''' detached, and it only joins the table once it is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewApp601Row() As App601Row
            Return CType(Me.NewRow, App601Row)
        End Function

        ''' <summary>
        ''' The base DataTable calls this every time it creates a row, including during loads and
        ''' merges. That guarantees every row held by this table is an App601Row, which the event
        ''' casts below rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New App601Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base table, which uses it when it needs typed row arrays.
        ''' It must name the same class that NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(App601Row)
        End Function

        ''' <summary>
        ''' The base call runs first, so handlers of the plain RowChanged event see the change
        ''' before handlers of the typed App601RowChanged event. The cast of e.Row is safe because
        ''' NewRowFromBuilder makes every row an App601Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent App601RowChanged(Me, New App601RowChangeEvent(CType(e.Row, App601Row), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a row change is committed. Plain RowChanging handlers run before the typed
        ''' handlers, and both receive the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent App601RowChanging(Me, New App601RowChangeEvent(CType(e.Row, App601Row), e.Action))
        End Sub

        ''' <summary>
        ''' By the time this runs the row is in the Deleted state, so typed handlers cannot read its
        ''' current values. Reading them throws; only the Original version is available.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent App601RowDeleted(Me, New App601RowChangeEvent(CType(e.Row, App601Row), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row still holds its current values, so this is the last point at which
        ''' handlers can read them before the delete goes through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent App601RowDeleting(Me, New App601RowChangeEvent(CType(e.Row, App601Row), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection completely. Unlike DataRow.Delete, it
        ''' leaves no Deleted-state row behind, so a later update pass has no delete to apply for
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveApp601Row(ByVal row As App601Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema type that stands for this table. It has a sequence of two
        ''' wildcards, XSD elements followed by diffgram content, both validated laxly. It also has
        ''' two fixed attributes that name the DataSet namespace and this table class. The full
        ''' DataSet schema is added to xs on every call, so the table type can be resolved against
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' This temporary DataSet exists only to supply its schema and its Namespace value. It
            ' is not kept after the method returns.
            Dim ds As ApplicationDs = New ApplicationDs
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' A MinOccurs of 0 with a MaxOccurs of Decimal.MaxValue makes the XSD-namespace
            ' wildcard optional and unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one
            ' diffgram-namespace element is expected after the XSD elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' A fixed value copied from the DataSet, which lets a schema reader tie this table
            ' type back to its DataSet's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' Must match this class's name exactly, because readers use tableTypeName to pick the
            ' table class.
            attribute2.FixedValue = "App601DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class exemptionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Each field caches one column so that the accessors avoid a name lookup. InitClass sets
        ''' the fields when it creates the columns, and InitVars sets them again by name on cloned
        ''' or deserialized tables.
        ''' </summary>
        Private columndealid As Global.System.Data.DataColumn

        Private columnexempid As Global.System.Data.DataColumn

        Private columnrespname As Global.System.Data.DataColumn

        Private columnstatus As Global.System.Data.DataColumn

        Private columnbname As Global.System.Data.DataColumn

        Private columnaddress As Global.System.Data.DataColumn

        Private columnregno As Global.System.Data.DataColumn

        ''' <summary>
        ''' regdate is stored as a string, not a date type, so no date parsing or validation happens
        ''' in this table.
        ''' </summary>
        Private columnregdate As Global.System.Data.DataColumn

        ''' <summary>
        ''' exempyear and retyear are the only numeric columns in this table, typed Double. The
        ''' row-adding overload takes them as Double for that reason.
        ''' </summary>
        Private columnexempyear As Global.System.Data.DataColumn

        Private columnretyear As Global.System.Data.DataColumn

        ''' <summary>
        ''' Backs the column named "date". The row class and the add-row parameter use _date
        ''' instead, and the extended properties set in InitClass record that mapping.
        ''' </summary>
        Private columndate As Global.System.Data.DataColumn

        Private columnplace As Global.System.Data.DataColumn

        Private columntoadd As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass so that the columns are created on an already-named
        ''' table. BeginInit and EndInit wrap column creation so that the table finishes its
        ''' initialization once, after all columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "exemption"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies settings from an existing table without building any columns, so the column
        ''' fields stay Nothing until InitVars or InitClass runs. table must belong to a DataSet,
        ''' because its DataSet's settings are read for comparison. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the DataSet's values; otherwise the new
        ''' table keeps its own defaults.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names as text rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they match the DataSet's
            ' values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' binds the fields to them by name. InitClass must not run here, because adding columns
        ''' under names that already exist throws DuplicateNameException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Like the accessors that follow, this returns the cached field. It is Nothing if the
        ''' table was built without InitClass and InitVars has not been called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dealidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndealid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property exempidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexempid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property respnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property bnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property regnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property regdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property exempyearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexempyear
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property retyearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnretyear
            End Get
        End Property

        ''' <summary>
        ''' Exposes the column named "date", even though the row property for it is _date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property placeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplace
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property toaddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntoadd
            End Get
        End Property

        ''' <summary>
        ''' Equals Rows.Count, which includes rows in the Deleted state until changes are accepted.
        ''' Browsable(False) hides the property from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows directly, so an index outside 0 to Count - 1 throws. The cast is safe
        ''' because every row in this table is an exemptionRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As exemptionRow
            Get
                Return CType(Me.Rows(index), exemptionRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events below are raised from the OnRow overrides, each after its base
        ''' event has run.
        ''' </summary>
        Public Event exemptionRowChanging As exemptionRowChangeEventHandler

        Public Event exemptionRowChanged As exemptionRowChangeEventHandler

        Public Event exemptionRowDeleting As exemptionRowChangeEventHandler

        Public Event exemptionRowDeleted As exemptionRowChangeEventHandler

        ''' <summary>
        ''' Adds a row obtained from NewexemptionRow. Rows.Add rejects a row that already belongs to
        ''' a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddexemptionRow(ByVal row As exemptionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Fills a new row by position through ItemArray, so the parameter order must match the
        ''' column order in InitClass. For example, the ninth argument lands in exempyear, the tenth
        ''' in retyear and the eleventh, _date, in the "date" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddexemptionRow(ByVal dealid As String, ByVal exempid As String, ByVal respname As String, ByVal status As String, ByVal bname As String, ByVal address As String, ByVal regno As String, ByVal regdate As String, ByVal exempyear As Double, ByVal retyear As Double, ByVal _date As String, ByVal place As String, ByVal toadd As String) As exemptionRow
            Dim rowexemptionRow As exemptionRow = CType(Me.NewRow, exemptionRow)
            ' The values are set while the row is still detached. A string over a column's
            ' MaxLength, or a value that cannot convert to a column type, throws here, before the
            ' row is added.
            rowexemptionRow.ItemArray = New Object() {dealid, exempid, respname, status, bname, address, regno, regdate, exempyear, retyear, _date, place, toadd}
            Me.Rows.Add(rowexemptionRow)
            Return rowexemptionRow
        End Function

        ''' <summary>
        ''' Enumerates Rows, yielding rows typed as Object, including rows in the Deleted state.
        ''' Callers cast each item to exemptionRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance, so the cast to exemptionDataTable
        ''' holds. InitVars then re-binds the fields to the clone's own columns, so its accessors do
        ''' not point back at this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As exemptionDataTable = CType(MyBase.Clone, exemptionDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base table calls this whenever it needs a new instance of the same type, such as
        ''' when cloning or copying. Returning the typed class keeps those copies typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New exemptionDataTable
        End Function

        ''' <summary>
        ''' Looks each column up by name. A name that is not present leaves its field Nothing rather
        ''' than throwing, so a renamed column breaks only its accessor and the code that uses it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columndealid = MyBase.Columns("dealid")
            Me.columnexempid = MyBase.Columns("exempid")
            Me.columnrespname = MyBase.Columns("respname")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnbname = MyBase.Columns("bname")
            Me.columnaddress = MyBase.Columns("address")
            Me.columnregno = MyBase.Columns("regno")
            Me.columnregdate = MyBase.Columns("regdate")
            Me.columnexempyear = MyBase.Columns("exempyear")
            Me.columnretyear = MyBase.Columns("retyear")
            Me.columndate = MyBase.Columns("date")
            Me.columnplace = MyBase.Columns("place")
            Me.columntoadd = MyBase.Columns("toadd")
        End Sub

        ''' <summary>
        ''' Creates 13 columns in the order that AddexemptionRow's parameters follow. Two columns
        ''' are Double and the rest are strings, all mapped as XML elements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columndealid = New Global.System.Data.DataColumn("dealid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndealid)
            Me.columnexempid = New Global.System.Data.DataColumn("exempid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexempid)
            Me.columnrespname = New Global.System.Data.DataColumn("respname", GetType(String), Nothing, _
                        Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespname)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnbname = New Global.System.Data.DataColumn("bname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbname)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columnregno = New Global.System.Data.DataColumn("regno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregno)
            Me.columnregdate = New Global.System.Data.DataColumn("regdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregdate)
            ' The Double columns accept any Double value. No range check is applied here.
            Me.columnexempyear = New Global.System.Data.DataColumn("exempyear", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexempyear)
            Me.columnretyear = New Global.System.Data.DataColumn("retyear", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnretyear)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These entries are stored only as metadata on the column. The column keeps the name
            ' "date", while the recorded row property name is _date.
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_date")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columnplace = New Global.System.Data.DataColumn("place", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplace)
            Me.columntoadd = New Global.System.Data.DataColumn("toadd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoadd)
            ' All 11 string columns in this table get the 536870910 limit, so no column here has
            ' the 50-character cap used in App601DataTable.
            Me.columndealid.MaxLength = 536870910
            Me.columnexempid.MaxLength = 536870910
            Me.columnrespname.MaxLength = 536870910
            Me.columnstatus.MaxLength = 536870910
            Me.columnbname.MaxLength = 536870910
            Me.columnaddress.MaxLength = 536870910
            Me.columnregno.MaxLength = 536870910
            Me.columnregdate.MaxLength = 536870910
            Me.columndate.MaxLength = 536870910
            Me.columnplace.MaxLength = 536870910
            Me.columntoadd.MaxLength = 536870910
        End Sub

        ''' <summary>
        ''' Returns a detached typed row. It does not join the table until it is passed to
        ''' AddexemptionRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewexemptionRow() As exemptionRow
            Return CType(Me.NewRow, exemptionRow)
        End Function

        ''' <summary>
        ''' Called by the base table for every row it creates, which is what makes the casts in the
        ''' event overrides and the indexer safe.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New exemptionRow(builder)
        End Function

        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(exemptionRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed event, with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent exemptionRowChanged(Me, New exemptionRowChangeEvent(CType(e.Row, exemptionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed handlers run after plain RowChanging handlers, before the change is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent exemptionRowChanging(Me, New exemptionRowChangeEvent(CType(e.Row, exemptionRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row is already in the Deleted state, so only its Original values can be read here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent exemptionRowDeleted(Me, New exemptionRowChangeEvent(CType(e.Row, exemptionRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row's current values are still readable when this typed event fires.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent exemptionRowDeleting(Me, New exemptionRowChangeEvent(CType(e.Row, exemptionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so no pending delete remains for
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveexemptionRow(ByVal row As exemptionRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Same wrapper shape as the App601 version: an optional, unbounded XSD wildcard, then one
        ''' diffgram element, plus fixed namespace and tableTypeName attributes. The only difference
        ''' is the table class name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ApplicationDs = New ApplicationDs
            ' Adds the complete DataSet schema on each call, using a fresh ApplicationDs instance.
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
            ' Must match this class name for schema readers to map the type back to
            ' exemptionDataTable.
            attribute2.FixedValue = "exemptionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class lumpsumDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Fifteen cached column fields, with bname declared last. The column order used for
        ''' positional row values must match whatever order InitClass adds the columns in.
        ''' </summary>
        Private columndealid As Global.System.Data.DataColumn

        Private columnlumpsumid As Global.System.Data.DataColumn

        Private columnappname As Global.System.Data.DataColumn

        Private columnnatureb As Global.System.Data.DataColumn

        Private columnaddress As Global.System.Data.DataColumn

        Private columnregno As Global.System.Data.DataColumn

        Private columncst As Global.System.Data.DataColumn

        Private columnfromdate As Global.System.Data.DataColumn

        Private columntodate As Global.System.Data.DataColumn

        Private columnturnover As Global.System.Data.DataColumn

        Private columntaxableto As Global.System.Data.DataColumn

        Private columndate As Global.System.Data.DataColumn

        Private columnplace As Global.System.Data.DataColumn

        Private columntoadd As Global.System.Data.DataColumn

        Private columnbname As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "lumpsum" before InitClass runs. As in the other tables, columns are
        ''' created between BeginInit and EndInit so initialization completes once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "lumpsum"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies the source table's name, Prefix and MinimumCapacity, plus CaseSensitive, Locale
        ''' and Namespace only when they differ from the source DataSet's values. The source table
        ''' must belong to a DataSet, and no columns are created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names as text, the same way as in
            ' exemptionDataTable.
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
