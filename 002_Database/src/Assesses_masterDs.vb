' Defines a strongly typed DataSet with two tables, "anx" and "anx3", whose columns can be reached
' through typed accessors instead of string lookups. The anx table has 28 columns in a fixed
' order: two string keys, eleven alternating i/d Double pairs, the Doubles STx and PTx, and the
' Integers SDet and PDet. Each table caches its DataColumn objects in private fields. InitClass
' fills those fields when it builds a fresh schema, and InitVars re-reads them by name when the
' columns already exist, as after deserialization or Clone. Rows are created as anxRow through
' NewRowFromBuilder, and every row event is re-raised as a typed event after the base handler
' runs.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' XmlSchemaProviderAttribute names the shared GetTypedTableSchema method, so XML serialization
    ''' asks that method for this table's schema instead of inferring one from reflection.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class anxDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references. Every accessor returns one of these fields directly, so each
        ''' field must point at the column of the same name in this table's own Columns collection.
        ''' InitClass and InitVars are the only places that assign them.
        ''' </summary>
        Private columnp2id As Global.System.Data.DataColumn
        
        Private columnfromdat As Global.System.Data.DataColumn
        
        Private columni1 As Global.System.Data.DataColumn
        
        Private columnd1 As Global.System.Data.DataColumn
        
        Private columni2 As Global.System.Data.DataColumn
        
        Private columnd2 As Global.System.Data.DataColumn
        
        Private columni3 As Global.System.Data.DataColumn
        
        Private columnd3 As Global.System.Data.DataColumn
        
        Private columni4 As Global.System.Data.DataColumn
        
        Private columnd4 As Global.System.Data.DataColumn
        
        Private columni5 As Global.System.Data.DataColumn
        
        Private columnd5 As Global.System.Data.DataColumn
        
        Private columni6 As Global.System.Data.DataColumn
        
        Private columnd6 As Global.System.Data.DataColumn
        
        Private columni7 As Global.System.Data.DataColumn
        
        Private columnd7 As Global.System.Data.DataColumn
        
        Private columni8 As Global.System.Data.DataColumn
        
        Private columnd8 As Global.System.Data.DataColumn
        
        Private columni9 As Global.System.Data.DataColumn
        
        Private columnd9 As Global.System.Data.DataColumn
        
        Private columni10 As Global.System.Data.DataColumn
        
        Private columnd10 As Global.System.Data.DataColumn
        
        Private columni11 As Global.System.Data.DataColumn
        
        Private columnd11 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' STx and PTx are Double like the i/d pairs, but they sit after the pairs in column order,
        ''' at positions 24 and 25 of ItemArray.
        ''' </summary>
        Private columnSTx As Global.System.Data.DataColumn
        
        Private columnPTx As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SDet and PDet are the only Integer columns in the table and are the last two positions,
        ''' 26 and 27, of ItemArray.
        ''' </summary>
        Private columnSDet As Global.System.Data.DataColumn
        
        Private columnPDet As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "anx"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet. When they match, this table leaves them unset and keeps following whatever
            ' DataSet it ends up in.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, so two different CultureInfo objects
            ' for the same culture name count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no DataSet-level counterpart, so they are always
            ' copied as they are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property p2idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fromdatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfromdat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property i11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columni11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property d11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnd11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SDetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDet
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As anxRow
            Get
                Return CType(Me.Rows(index),anxRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events mirror the base RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted events. They are raised from the On... overrides below, and each one carries
        ''' the row already cast to anxRow.
        ''' </summary>
        Public Event anxRowChanging As anxRowChangeEventHandler
        
        Public Event anxRowChanged As anxRowChangeEventHandler
        
        Public Event anxRowDeleting As anxRowChangeEventHandler
        
        Public Event anxRowDeleted As anxRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddanxRow(ByVal row As anxRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddanxRow( _
                    ByVal p2id As String,  _
                    ByVal fromdat As String,  _
                    ByVal i1 As Double,  _
                    ByVal d1 As Double,  _
                    ByVal i2 As Double,  _
                    ByVal d2 As Double,  _
                    ByVal i3 As Double,  _
                    ByVal d3 As Double,  _
                    ByVal i4 As Double,  _
                    ByVal d4 As Double,  _
                    ByVal i5 As Double,  _
                    ByVal d5 As Double,  _
                    ByVal i6 As Double,  _
                    ByVal d6 As Double,  _
                    ByVal i7 As Double,  _
                    ByVal d7 As Double,  _
                    ByVal i8 As Double,  _
                    ByVal d8 As Double,  _
                    ByVal i9 As Double,  _
                    ByVal d9 As Double,  _
                    ByVal i10 As Double,  _
                    ByVal d10 As Double,  _
                    ByVal i11 As Double,  _
                    ByVal d11 As Double,  _
                    ByVal STx As Double,  _
                    ByVal PTx As Double,  _
                    ByVal SDet As Integer,  _
                    ByVal PDet As Integer) As anxRow
            ' NewRow goes through NewRowFromBuilder, so the returned row really is an anxRow and
            ' the CType succeeds.
            Dim rowanxRow As anxRow = CType(Me.NewRow,anxRow)
            ' The array order must match the column order in InitClass exactly, because ItemArray
            ' assigns by position. For example, element 2 (i1) lands in column i1, element 3 in
            ' d1, and element 26 (SDet) in the Integer column SDet. Swapping two arguments here
            ' would silently store values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {p2id, fromdat, i1, d1, i2, d2, i3, d3, i4, d4, i5, d5, i6, d6, i7, d7, i8, d8, i9, d9, i10, d10, i11, d11, STx, PTx, SDet, PDet}
            ' Assigning ItemArray converts each value to its column's type and checks column
            ' constraints before the row is added.
            rowanxRow.ItemArray = columnValuesArray
            ' The row is only attached here, so the add events fire after all values are in place,
            ' not once per column.
            Me.Rows.Add(rowanxRow)
            Return rowanxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As anxDataTable = CType(MyBase.Clone,anxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New anxDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnp2id = MyBase.Columns("p2id")
            Me.columnfromdat = MyBase.Columns("fromdat")
            Me.columni1 = MyBase.Columns("i1")
            Me.columnd1 = MyBase.Columns("d1")
            Me.columni2 = MyBase.Columns("i2")
            Me.columnd2 = MyBase.Columns("d2")
            Me.columni3 = MyBase.Columns("i3")
            Me.columnd3 = MyBase.Columns("d3")
            Me.columni4 = MyBase.Columns("i4")
            Me.columnd4 = MyBase.Columns("d4")
            Me.columni5 = MyBase.Columns("i5")
            Me.columnd5 = MyBase.Columns("d5")
            Me.columni6 = MyBase.Columns("i6")
            Me.columnd6 = MyBase.Columns("d6")
            Me.columni7 = MyBase.Columns("i7")
            Me.columnd7 = MyBase.Columns("d7")
            Me.columni8 = MyBase.Columns("i8")
            Me.columnd8 = MyBase.Columns("d8")
            Me.columni9 = MyBase.Columns("i9")
            Me.columnd9 = MyBase.Columns("d9")
            Me.columni10 = MyBase.Columns("i10")
            Me.columnd10 = MyBase.Columns("d10")
            Me.columni11 = MyBase.Columns("i11")
            Me.columnd11 = MyBase.Columns("d11")
            Me.columnSTx = MyBase.Columns("STx")
            Me.columnPTx = MyBase.Columns("PTx")
            Me.columnSDet = MyBase.Columns("SDet")
            Me.columnPDet = MyBase.Columns("PDet")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnp2id = New Global.System.Data.DataColumn("p2id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2id)
            Me.columnfromdat = New Global.System.Data.DataColumn("fromdat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfromdat)
            Me.columni1 = New Global.System.Data.DataColumn("i1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni1)
            Me.columnd1 = New Global.System.Data.DataColumn("d1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd1)
            Me.columni2 = New Global.System.Data.DataColumn("i2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni2)
            Me.columnd2 = New Global.System.Data.DataColumn("d2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd2)
            Me.columni3 = New Global.System.Data.DataColumn("i3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni3)
            Me.columnd3 = New Global.System.Data.DataColumn("d3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd3)
            Me.columni4 = New Global.System.Data.DataColumn("i4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni4)
            Me.columnd4 = New Global.System.Data.DataColumn("d4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd4)
            Me.columni5 = New Global.System.Data.DataColumn("i5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni5)
            Me.columnd5 = New Global.System.Data.DataColumn("d5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd5)
            Me.columni6 = New Global.System.Data.DataColumn("i6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni6)
            Me.columnd6 = New Global.System.Data.DataColumn("d6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd6)
            Me.columni7 = New Global.System.Data.DataColumn("i7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni7)
            Me.columnd7 = New Global.System.Data.DataColumn("d7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd7)
            Me.columni8 = New Global.System.Data.DataColumn("i8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni8)
            Me.columnd8 = New Global.System.Data.DataColumn("d8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd8)
            Me.columni9 = New Global.System.Data.DataColumn("i9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni9)
            Me.columnd9 = New Global.System.Data.DataColumn("d9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd9)
            Me.columni10 = New Global.System.Data.DataColumn("i10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni10)
            Me.columnd10 = New Global.System.Data.DataColumn("d10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd10)
            Me.columni11 = New Global.System.Data.DataColumn("i11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni11)
            Me.columnd11 = New Global.System.Data.DataColumn("d11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd11)
            Me.columnSTx = New Global.System.Data.DataColumn("STx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTx)
            Me.columnPTx = New Global.System.Data.DataColumn("PTx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTx)
            ' SDet and PDet are created as Integer. Assigning a fractional value through the table
            ' converts it to an integer, and assigning a non-numeric value throws.
            Me.columnSDet = New Global.System.Data.DataColumn("SDet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDet)
            Me.columnPDet = New Global.System.Data.DataColumn("PDet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDet)
            ' MaxLength only affects string columns, so only p2id and fromdat get it. Setting a
            ' longer string in either column throws an ArgumentException.
            Me.columnp2id.MaxLength = 536870910
            Me.columnfromdat.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewanxRow() As anxRow
            Return CType(Me.NewRow,anxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New anxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(anxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent anxRowChanged(Me, New anxRowChangeEvent(CType(e.Row,anxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent anxRowChanging(Me, New anxRowChangeEvent(CType(e.Row,anxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent anxRowDeleted(Me, New anxRowChangeEvent(CType(e.Row,anxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent anxRowDeleting(Me, New anxRowChangeEvent(CType(e.Row,anxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveanxRow(ByVal row As anxRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway DataSet instance is created only to supply its serializable schema and
            ' its Namespace value. No data is read from it.
            Dim ds As Assesses_masterDs = New Assesses_masterDs
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard admits any number of elements from the XML Schema namespace, from
            ' zero up to Decimal.MaxValue (effectively unbounded). Lax processing validates those
            ' elements only when a matching definition is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard requires at least one element from the diffgram namespace.
            ' MaxOccurs is left at its default of one, so exactly one diffgram element is expected
            ' after the schema elements.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixed attributes pin the DataSet namespace and the table type name, so a consumer
            ' reading the schema can tell which typed table this complex type describes.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "anxDataTable"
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
    Partial Public Class anx3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds a standalone table named "anx3" and its columns through InitClass, wrapped in
        ''' BeginInit/EndInit in the same way as the anx table's constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "anx3"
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
        Public ReadOnly Property p1idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fromdatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfromdat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property p1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property p2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property p3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property p4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property p5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp5
            End Get
        End Property
        
        ''' <summary>
        ''' The intstate, outstate and RRsales accessors are followed by pintstate, poutstate and
        ''' RRpurch, the same three names with a p prefix. Each one is still a separate cached
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property outstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoutstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RRsalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRRsales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pintstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpintstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property poutstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpoutstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RRpurchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRRpurch
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, hidden from designer property grids by Browsable(false).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the index to anx3Row. An index outside 0..Count-1 throws from Rows, and
        ''' the cast assumes the row was created by this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As anx3Row
            Get
                Return CType(Me.Rows(index),anx3Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, carrying anx3Row instances through
        ''' anx3RowChangeEventHandler.
        ''' </summary>
        Public Event anx3RowChanging As anx3RowChangeEventHandler
        
        Public Event anx3RowChanged As anx3RowChangeEventHandler
        
        Public Event anx3RowDeleting As anx3RowChangeEventHandler
        
        Public Event anx3RowDeleted As anx3RowChangeEventHandler
        
    End Class
    
End Class
