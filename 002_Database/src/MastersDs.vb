' Defines typed ADO.NET tables inside the MastersDs DataSet: an assessee table, a dispatch table
' and a letters table, each a DataTable subclass with named column fields and row helpers. The
' public constructors name the table and run InitClass between BeginInit and EndInit to create the
' columns. Cloning and deserialization let the base class rebuild the columns, then call InitVars
' to rebind the column fields by name. The base class creates rows through NewRowFromBuilder, so
' rows are the matching typed row class, and the row-change overrides depend on that when they
' cast e.Row before raising their typed events. GetTypedTableSchema supplies the XML schema named
' by XmlSchemaProviderAttribute.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Partial Public Class MastersDs
    Inherits DataSet
    
    Partial Public Class ASSESSEEDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Adds a populated row in one call. The values go into an object array whose order must
        ''' match the column order in InitClass: TabId lands in column 0, AssId in 1, NAME in 2, and
        ''' so on to RSTATE in 12. Changing the order on either side shifts values into the wrong
        ''' columns, or fails conversion when a string reaches an Integer column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddASSESSEERow(ByVal TabId As Integer, ByVal AssId As Integer, ByVal NAME As String, ByVal PAN As String, ByVal TIN As String, ByVal STATUS As String, ByVal FILENO As String, ByVal RADD1 As String, ByVal RADD2 As String, ByVal RAREA As String, ByVal RCITY As String, ByVal RPIN As String, ByVal RSTATE As String) As ASSESSEERow
            ' NewRow yields an ASSESSEERow because the base table builds rows through
            ' NewRowFromBuilder. The row stays detached until Rows.Add.
            Dim rowASSESSEERow As ASSESSEERow = CType(Me.NewRow,ASSESSEERow)
            Dim columnValuesArray() As Object = New Object() {TabId, AssId, NAME, PAN, TIN, STATUS, FILENO, RADD1, RADD2, RAREA, RCITY, RPIN, RSTATE}
            ' Each value is converted to its column's type. A NAME longer than 50 characters
            ' breaks that column's MaxLength limit.
            rowASSESSEERow.ItemArray = columnValuesArray
            ' Adding attaches the row and raises the changing and changed notifications with an
            ' Add action, which the overrides below forward as typed events.
            Me.Rows.Add(rowASSESSEERow)
            ' The same instance is returned, so callers can read or edit the attached row without
            ' searching for it.
            Return rowASSESSEERow
        End Function
        
        ''' <summary>
        ''' Enumerating the table walks its Rows collection, so For Each yields rows as Object in
        ''' Rows order; cast them to ASSESSEERow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clone copies the table's structure but not its rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone gets its new instance from CreateInstance, which is why this cast
            ' holds.
            Dim cln As ASSESSEEDataTable = CType(MyBase.Clone,ASSESSEEDataTable)
            ' Rebinds the column fields to the clone's own columns by name, so the clone's typed
            ' column properties refer to its columns and not to this table's.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base operations that need a fresh table, such as Clone, produce this typed class
        ''' instead of a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New ASSESSEEDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name and stores it in its field. A name that is not found
        ''' returns Nothing, so a renamed column leaves its field Nothing instead of failing here.
        ''' It must run after the columns exist, which is why the clone and deserialization paths
        ''' call it only after the base class has rebuilt them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTabId = MyBase.Columns("TabId")
            Me.columnAssId = MyBase.Columns("AssId")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnPAN = MyBase.Columns("PAN")
            Me.columnTIN = MyBase.Columns("TIN")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnFILENO = MyBase.Columns("FILENO")
            Me.columnRADD1 = MyBase.Columns("RADD1")
            Me.columnRADD2 = MyBase.Columns("RADD2")
            Me.columnRAREA = MyBase.Columns("RAREA")
            Me.columnRCITY = MyBase.Columns("RCITY")
            Me.columnRPIN = MyBase.Columns("RPIN")
            Me.columnRSTATE = MyBase.Columns("RSTATE")
        End Sub
        
        ''' <summary>
        ''' Creates the thirteen columns of a fresh table in the fixed order that AddASSESSEERow's
        ''' value array depends on, then caps the string lengths.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' No expression and Element mapping: the id is a stored value and is written as a
            ' child element in XML output.
            Me.columnTabId = New DataColumn("TabId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabId)
            Me.columnAssId = New DataColumn("AssId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssId)
            Me.columnNAME = New DataColumn("NAME", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnPAN = New DataColumn("PAN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAN)
            Me.columnTIN = New DataColumn("TIN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN)
            Me.columnSTATUS = New DataColumn("STATUS", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnFILENO = New DataColumn("FILENO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILENO)
            Me.columnRADD1 = New DataColumn("RADD1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRADD1)
            Me.columnRADD2 = New DataColumn("RADD2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRADD2)
            Me.columnRAREA = New DataColumn("RAREA", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAREA)
            Me.columnRCITY = New DataColumn("RCITY", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCITY)
            Me.columnRPIN = New DataColumn("RPIN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPIN)
            Me.columnRSTATE = New DataColumn("RSTATE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSTATE)
            ' Only the string columns are capped; TabId and AssId have no length limit. RPIN is
            ' text, not a number, limited to 20 characters.
            Me.columnNAME.MaxLength = 50
            Me.columnPAN.MaxLength = 20
            Me.columnTIN.MaxLength = 20
            Me.columnSTATUS.MaxLength = 30
            Me.columnFILENO.MaxLength = 15
            Me.columnRADD1.MaxLength = 50
            Me.columnRADD2.MaxLength = 50
            Me.columnRAREA.MaxLength = 50
            Me.columnRCITY.MaxLength = 50
            Me.columnRPIN.MaxLength = 20
            Me.columnRSTATE.MaxLength = 30
        End Sub
        
        ''' <summary>
        ''' Returns a detached ASSESSEERow with this table's schema. It joins the table only through
        ''' a separate Rows.Add, so a caller can fill it first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewASSESSEERow() As ASSESSEERow
            Return CType(Me.NewRow,ASSESSEERow)
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it creates a row, so every row here is an
        ''' ASSESSEERow; the casts in the row event overrides rely on this.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ASSESSEERow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, matching what NewRowFromBuilder creates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ASSESSEERow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before
        ''' ASSESSEERowChanged subscribers. Both receive the same row and action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ASSESSEERowChanged(Me, New ASSESSEERowChangeEvent(CType(e.Row,ASSESSEERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same order for the changing notification: base RowChanging first, then the typed event
        ''' with the row and its pending action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ASSESSEERowChanging(Me, New ASSESSEERowChangeEvent(CType(e.Row,ASSESSEERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleted notification: the base event first, then the typed event for the same row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ASSESSEERowDeleted(Me, New ASSESSEERowChangeEvent(CType(e.Row,ASSESSEERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleting notification, raised before the row is marked deleted: the base event first,
        ''' then the typed one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ASSESSEERowDeleting(Me, New ASSESSEERowChangeEvent(CType(e.Row,ASSESSEERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it deleted,
        ''' so no Deleted row is left to record the removal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveASSESSEERow(ByVal row As ASSESSEERow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used when this table is serialized as XML. Its content is any
        ''' number of XSD-namespace elements followed by at least one diffgram element. Two fixed
        ''' attributes name the dataset namespace and the table class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' Each call creates a new MastersDs only to read its schema and namespace.
            Dim ds As MastersDs = New MastersDs()
            ' The whole dataset schema is added to the caller's schema set, so the table's
            ' elements can be resolved against it.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue means maxOccurs is unbounded, and MinOccurs 0 makes this part
            ' optional.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates content only where a matching schema is available and
            ' accepts it otherwise.
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 requires the diffgram section, which carries the row data. MaxOccurs
            ' keeps its default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the namespace and the table type name lets a reader match the XML to this
            ' dataset and this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ASSESSEEDataTable"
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
    Partial Public Class DISPATCHDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' These fields are set by InitClass for a new table and by InitVars after cloning or
        ''' deserialization; the Column properties below return them.
        ''' </summary>
        Private columnAssId As DataColumn
        
        Private columnTabid As DataColumn
        
        Private columnDisDate As DataColumn
        
        Private columnDisDoc As DataColumn
        
        Private columnDisThrough As DataColumn
        
        Private columnDisTo As DataColumn
        
        Private columnDestination As DataColumn
        
        Private columnPhothrough As DataColumn
        
        Private columnphoto As DataColumn
        
        Private columnDisPurpos As DataColumn
        
        Private columnDisStatue As DataColumn
        
        Private columnStatusreson As DataColumn
        
        Private columnDeptName As DataColumn
        
        Private columnFinYr As DataColumn
        
        ''' <summary>
        ''' Names the table DISPATCH and builds its columns. BeginInit and EndInit bracket InitClass
        ''' so the column additions are handled as one initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DISPATCH"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns, so the column
        ''' fields stay Nothing until InitVars runs against added columns. table.DataSet must not be
        ''' Nothing, because each comparison reads it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are assigned only when the source table's value
            ' differs from its dataset's; values equal to the dataset's are not assigned here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two culture objects that print the
            ' same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base restores the columns and data from the stream,
        ''' then InitVars binds the column fields to them by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the column object, for use in expressions, sorting or binding without a string
        ''' name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssIdColumn() As DataColumn
            Get
                Return Me.columnAssId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TabidColumn() As DataColumn
            Get
                Return Me.columnTabid
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisDateColumn() As DataColumn
            Get
                Return Me.columnDisDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisDocColumn() As DataColumn
            Get
                Return Me.columnDisDoc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisThroughColumn() As DataColumn
            Get
                Return Me.columnDisThrough
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisToColumn() As DataColumn
            Get
                Return Me.columnDisTo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DestinationColumn() As DataColumn
            Get
                Return Me.columnDestination
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhothroughColumn() As DataColumn
            Get
                Return Me.columnPhothrough
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property photoColumn() As DataColumn
            Get
                Return Me.columnphoto
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisPurposColumn() As DataColumn
            Get
                Return Me.columnDisPurpos
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisStatueColumn() As DataColumn
            Get
                Return Me.columnDisStatue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusresonColumn() As DataColumn
            Get
                Return Me.columnStatusreson
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeptNameColumn() As DataColumn
            Get
                Return Me.columnDeptName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FinYrColumn() As DataColumn
            Get
                Return Me.columnFinYr
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked deleted that have not yet been
        ''' removed. Browsable(False) hides the property from designer property lists.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count-1 raises an exception from the Rows
        ''' collection. The cast holds because rows come from NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DISPATCHRow
            Get
                Return CType(Me.Rows(index),DISPATCHRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised by the On overrides right after the
        ''' base events.
        ''' </summary>
        Public Event DISPATCHRowChanging As DISPATCHRowChangeEventHandler
        
        Public Event DISPATCHRowChanged As DISPATCHRowChangeEventHandler
        
        Public Event DISPATCHRowDeleting As DISPATCHRowChangeEventHandler
        
        Public Event DISPATCHRowDeleted As DISPATCHRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller built, usually from NewDISPATCHRow. Rows.Add rejects a row that
        ''' already belongs to a table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDISPATCHRow(ByVal row As DISPATCHRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Value order must follow InitClass: AssId 0, Tabid 1, DisDate 2, through FinYr 13. Here
        ''' AssId comes before Tabid, the reverse of the assessee table. AssId, Tabid and DisStatue
        ''' are Double, so an Integer AssId of 7 from the assessee table is stored as 7.0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDISPATCHRow(ByVal AssId As Double, ByVal Tabid As Double, ByVal DisDate As DateTime, ByVal DisDoc As String, ByVal DisThrough As String, ByVal DisTo As String, ByVal Destination As String, ByVal Phothrough As String, ByVal photo As String, ByVal DisPurpos As String, ByVal DisStatue As Double, ByVal Statusreson As String, ByVal DeptName As String, ByVal FinYr As String) As DISPATCHRow
            Dim rowDISPATCHRow As DISPATCHRow = CType(Me.NewRow,DISPATCHRow)
            Dim columnValuesArray() As Object = New Object() {AssId, Tabid, DisDate, DisDoc, DisThrough, DisTo, Destination, Phothrough, photo, DisPurpos, DisStatue, Statusreson, DeptName, FinYr}
            ' Each value is converted to its column type. A FinYr longer than 50 characters breaks
            ' that column's MaxLength limit.
            rowDISPATCHRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDISPATCHRow)
            Return rowDISPATCHRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Structure-only copy, as for the assessee table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As DISPATCHDataTable = CType(MyBase.Clone,DISPATCHDataTable)
            ' Rebinds the fourteen column fields to the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations that need a fresh table produce a DISPATCHDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New DISPATCHDataTable()
        End Function
        
        ''' <summary>
        ''' Each name must match a column that InitClass or the restored schema created, including
        ''' the lowercase photo. A string lookup falls back to a case-insensitive match, but a
        ''' misspelled name leaves the field Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAssId = MyBase.Columns("AssId")
            Me.columnTabid = MyBase.Columns("Tabid")
            Me.columnDisDate = MyBase.Columns("DisDate")
            Me.columnDisDoc = MyBase.Columns("DisDoc")
            Me.columnDisThrough = MyBase.Columns("DisThrough")
            Me.columnDisTo = MyBase.Columns("DisTo")
            Me.columnDestination = MyBase.Columns("Destination")
            Me.columnPhothrough = MyBase.Columns("Phothrough")
            Me.columnphoto = MyBase.Columns("photo")
            Me.columnDisPurpos = MyBase.Columns("DisPurpos")
            Me.columnDisStatue = MyBase.Columns("DisStatue")
            Me.columnStatusreson = MyBase.Columns("Statusreson")
            Me.columnDeptName = MyBase.Columns("DeptName")
            Me.columnFinYr = MyBase.Columns("FinYr")
        End Sub
        
        ''' <summary>
        ''' Creates fourteen columns in the order AddDISPATCHRow expects. The ids and DisStatue are
        ''' Double, and DisDate is DateTime.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAssId = New DataColumn("AssId", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssId)
            Me.columnTabid = New DataColumn("Tabid", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabid)
            Me.columnDisDate = New DataColumn("DisDate", GetType(DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisDate)
            Me.columnDisDoc = New DataColumn("DisDoc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisDoc)
            Me.columnDisThrough = New DataColumn("DisThrough", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisThrough)
            Me.columnDisTo = New DataColumn("DisTo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisTo)
            Me.columnDestination = New DataColumn("Destination", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination)
            Me.columnPhothrough = New DataColumn("Phothrough", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhothrough)
            Me.columnphoto = New DataColumn("photo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphoto)
            Me.columnDisPurpos = New DataColumn("DisPurpos", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisPurpos)
            Me.columnDisStatue = New DataColumn("DisStatue", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisStatue)
            Me.columnStatusreson = New DataColumn("Statusreson", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusreson)
            Me.columnDeptName = New DataColumn("DeptName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptName)
            Me.columnFinYr = New DataColumn("FinYr", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinYr)
            ' The free-text columns get a limit of 536870910 characters, far above any of the
            ' assessee table's caps, while FinYr is held to 50.
            Me.columnDisDoc.MaxLength = 536870910
            Me.columnDisThrough.MaxLength = 536870910
            Me.columnDisTo.MaxLength = 536870910
            Me.columnDestination.MaxLength = 536870910
            Me.columnPhothrough.MaxLength = 536870910
            Me.columnphoto.MaxLength = 536870910
            Me.columnDisPurpos.MaxLength = 536870910
            Me.columnStatusreson.MaxLength = 536870910
            Me.columnDeptName.MaxLength = 536870910
            Me.columnFinYr.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached DISPATCHRow; the caller fills it and then passes it to
        ''' AddDISPATCHRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDISPATCHRow() As DISPATCHRow
            Return CType(Me.NewRow,DISPATCHRow)
        End Function
        
        ''' <summary>
        ''' Ensures every row the base class creates is a DISPATCHRow, which the event casts need.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New DISPATCHRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports DISPATCHRow as the row class, matching NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(DISPATCHRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged first, then DISPATCHRowChanged with the same row and action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DISPATCHRowChanged(Me, New DISPATCHRowChangeEvent(CType(e.Row,DISPATCHRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Base RowChanging first, then DISPATCHRowChanging.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DISPATCHRowChanging(Me, New DISPATCHRowChangeEvent(CType(e.Row,DISPATCHRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Base RowDeleted first, then DISPATCHRowDeleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DISPATCHRowDeleted(Me, New DISPATCHRowChangeEvent(CType(e.Row,DISPATCHRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Base RowDeleting first, then DISPATCHRowDeleting, before the row is marked deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DISPATCHRowDeleting(Me, New DISPATCHRowChangeEvent(CType(e.Row,DISPATCHRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Takes the row out of Rows at once rather than marking it deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDISPATCHRow(ByVal row As DISPATCHRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the same schema shape as the assessee table; only the fixed table type name
        ''' differs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As MastersDs = New MastersDs()
            ' Adds the whole dataset schema from a fresh MastersDs to the caller's set.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This name identifies DISPATCHDataTable, so each table's schema type points at its
            ' own class.
            attribute2.FixedValue = "DISPATCHDataTable"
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
    Partial Public Class LETTERSDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Names the table LETTERS and builds its columns inside BeginInit and EndInit, in the same
        ''' way as the other tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LETTERS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace only where they differ from the source
        ''' table's dataset, and copies Prefix and MinimumCapacity every time. No columns are
        ''' created here, and table.DataSet must not be Nothing.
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
        ''' The base restores the schema and data from the stream before InitVars binds the column
        ''' fields by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
