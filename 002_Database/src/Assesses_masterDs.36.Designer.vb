Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class anxRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd3Null()
            Me(Me.tableanx.d3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi4Null() As Boolean
            Return Me.IsNull(Me.tableanx.i4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti4Null()
            Me(Me.tableanx.i4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd4Null() As Boolean
            Return Me.IsNull(Me.tableanx.d4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd4Null()
            Me(Me.tableanx.d4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi5Null() As Boolean
            Return Me.IsNull(Me.tableanx.i5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti5Null()
            Me(Me.tableanx.i5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd5Null() As Boolean
            Return Me.IsNull(Me.tableanx.d5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd5Null()
            Me(Me.tableanx.d5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi6Null() As Boolean
            Return Me.IsNull(Me.tableanx.i6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti6Null()
            Me(Me.tableanx.i6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd6Null() As Boolean
            Return Me.IsNull(Me.tableanx.d6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd6Null()
            Me(Me.tableanx.d6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi7Null() As Boolean
            Return Me.IsNull(Me.tableanx.i7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti7Null()
            Me(Me.tableanx.i7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd7Null() As Boolean
            Return Me.IsNull(Me.tableanx.d7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd7Null()
            Me(Me.tableanx.d7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi8Null() As Boolean
            Return Me.IsNull(Me.tableanx.i8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti8Null()
            Me(Me.tableanx.i8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd8Null() As Boolean
            Return Me.IsNull(Me.tableanx.d8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd8Null()
            Me(Me.tableanx.d8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi9Null() As Boolean
            Return Me.IsNull(Me.tableanx.i9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti9Null()
            Me(Me.tableanx.i9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd9Null() As Boolean
            Return Me.IsNull(Me.tableanx.d9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd9Null()
            Me(Me.tableanx.d9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi10Null() As Boolean
            Return Me.IsNull(Me.tableanx.i10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti10Null()
            Me(Me.tableanx.i10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd10Null() As Boolean
            Return Me.IsNull(Me.tableanx.d10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd10Null()
            Me(Me.tableanx.d10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi11Null() As Boolean
            Return Me.IsNull(Me.tableanx.i11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti11Null()
            Me(Me.tableanx.i11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd11Null() As Boolean
            Return Me.IsNull(Me.tableanx.d11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd11Null()
            Me(Me.tableanx.d11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTxNull() As Boolean
            Return Me.IsNull(Me.tableanx.STxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTxNull()
            Me(Me.tableanx.STxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTxNull() As Boolean
            Return Me.IsNull(Me.tableanx.PTxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTxNull()
            Me(Me.tableanx.PTxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSDetNull() As Boolean
            Return Me.IsNull(Me.tableanx.SDetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSDetNull()
            Me(Me.tableanx.SDetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDetNull() As Boolean
            Return Me.IsNull(Me.tableanx.PDetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDetNull()
            Me(Me.tableanx.PDetColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class anx3Row
        Inherits Global.System.Data.DataRow
        
        Private tableanx3 As anx3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableanx3 = CType(Me.Table,anx3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p1id() As String
            Get
                Try 
                    Return CType(Me(Me.tableanx3.p1idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1id' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.p1idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdat() As String
            Get
                Try 
                    Return CType(Me(Me.tableanx3.fromdatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdat' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.fromdatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.s1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's1' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.s1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.p1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.p1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.s2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's2' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.s2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.p2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.p2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.s3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's3' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.s3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.p3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p3' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.p3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.s4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's4' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.s4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.p4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p4' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.p4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.s5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's5' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.s5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.p5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p5' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.p5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intstate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.intstateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intstate' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.intstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property outstate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.outstateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outstate' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.outstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RRsales() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.RRsalesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RRsales' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.RRsalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pintstate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.pintstateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pintstate' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.pintstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property poutstate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.poutstateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'poutstate' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.poutstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RRpurch() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx3.RRpurchColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RRpurch' in table 'anx3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx3.RRpurchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp1idNull() As Boolean
            Return Me.IsNull(Me.tableanx3.p1idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp1idNull()
            Me(Me.tableanx3.p1idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfromdatNull() As Boolean
            Return Me.IsNull(Me.tableanx3.fromdatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfromdatNull()
            Me(Me.tableanx3.fromdatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss1Null() As Boolean
            Return Me.IsNull(Me.tableanx3.s1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets1Null()
            Me(Me.tableanx3.s1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp1Null() As Boolean
            Return Me.IsNull(Me.tableanx3.p1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp1Null()
            Me(Me.tableanx3.p1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss2Null() As Boolean
            Return Me.IsNull(Me.tableanx3.s2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets2Null()
            Me(Me.tableanx3.s2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp2Null() As Boolean
            Return Me.IsNull(Me.tableanx3.p2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp2Null()
            Me(Me.tableanx3.p2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss3Null() As Boolean
            Return Me.IsNull(Me.tableanx3.s3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets3Null()
            Me(Me.tableanx3.s3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp3Null() As Boolean
            Return Me.IsNull(Me.tableanx3.p3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp3Null()
            Me(Me.tableanx3.p3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss4Null() As Boolean
            Return Me.IsNull(Me.tableanx3.s4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets4Null()
            Me(Me.tableanx3.s4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp4Null() As Boolean
            Return Me.IsNull(Me.tableanx3.p4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp4Null()
            Me(Me.tableanx3.p4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss5Null() As Boolean
            Return Me.IsNull(Me.tableanx3.s5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets5Null()
            Me(Me.tableanx3.s5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp5Null() As Boolean
            Return Me.IsNull(Me.tableanx3.p5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp5Null()
            Me(Me.tableanx3.p5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintstateNull() As Boolean
            Return Me.IsNull(Me.tableanx3.intstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintstateNull()
            Me(Me.tableanx3.intstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoutstateNull() As Boolean
            Return Me.IsNull(Me.tableanx3.outstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoutstateNull()
            Me(Me.tableanx3.outstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRRsalesNull() As Boolean
            Return Me.IsNull(Me.tableanx3.RRsalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRRsalesNull()
            Me(Me.tableanx3.RRsalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspintstateNull() As Boolean
            Return Me.IsNull(Me.tableanx3.pintstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpintstateNull()
            Me(Me.tableanx3.pintstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspoutstateNull() As Boolean
            Return Me.IsNull(Me.tableanx3.poutstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpoutstateNull()
            Me(Me.tableanx3.poutstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRRpurchNull() As Boolean
            Return Me.IsNull(Me.tableanx3.RRpurchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRRpurchNull()
            Me(Me.tableanx3.RRpurchColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Assesses_masterRow
        Inherits Global.System.Data.DataRow
        
        Private tableAssesses_master As Assesses_masterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAssesses_master = CType(Me.Table,Assesses_masterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbfno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.rbfnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rbfno' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.rbfnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property building() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.buildingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'building' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.buildingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rsl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.rslColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rsl' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.rslColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alw() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.alwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alw' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.alwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property postoffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.postofficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'postoffice' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.postofficeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
