Option Strict Off
Option Explicit On

Partial Public Class SetupDs
    Inherits Global.System.Data.DataSet
    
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
        Public Function AddsetpathRow(ByVal Email As String, ByVal Explorer As String, ByVal Software As String, ByVal Letter As String, ByVal Filemanager As String, ByVal Backup As String, ByVal defprinter As Double, ByVal dlength As Double, ByVal dtop As Double, ByVal dleft As Double, ByVal dpchar As String, ByVal dport As String, ByVal wprinter As String, ByVal wlength As Double, ByVal wtop As Double, ByVal wleft As Double, ByVal optn As Double, ByVal Jandate As Date, ByVal Febdate As Date, ByVal Mardate As Date, ByVal Aprdate As Date, ByVal Maydate As Date, ByVal Jundate As Date, ByVal Juldate As Date, ByVal Augdate As Date, ByVal Sepdate As Date, ByVal Octdate As Date, ByVal Novdate As Date, ByVal Decdate As Date, ByVal AprJundate As Date, ByVal JulSepdate As Date, ByVal OctDecdate As Date, ByVal JanMardate As Date, ByVal emailadd As String, ByVal servname As String, ByVal Backuppath As String, ByVal Resize As Integer, ByVal NSite As String, ByVal ExlPath As String, ByVal ExcelPath As String) As setpathRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnExplorer = New Global.System.Data.DataColumn("Explorer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExplorer)
            Me.columnSoftware = New Global.System.Data.DataColumn("Software", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoftware)
            Me.columnLetter = New Global.System.Data.DataColumn("Letter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLetter)
            Me.columnFilemanager = New Global.System.Data.DataColumn("Filemanager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilemanager)
            Me.columnBackup = New Global.System.Data.DataColumn("Backup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackup)
            Me.columndefprinter = New Global.System.Data.DataColumn("defprinter", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndefprinter)
            Me.columndlength = New Global.System.Data.DataColumn("dlength", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlength)
            Me.columndtop = New Global.System.Data.DataColumn("dtop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtop)
            Me.columndleft = New Global.System.Data.DataColumn("dleft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndleft)
            Me.columndpchar = New Global.System.Data.DataColumn("dpchar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndpchar)
            Me.columndport = New Global.System.Data.DataColumn("dport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndport)
            Me.columnwprinter = New Global.System.Data.DataColumn("wprinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwprinter)
            Me.columnwlength = New Global.System.Data.DataColumn("wlength", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwlength)
            Me.columnwtop = New Global.System.Data.DataColumn("wtop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwtop)
            Me.columnwleft = New Global.System.Data.DataColumn("wleft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwleft)
            Me.columnoptn = New Global.System.Data.DataColumn("optn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptn)
            Me.columnJandate = New Global.System.Data.DataColumn("Jandate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJandate)
            Me.columnFebdate = New Global.System.Data.DataColumn("Febdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFebdate)
            Me.columnMardate = New Global.System.Data.DataColumn("Mardate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardate)
            Me.columnAprdate = New Global.System.Data.DataColumn("Aprdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAprdate)
            Me.columnMaydate = New Global.System.Data.DataColumn("Maydate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaydate)
            Me.columnJundate = New Global.System.Data.DataColumn("Jundate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJundate)
            Me.columnJuldate = New Global.System.Data.DataColumn("Juldate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuldate)
            Me.columnAugdate = New Global.System.Data.DataColumn("Augdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAugdate)
            Me.columnSepdate = New Global.System.Data.DataColumn("Sepdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSepdate)
            Me.columnOctdate = New Global.System.Data.DataColumn("Octdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOctdate)
            Me.columnNovdate = New Global.System.Data.DataColumn("Novdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNovdate)
            Me.columnDecdate = New Global.System.Data.DataColumn("Decdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecdate)
            Me.columnAprJundate = New Global.System.Data.DataColumn("AprJundate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAprJundate)
            Me.columnJulSepdate = New Global.System.Data.DataColumn("JulSepdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJulSepdate)
            Me.columnOctDecdate = New Global.System.Data.DataColumn("OctDecdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOctDecdate)
            Me.columnJanMardate = New Global.System.Data.DataColumn("JanMardate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJanMardate)
            Me.columnemailadd = New Global.System.Data.DataColumn("emailadd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailadd)
            Me.columnservname = New Global.System.Data.DataColumn("servname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservname)
            Me.columnBackuppath = New Global.System.Data.DataColumn("Backuppath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackuppath)
            Me.columnResize = New Global.System.Data.DataColumn("Resize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResize)
            Me.columnNSite = New Global.System.Data.DataColumn("NSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSite)
            Me.columnExlPath = New Global.System.Data.DataColumn("ExlPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExlPath)
            Me.columnExcelPath = New Global.System.Data.DataColumn("ExcelPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcelPath)
            Me.columnEmail.MaxLength = 536870910
            Me.columnExplorer.MaxLength = 536870910
            Me.columnSoftware.MaxLength = 536870910
            Me.columnLetter.MaxLength = 536870910
            Me.columnFilemanager.MaxLength = 536870910
            Me.columnBackup.MaxLength = 536870910
            Me.columndpchar.MaxLength = 536870910
            Me.columndport.MaxLength = 536870910
            Me.columnwprinter.MaxLength = 536870910
            Me.columnemailadd.MaxLength = 536870910
            Me.columnservname.MaxLength = 536870910
            Me.columnBackuppath.MaxLength = 536870910
            Me.columnNSite.MaxLength = 536870910
            Me.columnExlPath.MaxLength = 536870910
            Me.columnExcelPath.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsetpathRow() As setpathRow
            Return CType(Me.NewRow,setpathRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New setpathRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(setpathRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent setpathRowChanged(Me, New setpathRowChangeEvent(CType(e.Row,setpathRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent setpathRowChanging(Me, New setpathRowChangeEvent(CType(e.Row,setpathRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent setpathRowDeleted(Me, New setpathRowChangeEvent(CType(e.Row,setpathRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent setpathRowDeleting(Me, New setpathRowChangeEvent(CType(e.Row,setpathRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesetpathRow(ByVal row As setpathRow)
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
            attribute2.FixedValue = "setpathDataTable"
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
    Partial Public Class workdoneDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnpcname As Global.System.Data.DataColumn
        
        Private columndealerid As Global.System.Data.DataColumn
        
        Private columndealername As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        Private columntime As Global.System.Data.DataColumn
        
        Private columnworkevent As Global.System.Data.DataColumn
        
        Private columnuser As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "workdone"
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
        Public ReadOnly Property pcnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dealeridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndealerid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dealernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndealername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property workeventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnworkevent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As workdoneRow
            Get
                Return CType(Me.Rows(index),workdoneRow)
            End Get
        End Property
        
        Public Event workdoneRowChanging As workdoneRowChangeEventHandler
        
        Public Event workdoneRowChanged As workdoneRowChangeEventHandler
        
        Public Event workdoneRowDeleting As workdoneRowChangeEventHandler
        
        Public Event workdoneRowDeleted As workdoneRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddworkdoneRow(ByVal row As workdoneRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddworkdoneRow(ByVal pcname As String, ByVal dealerid As String, ByVal dealername As String, ByVal _date As Date, ByVal time As Date, ByVal workevent As String, ByVal user As String) As workdoneRow
            Dim rowworkdoneRow As workdoneRow = CType(Me.NewRow,workdoneRow)
            Dim columnValuesArray() As Object = New Object() {pcname, dealerid, dealername, _date, time, workevent, user}
            rowworkdoneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowworkdoneRow)
            Return rowworkdoneRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As workdoneDataTable = CType(MyBase.Clone,workdoneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New workdoneDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpcname = MyBase.Columns("pcname")
            Me.columndealerid = MyBase.Columns("dealerid")
            Me.columndealername = MyBase.Columns("dealername")
            Me.columndate = MyBase.Columns("date")
            Me.columntime = MyBase.Columns("time")
            Me.columnworkevent = MyBase.Columns("workevent")
            Me.columnuser = MyBase.Columns("user")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpcname = New Global.System.Data.DataColumn("pcname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcname)
            Me.columndealerid = New Global.System.Data.DataColumn("dealerid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndealerid)
            Me.columndealername = New Global.System.Data.DataColumn("dealername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndealername)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columndate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_date")
            Me.columndate.ExtendedProperties.Add("Generator_UserColumnName", "date")
            MyBase.Columns.Add(Me.columndate)
            Me.columntime = New Global.System.Data.DataColumn("time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime)
            Me.columnworkevent = New Global.System.Data.DataColumn("workevent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworkevent)
            Me.columnuser = New Global.System.Data.DataColumn("user", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser)
            Me.columnpcname.MaxLength = 536870910
            Me.columndealerid.MaxLength = 536870910
            Me.columndealername.MaxLength = 536870910
            Me.columnworkevent.MaxLength = 536870910
            Me.columnuser.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewworkdoneRow() As workdoneRow
            Return CType(Me.NewRow,workdoneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New workdoneRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(workdoneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent workdoneRowChanged(Me, New workdoneRowChangeEvent(CType(e.Row,workdoneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent workdoneRowChanging(Me, New workdoneRowChangeEvent(CType(e.Row,workdoneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent workdoneRowDeleted(Me, New workdoneRowChangeEvent(CType(e.Row,workdoneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent workdoneRowDeleting(Me, New workdoneRowChangeEvent(CType(e.Row,workdoneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveworkdoneRow(ByVal row As workdoneRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
