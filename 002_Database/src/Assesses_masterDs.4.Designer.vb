Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class anx3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnp1id As Global.System.Data.DataColumn
        
        Private columnfromdat As Global.System.Data.DataColumn
        
        Private columns1 As Global.System.Data.DataColumn
        
        Private columnp1 As Global.System.Data.DataColumn
        
        Private columns2 As Global.System.Data.DataColumn
        
        Private columnp2 As Global.System.Data.DataColumn
        
        Private columns3 As Global.System.Data.DataColumn
        
        Private columnp3 As Global.System.Data.DataColumn
        
        Private columns4 As Global.System.Data.DataColumn
        
        Private columnp4 As Global.System.Data.DataColumn
        
        Private columns5 As Global.System.Data.DataColumn
        
        Private columnp5 As Global.System.Data.DataColumn
        
        Private columnintstate As Global.System.Data.DataColumn
        
        Private columnoutstate As Global.System.Data.DataColumn
        
        Private columnRRsales As Global.System.Data.DataColumn
        
        Private columnpintstate As Global.System.Data.DataColumn
        
        Private columnpoutstate As Global.System.Data.DataColumn
        
        Private columnRRpurch As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addanx3Row(ByVal row As anx3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addanx3Row(ByVal p1id As String, ByVal fromdat As String, ByVal s1 As Double, ByVal p1 As Double, ByVal s2 As Double, ByVal p2 As Double, ByVal s3 As Double, ByVal p3 As Double, ByVal s4 As Double, ByVal p4 As Double, ByVal s5 As Double, ByVal p5 As Double, ByVal intstate As Double, ByVal outstate As Double, ByVal RRsales As Double, ByVal pintstate As Double, ByVal poutstate As Double, ByVal RRpurch As Double) As anx3Row
            Dim rowanx3Row As anx3Row = CType(Me.NewRow,anx3Row)
            Dim columnValuesArray() As Object = New Object() {p1id, fromdat, s1, p1, s2, p2, s3, p3, s4, p4, s5, p5, intstate, outstate, RRsales, pintstate, poutstate, RRpurch}
            rowanx3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowanx3Row)
            Return rowanx3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As anx3DataTable = CType(MyBase.Clone,anx3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New anx3DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnp1id = MyBase.Columns("p1id")
            Me.columnfromdat = MyBase.Columns("fromdat")
            Me.columns1 = MyBase.Columns("s1")
            Me.columnp1 = MyBase.Columns("p1")
            Me.columns2 = MyBase.Columns("s2")
            Me.columnp2 = MyBase.Columns("p2")
            Me.columns3 = MyBase.Columns("s3")
            Me.columnp3 = MyBase.Columns("p3")
            Me.columns4 = MyBase.Columns("s4")
            Me.columnp4 = MyBase.Columns("p4")
            Me.columns5 = MyBase.Columns("s5")
            Me.columnp5 = MyBase.Columns("p5")
            Me.columnintstate = MyBase.Columns("intstate")
            Me.columnoutstate = MyBase.Columns("outstate")
            Me.columnRRsales = MyBase.Columns("RRsales")
            Me.columnpintstate = MyBase.Columns("pintstate")
            Me.columnpoutstate = MyBase.Columns("poutstate")
            Me.columnRRpurch = MyBase.Columns("RRpurch")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnp1id = New Global.System.Data.DataColumn("p1id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1id)
            Me.columnfromdat = New Global.System.Data.DataColumn("fromdat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfromdat)
            Me.columns1 = New Global.System.Data.DataColumn("s1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns1)
            Me.columnp1 = New Global.System.Data.DataColumn("p1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1)
            Me.columns2 = New Global.System.Data.DataColumn("s2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns2)
            Me.columnp2 = New Global.System.Data.DataColumn("p2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2)
            Me.columns3 = New Global.System.Data.DataColumn("s3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns3)
            Me.columnp3 = New Global.System.Data.DataColumn("p3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp3)
            Me.columns4 = New Global.System.Data.DataColumn("s4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns4)
            Me.columnp4 = New Global.System.Data.DataColumn("p4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp4)
            Me.columns5 = New Global.System.Data.DataColumn("s5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns5)
            Me.columnp5 = New Global.System.Data.DataColumn("p5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp5)
            Me.columnintstate = New Global.System.Data.DataColumn("intstate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintstate)
            Me.columnoutstate = New Global.System.Data.DataColumn("outstate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutstate)
            Me.columnRRsales = New Global.System.Data.DataColumn("RRsales", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRRsales)
            Me.columnpintstate = New Global.System.Data.DataColumn("pintstate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpintstate)
            Me.columnpoutstate = New Global.System.Data.DataColumn("poutstate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpoutstate)
            Me.columnRRpurch = New Global.System.Data.DataColumn("RRpurch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRRpurch)
            Me.columnp1id.MaxLength = 536870910
            Me.columnfromdat.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newanx3Row() As anx3Row
            Return CType(Me.NewRow,anx3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New anx3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(anx3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.anx3RowChangedEvent) Is Nothing) Then
                RaiseEvent anx3RowChanged(Me, New anx3RowChangeEvent(CType(e.Row,anx3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.anx3RowChangingEvent) Is Nothing) Then
                RaiseEvent anx3RowChanging(Me, New anx3RowChangeEvent(CType(e.Row,anx3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.anx3RowDeletedEvent) Is Nothing) Then
                RaiseEvent anx3RowDeleted(Me, New anx3RowChangeEvent(CType(e.Row,anx3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.anx3RowDeletingEvent) Is Nothing) Then
                RaiseEvent anx3RowDeleting(Me, New anx3RowChangeEvent(CType(e.Row,anx3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeanx3Row(ByVal row As anx3Row)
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
            attribute2.FixedValue = "anx3DataTable"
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
    Partial Public Class Assesses_masterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnrbfno As Global.System.Data.DataColumn
        
        Private columnbuilding As Global.System.Data.DataColumn
        
        Private columnrsl As Global.System.Data.DataColumn
        
        Private columnalw As Global.System.Data.DataColumn
        
        Private columnpostoffice As Global.System.Data.DataColumn
        
        Private columntaluka As Global.System.Data.DataColumn
        
        Private columncity As Global.System.Data.DataColumn
        
        Private columndistrict As Global.System.Data.DataColumn
        
        Private columnpincode As Global.System.Data.DataColumn
        
        Private columntpno As Global.System.Data.DataColumn
        
        Private columnfaxno As Global.System.Data.DataColumn
        
        Private columnemailid As Global.System.Data.DataColumn
        
        Private columnwebsite As Global.System.Data.DataColumn
        
        Private columnbname As Global.System.Data.DataColumn
        
        Private columnpanno As Global.System.Data.DataColumn
        
        Private columniecode As Global.System.Data.DataColumn
        
        Private columnceregno As Global.System.Data.DataColumn
        
        Private columneessvsno As Global.System.Data.DataColumn
        
        Private columnenroll As Global.System.Data.DataColumn
        
        Private columnregno As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columndetailprop As Global.System.Data.DataColumn
        
        Private columntinno As Global.System.Data.DataColumn
        
        Private columnfileno As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columncstno As Global.System.Data.DataColumn
        
        Private columncstdate As Global.System.Data.DataColumn
        
        Private columnexemption As Global.System.Data.DataColumn
        
        Private columndeferment As Global.System.Data.DataColumn
        
        Private columnshd3 As Global.System.Data.DataColumn
        
        Private columnjuris As Global.System.Data.DataColumn
        
        Private columnaddressj As Global.System.Data.DataColumn
        
        Private columnstate As Global.System.Data.DataColumn
        
        Private columntpno2 As Global.System.Data.DataColumn
        
        Private columnmobile As Global.System.Data.DataColumn
        
        Private columntindate As Global.System.Data.DataColumn
        
        Private columnlumpsum As Global.System.Data.DataColumn
        
        Private columnPermNo As Global.System.Data.DataColumn
        
        Private columnServTxNo As Global.System.Data.DataColumn
        
        Private columnSSINo As Global.System.Data.DataColumn
        
        Private columnAuditorNm As Global.System.Data.DataColumn
        
        Private columnMembNo As Global.System.Data.DataColumn
        
        Private columnRetTyConv As Global.System.Data.DataColumn
        
        Private columnConvMon As Global.System.Data.DataColumn
        
        Private columnGRPNM As Global.System.Data.DataColumn
        
        Private columnMunicNo As Global.System.Data.DataColumn
        
        Private columnAdtApl As Global.System.Data.DataColumn
        
        Private columneFileApl As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Assesses_master"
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
        Public ReadOnly Property rbfnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbfno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property buildingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbuilding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rslColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrsl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property postofficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpostoffice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property talukaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaluka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property districtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndistrict
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pincodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpincode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tpnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntpno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faxnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaxno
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
        Public ReadOnly Property bnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pannoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpanno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iecodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniecode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ceregnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnceregno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eessvsnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneessvsno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property enrollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenroll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detailpropColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetailprop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tinnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntinno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property filenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfileno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cstnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncstno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cstdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncstdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexemption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property defermentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeferment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property shd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnshd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jurisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuris
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addressjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddressj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tpno2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntpno2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tindateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntindate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lumpsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlumpsum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PermNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServTxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServTxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSINoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSINo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuditorNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditorNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MembNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RetTyConvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetTyConv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConvMonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConvMon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GRPNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRPNM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MunicNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdtAplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdtApl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileAplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileApl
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Assesses_masterRow
            Get
                Return CType(Me.Rows(index),Assesses_masterRow)
            End Get
        End Property
        
        Public Event Assesses_masterRowChanging As Assesses_masterRowChangeEventHandler
        
        Public Event Assesses_masterRowChanged As Assesses_masterRowChangeEventHandler
        
        Public Event Assesses_masterRowDeleting As Assesses_masterRowChangeEventHandler
        
        Public Event Assesses_masterRowDeleted As Assesses_masterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAssesses_masterRow(ByVal row As Assesses_masterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAssesses_masterRow(ByVal assessesid As String, ByVal rbfno As String, ByVal building As String, ByVal rsl As String, ByVal alw As String, ByVal postoffice As String, ByVal taluka As String, ByVal city As String, ByVal district As String, ByVal pincode As String, ByVal tpno As String, ByVal faxno As String, ByVal emailid As String, ByVal website As String, ByVal bname As String, ByVal panno As String, ByVal iecode As String, ByVal ceregno As String, ByVal eessvsno As String, ByVal enroll As String, ByVal regno As String, ByVal status As String, ByVal detailprop As String, ByVal tinno As String, ByVal fileno As String, ByVal type As String, ByVal cstno As String, ByVal cstdate As String, ByVal exemption As Integer, ByVal deferment As Integer, ByVal shd3 As Integer, ByVal juris As String, ByVal addressj As String, ByVal state As String, ByVal tpno2 As String, ByVal mobile As String, ByVal tindate As String, ByVal lumpsum As Integer, ByVal PermNo As String, ByVal ServTxNo As String, ByVal SSINo As String, ByVal AuditorNm As String, ByVal MembNo As String, ByVal RetTyConv As String, ByVal ConvMon As String, ByVal GRPNM As String, ByVal MunicNo As String, ByVal AdtApl As String, ByVal eFileApl As String) As Assesses_masterRow
            Dim rowAssesses_masterRow As Assesses_masterRow = CType(Me.NewRow,Assesses_masterRow)
            Dim columnValuesArray() As Object = New Object() {assessesid, rbfno, building, rsl, alw, postoffice, taluka, city, district, pincode, tpno, faxno, emailid, website, bname, panno, iecode, ceregno, eessvsno, enroll, regno, status, detailprop, tinno, fileno, type, cstno, cstdate, exemption, deferment, shd3, juris, addressj, state, tpno2, mobile, tindate, lumpsum, PermNo, ServTxNo, SSINo, AuditorNm, MembNo, RetTyConv, ConvMon, GRPNM, MunicNo, AdtApl, eFileApl}
            rowAssesses_masterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAssesses_masterRow)
            Return rowAssesses_masterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Assesses_masterDataTable = CType(MyBase.Clone,Assesses_masterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Assesses_masterDataTable
        End Function
        
    End Class
    
End Class
