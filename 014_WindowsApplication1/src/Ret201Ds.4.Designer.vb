Partial Public Class Ret201Ds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class part3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property capgoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncapgood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxgood1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxgood1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxgood2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxgood2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totgoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotgood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to71Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto71
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to74Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto74
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to712Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto712
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toother7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntoother7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to81Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto81
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to84Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto84
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to812Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto812
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toother8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntoother8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx781Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx781
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx784Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx784
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx7812Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx7812
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txother78Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxother78
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to91Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto91
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to94Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto94
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property to912Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnto912
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toother9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntoother9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx91Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx91
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx94Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx94
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx912Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx912
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txother9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxother9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purtxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurtx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sub1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsub1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sub2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsub2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fromdatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfromdat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property todatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntodat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As part3Row
            Get
                Return CType(Me.Rows(index),part3Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addpart3Row(ByVal row As part3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addpart3Row( _
                    ByVal assessesid As String,  _
                    ByVal p1id As String,  _
                    ByVal capgood As Double,  _
                    ByVal taxgood1 As Double,  _
                    ByVal taxgood2 As Double,  _
                    ByVal totgood As Double,  _
                    ByVal to71 As Double,  _
                    ByVal to74 As Double,  _
                    ByVal to712 As Double,  _
                    ByVal toother7 As Double,  _
                    ByVal to81 As Double,  _
                    ByVal to84 As Double,  _
                    ByVal to812 As Double,  _
                    ByVal toother8 As Double,  _
                    ByVal tx781 As Double,  _
                    ByVal tx784 As Double,  _
                    ByVal tx7812 As Double,  _
                    ByVal txother78 As Double,  _
                    ByVal to91 As Double,  _
                    ByVal to94 As Double,  _
                    ByVal to912 As Double,  _
                    ByVal toother9 As Double,  _
                    ByVal tx91 As Double,  _
                    ByVal tx94 As Double,  _
                    ByVal tx912 As Double,  _
                    ByVal txother9 As Double,  _
                    ByVal purval As Double,  _
                    ByVal purtx As Double,  _
                    ByVal sub1 As Double,  _
                    ByVal sub2 As Double,  _
                    ByVal gtotal As Double,  _
                    ByVal fromdat As String,  _
                    ByVal todat As String,  _
                    ByVal othrate As Double,  _
                    ByVal optn As String) As part3Row
            Dim rowpart3Row As part3Row = CType(Me.NewRow,part3Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, p1id, capgood, taxgood1, taxgood2, totgood, to71, to74, to712, toother7, to81, to84, to812, toother8, tx781, tx784, tx7812, txother78, to91, to94, to912, toother9, tx91, tx94, tx912, txother9, purval, purtx, sub1, sub2, gtotal, fromdat, todat, othrate, optn}
            rowpart3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowpart3Row)
            Return rowpart3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As part3DataTable = CType(MyBase.Clone,part3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New part3DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnp1id = MyBase.Columns("p1id")
            Me.columncapgood = MyBase.Columns("capgood")
            Me.columntaxgood1 = MyBase.Columns("taxgood1")
            Me.columntaxgood2 = MyBase.Columns("taxgood2")
            Me.columntotgood = MyBase.Columns("totgood")
            Me.columnto71 = MyBase.Columns("to71")
            Me.columnto74 = MyBase.Columns("to74")
            Me.columnto712 = MyBase.Columns("to712")
            Me.columntoother7 = MyBase.Columns("toother7")
            Me.columnto81 = MyBase.Columns("to81")
            Me.columnto84 = MyBase.Columns("to84")
            Me.columnto812 = MyBase.Columns("to812")
            Me.columntoother8 = MyBase.Columns("toother8")
            Me.columntx781 = MyBase.Columns("tx781")
            Me.columntx784 = MyBase.Columns("tx784")
            Me.columntx7812 = MyBase.Columns("tx7812")
            Me.columntxother78 = MyBase.Columns("txother78")
            Me.columnto91 = MyBase.Columns("to91")
            Me.columnto94 = MyBase.Columns("to94")
            Me.columnto912 = MyBase.Columns("to912")
            Me.columntoother9 = MyBase.Columns("toother9")
            Me.columntx91 = MyBase.Columns("tx91")
            Me.columntx94 = MyBase.Columns("tx94")
            Me.columntx912 = MyBase.Columns("tx912")
            Me.columntxother9 = MyBase.Columns("txother9")
            Me.columnpurval = MyBase.Columns("purval")
            Me.columnpurtx = MyBase.Columns("purtx")
            Me.columnsub1 = MyBase.Columns("sub1")
            Me.columnsub2 = MyBase.Columns("sub2")
            Me.columngtotal = MyBase.Columns("gtotal")
            Me.columnfromdat = MyBase.Columns("fromdat")
            Me.columntodat = MyBase.Columns("todat")
            Me.columnothrate = MyBase.Columns("othrate")
            Me.columnoptn = MyBase.Columns("optn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnp1id = New Global.System.Data.DataColumn("p1id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1id)
            Me.columncapgood = New Global.System.Data.DataColumn("capgood", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncapgood)
            Me.columntaxgood1 = New Global.System.Data.DataColumn("taxgood1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxgood1)
            Me.columntaxgood2 = New Global.System.Data.DataColumn("taxgood2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxgood2)
            Me.columntotgood = New Global.System.Data.DataColumn("totgood", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotgood)
            Me.columnto71 = New Global.System.Data.DataColumn("to71", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto71)
            Me.columnto74 = New Global.System.Data.DataColumn("to74", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto74)
            Me.columnto712 = New Global.System.Data.DataColumn("to712", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto712)
            Me.columntoother7 = New Global.System.Data.DataColumn("toother7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoother7)
            Me.columnto81 = New Global.System.Data.DataColumn("to81", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto81)
            Me.columnto84 = New Global.System.Data.DataColumn("to84", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto84)
            Me.columnto812 = New Global.System.Data.DataColumn("to812", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto812)
            Me.columntoother8 = New Global.System.Data.DataColumn("toother8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoother8)
            Me.columntx781 = New Global.System.Data.DataColumn("tx781", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx781)
            Me.columntx784 = New Global.System.Data.DataColumn("tx784", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx784)
            Me.columntx7812 = New Global.System.Data.DataColumn("tx7812", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx7812)
            Me.columntxother78 = New Global.System.Data.DataColumn("txother78", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxother78)
            Me.columnto91 = New Global.System.Data.DataColumn("to91", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto91)
            Me.columnto94 = New Global.System.Data.DataColumn("to94", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto94)
            Me.columnto912 = New Global.System.Data.DataColumn("to912", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnto912)
            Me.columntoother9 = New Global.System.Data.DataColumn("toother9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoother9)
            Me.columntx91 = New Global.System.Data.DataColumn("tx91", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx91)
            Me.columntx94 = New Global.System.Data.DataColumn("tx94", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx94)
            Me.columntx912 = New Global.System.Data.DataColumn("tx912", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx912)
            Me.columntxother9 = New Global.System.Data.DataColumn("txother9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxother9)
            Me.columnpurval = New Global.System.Data.DataColumn("purval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurval)
            Me.columnpurtx = New Global.System.Data.DataColumn("purtx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurtx)
            Me.columnsub1 = New Global.System.Data.DataColumn("sub1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsub1)
            Me.columnsub2 = New Global.System.Data.DataColumn("sub2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsub2)
            Me.columngtotal = New Global.System.Data.DataColumn("gtotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtotal)
            Me.columnfromdat = New Global.System.Data.DataColumn("fromdat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfromdat)
            Me.columntodat = New Global.System.Data.DataColumn("todat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntodat)
            Me.columnothrate = New Global.System.Data.DataColumn("othrate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothrate)
            Me.columnoptn = New Global.System.Data.DataColumn("optn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptn)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnp1id.MaxLength = 536870910
            Me.columnfromdat.MaxLength = 536870910
            Me.columntodat.MaxLength = 536870910
            Me.columnoptn.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newpart3Row() As part3Row
            Return CType(Me.NewRow,part3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New part3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(part3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent part3RowChanged(Me, New part3RowChangeEvent(CType(e.Row,part3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent part3RowChanging(Me, New part3RowChangeEvent(CType(e.Row,part3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent part3RowDeleted(Me, New part3RowChangeEvent(CType(e.Row,part3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent part3RowDeleting(Me, New part3RowChangeEvent(CType(e.Row,part3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removepart3Row(ByVal row As part3Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Ret201Ds = New Ret201Ds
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
            attribute2.FixedValue = "part3DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class part4DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnp1id As Global.System.Data.DataColumn
        
        Private columnfromdat As Global.System.Data.DataColumn
        
        Private columntodat As Global.System.Data.DataColumn
        
        Private columnc1 As Global.System.Data.DataColumn
        
        Private columnc2 As Global.System.Data.DataColumn
        
        Private columnc3 As Global.System.Data.DataColumn
        
        Private columnc4 As Global.System.Data.DataColumn
        
        Private columnc5 As Global.System.Data.DataColumn
        
        Private columnc6 As Global.System.Data.DataColumn
        
        Private columnc7 As Global.System.Data.DataColumn
        
        Private columnc8 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "part4"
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
        Public ReadOnly Property assessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessesid
            End Get
        End Property
        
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
        Public ReadOnly Property todatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntodat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc8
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As part4Row
            Get
                Return CType(Me.Rows(index),part4Row)
            End Get
        End Property
        
        Public Event part4RowChanging As part4RowChangeEventHandler
        
        Public Event part4RowChanged As part4RowChangeEventHandler
        
        Public Event part4RowDeleting As part4RowChangeEventHandler
        
        Public Event part4RowDeleted As part4RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addpart4Row(ByVal row As part4Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addpart4Row( _
                    ByVal assessesid As String,  _
                    ByVal p1id As String,  _
                    ByVal fromdat As String,  _
                    ByVal todat As String,  _
                    ByVal c1 As Double,  _
                    ByVal c2 As Double,  _
                    ByVal c3 As Double,  _
                    ByVal c4 As Double,  _
                    ByVal c5 As Double,  _
                    ByVal c6 As Double,  _
                    ByVal c7 As Double,  _
                    ByVal c8 As Double) As part4Row
            Dim rowpart4Row As part4Row = CType(Me.NewRow,part4Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, p1id, fromdat, todat, c1, c2, c3, c4, c5, c6, c7, c8}
            rowpart4Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowpart4Row)
            Return rowpart4Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As part4DataTable = CType(MyBase.Clone,part4DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New part4DataTable
        End Function
        
    End Class
    
End Class
