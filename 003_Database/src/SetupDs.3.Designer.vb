Option Strict Off
Option Explicit On

Partial Public Class SetupDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pagesetupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexport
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As pagesetupRow
            Get
                Return CType(Me.Rows(index),pagesetupRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddpagesetupRow(ByVal row As pagesetupRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddpagesetupRow(ByVal lineinch As Integer, ByVal pagelen As Integer, ByVal top As Integer, ByVal left As Integer, ByVal break As String, ByVal export As String) As pagesetupRow
            Dim rowpagesetupRow As pagesetupRow = CType(Me.NewRow,pagesetupRow)
            Dim columnValuesArray() As Object = New Object() {lineinch, pagelen, top, left, break, export}
            rowpagesetupRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpagesetupRow)
            Return rowpagesetupRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pagesetupDataTable = CType(MyBase.Clone,pagesetupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pagesetupDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnlineinch = MyBase.Columns("lineinch")
            Me.columnpagelen = MyBase.Columns("pagelen")
            Me.columntop = MyBase.Columns("top")
            Me.columnleft = MyBase.Columns("left")
            Me.columnbreak = MyBase.Columns("break")
            Me.columnexport = MyBase.Columns("export")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnlineinch = New Global.System.Data.DataColumn("lineinch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlineinch)
            Me.columnpagelen = New Global.System.Data.DataColumn("pagelen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpagelen)
            Me.columntop = New Global.System.Data.DataColumn("top", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntop)
            Me.columnleft = New Global.System.Data.DataColumn("left", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleft)
            Me.columnbreak = New Global.System.Data.DataColumn("break", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreak)
            Me.columnexport = New Global.System.Data.DataColumn("export", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexport)
            Me.columnbreak.MaxLength = 536870910
            Me.columnexport.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewpagesetupRow() As pagesetupRow
            Return CType(Me.NewRow,pagesetupRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pagesetupRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pagesetupRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pagesetupRowChanged(Me, New pagesetupRowChangeEvent(CType(e.Row,pagesetupRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pagesetupRowChanging(Me, New pagesetupRowChangeEvent(CType(e.Row,pagesetupRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pagesetupRowDeleted(Me, New pagesetupRowChangeEvent(CType(e.Row,pagesetupRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pagesetupRowDeleting(Me, New pagesetupRowChangeEvent(CType(e.Row,pagesetupRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovepagesetupRow(ByVal row As pagesetupRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SetupDs = New SetupDs()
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
            attribute2.FixedValue = "pagesetupDataTable"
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
    Partial Public Class setpathDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnExplorer As Global.System.Data.DataColumn
        
        Private columnSoftware As Global.System.Data.DataColumn
        
        Private columnLetter As Global.System.Data.DataColumn
        
        Private columnFilemanager As Global.System.Data.DataColumn
        
        Private columnBackup As Global.System.Data.DataColumn
        
        Private columndefprinter As Global.System.Data.DataColumn
        
        Private columndlength As Global.System.Data.DataColumn
        
        Private columndtop As Global.System.Data.DataColumn
        
        Private columndleft As Global.System.Data.DataColumn
        
        Private columndpchar As Global.System.Data.DataColumn
        
        Private columndport As Global.System.Data.DataColumn
        
        Private columnwprinter As Global.System.Data.DataColumn
        
        Private columnwlength As Global.System.Data.DataColumn
        
        Private columnwtop As Global.System.Data.DataColumn
        
        Private columnwleft As Global.System.Data.DataColumn
        
        Private columnoptn As Global.System.Data.DataColumn
        
        Private columnJandate As Global.System.Data.DataColumn
        
        Private columnFebdate As Global.System.Data.DataColumn
        
        Private columnMardate As Global.System.Data.DataColumn
        
        Private columnAprdate As Global.System.Data.DataColumn
        
        Private columnMaydate As Global.System.Data.DataColumn
        
        Private columnJundate As Global.System.Data.DataColumn
        
        Private columnJuldate As Global.System.Data.DataColumn
        
        Private columnAugdate As Global.System.Data.DataColumn
        
        Private columnSepdate As Global.System.Data.DataColumn
        
        Private columnOctdate As Global.System.Data.DataColumn
        
        Private columnNovdate As Global.System.Data.DataColumn
        
        Private columnDecdate As Global.System.Data.DataColumn
        
        Private columnAprJundate As Global.System.Data.DataColumn
        
        Private columnJulSepdate As Global.System.Data.DataColumn
        
        Private columnOctDecdate As Global.System.Data.DataColumn
        
        Private columnJanMardate As Global.System.Data.DataColumn
        
        Private columnemailadd As Global.System.Data.DataColumn
        
        Private columnservname As Global.System.Data.DataColumn
        
        Private columnBackuppath As Global.System.Data.DataColumn
        
        Private columnResize As Global.System.Data.DataColumn
        
        Private columnNSite As Global.System.Data.DataColumn
        
        Private columnExlPath As Global.System.Data.DataColumn
        
        Private columnExcelPath As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "setpath"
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
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExplorerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExplorer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoftwareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoftware
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LetterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilemanagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilemanager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property defprinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndefprinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dlengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndlength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dleftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndleft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dpcharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndpchar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wprinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwprinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wlengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwlength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wtopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwtop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wleftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwleft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JandateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJandate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FebdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFebdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MardateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMardate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AprdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAprdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaydateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaydate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JundateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJundate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JuldateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuldate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AugdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAugdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SepdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSepdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OctdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOctdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NovdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNovdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DecdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AprJundateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAprJundate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JulSepdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJulSepdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OctDecdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOctDecdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JanMardateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJanMardate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailaddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailadd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property servnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BackuppathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackuppath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExlPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExlPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExcelPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExcelPath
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As setpathRow
            Get
                Return CType(Me.Rows(index),setpathRow)
            End Get
        End Property
        
        Public Event setpathRowChanging As setpathRowChangeEventHandler
        
        Public Event setpathRowChanged As setpathRowChangeEventHandler
        
        Public Event setpathRowDeleting As setpathRowChangeEventHandler
        
        Public Event setpathRowDeleted As setpathRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsetpathRow(ByVal row As setpathRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsetpathRow( _
                    ByVal Email As String,  _
                    ByVal Explorer As String,  _
                    ByVal Software As String,  _
                    ByVal Letter As String,  _
                    ByVal Filemanager As String,  _
                    ByVal Backup As String,  _
                    ByVal defprinter As Double,  _
                    ByVal dlength As Double,  _
                    ByVal dtop As Double,  _
                    ByVal dleft As Double,  _
                    ByVal dpchar As String,  _
                    ByVal dport As String,  _
                    ByVal wprinter As String,  _
                    ByVal wlength As Double,  _
                    ByVal wtop As Double,  _
                    ByVal wleft As Double,  _
                    ByVal optn As Double,  _
                    ByVal Jandate As Date,  _
                    ByVal Febdate As Date,  _
                    ByVal Mardate As Date,  _
                    ByVal Aprdate As Date,  _
                    ByVal Maydate As Date,  _
                    ByVal Jundate As Date,  _
                    ByVal Juldate As Date,  _
                    ByVal Augdate As Date,  _
                    ByVal Sepdate As Date,  _
                    ByVal Octdate As Date,  _
                    ByVal Novdate As Date,  _
                    ByVal Decdate As Date,  _
                    ByVal AprJundate As Date,  _
                    ByVal JulSepdate As Date,  _
                    ByVal OctDecdate As Date,  _
                    ByVal JanMardate As Date,  _
                    ByVal emailadd As String,  _
                    ByVal servname As String,  _
                    ByVal Backuppath As String,  _
                    ByVal Resize As Integer,  _
                    ByVal NSite As String,  _
                    ByVal ExlPath As String,  _
                    ByVal ExcelPath As String) As setpathRow
            Dim rowsetpathRow As setpathRow = CType(Me.NewRow,setpathRow)
            Dim columnValuesArray() As Object = New Object() {Email, Explorer, Software, Letter, Filemanager, Backup, defprinter, dlength, dtop, dleft, dpchar, dport, wprinter, wlength, wtop, wleft, optn, Jandate, Febdate, Mardate, Aprdate, Maydate, Jundate, Juldate, Augdate, Sepdate, Octdate, Novdate, Decdate, AprJundate, JulSepdate, OctDecdate, JanMardate, emailadd, servname, Backuppath, Resize, NSite, ExlPath, ExcelPath}
            rowsetpathRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsetpathRow)
            Return rowsetpathRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As setpathDataTable = CType(MyBase.Clone,setpathDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New setpathDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnExplorer = MyBase.Columns("Explorer")
            Me.columnSoftware = MyBase.Columns("Software")
            Me.columnLetter = MyBase.Columns("Letter")
            Me.columnFilemanager = MyBase.Columns("Filemanager")
            Me.columnBackup = MyBase.Columns("Backup")
            Me.columndefprinter = MyBase.Columns("defprinter")
            Me.columndlength = MyBase.Columns("dlength")
            Me.columndtop = MyBase.Columns("dtop")
            Me.columndleft = MyBase.Columns("dleft")
            Me.columndpchar = MyBase.Columns("dpchar")
            Me.columndport = MyBase.Columns("dport")
            Me.columnwprinter = MyBase.Columns("wprinter")
            Me.columnwlength = MyBase.Columns("wlength")
            Me.columnwtop = MyBase.Columns("wtop")
            Me.columnwleft = MyBase.Columns("wleft")
            Me.columnoptn = MyBase.Columns("optn")
            Me.columnJandate = MyBase.Columns("Jandate")
            Me.columnFebdate = MyBase.Columns("Febdate")
            Me.columnMardate = MyBase.Columns("Mardate")
            Me.columnAprdate = MyBase.Columns("Aprdate")
            Me.columnMaydate = MyBase.Columns("Maydate")
            Me.columnJundate = MyBase.Columns("Jundate")
            Me.columnJuldate = MyBase.Columns("Juldate")
            Me.columnAugdate = MyBase.Columns("Augdate")
            Me.columnSepdate = MyBase.Columns("Sepdate")
            Me.columnOctdate = MyBase.Columns("Octdate")
            Me.columnNovdate = MyBase.Columns("Novdate")
            Me.columnDecdate = MyBase.Columns("Decdate")
            Me.columnAprJundate = MyBase.Columns("AprJundate")
            Me.columnJulSepdate = MyBase.Columns("JulSepdate")
            Me.columnOctDecdate = MyBase.Columns("OctDecdate")
            Me.columnJanMardate = MyBase.Columns("JanMardate")
            Me.columnemailadd = MyBase.Columns("emailadd")
            Me.columnservname = MyBase.Columns("servname")
            Me.columnBackuppath = MyBase.Columns("Backuppath")
            Me.columnResize = MyBase.Columns("Resize")
            Me.columnNSite = MyBase.Columns("NSite")
            Me.columnExlPath = MyBase.Columns("ExlPath")
            Me.columnExcelPath = MyBase.Columns("ExcelPath")
        End Sub
        
    End Class
    
End Class
