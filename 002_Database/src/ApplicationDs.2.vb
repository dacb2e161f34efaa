' Gives typed access to two tables of the ApplicationDs data set: one with fifteen string columns
' and one named "refund" with eight. A table's column fields are set either by InitClass, which
' creates and adds the columns, or by InitVars, which looks them up by name among columns already
' present after deserialization or cloning. The Column properties only return those fields, so one
' of the two methods must run first. Typed Add methods fill a row from NewRow by position and
' append it, and the OnRow overrides pass each base row event on as a typed event.
Option Strict Off
Option Explicit On

Partial Public Class ApplicationDs
    Inherits DataSet
    
    Partial Public Class lumpsumDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' This is the deserialization path: the base constructor restores columns and rows from
        ''' the stream. InitClass is therefore not called, since the columns already exist, and
        ''' InitVars binds the column fields to the restored columns by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the field set by InitClass or InitVars. The result is
        ''' Nothing if neither has run, or if InitVars found no column with that name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dealidColumn() As DataColumn
            Get
                Return Me.columndealid
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lumpsumidColumn() As DataColumn
            Get
                Return Me.columnlumpsumid
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property appnameColumn() As DataColumn
            Get
                Return Me.columnappname
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property naturebColumn() As DataColumn
            Get
                Return Me.columnnatureb
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addressColumn() As DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regnoColumn() As DataColumn
            Get
                Return Me.columnregno
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cstColumn() As DataColumn
            Get
                Return Me.columncst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fromdateColumn() As DataColumn
            Get
                Return Me.columnfromdate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property todateColumn() As DataColumn
            Get
                Return Me.columntodate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property turnoverColumn() As DataColumn
            Get
                Return Me.columnturnover
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxabletoColumn() As DataColumn
            Get
                Return Me.columntaxableto
            End Get
        End Property
        
        ''' <summary>
        ''' Backs the column named "date". InitClass records its row property name as "_date", which
        ''' matches the _date parameter of AddlumpsumRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateColumn() As DataColumn
            Get
                Return Me.columndate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property placeColumn() As DataColumn
            Get
                Return Me.columnplace
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toaddColumn() As DataColumn
            Get
                Return Me.columntoadd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bnameColumn() As DataColumn
            Get
                Return Me.columnbname
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not been accepted
        ''' yet, so it can be larger than the number of live rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the base row at that index. An index outside 0 to Count - 1 throws from the Rows
        ''' collection. The cast holds because the table creates its rows through NewRowFromBuilder,
        ''' which always makes a lumpsumRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As lumpsumRow
            Get
                Return CType(Me.Rows(index),lumpsumRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides further down, each just after
        ''' the base event of the same kind.
        ''' </summary>
        Public Event lumpsumRowChanging As lumpsumRowChangeEventHandler
        
        Public Event lumpsumRowChanged As lumpsumRowChangeEventHandler
        
        Public Event lumpsumRowDeleting As lumpsumRowChangeEventHandler
        
        Public Event lumpsumRowDeleted As lumpsumRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewlumpsumRow and must not already be in a table. Rows.Add
        ''' raises the changing and changed events and applies the table's constraints before the
        ''' row joins.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddlumpsumRow(ByVal row As lumpsumRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are assigned by position, so their order must match the column order built in
        ''' InitClass. For example, the twelfth argument, _date, lands in the "date" column and the
        ''' fifteenth, bname, in the last column. Adding or reordering a column in InitClass means
        ''' changing this parameter list and the array in step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddlumpsumRow( _
                    ByVal dealid As String,  _
                    ByVal lumpsumid As String,  _
                    ByVal appname As String,  _
                    ByVal natureb As String,  _
                    ByVal address As String,  _
                    ByVal regno As String,  _
                    ByVal cst As String,  _
                    ByVal fromdate As String,  _
                    ByVal todate As String,  _
                    ByVal turnover As String,  _
                    ByVal taxableto As String,  _
                    ByVal _date As String,  _
                    ByVal place As String,  _
                    ByVal toadd As String,  _
                    ByVal bname As String) As lumpsumRow
            Dim rowlumpsumRow As lumpsumRow = CType(Me.NewRow,lumpsumRow)
            ' One value per column. An array longer than the column count would make the ItemArray
            ' assignment throw.
            Dim columnValuesArray() As Object = New Object() {dealid, lumpsumid, appname, natureb, address, regno, cst, fromdate, todate, turnover, taxableto, _date, place, toadd, bname}
            rowlumpsumRow.ItemArray = columnValuesArray
            ' Adding attaches the filled row with the Added state. It is returned so the caller
            ' keeps a typed reference to the new row.
            Me.Rows.Add(rowlumpsumRow)
            Return rowlumpsumRow
        End Function
        
        ''' <summary>
        ''' Yields the rows as untyped objects, deleted ones included. Callers that need lumpsumRow
        ''' must cast, and reading current values of a deleted row throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained from CreateInstance.
        ''' InitVars then binds the copy's column fields to the columns the copy actually holds, so
        ''' its typed Column properties refer to its own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As lumpsumDataTable = CType(MyBase.Clone,lumpsumDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone produce this typed class rather than a plain
        ''' DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New lumpsumDataTable
        End Function
        
        ''' <summary>
        ''' Each lookup is by column name, and a name the table lacks gives Nothing rather than an
        ''' error. Renaming a column in InitClass therefore needs the same change here, or the
        ''' matching property returns Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndealid = MyBase.Columns("dealid")
            Me.columnlumpsumid = MyBase.Columns("lumpsumid")
            Me.columnappname = MyBase.Columns("appname")
            Me.columnnatureb = MyBase.Columns("natureb")
            Me.columnaddress = MyBase.Columns("address")
            Me.columnregno = MyBase.Columns("regno")
            Me.columncst = MyBase.Columns("cst")
            Me.columnfromdate = MyBase.Columns("fromdate")
            Me.columntodate = MyBase.Columns("todate")
            Me.columnturnover = MyBase.Columns("turnover")
            Me.columntaxableto = MyBase.Columns("taxableto")
            Me.columndate = MyBase.Columns("date")
            Me.columnplace = MyBase.Columns("place")
            Me.columntoadd = MyBase.Columns("toadd")
            Me.columnbname = MyBase.Columns("bname")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in the order that fixes their ItemArray positions. Every column is
        ''' typed String, has no expression and is mapped as an XML element.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndealid = New DataColumn("dealid", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndealid)
            Me.columnlumpsumid = New DataColumn("lumpsumid", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlumpsumid)
            Me.columnappname = New DataColumn("appname", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappname)
            Me.columnnatureb = New DataColumn("natureb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnatureb)
            Me.columnaddress = New DataColumn("address", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columnregno = New DataColumn("regno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregno)
            Me.columncst = New DataColumn("cst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncst)
            Me.columnfromdate = New DataColumn("fromdate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfromdate)
            Me.columntodate = New DataColumn("todate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntodate)
            Me.columnturnover = New DataColumn("turnover", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnturnover)
            Me.columntaxableto = New DataColumn("taxableto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxableto)
            Me.columndate = New DataColumn("date", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Because Date is a Visual Basic keyword, the row class exposes this column under the
            ' property name _date. The second entry keeps "date" as the user-facing column name.
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_date")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columnplace = New DataColumn("place", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplace)
            Me.columntoadd = New DataColumn("toadd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoadd)
            Me.columnbname = New DataColumn("bname", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbname)
            ' Every column gets the same MaxLength. Assigning a longer string to any of these
            ' columns throws instead of truncating.
            Me.columndealid.MaxLength = 536870910
            Me.columnlumpsumid.MaxLength = 536870910
            Me.columnappname.MaxLength = 536870910
            Me.columnnatureb.MaxLength = 536870910
            Me.columnaddress.MaxLength = 536870910
            Me.columnregno.MaxLength = 536870910
            Me.columncst.MaxLength = 536870910
            Me.columnfromdate.MaxLength = 536870910
            Me.columntodate.MaxLength = 536870910
            Me.columnturnover.MaxLength = 536870910
            Me.columntaxableto.MaxLength = 536870910
            Me.columndate.MaxLength = 536870910
            Me.columnplace.MaxLength = 536870910
            Me.columntoadd.MaxLength = 536870910
            Me.columnbname.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It only becomes part of the table when
        ''' passed to AddlumpsumRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewlumpsumRow() As lumpsumRow
            Return CType(Me.NewRow,lumpsumRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it needs a new row object, which is why every row
        ''' here is a lumpsumRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New lumpsumRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type to use when it builds row arrays, such as the
        ''' results of Select.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(lumpsumRow)
        End Function
        
        ''' <summary>
        ''' The base call raises the untyped RowChanged event first, so those handlers see the
        ''' change before lumpsumRowChanged handlers do.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent lumpsumRowChanged(Me, New lumpsumRowChangeEvent(CType(e.Row,lumpsumRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' If an untyped RowChanging handler throws, the typed event is never raised and the
        ''' exception cancels the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent lumpsumRowChanging(Me, New lumpsumRowChangeEvent(CType(e.Row,lumpsumRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this fires, the row's current values are gone and reading them throws. A row
        ''' that had original values can still be read through DataRowVersion.Original.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent lumpsumRowDeleted(Me, New lumpsumRowChangeEvent(CType(e.Row,lumpsumRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the delete takes effect and after the untyped RowDeleting handlers, so the
        ''' row still has its current values here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent lumpsumRowDeleting(Me, New lumpsumRowChangeEvent(CType(e.Row,lumpsumRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that at once, so no Deleted row is left for a
        ''' later data adapter update. Calling Delete on the row instead keeps the deletion pending.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovelumpsumRow(ByVal row As lumpsumRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies this table's XML schema type. It adds the full data set schema, taken from a
        ''' fresh ApplicationDs, to xs. It returns a type whose content is any number of XML Schema
        ''' elements followed by exactly one diffgram element, both validated laxly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As ApplicationDs = New ApplicationDs
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes carry the data set namespace and the table class name,
            ' tying the returned type back to this typed table.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "lumpsumDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class refundDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The refund column fields are set by InitClass for a new table, or by InitVars after
        ''' cloning or deserialization. The Column properties below return them unchanged.
        ''' </summary>
        Private columndealid As DataColumn
        
        Private columnrefundid As DataColumn
        
        Private columnbname As DataColumn
        
        Private columnregno As DataColumn
        
        Private columnfromdate As DataColumn
        
        Private columntodate As DataColumn
        
        Private columnplace As DataColumn
        
        Private columntoadd As DataColumn
        
        ''' <summary>
        ''' Names the table "refund" and builds its columns between BeginInit and EndInit, so the
        ''' base table completes initialization only once all eight columns exist.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "refund"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the name, prefix and minimum capacity from another table. Case sensitivity,
        ''' locale and namespace are copied only where the source differs from its data set, so
        ''' otherwise they keep following the data set. The source must belong to a data set, since
        ''' its DataSet is read for each comparison. No columns are created here, so the column
        ''' fields stay Nothing until InitVars runs.
        ''' </summary>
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
        
        ''' <summary>
        ''' Deserialization path: the columns restored by the base constructor are bound by
        ''' InitVars, not recreated by InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the field as it stands. It is Nothing until InitClass or InitVars has set it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dealidColumn() As DataColumn
            Get
                Return Me.columndealid
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property refundidColumn() As DataColumn
            Get
                Return Me.columnrefundid
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bnameColumn() As DataColumn
            Get
                Return Me.columnbname
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regnoColumn() As DataColumn
            Get
                Return Me.columnregno
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fromdateColumn() As DataColumn
            Get
                Return Me.columnfromdate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property todateColumn() As DataColumn
            Get
                Return Me.columntodate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property placeColumn() As DataColumn
            Get
                Return Me.columnplace
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toaddColumn() As DataColumn
            Get
                Return Me.columntoadd
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows marked Deleted but not yet accepted, the same as the lumpsum table's
        ''' Count.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside the row range throws. The cast succeeds because NewRowFromBuilder
        ''' creates every refund row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As refundRow
            Get
                Return CType(Me.Rows(index),refundRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by the OnRow overrides below, each after its base counterpart.
        ''' </summary>
        Public Event refundRowChanging As refundRowChangeEventHandler
        
        Public Event refundRowChanged As refundRowChangeEventHandler
        
        Public Event refundRowDeleting As refundRowChangeEventHandler
        
        Public Event refundRowDeleted As refundRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add refuses a row that already belongs to a table. It also raises the change events
        ''' and checks constraints before the row is attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddrefundRow(ByVal row As refundRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes the eight values in InitClass column order: dealid, refundid, bname, regno,
        ''' fromdate, todate, place, toadd. For example, the fifth argument fills fromdate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddrefundRow(ByVal dealid As String, ByVal refundid As String, ByVal bname As String, ByVal regno As String, ByVal fromdate As String, ByVal todate As String, ByVal place As String, ByVal toadd As String) As refundRow
            Dim rowrefundRow As refundRow = CType(Me.NewRow,refundRow)
            Dim columnValuesArray() As Object = New Object() {dealid, refundid, bname, regno, fromdate, todate, place, toadd}
            ' Values are matched to columns by position, not by name, so a column added in
            ' InitClass shifts every later slot.
            rowrefundRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrefundRow)
            Return rowrefundRow
        End Function
        
        ''' <summary>
        ''' Enumerates the base Rows collection as plain objects, deleted rows included.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars rebinds the copy's fields to the columns the copy owns after the base clone has
        ''' copied the schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As refundDataTable = CType(MyBase.Clone,refundDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone build a refundDataTable rather than a plain table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New refundDataTable
        End Function
        
        ''' <summary>
        ''' Name lookups that find no column leave the field Nothing, so these names must stay in
        ''' step with InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndealid = MyBase.Columns("dealid")
            Me.columnrefundid = MyBase.Columns("refundid")
            Me.columnbname = MyBase.Columns("bname")
            Me.columnregno = MyBase.Columns("regno")
            Me.columnfromdate = MyBase.Columns("fromdate")
            Me.columntodate = MyBase.Columns("todate")
            Me.columnplace = MyBase.Columns("place")
            Me.columntoadd = MyBase.Columns("toadd")
        End Sub
        
        ''' <summary>
        ''' The order of these Add calls defines the ItemArray positions that AddrefundRow relies
        ''' on. All eight columns are String.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndealid = New DataColumn("dealid", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndealid)
            Me.columnrefundid = New DataColumn("refundid", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrefundid)
            Me.columnbname = New DataColumn("bname", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbname)
            Me.columnregno = New DataColumn("regno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregno)
            Me.columnfromdate = New DataColumn("fromdate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfromdate)
            Me.columntodate = New DataColumn("todate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntodate)
            Me.columnplace = New DataColumn("place", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplace)
            Me.columntoadd = New DataColumn("toadd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoadd)
            ' The same MaxLength on every column. Any longer string assigned to one of them
            ' throws.
            Me.columndealid.MaxLength = 536870910
            Me.columnrefundid.MaxLength = 536870910
            Me.columnbname.MaxLength = 536870910
            Me.columnregno.MaxLength = 536870910
            Me.columnfromdate.MaxLength = 536870910
            Me.columntodate.MaxLength = 536870910
            Me.columnplace.MaxLength = 536870910
            Me.columntoadd.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' The new row is detached until it is passed to AddrefundRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewrefundRow() As refundRow
            Return CType(Me.NewRow,refundRow)
        End Function
        
        ''' <summary>
        ''' Every row the base table creates goes through here, so each one is a refundRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New refundRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(refundRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Untyped RowChanged handlers run before refundRowChanged handlers.
            MyBase.OnRowChanged(e)
            RaiseEvent refundRowChanged(Me, New refundRowChangeEvent(CType(e.Row,refundRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' An exception from an untyped RowChanging handler stops the typed event and cancels
            ' the change.
            MyBase.OnRowChanging(e)
            RaiseEvent refundRowChanging(Me, New refundRowChangeEvent(CType(e.Row,refundRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Current values of the deleted row can no longer be read when this event fires.
            MyBase.OnRowDeleted(e)
            RaiseEvent refundRowDeleted(Me, New refundRowChangeEvent(CType(e.Row,refundRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' The row still holds its current values while this event is raised.
            MyBase.OnRowDeleting(e)
            RaiseEvent refundRowDeleting(Me, New refundRowChangeEvent(CType(e.Row,refundRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoverefundRow(ByVal row As refundRow)
            ' Removes the row at once with no pending Deleted state, unlike calling Delete on the
            ' row.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
