Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("GlobRepDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class GlobRepDs
    Inherits Global.System.Data.DataSet
    
    Private tableGlobalRep As GlobalRepDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property GlobalRep() As GlobalRepDataTable
        Get
            Return Me.tableGlobalRep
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
        Dim cln As GlobRepDs = CType(MyBase.Clone,GlobRepDs)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tableGlobalRep = CType(MyBase.Tables("GlobalRep"),GlobalRepDataTable)
        If (Not (Me.tableGlobalRep) Is Nothing) Then
            Me.tableGlobalRep.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "GlobRepDs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/GlobRepDs.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGlobalRep = New GlobalRepDataTable()
        MyBase.Tables.Add(Me.tableGlobalRep)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class GlobalRepDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTabid As Global.System.Data.DataColumn
        
        Private columnColDesc As Global.System.Data.DataColumn
        
        Private columnMon4 As Global.System.Data.DataColumn
        
        Private columnMon5 As Global.System.Data.DataColumn
        
        Private columnMon6 As Global.System.Data.DataColumn
        
        Private columnMon7 As Global.System.Data.DataColumn
        
        Private columnMon8 As Global.System.Data.DataColumn
        
        Private columnMon9 As Global.System.Data.DataColumn
        
        Private columnMon10 As Global.System.Data.DataColumn
        
        Private columnMon11 As Global.System.Data.DataColumn
        
        Private columnMon12 As Global.System.Data.DataColumn
        
        Private columnMon1 As Global.System.Data.DataColumn
        
        Private columnMon2 As Global.System.Data.DataColumn
        
        Private columnMon3 As Global.System.Data.DataColumn
        
        Private columnMon13 As Global.System.Data.DataColumn
        
        Private columnMon14 As Global.System.Data.DataColumn
        
        Private columnMon15 As Global.System.Data.DataColumn
        
        Private columnEntFlg As Global.System.Data.DataColumn
        
        Private columnASSYR As Global.System.Data.DataColumn
        
        Private columnBoldFlg As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GlobalRep"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GlobalRepRow
            Get
                Return CType(Me.Rows(index),GlobalRepRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GlobalRepDataTable = CType(MyBase.Clone,GlobalRepDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GlobalRepDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTabid = MyBase.Columns("Tabid")
            Me.columnColDesc = MyBase.Columns("ColDesc")
            Me.columnMon4 = MyBase.Columns("Mon4")
            Me.columnMon5 = MyBase.Columns("Mon5")
            Me.columnMon6 = MyBase.Columns("Mon6")
            Me.columnMon7 = MyBase.Columns("Mon7")
            Me.columnMon8 = MyBase.Columns("Mon8")
            Me.columnMon9 = MyBase.Columns("Mon9")
            Me.columnMon10 = MyBase.Columns("Mon10")
            Me.columnMon11 = MyBase.Columns("Mon11")
            Me.columnMon12 = MyBase.Columns("Mon12")
            Me.columnMon1 = MyBase.Columns("Mon1")
            Me.columnMon2 = MyBase.Columns("Mon2")
            Me.columnMon3 = MyBase.Columns("Mon3")
            Me.columnMon13 = MyBase.Columns("Mon13")
            Me.columnMon14 = MyBase.Columns("Mon14")
            Me.columnMon15 = MyBase.Columns("Mon15")
            Me.columnEntFlg = MyBase.Columns("EntFlg")
            Me.columnASSYR = MyBase.Columns("ASSYR")
            Me.columnBoldFlg = MyBase.Columns("BoldFlg")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTabid = New Global.System.Data.DataColumn("Tabid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabid)
            Me.columnColDesc = New Global.System.Data.DataColumn("ColDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColDesc)
            Me.columnMon4 = New Global.System.Data.DataColumn("Mon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon4)
            Me.columnMon5 = New Global.System.Data.DataColumn("Mon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon5)
            Me.columnMon6 = New Global.System.Data.DataColumn("Mon6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon6)
            Me.columnMon7 = New Global.System.Data.DataColumn("Mon7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon7)
            Me.columnMon8 = New Global.System.Data.DataColumn("Mon8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon8)
            Me.columnMon9 = New Global.System.Data.DataColumn("Mon9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon9)
            Me.columnMon10 = New Global.System.Data.DataColumn("Mon10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon10)
            Me.columnMon11 = New Global.System.Data.DataColumn("Mon11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon11)
            Me.columnMon12 = New Global.System.Data.DataColumn("Mon12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon12)
            Me.columnMon1 = New Global.System.Data.DataColumn("Mon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon1)
            Me.columnMon2 = New Global.System.Data.DataColumn("Mon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon2)
            Me.columnMon3 = New Global.System.Data.DataColumn("Mon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon3)
            Me.columnMon13 = New Global.System.Data.DataColumn("Mon13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon13)
            Me.columnMon14 = New Global.System.Data.DataColumn("Mon14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon14)
            Me.columnMon15 = New Global.System.Data.DataColumn("Mon15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMon15)
            Me.columnEntFlg = New Global.System.Data.DataColumn("EntFlg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntFlg)
            Me.columnASSYR = New Global.System.Data.DataColumn("ASSYR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSYR)
            Me.columnBoldFlg = New Global.System.Data.DataColumn("BoldFlg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoldFlg)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GlobalRepRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GlobalRepRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GlobalRepRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
