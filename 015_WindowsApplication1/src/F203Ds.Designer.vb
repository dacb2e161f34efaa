Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("F203Ds"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class F203Ds
    Inherits Global.System.Data.DataSet
    
    Private tableF203 As F203DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property F203() As F203DataTable
        Get
            Return Me.tableF203
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As F203Ds = CType(MyBase.Clone,F203Ds)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tableF203 = CType(MyBase.Tables("F203"),F203DataTable)
        If (Not (Me.tableF203) Is Nothing) Then
            Me.tableF203.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "F203Ds"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/F203Ds.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableF203 = New F203DataTable()
        MyBase.Tables.Add(Me.tableF203)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class F203DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnret203id As Global.System.Data.DataColumn
        
        Private columnmonth As Global.System.Data.DataColumn
        
        Private columnelegissuedby As Global.System.Data.DataColumn
        
        Private columnelegcertno As Global.System.Data.DataColumn
        
        Private columnelegdate As Global.System.Data.DataColumn
        
        Private columncertissuedby As Global.System.Data.DataColumn
        
        Private columncertno As Global.System.Data.DataColumn
        
        Private columncertdate As Global.System.Data.DataColumn
        
        Private columnrelevantno As Global.System.Data.DataColumn
        
        Private columngrtdfper As Global.System.Data.DataColumn
        
        Private columngrtdtper As Global.System.Data.DataColumn
        
        Private columnexempamt As Global.System.Data.DataColumn
        
        Private columnaddexempamt As Global.System.Data.DataColumn
        
        Private columnexempcertno As Global.System.Data.DataColumn
        
        Private columnexempdate As Global.System.Data.DataColumn
        
        Private columntotexempamt As Global.System.Data.DataColumn
        
        Private columntotavailamt As Global.System.Data.DataColumn
        
        Private columnbalamt As Global.System.Data.DataColumn
        
        Private columnavailment As Global.System.Data.DataColumn
        
        Private columntx13 As Global.System.Data.DataColumn
        
        Private columninterest13 As Global.System.Data.DataColumn
        
        Private columnpenalty13 As Global.System.Data.DataColumn
        
        Private columntx14 As Global.System.Data.DataColumn
        
        Private columninterest14 As Global.System.Data.DataColumn
        
        Private columnpenalty14 As Global.System.Data.DataColumn
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columntdate As Global.System.Data.DataColumn
        
        Private columnusedexemp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "F203"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As F203Row
            Get
                Return CType(Me.Rows(index),F203Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As F203DataTable = CType(MyBase.Clone,F203DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New F203DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnret203id = MyBase.Columns("ret203id")
            Me.columnmonth = MyBase.Columns("month")
            Me.columnelegissuedby = MyBase.Columns("elegissuedby")
            Me.columnelegcertno = MyBase.Columns("elegcertno")
            Me.columnelegdate = MyBase.Columns("elegdate")
            Me.columncertissuedby = MyBase.Columns("certissuedby")
            Me.columncertno = MyBase.Columns("certno")
            Me.columncertdate = MyBase.Columns("certdate")
            Me.columnrelevantno = MyBase.Columns("relevantno")
            Me.columngrtdfper = MyBase.Columns("grtdfper")
            Me.columngrtdtper = MyBase.Columns("grtdtper")
            Me.columnexempamt = MyBase.Columns("exempamt")
            Me.columnaddexempamt = MyBase.Columns("addexempamt")
            Me.columnexempcertno = MyBase.Columns("exempcertno")
            Me.columnexempdate = MyBase.Columns("exempdate")
            Me.columntotexempamt = MyBase.Columns("totexempamt")
            Me.columntotavailamt = MyBase.Columns("totavailamt")
            Me.columnbalamt = MyBase.Columns("balamt")
            Me.columnavailment = MyBase.Columns("availment")
            Me.columntx13 = MyBase.Columns("tx13")
            Me.columninterest13 = MyBase.Columns("interest13")
            Me.columnpenalty13 = MyBase.Columns("penalty13")
            Me.columntx14 = MyBase.Columns("tx14")
            Me.columninterest14 = MyBase.Columns("interest14")
            Me.columnpenalty14 = MyBase.Columns("penalty14")
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columntdate = MyBase.Columns("tdate")
            Me.columnusedexemp = MyBase.Columns("usedexemp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnret203id = New Global.System.Data.DataColumn("ret203id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnret203id)
            Me.columnmonth = New Global.System.Data.DataColumn("month", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonth)
            Me.columnelegissuedby = New Global.System.Data.DataColumn("elegissuedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelegissuedby)
            Me.columnelegcertno = New Global.System.Data.DataColumn("elegcertno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelegcertno)
            Me.columnelegdate = New Global.System.Data.DataColumn("elegdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelegdate)
            Me.columncertissuedby = New Global.System.Data.DataColumn("certissuedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncertissuedby)
            Me.columncertno = New Global.System.Data.DataColumn("certno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncertno)
            Me.columncertdate = New Global.System.Data.DataColumn("certdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncertdate)
            Me.columnrelevantno = New Global.System.Data.DataColumn("relevantno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelevantno)
            Me.columngrtdfper = New Global.System.Data.DataColumn("grtdfper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrtdfper)
            Me.columngrtdtper = New Global.System.Data.DataColumn("grtdtper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrtdtper)
            Me.columnexempamt = New Global.System.Data.DataColumn("exempamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexempamt)
            Me.columnaddexempamt = New Global.System.Data.DataColumn("addexempamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddexempamt)
            Me.columnexempcertno = New Global.System.Data.DataColumn("exempcertno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexempcertno)
            Me.columnexempdate = New Global.System.Data.DataColumn("exempdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexempdate)
            Me.columntotexempamt = New Global.System.Data.DataColumn("totexempamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotexempamt)
            Me.columntotavailamt = New Global.System.Data.DataColumn("totavailamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotavailamt)
            Me.columnbalamt = New Global.System.Data.DataColumn("balamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbalamt)
            Me.columnavailment = New Global.System.Data.DataColumn("availment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavailment)
            Me.columntx13 = New Global.System.Data.DataColumn("tx13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx13)
            Me.columninterest13 = New Global.System.Data.DataColumn("interest13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest13)
            Me.columnpenalty13 = New Global.System.Data.DataColumn("penalty13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty13)
            Me.columntx14 = New Global.System.Data.DataColumn("tx14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx14)
            Me.columninterest14 = New Global.System.Data.DataColumn("interest14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest14)
            Me.columnpenalty14 = New Global.System.Data.DataColumn("penalty14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty14)
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columntdate = New Global.System.Data.DataColumn("tdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdate)
            Me.columnusedexemp = New Global.System.Data.DataColumn("usedexemp", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusedexemp)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New F203Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(F203Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class F203Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
