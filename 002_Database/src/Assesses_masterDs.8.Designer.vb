Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BranchesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnbranchid As Global.System.Data.DataColumn
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnadd As Global.System.Data.DataColumn
        
        Private columntpno As Global.System.Data.DataColumn
        
        Private columnemailid As Global.System.Data.DataColumn
        
        Private columnwebsite As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        Private columnstateact As Global.System.Data.DataColumn
        
        Private columncstact As Global.System.Data.DataColumn
        
        Private columnpincode As Global.System.Data.DataColumn
        
        Private columnbranchname As Global.System.Data.DataColumn
        
        Private columngodyn As Global.System.Data.DataColumn
        
        Private columnBRoom As Global.System.Data.DataColumn
        
        Private columnBRoad As Global.System.Data.DataColumn
        
        Private columnBArea As Global.System.Data.DataColumn
        
        Private columnBTaluka As Global.System.Data.DataColumn
        
        Private columnBCity As Global.System.Data.DataColumn
        
        Private columnBDist As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnUpdtFlg As Global.System.Data.DataColumn
        
        Private columnExtr1 As Global.System.Data.DataColumn
        
        Private columnExtr2 As Global.System.Data.DataColumn
        
        Private columnExtr3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Branches"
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
        Public ReadOnly Property branchidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbranchid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tpnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntpno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property websiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stateactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstateact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cstactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncstact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pincodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpincode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property branchnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbranchname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property godynColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngodyn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRoom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRoadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRoad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BTalukaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBTaluka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UpdtFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdtFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtr3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BranchesRow
            Get
                Return CType(Me.Rows(index),BranchesRow)
            End Get
        End Property
        
        Public Event BranchesRowChanging As BranchesRowChangeEventHandler
        
        Public Event BranchesRowChanged As BranchesRowChangeEventHandler
        
        Public Event BranchesRowDeleting As BranchesRowChangeEventHandler
        
        Public Event BranchesRowDeleted As BranchesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBranchesRow(ByVal row As BranchesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBranchesRow( _
                    ByVal branchid As Double,  _
                    ByVal assessesid As String,  _
                    ByVal add As String,  _
                    ByVal tpno As String,  _
                    ByVal emailid As String,  _
                    ByVal website As String,  _
                    ByVal _date As String,  _
                    ByVal stateact As String,  _
                    ByVal cstact As String,  _
                    ByVal pincode As String,  _
                    ByVal branchname As String,  _
                    ByVal godyn As String,  _
                    ByVal BRoom As String,  _
                    ByVal BRoad As String,  _
                    ByVal BArea As String,  _
                    ByVal BTaluka As String,  _
                    ByVal BCity As String,  _
                    ByVal BDist As String,  _
                    ByVal Fax As String,  _
                    ByVal UpdtFlg As Integer,  _
                    ByVal Extr1 As String,  _
                    ByVal Extr2 As String,  _
                    ByVal Extr3 As String) As BranchesRow
            Dim rowBranchesRow As BranchesRow = CType(Me.NewRow,BranchesRow)
            Dim columnValuesArray() As Object = New Object() {branchid, assessesid, add, tpno, emailid, website, _date, stateact, cstact, pincode, branchname, godyn, BRoom, BRoad, BArea, BTaluka, BCity, BDist, Fax, UpdtFlg, Extr1, Extr2, Extr3}
            rowBranchesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBranchesRow)
            Return rowBranchesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BranchesDataTable = CType(MyBase.Clone,BranchesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BranchesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnbranchid = MyBase.Columns("branchid")
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnadd = MyBase.Columns("add")
            Me.columntpno = MyBase.Columns("tpno")
            Me.columnemailid = MyBase.Columns("emailid")
            Me.columnwebsite = MyBase.Columns("website")
            Me.columndate = MyBase.Columns("date")
            Me.columnstateact = MyBase.Columns("stateact")
            Me.columncstact = MyBase.Columns("cstact")
            Me.columnpincode = MyBase.Columns("pincode")
            Me.columnbranchname = MyBase.Columns("branchname")
            Me.columngodyn = MyBase.Columns("godyn")
            Me.columnBRoom = MyBase.Columns("BRoom")
            Me.columnBRoad = MyBase.Columns("BRoad")
            Me.columnBArea = MyBase.Columns("BArea")
            Me.columnBTaluka = MyBase.Columns("BTaluka")
            Me.columnBCity = MyBase.Columns("BCity")
            Me.columnBDist = MyBase.Columns("BDist")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnUpdtFlg = MyBase.Columns("UpdtFlg")
            Me.columnExtr1 = MyBase.Columns("Extr1")
            Me.columnExtr2 = MyBase.Columns("Extr2")
            Me.columnExtr3 = MyBase.Columns("Extr3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnbranchid = New Global.System.Data.DataColumn("branchid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranchid)
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnadd = New Global.System.Data.DataColumn("add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadd)
            Me.columntpno = New Global.System.Data.DataColumn("tpno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpno)
            Me.columnemailid = New Global.System.Data.DataColumn("emailid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailid)
            Me.columnwebsite = New Global.System.Data.DataColumn("website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwebsite)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_date")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columnstateact = New Global.System.Data.DataColumn("stateact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstateact)
            Me.columncstact = New Global.System.Data.DataColumn("cstact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncstact)
            Me.columnpincode = New Global.System.Data.DataColumn("pincode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpincode)
            Me.columnbranchname = New Global.System.Data.DataColumn("branchname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranchname)
            Me.columngodyn = New Global.System.Data.DataColumn("godyn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngodyn)
            Me.columnBRoom = New Global.System.Data.DataColumn("BRoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRoom)
            Me.columnBRoad = New Global.System.Data.DataColumn("BRoad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRoad)
            Me.columnBArea = New Global.System.Data.DataColumn("BArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBArea)
            Me.columnBTaluka = New Global.System.Data.DataColumn("BTaluka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTaluka)
            Me.columnBCity = New Global.System.Data.DataColumn("BCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCity)
            Me.columnBDist = New Global.System.Data.DataColumn("BDist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDist)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnUpdtFlg = New Global.System.Data.DataColumn("UpdtFlg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdtFlg)
            Me.columnExtr1 = New Global.System.Data.DataColumn("Extr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtr1)
            Me.columnExtr2 = New Global.System.Data.DataColumn("Extr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtr2)
            Me.columnExtr3 = New Global.System.Data.DataColumn("Extr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtr3)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnadd.MaxLength = 536870910
            Me.columntpno.MaxLength = 536870910
            Me.columnemailid.MaxLength = 536870910
            Me.columnwebsite.MaxLength = 536870910
            Me.columndate.MaxLength = 536870910
            Me.columnstateact.MaxLength = 536870910
            Me.columncstact.MaxLength = 536870910
            Me.columnpincode.MaxLength = 536870910
            Me.columnbranchname.MaxLength = 536870910
            Me.columngodyn.MaxLength = 536870910
            Me.columnBRoom.MaxLength = 536870910
            Me.columnBRoad.MaxLength = 536870910
            Me.columnBArea.MaxLength = 536870910
            Me.columnBTaluka.MaxLength = 536870910
            Me.columnBCity.MaxLength = 536870910
            Me.columnBDist.MaxLength = 536870910
            Me.columnFax.MaxLength = 536870910
            Me.columnExtr1.MaxLength = 536870910
            Me.columnExtr2.MaxLength = 50
            Me.columnExtr3.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBranchesRow() As BranchesRow
            Return CType(Me.NewRow,BranchesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BranchesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BranchesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BranchesRowChangedEvent) Is Nothing) Then
                RaiseEvent BranchesRowChanged(Me, New BranchesRowChangeEvent(CType(e.Row,BranchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BranchesRowChangingEvent) Is Nothing) Then
                RaiseEvent BranchesRowChanging(Me, New BranchesRowChangeEvent(CType(e.Row,BranchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BranchesRowDeletedEvent) Is Nothing) Then
                RaiseEvent BranchesRowDeleted(Me, New BranchesRowChangeEvent(CType(e.Row,BranchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BranchesRowDeletingEvent) Is Nothing) Then
                RaiseEvent BranchesRowDeleting(Me, New BranchesRowChangeEvent(CType(e.Row,BranchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBranchesRow(ByVal row As BranchesRow)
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
            attribute2.FixedValue = "BranchesDataTable"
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
    Partial Public Class challanDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchallanid As Global.System.Data.DataColumn
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnfromdate As Global.System.Data.DataColumn
        
        Private columntodate As Global.System.Data.DataColumn
        
        Private columntaxsec13 As Global.System.Data.DataColumn
        
        Private columnpurchtax As Global.System.Data.DataColumn
        
        Private columnlumptax As Global.System.Data.DataColumn
        
        Private columntaxdeduc As Global.System.Data.DataColumn
        
        Private columnpenalty As Global.System.Data.DataColumn
        
        Private columninterest As Global.System.Data.DataColumn
        
        Private columndeposits As Global.System.Data.DataColumn
        
        Private columncost As Global.System.Data.DataColumn
        
        Private columncomposition As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columnpayment As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        Private columnchallanno As Global.System.Data.DataColumn
        
        Private columnbankname As Global.System.Data.DataColumn
        
        Private columnbranchname As Global.System.Data.DataColumn
        
        Private columnmonthid As Global.System.Data.DataColumn
        
        Private columnsurcharge As Global.System.Data.DataColumn
        
        Private columnfees As Global.System.Data.DataColumn
        
        Private columnretdate As Global.System.Data.DataColumn
        
        Private columnchalduedt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "challan"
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
        Public ReadOnly Property challanidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchallanid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fromdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfromdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property todateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntodate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxsec13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxsec13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purchtaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurchtax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lumptaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlumptax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxdeducColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxdeduc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property penaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenalty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property depositsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeposits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property compositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomposition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property paymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property challannoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchallanno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property banknameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property branchnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbranchname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property monthidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonthid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property surchargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurcharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property feesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property retdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnretdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chalduedtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchalduedt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As challanRow
            Get
                Return CType(Me.Rows(index),challanRow)
            End Get
        End Property
        
        Public Event challanRowChanging As challanRowChangeEventHandler
        
    End Class
    
End Class
