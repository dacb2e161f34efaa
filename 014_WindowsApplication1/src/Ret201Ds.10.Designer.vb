Option Strict Off
Option Explicit On

Partial Public Class Ret201Ds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class part2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx4Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tx4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx4Null()
            Me(Me.tablepart2.tx4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istot4Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tot4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settot4Null()
            Me(Me.tablepart2.tot4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto5Null() As Boolean
            Return Me.IsNull(Me.tablepart2.to5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto5Null()
            Me(Me.tablepart2.to5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx5Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tx5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx5Null()
            Me(Me.tablepart2.tx5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istot5Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tot5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settot5Null()
            Me(Me.tablepart2.tot5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto6Null() As Boolean
            Return Me.IsNull(Me.tablepart2.to6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto6Null()
            Me(Me.tablepart2.to6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx6Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tx6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx6Null()
            Me(Me.tablepart2.tx6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istot6Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tot6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settot6Null()
            Me(Me.tablepart2.tot6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto7Null() As Boolean
            Return Me.IsNull(Me.tablepart2.to7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto7Null()
            Me(Me.tablepart2.to7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx7Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tx7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx7Null()
            Me(Me.tablepart2.tx7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istot7Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tot7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settot7Null()
            Me(Me.tablepart2.tot7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto8Null() As Boolean
            Return Me.IsNull(Me.tablepart2.to8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto8Null()
            Me(Me.tablepart2.to8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx8Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tx8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx8Null()
            Me(Me.tablepart2.tx8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istot8Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tot8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settot8Null()
            Me(Me.tablepart2.tot8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrateotherNull() As Boolean
            Return Me.IsNull(Me.tablepart2.rateotherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrateotherNull()
            Me(Me.tablepart2.rateotherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isratecst1Null() As Boolean
            Return Me.IsNull(Me.tablepart2.ratecst1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setratecst1Null()
            Me(Me.tablepart2.ratecst1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isratecst2Null() As Boolean
            Return Me.IsNull(Me.tablepart2.ratecst2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setratecst2Null()
            Me(Me.tablepart2.ratecst2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptnNull() As Boolean
            Return Me.IsNull(Me.tablepart2.optnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptnNull()
            Me(Me.tablepart2.optnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class part3Row
        Inherits Global.System.Data.DataRow
        
        Private tablepart3 As part3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepart3 = CType(Me.Table,part3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart3.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p1id() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart3.p1idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1id' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.p1idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property capgood() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.capgoodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'capgood' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.capgoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxgood1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.taxgood1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxgood1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.taxgood1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxgood2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.taxgood2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxgood2' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.taxgood2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totgood() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.totgoodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totgood' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.totgoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to71() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to71Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to71' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to71Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to74() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to74Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to74' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to74Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to712() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to712Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to712' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to712Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toother7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.toother7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toother7' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.toother7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to81() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to81Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to81' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to81Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to84() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to84Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to84' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to84Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to812() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to812Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to812' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to812Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toother8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.toother8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toother8' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.toother8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx781() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.tx781Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx781' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.tx781Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx784() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.tx784Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx784' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.tx784Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx7812() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.tx7812Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx7812' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.tx7812Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txother78() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.txother78Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txother78' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.txother78Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to91() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to91Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to91' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to91Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to94() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to94Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to94' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to94Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to912() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to912Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to912' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to912Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toother9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.toother9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toother9' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.toother9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx91() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.tx91Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx91' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.tx91Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx94() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.tx94Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx94' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.tx94Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx912() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.tx912Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx912' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.tx912Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txother9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.txother9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txother9' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.txother9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purval() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.purvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purval' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.purvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purtx() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.purtxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purtx' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.purtxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sub1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.sub1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sub1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.sub1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sub2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.sub2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sub2' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.sub2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gtotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.gtotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gtotal' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.gtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdat() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart3.fromdatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdat' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.fromdatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property todat() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart3.todatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'todat' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.todatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property othrate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.othrateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othrate' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.othrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optn() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart3.optnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optn' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.optnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablepart3.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tablepart3.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp1idNull() As Boolean
            Return Me.IsNull(Me.tablepart3.p1idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp1idNull()
            Me(Me.tablepart3.p1idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscapgoodNull() As Boolean
            Return Me.IsNull(Me.tablepart3.capgoodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcapgoodNull()
            Me(Me.tablepart3.capgoodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxgood1Null() As Boolean
            Return Me.IsNull(Me.tablepart3.taxgood1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxgood1Null()
            Me(Me.tablepart3.taxgood1Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
