Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnApplNm As Global.System.Data.DataColumn
        
        Private columnEstNm As Global.System.Data.DataColumn
        
        Private columnBAdd As Global.System.Data.DataColumn
        
        Private columnApplAdd As Global.System.Data.DataColumn
        
        Private columnOPh As Global.System.Data.DataColumn
        
        Private columnRPh As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnApplStatus As Global.System.Data.DataColumn
        
        Private columnBStatus As Global.System.Data.DataColumn
        
        Private columnCommDt As Global.System.Data.DataColumn
        
        Private columnRcNoDt As Global.System.Data.DataColumn
        
        Private columnUGST As Global.System.Data.DataColumn
        
        Private columnUCST As Global.System.Data.DataColumn
        
        Private columnUGP As Global.System.Data.DataColumn
        
        Private columnUSE As Global.System.Data.DataColumn
        
        Private columnUC As Global.System.Data.DataColumn
        
        Private columnUIT As Global.System.Data.DataColumn
        
        Private columnUSEP As Global.System.Data.DataColumn
        
        Private columnBDt As Global.System.Data.DataColumn
        
        Private columnMF As Global.System.Data.DataColumn
        
        Private columnEntNo As Global.System.Data.DataColumn
        
        Private columnSubEntNo As Global.System.Data.DataColumn
        
        Private columnEnrlNo As Global.System.Data.DataColumn
        
        Private columnRevSght As Global.System.Data.DataColumn
        
        Private columnProf As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApplAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplAdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OPhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RPhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRPh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApplStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RcNoDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcNoDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UCSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UGPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUGP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USEPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSEP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubEntNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubEntNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnrlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnrlNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RevSghtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevSght
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        '''<summary>
        '''Access strongly typed Row by ordinal
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployerRow
            Get
                Return CType(Me.Rows(index),EmployerRow)
            End Get
        End Property
        
        Public Event EmployerRowChanging As EmployerRowChangeEventHandler
        
        Public Event EmployerRowChanged As EmployerRowChangeEventHandler
        
        Public Event EmployerRowDeleting As EmployerRowChangeEventHandler
        
        Public Event EmployerRowDeleted As EmployerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEmployerRow(ByVal row As EmployerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmployerRow( _
                    ByVal ApplNm As String,  _
                    ByVal EstNm As String,  _
                    ByVal BAdd As String,  _
                    ByVal ApplAdd As String,  _
                    ByVal OPh As String,  _
                    ByVal RPh As String,  _
                    ByVal Fax As String,  _
                    ByVal Email As String,  _
                    ByVal ApplStatus As String,  _
                    ByVal BStatus As String,  _
                    ByVal CommDt As Date,  _
                    ByVal RcNoDt As Date,  _
                    ByVal UGST As String,  _
                    ByVal UCST As String,  _
                    ByVal UGP As String,  _
                    ByVal USE As String,  _
                    ByVal UC As String,  _
                    ByVal UIT As String,  _
                    ByVal USEP As String,  _
                    ByVal BDt As Date,  _
                    ByVal MF As String,  _
                    ByVal EntNo As String,  _
                    ByVal SubEntNo As String,  _
                    ByVal EnrlNo As String,  _
                    ByVal RevSght As String,  _
                    ByVal Prof As String) As EmployerRow
            Dim rowEmployerRow As EmployerRow = CType(Me.NewRow,EmployerRow)
            Dim columnValuesArray() As Object = New Object() {ApplNm, EstNm, BAdd, ApplAdd, OPh, RPh, Fax, Email, ApplStatus, BStatus, CommDt, RcNoDt, UGST, UCST, UGP, USE, UC, UIT, USEP, BDt, MF, EntNo, SubEntNo, EnrlNo, RevSght, Prof}
            rowEmployerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmployerRow)
            Return rowEmployerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployerDataTable = CType(MyBase.Clone,EmployerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployerDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnApplNm = MyBase.Columns("ApplNm")
            Me.columnEstNm = MyBase.Columns("EstNm")
            Me.columnBAdd = MyBase.Columns("BAdd")
            Me.columnApplAdd = MyBase.Columns("ApplAdd")
            Me.columnOPh = MyBase.Columns("OPh")
            Me.columnRPh = MyBase.Columns("RPh")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnApplStatus = MyBase.Columns("ApplStatus")
            Me.columnBStatus = MyBase.Columns("BStatus")
            Me.columnCommDt = MyBase.Columns("CommDt")
            Me.columnRcNoDt = MyBase.Columns("RcNoDt")
            Me.columnUGST = MyBase.Columns("UGST")
            Me.columnUCST = MyBase.Columns("UCST")
            Me.columnUGP = MyBase.Columns("UGP")
            Me.columnUSE = MyBase.Columns("USE")
            Me.columnUC = MyBase.Columns("UC")
            Me.columnUIT = MyBase.Columns("UIT")
            Me.columnUSEP = MyBase.Columns("USEP")
            Me.columnBDt = MyBase.Columns("BDt")
            Me.columnMF = MyBase.Columns("MF")
            Me.columnEntNo = MyBase.Columns("EntNo")
            Me.columnSubEntNo = MyBase.Columns("SubEntNo")
            Me.columnEnrlNo = MyBase.Columns("EnrlNo")
            Me.columnRevSght = MyBase.Columns("RevSght")
            Me.columnProf = MyBase.Columns("Prof")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnApplNm = New Global.System.Data.DataColumn("ApplNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplNm)
            Me.columnEstNm = New Global.System.Data.DataColumn("EstNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstNm)
            Me.columnBAdd = New Global.System.Data.DataColumn("BAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAdd)
            Me.columnApplAdd = New Global.System.Data.DataColumn("ApplAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplAdd)
            Me.columnOPh = New Global.System.Data.DataColumn("OPh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPh)
            Me.columnRPh = New Global.System.Data.DataColumn("RPh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPh)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnApplStatus = New Global.System.Data.DataColumn("ApplStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplStatus)
            Me.columnBStatus = New Global.System.Data.DataColumn("BStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBStatus)
            Me.columnCommDt = New Global.System.Data.DataColumn("CommDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommDt)
            Me.columnRcNoDt = New Global.System.Data.DataColumn("RcNoDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcNoDt)
            Me.columnUGST = New Global.System.Data.DataColumn("UGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUGST)
            Me.columnUCST = New Global.System.Data.DataColumn("UCST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCST)
            Me.columnUGP = New Global.System.Data.DataColumn("UGP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUGP)
            Me.columnUSE = New Global.System.Data.DataColumn("USE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSE)
            Me.columnUC = New Global.System.Data.DataColumn("UC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUC)
            Me.columnUIT = New Global.System.Data.DataColumn("UIT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUIT)
            Me.columnUSEP = New Global.System.Data.DataColumn("USEP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSEP)
            Me.columnBDt = New Global.System.Data.DataColumn("BDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDt)
            Me.columnMF = New Global.System.Data.DataColumn("MF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMF)
            Me.columnEntNo = New Global.System.Data.DataColumn("EntNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntNo)
            Me.columnSubEntNo = New Global.System.Data.DataColumn("SubEntNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubEntNo)
            Me.columnEnrlNo = New Global.System.Data.DataColumn("EnrlNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnrlNo)
            Me.columnRevSght = New Global.System.Data.DataColumn("RevSght", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevSght)
            Me.columnProf = New Global.System.Data.DataColumn("Prof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProf)
            Me.columnApplNm.MaxLength = 50
            Me.columnEstNm.MaxLength = 50
            Me.columnBAdd.MaxLength = 150
            Me.columnApplAdd.MaxLength = 150
            Me.columnOPh.MaxLength = 25
            Me.columnRPh.MaxLength = 25
            Me.columnFax.MaxLength = 15
            Me.columnEmail.MaxLength = 30
            Me.columnApplStatus.MaxLength = 25
            Me.columnBStatus.MaxLength = 25
            Me.columnUGST.MaxLength = 1
            Me.columnUCST.MaxLength = 1
            Me.columnUGP.MaxLength = 1
            Me.columnUSE.MaxLength = 1
            Me.columnUC.MaxLength = 1
            Me.columnUIT.MaxLength = 1
            Me.columnUSEP.MaxLength = 1
            Me.columnMF.MaxLength = 1
            Me.columnEntNo.MaxLength = 20
            Me.columnSubEntNo.MaxLength = 20
            Me.columnEnrlNo.MaxLength = 20
            Me.columnRevSght.MaxLength = 20
            Me.columnProf.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEmployerRow() As EmployerRow
            Return CType(Me.NewRow,EmployerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EmployerRowChanged(Me, New EmployerRowChangeEvent(CType(e.Row,EmployerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EmployerRowChanging(Me, New EmployerRowChangeEvent(CType(e.Row,EmployerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EmployerRowDeleted(Me, New EmployerRowChangeEvent(CType(e.Row,EmployerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EmployerRowDeleting(Me, New EmployerRowChangeEvent(CType(e.Row,EmployerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEmployerRow(ByVal row As EmployerRow)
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
            attribute2.FixedValue = "EmployerDataTable"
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
    Partial Public Class F202_1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnret202id As Global.System.Data.DataColumn
        
        Private columnmonth As Global.System.Data.DataColumn
        
        Private columntot As Global.System.Data.DataColumn
        
        Private columnresoldval As Global.System.Data.DataColumn
        
        Private columnresoldtax As Global.System.Data.DataColumn
        
        Private columnmanuperc As Global.System.Data.DataColumn
        
        Private columnmanuval As Global.System.Data.DataColumn
        
        Private columnmanutax As Global.System.Data.DataColumn
        
        Private columntotval As Global.System.Data.DataColumn
        
        Private columntottax As Global.System.Data.DataColumn
        
        Private columnpturn As Global.System.Data.DataColumn
        
        Private columnpexempt As Global.System.Data.DataColumn
        
        Private columnpfromreg As Global.System.Data.DataColumn
        
        Private columnpfromunreg As Global.System.Data.DataColumn
        
        Private columnpurch1 As Global.System.Data.DataColumn
        
        Private columnamt1 As Global.System.Data.DataColumn
        
        Private columnpurch4 As Global.System.Data.DataColumn
        
        Private columnamt4 As Global.System.Data.DataColumn
        
        Private columnpurch12 As Global.System.Data.DataColumn
        
        Private columnamt12 As Global.System.Data.DataColumn
        
        Private columnpercentoth As Global.System.Data.DataColumn
        
        Private columnpurchoth As Global.System.Data.DataColumn
        
        Private columnamtoth As Global.System.Data.DataColumn
        
        Private columntotpurch As Global.System.Data.DataColumn
        
        Private columnlumpsumt As Global.System.Data.DataColumn
        
        Private columntaxonpurch As Global.System.Data.DataColumn
        
        Private columninterest As Global.System.Data.DataColumn
        
        Private columnpenalty As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columndateofpay As Global.System.Data.DataColumn
        
        Private columnchalno As Global.System.Data.DataColumn
        
        Private columnbank As Global.System.Data.DataColumn
        
        Private columnstottoprevyr As Global.System.Data.DataColumn
        
        Private columnstottoperiod As Global.System.Data.DataColumn
        
        Private columnptottoprevyr As Global.System.Data.DataColumn
        
        Private columnptottoperiod As Global.System.Data.DataColumn
        
        Private columntoretailinvoice As Global.System.Data.DataColumn
        
        Private columnpermissionno As Global.System.Data.DataColumn
        
        Private columnretfrmno As Global.System.Data.DataColumn
        
        Private columnrettono As Global.System.Data.DataColumn
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columntdate As Global.System.Data.DataColumn
        
        Private columnchalamt As Global.System.Data.DataColumn
        
        Private columnresoldperc As Global.System.Data.DataColumn
        
        Private columnexemptsale As Global.System.Data.DataColumn
        
        Private columnEditMode As Global.System.Data.DataColumn

        Private columnpurch40 As Global.System.Data.DataColumn

        Private columnamt40 As Global.System.Data.DataColumn

        Private columnpurch120 As Global.System.Data.DataColumn

        Private columnamt120 As Global.System.Data.DataColumn

        Private columnpurch41 As Global.System.Data.DataColumn

        Private columnamt41 As Global.System.Data.DataColumn

        Private columnpurch125 As Global.System.Data.DataColumn

        Private columnamt125 As Global.System.Data.DataColumn

        Private columnINCSALE1 As Global.System.Data.DataColumn

        Private columnINCSALE2 As Global.System.Data.DataColumn

        Private columnINCPURCH As Global.System.Data.DataColumn

        Private columnREVRSCRDT As Global.System.Data.DataColumn

        Private columnTDSCRDT As Global.System.Data.DataColumn

        Private columnDEPUS22 As Global.System.Data.DataColumn

        Private columnNETTAXPAY As Global.System.Data.DataColumn

        Private columnOUTREFUND As Global.System.Data.DataColumn

        Private columnREGTAX4 As Global.System.Data.DataColumn

        Private columnADDTAX4 As Global.System.Data.DataColumn

        Private columnREGTAX125 As Global.System.Data.DataColumn

        Private columnADDTAX125 As Global.System.Data.DataColumn

        Private columnREGTAXOTH As Global.System.Data.DataColumn

        Private columnADDTAXOTH As Global.System.Data.DataColumn

        Private columnOTHADRATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "F202_1"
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
        Public ReadOnly Property ret202idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnret202id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property monthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property resoldvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresoldval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property resoldtaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresoldtax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property manupercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmanuperc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property manuvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmanuval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property manutaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmanutax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tottaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntottax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pexemptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpexempt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pfromregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpfromreg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pfromunregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpfromunreg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property percentothColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpercentoth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purchothColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurchoth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amtothColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamtoth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totpurchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotpurch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lumpsumtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlumpsumt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxonpurchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxonpurch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property penaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenalty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateofpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateofpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chalnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchalno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stottoprevyrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstottoprevyr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stottoperiodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstottoperiod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptottoprevyrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptottoprevyr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptottoperiodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptottoperiod
            End Get
        End Property
        
    End Class
    

End Class
