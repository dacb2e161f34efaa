Option Strict Off
Option Explicit On

Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FileDetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTabId As Global.System.Data.DataColumn
        
        Private columnAssId As Global.System.Data.DataColumn
        
        Private columneFileDt1 As Global.System.Data.DataColumn
        
        Private columneFileDt2 As Global.System.Data.DataColumn
        
        Private columneFileDt3 As Global.System.Data.DataColumn
        
        Private columneFileDt4 As Global.System.Data.DataColumn
        
        Private columneFileDt5 As Global.System.Data.DataColumn
        
        Private columneFileDt6 As Global.System.Data.DataColumn
        
        Private columneFileDt7 As Global.System.Data.DataColumn
        
        Private columneFileDt8 As Global.System.Data.DataColumn
        
        Private columneFileDt9 As Global.System.Data.DataColumn
        
        Private columneFileDt10 As Global.System.Data.DataColumn
        
        Private columneFileDt11 As Global.System.Data.DataColumn
        
        Private columneFileDt12 As Global.System.Data.DataColumn
        
        Private columneFileDt13 As Global.System.Data.DataColumn
        
        Private columnAdtDt As Global.System.Data.DataColumn
        
        Private columnAdtApl As Global.System.Data.DataColumn
        
        Private columneFileApl As Global.System.Data.DataColumn
        
        Private columneFileNo1 As Global.System.Data.DataColumn
        
        Private columneFileNo2 As Global.System.Data.DataColumn
        
        Private columneFileNo3 As Global.System.Data.DataColumn
        
        Private columneFileNo4 As Global.System.Data.DataColumn
        
        Private columneFileNo5 As Global.System.Data.DataColumn
        
        Private columneFileNo6 As Global.System.Data.DataColumn
        
        Private columneFileNo7 As Global.System.Data.DataColumn
        
        Private columneFileNo8 As Global.System.Data.DataColumn
        
        Private columneFileNo9 As Global.System.Data.DataColumn
        
        Private columneFileNo10 As Global.System.Data.DataColumn
        
        Private columneFileNo11 As Global.System.Data.DataColumn
        
        Private columneFileNo12 As Global.System.Data.DataColumn
        
        Private columneFileNo13 As Global.System.Data.DataColumn
        
        Private columneCstDt1 As Global.System.Data.DataColumn
        
        Private columneCstDt2 As Global.System.Data.DataColumn
        
        Private columneCstDt3 As Global.System.Data.DataColumn
        
        Private columneCstDt4 As Global.System.Data.DataColumn
        
        Private columneCstDt5 As Global.System.Data.DataColumn
        
        Private columneCstDt6 As Global.System.Data.DataColumn
        
        Private columneCstDt7 As Global.System.Data.DataColumn
        
        Private columneCstDt8 As Global.System.Data.DataColumn
        
        Private columneCstDt9 As Global.System.Data.DataColumn
        
        Private columneCstDt10 As Global.System.Data.DataColumn
        
        Private columneCstDt11 As Global.System.Data.DataColumn
        
        Private columneCstDt12 As Global.System.Data.DataColumn
        
        Private columneCstDt13 As Global.System.Data.DataColumn
        
        Private columneCstNo1 As Global.System.Data.DataColumn
        
        Private columneCstNo2 As Global.System.Data.DataColumn
        
        Private columneCstNo3 As Global.System.Data.DataColumn
        
        Private columneCstNo4 As Global.System.Data.DataColumn
        
        Private columneCstNo5 As Global.System.Data.DataColumn
        
        Private columneCstNo6 As Global.System.Data.DataColumn
        
        Private columneCstNo7 As Global.System.Data.DataColumn
        
        Private columneCstNo8 As Global.System.Data.DataColumn
        
        Private columneCstNo9 As Global.System.Data.DataColumn
        
        Private columneCstNo10 As Global.System.Data.DataColumn
        
        Private columneCstNo11 As Global.System.Data.DataColumn
        
        Private columneCstNo12 As Global.System.Data.DataColumn
        
        Private columneCstNo13 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FileDet"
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
        Public ReadOnly Property AssIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileDt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileDt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdtDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdtDt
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileNo13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileNo13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstDt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstDt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eCstNo13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneCstNo13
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FileDetRow
            Get
                Return CType(Me.Rows(index),FileDetRow)
            End Get
        End Property
        
        Public Event FileDetRowChanging As FileDetRowChangeEventHandler
        
        Public Event FileDetRowChanged As FileDetRowChangeEventHandler
        
        Public Event FileDetRowDeleting As FileDetRowChangeEventHandler
        
        Public Event FileDetRowDeleted As FileDetRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFileDetRow(ByVal row As FileDetRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFileDetRow( _
                    ByVal TabId As Integer,  _
                    ByVal AssId As Integer,  _
                    ByVal eFileDt1 As Date,  _
                    ByVal eFileDt2 As Date,  _
                    ByVal eFileDt3 As Date,  _
                    ByVal eFileDt4 As Date,  _
                    ByVal eFileDt5 As Date,  _
                    ByVal eFileDt6 As Date,  _
                    ByVal eFileDt7 As Date,  _
                    ByVal eFileDt8 As Date,  _
                    ByVal eFileDt9 As Date,  _
                    ByVal eFileDt10 As Date,  _
                    ByVal eFileDt11 As Date,  _
                    ByVal eFileDt12 As Date,  _
                    ByVal eFileDt13 As Date,  _
                    ByVal AdtDt As Date,  _
                    ByVal AdtApl As String,  _
                    ByVal eFileApl As String,  _
                    ByVal eFileNo1 As String,  _
                    ByVal eFileNo2 As String,  _
                    ByVal eFileNo3 As String,  _
                    ByVal eFileNo4 As String,  _
                    ByVal eFileNo5 As String,  _
                    ByVal eFileNo6 As String,  _
                    ByVal eFileNo7 As String,  _
                    ByVal eFileNo8 As String,  _
                    ByVal eFileNo9 As String,  _
                    ByVal eFileNo10 As String,  _
                    ByVal eFileNo11 As String,  _
                    ByVal eFileNo12 As String,  _
                    ByVal eFileNo13 As String,  _
                    ByVal eCstDt1 As Date,  _
                    ByVal eCstDt2 As Date,  _
                    ByVal eCstDt3 As Date,  _
                    ByVal eCstDt4 As Date,  _
                    ByVal eCstDt5 As Date,  _
                    ByVal eCstDt6 As Date,  _
                    ByVal eCstDt7 As Date,  _
                    ByVal eCstDt8 As Date,  _
                    ByVal eCstDt9 As Date,  _
                    ByVal eCstDt10 As Date,  _
                    ByVal eCstDt11 As Date,  _
                    ByVal eCstDt12 As Date,  _
                    ByVal eCstDt13 As Date,  _
                    ByVal eCstNo1 As String,  _
                    ByVal eCstNo2 As String,  _
                    ByVal eCstNo3 As String,  _
                    ByVal eCstNo4 As String,  _
                    ByVal eCstNo5 As String,  _
                    ByVal eCstNo6 As String,  _
                    ByVal eCstNo7 As String,  _
                    ByVal eCstNo8 As String,  _
                    ByVal eCstNo9 As String,  _
                    ByVal eCstNo10 As String,  _
                    ByVal eCstNo11 As String,  _
                    ByVal eCstNo12 As String,  _
                    ByVal eCstNo13 As String) As FileDetRow
            Dim rowFileDetRow As FileDetRow = CType(Me.NewRow,FileDetRow)
            Dim columnValuesArray() As Object = New Object() {TabId, AssId, eFileDt1, eFileDt2, eFileDt3, eFileDt4, eFileDt5, eFileDt6, eFileDt7, eFileDt8, eFileDt9, eFileDt10, eFileDt11, eFileDt12, eFileDt13, AdtDt, AdtApl, eFileApl, eFileNo1, eFileNo2, eFileNo3, eFileNo4, eFileNo5, eFileNo6, eFileNo7, eFileNo8, eFileNo9, eFileNo10, eFileNo11, eFileNo12, eFileNo13, eCstDt1, eCstDt2, eCstDt3, eCstDt4, eCstDt5, eCstDt6, eCstDt7, eCstDt8, eCstDt9, eCstDt10, eCstDt11, eCstDt12, eCstDt13, eCstNo1, eCstNo2, eCstNo3, eCstNo4, eCstNo5, eCstNo6, eCstNo7, eCstNo8, eCstNo9, eCstNo10, eCstNo11, eCstNo12, eCstNo13}
            rowFileDetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFileDetRow)
            Return rowFileDetRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FileDetDataTable = CType(MyBase.Clone,FileDetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FileDetDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTabId = MyBase.Columns("TabId")
            Me.columnAssId = MyBase.Columns("AssId")
            Me.columneFileDt1 = MyBase.Columns("eFileDt1")
            Me.columneFileDt2 = MyBase.Columns("eFileDt2")
            Me.columneFileDt3 = MyBase.Columns("eFileDt3")
            Me.columneFileDt4 = MyBase.Columns("eFileDt4")
            Me.columneFileDt5 = MyBase.Columns("eFileDt5")
            Me.columneFileDt6 = MyBase.Columns("eFileDt6")
            Me.columneFileDt7 = MyBase.Columns("eFileDt7")
            Me.columneFileDt8 = MyBase.Columns("eFileDt8")
            Me.columneFileDt9 = MyBase.Columns("eFileDt9")
            Me.columneFileDt10 = MyBase.Columns("eFileDt10")
            Me.columneFileDt11 = MyBase.Columns("eFileDt11")
            Me.columneFileDt12 = MyBase.Columns("eFileDt12")
            Me.columneFileDt13 = MyBase.Columns("eFileDt13")
            Me.columnAdtDt = MyBase.Columns("AdtDt")
            Me.columnAdtApl = MyBase.Columns("AdtApl")
            Me.columneFileApl = MyBase.Columns("eFileApl")
            Me.columneFileNo1 = MyBase.Columns("eFileNo1")
            Me.columneFileNo2 = MyBase.Columns("eFileNo2")
            Me.columneFileNo3 = MyBase.Columns("eFileNo3")
            Me.columneFileNo4 = MyBase.Columns("eFileNo4")
            Me.columneFileNo5 = MyBase.Columns("eFileNo5")
            Me.columneFileNo6 = MyBase.Columns("eFileNo6")
            Me.columneFileNo7 = MyBase.Columns("eFileNo7")
            Me.columneFileNo8 = MyBase.Columns("eFileNo8")
            Me.columneFileNo9 = MyBase.Columns("eFileNo9")
            Me.columneFileNo10 = MyBase.Columns("eFileNo10")
            Me.columneFileNo11 = MyBase.Columns("eFileNo11")
            Me.columneFileNo12 = MyBase.Columns("eFileNo12")
            Me.columneFileNo13 = MyBase.Columns("eFileNo13")
            Me.columneCstDt1 = MyBase.Columns("eCstDt1")
            Me.columneCstDt2 = MyBase.Columns("eCstDt2")
            Me.columneCstDt3 = MyBase.Columns("eCstDt3")
            Me.columneCstDt4 = MyBase.Columns("eCstDt4")
            Me.columneCstDt5 = MyBase.Columns("eCstDt5")
            Me.columneCstDt6 = MyBase.Columns("eCstDt6")
            Me.columneCstDt7 = MyBase.Columns("eCstDt7")
            Me.columneCstDt8 = MyBase.Columns("eCstDt8")
            Me.columneCstDt9 = MyBase.Columns("eCstDt9")
            Me.columneCstDt10 = MyBase.Columns("eCstDt10")
            Me.columneCstDt11 = MyBase.Columns("eCstDt11")
            Me.columneCstDt12 = MyBase.Columns("eCstDt12")
            Me.columneCstDt13 = MyBase.Columns("eCstDt13")
            Me.columneCstNo1 = MyBase.Columns("eCstNo1")
            Me.columneCstNo2 = MyBase.Columns("eCstNo2")
            Me.columneCstNo3 = MyBase.Columns("eCstNo3")
            Me.columneCstNo4 = MyBase.Columns("eCstNo4")
            Me.columneCstNo5 = MyBase.Columns("eCstNo5")
            Me.columneCstNo6 = MyBase.Columns("eCstNo6")
            Me.columneCstNo7 = MyBase.Columns("eCstNo7")
            Me.columneCstNo8 = MyBase.Columns("eCstNo8")
            Me.columneCstNo9 = MyBase.Columns("eCstNo9")
            Me.columneCstNo10 = MyBase.Columns("eCstNo10")
            Me.columneCstNo11 = MyBase.Columns("eCstNo11")
            Me.columneCstNo12 = MyBase.Columns("eCstNo12")
            Me.columneCstNo13 = MyBase.Columns("eCstNo13")
        End Sub
        
    End Class
    
End Class
