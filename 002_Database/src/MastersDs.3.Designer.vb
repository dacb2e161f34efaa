Option Strict Off
Option Explicit On

Partial Public Class MastersDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LETTERSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTabId As Global.System.Data.DataColumn
        
        Private columnFname As Global.System.Data.DataColumn
        
        Private columnDesc1 As Global.System.Data.DataColumn
        
        Private columnDesc2 As Global.System.Data.DataColumn
        
        Private columnLetterTy As Global.System.Data.DataColumn
        
        Private columnGenDate As Global.System.Data.DataColumn
        
        Public Event LETTERSRowChanging As LETTERSRowChangeEventHandler
        
        Public Event LETTERSRowChanged As LETTERSRowChangeEventHandler
        
        Public Event LETTERSRowDeleting As LETTERSRowChangeEventHandler
        
        Public Event LETTERSRowDeleted As LETTERSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TabIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTabId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Desc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Desc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LetterTyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetterTy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LETTERSRow
            Get
                Return CType(Me.Rows(index),LETTERSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLETTERSRow(ByVal row As LETTERSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLETTERSRow(ByVal TabId As Double, ByVal Fname As String, ByVal Desc1 As String, ByVal Desc2 As String, ByVal LetterTy As Double, ByVal GenDate As Date) As LETTERSRow
            Dim rowLETTERSRow As LETTERSRow = CType(Me.NewRow,LETTERSRow)
            Dim columnValuesArray() As Object = New Object() {TabId, Fname, Desc1, Desc2, LetterTy, GenDate}
            rowLETTERSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLETTERSRow)
            Return rowLETTERSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTabId(ByVal TabId As Double) As LETTERSRow
            Return CType(Me.Rows.Find(New Object() {TabId}),LETTERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LETTERSDataTable = CType(MyBase.Clone,LETTERSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LETTERSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTabId = MyBase.Columns("TabId")
            Me.columnFname = MyBase.Columns("Fname")
            Me.columnDesc1 = MyBase.Columns("Desc1")
            Me.columnDesc2 = MyBase.Columns("Desc2")
            Me.columnLetterTy = MyBase.Columns("LetterTy")
            Me.columnGenDate = MyBase.Columns("GenDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTabId = New Global.System.Data.DataColumn("TabId", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabId)
            Me.columnFname = New Global.System.Data.DataColumn("Fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFname)
            Me.columnDesc1 = New Global.System.Data.DataColumn("Desc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc1)
            Me.columnDesc2 = New Global.System.Data.DataColumn("Desc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc2)
            Me.columnLetterTy = New Global.System.Data.DataColumn("LetterTy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLetterTy)
            Me.columnGenDate = New Global.System.Data.DataColumn("GenDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTabId}, true))
            Me.columnTabId.AllowDBNull = false
            Me.columnTabId.Unique = true
            Me.columnFname.MaxLength = 50
            Me.columnDesc1.MaxLength = 50
            Me.columnDesc2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLETTERSRow() As LETTERSRow
            Return CType(Me.NewRow,LETTERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LETTERSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LETTERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LETTERSRowChangedEvent) Is Nothing) Then
                RaiseEvent LETTERSRowChanged(Me, New LETTERSRowChangeEvent(CType(e.Row,LETTERSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LETTERSRowChangingEvent) Is Nothing) Then
                RaiseEvent LETTERSRowChanging(Me, New LETTERSRowChangeEvent(CType(e.Row,LETTERSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LETTERSRowDeletedEvent) Is Nothing) Then
                RaiseEvent LETTERSRowDeleted(Me, New LETTERSRowChangeEvent(CType(e.Row,LETTERSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LETTERSRowDeletingEvent) Is Nothing) Then
                RaiseEvent LETTERSRowDeleting(Me, New LETTERSRowChangeEvent(CType(e.Row,LETTERSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLETTERSRow(ByVal row As LETTERSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MastersDs = New MastersDs()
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
            attribute2.FixedValue = "LETTERSDataTable"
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
    Partial Public Class MYBOOKDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTabId As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnRAdd1 As Global.System.Data.DataColumn
        
        Private columnRAdd2 As Global.System.Data.DataColumn
        
        Private columnRAdd3 As Global.System.Data.DataColumn
        
        Private columnRarea As Global.System.Data.DataColumn
        
        Private columnRcity As Global.System.Data.DataColumn
        
        Private columnRpin As Global.System.Data.DataColumn
        
        Private columnRstate As Global.System.Data.DataColumn
        
        Private columnRphone As Global.System.Data.DataColumn
        
        Private columnRemail As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columnOemail As Global.System.Data.DataColumn
        
        Private columnBookType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MYBOOK"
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
        Public ReadOnly Property TabIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTabId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RareaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRarea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RcityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RpinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRpin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OemailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BookTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MYBOOKRow
            Get
                Return CType(Me.Rows(index),MYBOOKRow)
            End Get
        End Property
        
        Public Event MYBOOKRowChanging As MYBOOKRowChangeEventHandler
        
        Public Event MYBOOKRowChanged As MYBOOKRowChangeEventHandler
        
        Public Event MYBOOKRowDeleting As MYBOOKRowChangeEventHandler
        
        Public Event MYBOOKRowDeleted As MYBOOKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMYBOOKRow(ByVal row As MYBOOKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMYBOOKRow(ByVal TabId As Double, ByVal Name As String, ByVal RAdd1 As String, ByVal RAdd2 As String, ByVal RAdd3 As String, ByVal Rarea As String, ByVal Rcity As String, ByVal Rpin As String, ByVal Rstate As String, ByVal Rphone As String, ByVal Remail As String, ByVal Mobile As String, ByVal Oemail As String, ByVal BookType As Double) As MYBOOKRow
            Dim rowMYBOOKRow As MYBOOKRow = CType(Me.NewRow,MYBOOKRow)
            Dim columnValuesArray() As Object = New Object() {TabId, Name, RAdd1, RAdd2, RAdd3, Rarea, Rcity, Rpin, Rstate, Rphone, Remail, Mobile, Oemail, BookType}
            rowMYBOOKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMYBOOKRow)
            Return rowMYBOOKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTabId(ByVal TabId As Double) As MYBOOKRow
            Return CType(Me.Rows.Find(New Object() {TabId}),MYBOOKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MYBOOKDataTable = CType(MyBase.Clone,MYBOOKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MYBOOKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTabId = MyBase.Columns("TabId")
            Me.columnName = MyBase.Columns("Name")
            Me.columnRAdd1 = MyBase.Columns("RAdd1")
            Me.columnRAdd2 = MyBase.Columns("RAdd2")
            Me.columnRAdd3 = MyBase.Columns("RAdd3")
            Me.columnRarea = MyBase.Columns("Rarea")
            Me.columnRcity = MyBase.Columns("Rcity")
            Me.columnRpin = MyBase.Columns("Rpin")
            Me.columnRstate = MyBase.Columns("Rstate")
            Me.columnRphone = MyBase.Columns("Rphone")
            Me.columnRemail = MyBase.Columns("Remail")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnOemail = MyBase.Columns("Oemail")
            Me.columnBookType = MyBase.Columns("BookType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTabId = New Global.System.Data.DataColumn("TabId", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabId)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnRAdd1 = New Global.System.Data.DataColumn("RAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAdd1)
            Me.columnRAdd2 = New Global.System.Data.DataColumn("RAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAdd2)
            Me.columnRAdd3 = New Global.System.Data.DataColumn("RAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAdd3)
            Me.columnRarea = New Global.System.Data.DataColumn("Rarea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRarea)
            Me.columnRcity = New Global.System.Data.DataColumn("Rcity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcity)
            Me.columnRpin = New Global.System.Data.DataColumn("Rpin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRpin)
            Me.columnRstate = New Global.System.Data.DataColumn("Rstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRstate)
            Me.columnRphone = New Global.System.Data.DataColumn("Rphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRphone)
            Me.columnRemail = New Global.System.Data.DataColumn("Remail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemail)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnOemail = New Global.System.Data.DataColumn("Oemail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOemail)
            Me.columnBookType = New Global.System.Data.DataColumn("BookType", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTabId}, true))
            Me.columnTabId.AllowDBNull = false
            Me.columnTabId.Unique = true
            Me.columnName.MaxLength = 50
            Me.columnRAdd1.MaxLength = 40
            Me.columnRAdd2.MaxLength = 40
            Me.columnRAdd3.MaxLength = 40
            Me.columnRarea.MaxLength = 40
            Me.columnRcity.MaxLength = 30
            Me.columnRpin.MaxLength = 11
            Me.columnRstate.MaxLength = 30
            Me.columnRphone.MaxLength = 25
            Me.columnRemail.MaxLength = 75
            Me.columnMobile.MaxLength = 25
            Me.columnOemail.MaxLength = 75
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMYBOOKRow() As MYBOOKRow
            Return CType(Me.NewRow,MYBOOKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MYBOOKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MYBOOKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MYBOOKRowChangedEvent) Is Nothing) Then
                RaiseEvent MYBOOKRowChanged(Me, New MYBOOKRowChangeEvent(CType(e.Row,MYBOOKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MYBOOKRowChangingEvent) Is Nothing) Then
                RaiseEvent MYBOOKRowChanging(Me, New MYBOOKRowChangeEvent(CType(e.Row,MYBOOKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MYBOOKRowDeletedEvent) Is Nothing) Then
                RaiseEvent MYBOOKRowDeleted(Me, New MYBOOKRowChangeEvent(CType(e.Row,MYBOOKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MYBOOKRowDeletingEvent) Is Nothing) Then
                RaiseEvent MYBOOKRowDeleting(Me, New MYBOOKRowChangeEvent(CType(e.Row,MYBOOKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMYBOOKRow(ByVal row As MYBOOKRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
End Class
