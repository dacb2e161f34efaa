Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class stockDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column1 = New Global.System.Data.DataColumn("1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column1.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_1")
            Me.column1.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_1Column")
            Me.column1.ExtendedProperties.Add("Generator_UserColumnName", "1")
            Me.Columns.Add(Me.column1)
            Me.column2 = New Global.System.Data.DataColumn("2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_2")
            Me.column2.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_2Column")
            Me.column2.ExtendedProperties.Add("Generator_UserColumnName", "2")
            Me.Columns.Add(Me.column2)
            Me.column3 = New Global.System.Data.DataColumn("3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column3.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_3")
            Me.column3.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_3Column")
            Me.column3.ExtendedProperties.Add("Generator_UserColumnName", "3")
            Me.Columns.Add(Me.column3)
            Me.column4 = New Global.System.Data.DataColumn("4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column4.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_4")
            Me.column4.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_4Column")
            Me.column4.ExtendedProperties.Add("Generator_UserColumnName", "4")
            Me.Columns.Add(Me.column4)
            Me.column5 = New Global.System.Data.DataColumn("5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column5.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_5")
            Me.column5.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_5Column")
            Me.column5.ExtendedProperties.Add("Generator_UserColumnName", "5")
            Me.Columns.Add(Me.column5)
            Me.column6 = New Global.System.Data.DataColumn("6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column6.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_6")
            Me.column6.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_6Column")
            Me.column6.ExtendedProperties.Add("Generator_UserColumnName", "6")
            Me.Columns.Add(Me.column6)
            Me.column7 = New Global.System.Data.DataColumn("7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column7.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_7")
            Me.column7.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_7Column")
            Me.column7.ExtendedProperties.Add("Generator_UserColumnName", "7")
            Me.Columns.Add(Me.column7)
            Me.column8 = New Global.System.Data.DataColumn("8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column8.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_8")
            Me.column8.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_8Column")
            Me.column8.ExtendedProperties.Add("Generator_UserColumnName", "8")
            Me.Columns.Add(Me.column8)
            Me.column9 = New Global.System.Data.DataColumn("9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column9.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_9")
            Me.column9.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_9Column")
            Me.column9.ExtendedProperties.Add("Generator_UserColumnName", "9")
            Me.Columns.Add(Me.column9)
            Me.column10 = New Global.System.Data.DataColumn("10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column10.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_10")
            Me.column10.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_10Column")
            Me.column10.ExtendedProperties.Add("Generator_UserColumnName", "10")
            Me.Columns.Add(Me.column10)
            Me.column11 = New Global.System.Data.DataColumn("11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column11.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_11")
            Me.column11.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_11Column")
            Me.column11.ExtendedProperties.Add("Generator_UserColumnName", "11")
            Me.Columns.Add(Me.column11)
            Me.column12 = New Global.System.Data.DataColumn("12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column12.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_12")
            Me.column12.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_12Column")
            Me.column12.ExtendedProperties.Add("Generator_UserColumnName", "12")
            Me.Columns.Add(Me.column12)
            Me.column13 = New Global.System.Data.DataColumn("13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column13.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_13")
            Me.column13.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_13Column")
            Me.column13.ExtendedProperties.Add("Generator_UserColumnName", "13")
            Me.Columns.Add(Me.column13)
            Me.column14 = New Global.System.Data.DataColumn("14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column14.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_14")
            Me.column14.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_14Column")
            Me.column14.ExtendedProperties.Add("Generator_UserColumnName", "14")
            Me.Columns.Add(Me.column14)
            Me.column15 = New Global.System.Data.DataColumn("15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column15.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_15")
            Me.column15.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_15Column")
            Me.column15.ExtendedProperties.Add("Generator_UserColumnName", "15")
            Me.Columns.Add(Me.column15)
            Me.column16 = New Global.System.Data.DataColumn("16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column16.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_16")
            Me.column16.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_16Column")
            Me.column16.ExtendedProperties.Add("Generator_UserColumnName", "16")
            Me.Columns.Add(Me.column16)
            Me.column17 = New Global.System.Data.DataColumn("17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column17.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_17")
            Me.column17.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_17Column")
            Me.column17.ExtendedProperties.Add("Generator_UserColumnName", "17")
            Me.Columns.Add(Me.column17)
            Me.column18 = New Global.System.Data.DataColumn("18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column18.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_18")
            Me.column18.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_18Column")
            Me.column18.ExtendedProperties.Add("Generator_UserColumnName", "18")
            Me.Columns.Add(Me.column18)
            Me.column19 = New Global.System.Data.DataColumn("19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column19.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_19")
            Me.column19.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_19Column")
            Me.column19.ExtendedProperties.Add("Generator_UserColumnName", "19")
            Me.Columns.Add(Me.column19)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewstockRow() As stockRow
            Return CType(Me.NewRow,stockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New stockRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(stockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent stockRowChanged(Me, New stockRowChangeEvent(CType(e.Row,stockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent stockRowChanging(Me, New stockRowChangeEvent(CType(e.Row,stockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent stockRowDeleted(Me, New stockRowChangeEvent(CType(e.Row,stockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent stockRowDeleting(Me, New stockRowChangeEvent(CType(e.Row,stockRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovestockRow(ByVal row As stockRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Assesses_masterDs = New Assesses_masterDs()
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
            attribute2.FixedValue = "stockDataTable"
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
    Partial Public Class stock1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnvlchrg As Global.System.Data.DataColumn
        
        Private columnvlnchrg As Global.System.Data.DataColumn
        
        Private columnvltot As Global.System.Data.DataColumn
        
        Private columntxchrg As Global.System.Data.DataColumn
        
        Private columntxnchrg As Global.System.Data.DataColumn
        
        Private columntxtot As Global.System.Data.DataColumn
        
        Private columnamtchrg As Global.System.Data.DataColumn
        
        Private columnamtnchrg As Global.System.Data.DataColumn
        
        Private columnamttot As Global.System.Data.DataColumn
        
        Private columnvltx As Global.System.Data.DataColumn
        
        Private columntxtx As Global.System.Data.DataColumn
        
        Private columnamttx As Global.System.Data.DataColumn
        
        Private columnstktot As Global.System.Data.DataColumn
        
        Private columntaxtot As Global.System.Data.DataColumn
        
        Private columnamnttot As Global.System.Data.DataColumn
        
        Private columnpvlchrg As Global.System.Data.DataColumn
        
        Private columnpvlnchrg As Global.System.Data.DataColumn
        
        Private columnptxchrg As Global.System.Data.DataColumn
        
        Private columnptxnchrg As Global.System.Data.DataColumn
        
        Private columncvlchrg As Global.System.Data.DataColumn
        
        Private columncvlnchrg As Global.System.Data.DataColumn
        
        Private columnctxchrg As Global.System.Data.DataColumn
        
        Private columnctxnchrg As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        Private columnplace As Global.System.Data.DataColumn
        
        Private columnpyear As Global.System.Data.DataColumn
        
        Private columncyear As Global.System.Data.DataColumn
        
        Private columntaxchrg As Global.System.Data.DataColumn
        
        Private columntaxnchrg As Global.System.Data.DataColumn
        
        Private columntaxtotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "stock1"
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
        Public ReadOnly Property vlchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlnchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlnchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vltotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvltot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txnchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxnchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txtotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amtchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamtchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amtnchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamtnchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amttotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamttot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vltxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvltx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txtxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amttxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamttx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stktotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstktot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxtotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxtot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amnttotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamnttot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pvlchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpvlchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pvlnchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpvlnchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptxchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptxchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptxnchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptxnchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cvlchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncvlchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cvlnchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncvlnchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctxchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctxchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctxnchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctxnchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property placeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pyearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpyear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cyearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncyear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxnchrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxnchrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxtotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As stock1Row
            Get
                Return CType(Me.Rows(index),stock1Row)
            End Get
        End Property
        
        Public Event stock1RowChanging As stock1RowChangeEventHandler
        
        Public Event stock1RowChanged As stock1RowChangeEventHandler
        
        Public Event stock1RowDeleting As stock1RowChangeEventHandler
        
        Public Event stock1RowDeleted As stock1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addstock1Row(ByVal row As stock1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addstock1Row( _
                    ByVal vlchrg As Double,  _
                    ByVal vlnchrg As Double,  _
                    ByVal vltot As Double,  _
                    ByVal txchrg As Double,  _
                    ByVal txnchrg As Double,  _
                    ByVal txtot As Double,  _
                    ByVal amtchrg As Double,  _
                    ByVal amtnchrg As Double,  _
                    ByVal amttot As Double,  _
                    ByVal vltx As Double,  _
                    ByVal txtx As Double,  _
                    ByVal amttx As Double,  _
                    ByVal stktot As Double,  _
                    ByVal taxtot As Double,  _
                    ByVal amnttot As Double,  _
                    ByVal pvlchrg As Double,  _
                    ByVal pvlnchrg As Double,  _
                    ByVal ptxchrg As Double,  _
                    ByVal ptxnchrg As Double,  _
                    ByVal cvlchrg As Double,  _
                    ByVal cvlnchrg As Double,  _
                    ByVal ctxchrg As Double,  _
                    ByVal ctxnchrg As Double,  _
                    ByVal _date As String,  _
                    ByVal place As String,  _
                    ByVal pyear As Double,  _
                    ByVal cyear As Double,  _
                    ByVal taxchrg As Double,  _
                    ByVal taxnchrg As Double,  _
                    ByVal taxtotal As Double) As stock1Row
            Dim rowstock1Row As stock1Row = CType(Me.NewRow,stock1Row)
            rowstock1Row.ItemArray = New Object() {vlchrg, vlnchrg, vltot, txchrg, txnchrg, txtot, amtchrg, amtnchrg, amttot, vltx, txtx, amttx, stktot, taxtot, amnttot, pvlchrg, pvlnchrg, ptxchrg, ptxnchrg, cvlchrg, cvlnchrg, ctxchrg, ctxnchrg, _date, place, pyear, cyear, taxchrg, taxnchrg, taxtotal}
            Me.Rows.Add(rowstock1Row)
            Return rowstock1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As stock1DataTable = CType(MyBase.Clone,stock1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New stock1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnvlchrg = MyBase.Columns("vlchrg")
            Me.columnvlnchrg = MyBase.Columns("vlnchrg")
            Me.columnvltot = MyBase.Columns("vltot")
            Me.columntxchrg = MyBase.Columns("txchrg")
            Me.columntxnchrg = MyBase.Columns("txnchrg")
            Me.columntxtot = MyBase.Columns("txtot")
            Me.columnamtchrg = MyBase.Columns("amtchrg")
            Me.columnamtnchrg = MyBase.Columns("amtnchrg")
            Me.columnamttot = MyBase.Columns("amttot")
            Me.columnvltx = MyBase.Columns("vltx")
            Me.columntxtx = MyBase.Columns("txtx")
            Me.columnamttx = MyBase.Columns("amttx")
            Me.columnstktot = MyBase.Columns("stktot")
            Me.columntaxtot = MyBase.Columns("taxtot")
            Me.columnamnttot = MyBase.Columns("amnttot")
            Me.columnpvlchrg = MyBase.Columns("pvlchrg")
            Me.columnpvlnchrg = MyBase.Columns("pvlnchrg")
            Me.columnptxchrg = MyBase.Columns("ptxchrg")
            Me.columnptxnchrg = MyBase.Columns("ptxnchrg")
            Me.columncvlchrg = MyBase.Columns("cvlchrg")
            Me.columncvlnchrg = MyBase.Columns("cvlnchrg")
            Me.columnctxchrg = MyBase.Columns("ctxchrg")
            Me.columnctxnchrg = MyBase.Columns("ctxnchrg")
            Me.columndate = MyBase.Columns("date")
            Me.columnplace = MyBase.Columns("place")
            Me.columnpyear = MyBase.Columns("pyear")
            Me.columncyear = MyBase.Columns("cyear")
            Me.columntaxchrg = MyBase.Columns("taxchrg")
            Me.columntaxnchrg = MyBase.Columns("taxnchrg")
            Me.columntaxtotal = MyBase.Columns("taxtotal")
        End Sub
        
    End Class
    
End Class
