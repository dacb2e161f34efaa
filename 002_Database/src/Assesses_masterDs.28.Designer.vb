Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class purchase_commDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addpurchase_commRow(ByVal row As purchase_commRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addpurchase_commRow( _
                    ByVal assessesid As String,  _
                    ByVal goodid As String,  _
                    ByVal goods As String,  _
                    ByVal valgoods As Double,  _
                    ByVal tax As Double,  _
                    ByVal total As Double,  _
                    ByVal invno As String,  _
                    ByVal perc As Double,  _
                    ByVal comid As String,  _
                    ByVal AddRt As Double,  _
                    ByVal AddTx As Double) As purchase_commRow
            Dim rowpurchase_commRow As purchase_commRow = CType(Me.NewRow,purchase_commRow)
            Dim columnValuesArray() As Object = New Object() {assessesid, goodid, goods, valgoods, tax, total, invno, perc, comid, AddRt, AddTx}
            rowpurchase_commRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpurchase_commRow)
            Return rowpurchase_commRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As purchase_commDataTable = CType(MyBase.Clone,purchase_commDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New purchase_commDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columngoodid = MyBase.Columns("goodid")
            Me.columngoods = MyBase.Columns("goods")
            Me.columnvalgoods = MyBase.Columns("valgoods")
            Me.columntax = MyBase.Columns("tax")
            Me.columntotal = MyBase.Columns("total")
            Me.columninvno = MyBase.Columns("invno")
            Me.columnperc = MyBase.Columns("perc")
            Me.columncomid = MyBase.Columns("comid")
            Me.columnAddRt = MyBase.Columns("AddRt")
            Me.columnAddTx = MyBase.Columns("AddTx")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columngoodid = New Global.System.Data.DataColumn("goodid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngoodid)
            Me.columngoods = New Global.System.Data.DataColumn("goods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngoods)
            Me.columnvalgoods = New Global.System.Data.DataColumn("valgoods", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalgoods)
            Me.columntax = New Global.System.Data.DataColumn("tax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columninvno = New Global.System.Data.DataColumn("invno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvno)
            Me.columnperc = New Global.System.Data.DataColumn("perc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperc)
            Me.columncomid = New Global.System.Data.DataColumn("comid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomid)
            Me.columnAddRt = New Global.System.Data.DataColumn("AddRt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddRt)
            Me.columnAddTx = New Global.System.Data.DataColumn("AddTx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddTx)
            Me.columnassessesid.MaxLength = 536870910
            Me.columngoodid.MaxLength = 536870910
            Me.columngoods.MaxLength = 536870910
            Me.columninvno.MaxLength = 536870910
            Me.columncomid.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newpurchase_commRow() As purchase_commRow
            Return CType(Me.NewRow,purchase_commRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New purchase_commRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(purchase_commRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent purchase_commRowChanged(Me, New purchase_commRowChangeEvent(CType(e.Row,purchase_commRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent purchase_commRowChanging(Me, New purchase_commRowChangeEvent(CType(e.Row,purchase_commRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent purchase_commRowDeleted(Me, New purchase_commRowChangeEvent(CType(e.Row,purchase_commRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent purchase_commRowDeleting(Me, New purchase_commRowChangeEvent(CType(e.Row,purchase_commRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removepurchase_commRow(ByVal row As purchase_commRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "purchase_commDataTable"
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
    Partial Public Class ret212DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAssessesid As Global.System.Data.DataColumn
        
        Private columnavimot1a As Global.System.Data.DataColumn
        
        Private columnhispd1a As Global.System.Data.DataColumn
        
        Private columnothermot1a As Global.System.Data.DataColumn
        
        Private columnavimot1b As Global.System.Data.DataColumn
        
        Private columnhispd1b As Global.System.Data.DataColumn
        
        Private columnothermot1b As Global.System.Data.DataColumn
        
        Private columnavimot1c As Global.System.Data.DataColumn
        
        Private columnhispd1c As Global.System.Data.DataColumn
        
        Private columnothermot1c As Global.System.Data.DataColumn
        
        Private columnavimot1d As Global.System.Data.DataColumn
        
        Private columnhispd1d As Global.System.Data.DataColumn
        
        Private columnothermot1d As Global.System.Data.DataColumn
        
        Private columnavimot1e As Global.System.Data.DataColumn
        
        Private columnhispd1e As Global.System.Data.DataColumn
        
        Private columnothermot1e As Global.System.Data.DataColumn
        
        Private columnavimottot1 As Global.System.Data.DataColumn
        
        Private columnhispdtot1 As Global.System.Data.DataColumn
        
        Private columnothermottot1 As Global.System.Data.DataColumn
        
        Private columnavimot2a As Global.System.Data.DataColumn
        
        Private columnhispd2a As Global.System.Data.DataColumn
        
        Private columnothermot2a As Global.System.Data.DataColumn
        
        Private columnavimot2b As Global.System.Data.DataColumn
        
        Private columnhispd2b As Global.System.Data.DataColumn
        
        Private columnothermot2b As Global.System.Data.DataColumn
        
        Private columnavimot2c As Global.System.Data.DataColumn
        
        Private columnhispd2c As Global.System.Data.DataColumn
        
        Private columnothermot2c As Global.System.Data.DataColumn
        
        Private columnavimot2d As Global.System.Data.DataColumn
        
        Private columnhispd2d As Global.System.Data.DataColumn
        
        Private columnothermot2d As Global.System.Data.DataColumn
        
        Private columnavimot2e As Global.System.Data.DataColumn
        
        Private columnhispd2e As Global.System.Data.DataColumn
        
        Private columnothermot2e As Global.System.Data.DataColumn
        
        Private columnavimottot2 As Global.System.Data.DataColumn
        
        Private columnhispdtot2 As Global.System.Data.DataColumn
        
        Private columnothermottot2 As Global.System.Data.DataColumn
        
        Private columnhispdqnty As Global.System.Data.DataColumn
        
        Private columnhispdval As Global.System.Data.DataColumn
        
        Private columnvaporqnty As Global.System.Data.DataColumn
        
        Private columnvaporval As Global.System.Data.DataColumn
        
        Private columnavimotqnty As Global.System.Data.DataColumn
        
        Private columnavimotval As Global.System.Data.DataColumn
        
        Private columnothermotqnty As Global.System.Data.DataColumn
        
        Private columnothermotval As Global.System.Data.DataColumn
        
        Private columntotsale As Global.System.Data.DataColumn
        
        Private columndedqnty As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columnblnc As Global.System.Data.DataColumn
        
        Private columntottx As Global.System.Data.DataColumn
        
        Private columntottxpay As Global.System.Data.DataColumn
        
        Private columnhspdqty As Global.System.Data.DataColumn
        
        Private columnhspdrate As Global.System.Data.DataColumn
        
        Private columnhspdtx As Global.System.Data.DataColumn
        
        Private columnvapqty As Global.System.Data.DataColumn
        
        Private columnvaprate As Global.System.Data.DataColumn
        
        Private columnvaptx As Global.System.Data.DataColumn
        
        Private columnavmotqty As Global.System.Data.DataColumn
        
        Private columnavmotrate As Global.System.Data.DataColumn
        
        Private columnavmottx As Global.System.Data.DataColumn
        
        Private columnothmotqty As Global.System.Data.DataColumn
        
        Private columnothmotrate As Global.System.Data.DataColumn
        
        Private columnothmottx As Global.System.Data.DataColumn
        
        Private columnamttax As Global.System.Data.DataColumn
        
        Private columntotaltax As Global.System.Data.DataColumn
        
        Private columnamttaxpaid As Global.System.Data.DataColumn
        
        Private columnchalno As Global.System.Data.DataColumn
        
        Private columnchaldate As Global.System.Data.DataColumn
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columntdate As Global.System.Data.DataColumn
        
        Private columnret212id As Global.System.Data.DataColumn
        
        Private columnval1 As Global.System.Data.DataColumn
        
        Private columnval2 As Global.System.Data.DataColumn
        
        Private columnval3 As Global.System.Data.DataColumn
        
        Private columnval4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ret212"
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
        Public ReadOnly Property AssessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimot1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimot1a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispd1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispd1a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermot1aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermot1a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimot1bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimot1b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispd1bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispd1b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermot1bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermot1b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimot1cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimot1c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispd1cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispd1c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermot1cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermot1c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimot1dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimot1d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispd1dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispd1d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermot1dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermot1d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimot1eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimot1e
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispd1eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispd1e
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermot1eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermot1e
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimottot1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimottot1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispdtot1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispdtot1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermottot1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermottot1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimot2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimot2a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispd2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispd2a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermot2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermot2a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimot2bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimot2b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispd2bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispd2b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermot2bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermot2b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimot2cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimot2c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispd2cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispd2c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermot2cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermot2c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimot2dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimot2d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispd2dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispd2d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermot2dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermot2d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimot2eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimot2e
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispd2eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispd2e
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermot2eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermot2e
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimottot2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimottot2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispdtot2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispdtot2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermottot2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermottot2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispdqntyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispdqnty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hispdvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhispdval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vaporqntyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaporqnty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vaporvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaporval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimotqntyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimotqnty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avimotvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavimotval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermotqntyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermotqnty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othermotvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothermotval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totsaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotsale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedqntyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndedqnty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property blncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnblnc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tottxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntottx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tottxpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntottxpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hspdqtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhspdqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hspdrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhspdrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hspdtxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhspdtx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vapqtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvapqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vaprateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaprate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vaptxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaptx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avmotqtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavmotqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avmotrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavmotrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avmottxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavmottx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othmotqtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothmotqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othmotrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothmotrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othmottxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothmottx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amttaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamttax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totaltaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotaltax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amttaxpaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamttaxpaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chalnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchalno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chaldateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchaldate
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
        Public ReadOnly Property ret212idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnret212id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ret212Row
            Get
                Return CType(Me.Rows(index),ret212Row)
            End Get
        End Property
        
        Public Event ret212RowChanging As ret212RowChangeEventHandler
        
    End Class
    
End Class
