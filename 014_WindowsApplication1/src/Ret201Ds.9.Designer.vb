Option Strict Off
Option Explicit On

Partial Public Class Ret201Ds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class part1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets7Null()
            Me(Me.tablepart1.s7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp7Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp7Null()
            Me(Me.tablepart1.p7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss8Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets8Null()
            Me(Me.tablepart1.s8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp8Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp8Null()
            Me(Me.tablepart1.p8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss9Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets9Null()
            Me(Me.tablepart1.s9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp9Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp9Null()
            Me(Me.tablepart1.p9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss10Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets10Null()
            Me(Me.tablepart1.s10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp10Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp10Null()
            Me(Me.tablepart1.p10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss11Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets11Null()
            Me(Me.tablepart1.s11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp11Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp11Null()
            Me(Me.tablepart1.p11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss12Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets12Null()
            Me(Me.tablepart1.s12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp12Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp12Null()
            Me(Me.tablepart1.p12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss42Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets42Null()
            Me(Me.tablepart1.s42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp42Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp42Null()
            Me(Me.tablepart1.p42Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class part2Row
        Inherits Global.System.Data.DataRow
        
        Private tablepart2 As part2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepart2 = CType(Me.Table,part2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart2.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p1id() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart2.p1idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1id' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.p1idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdat() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart2.fromdatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdat' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.fromdatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property todat() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart2.todatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'todat' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.todatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.to1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to1' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx1' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tx1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tot1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot1' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tot1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.to2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to2' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx2' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tx2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tot2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot2' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tot2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.to3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to3' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx3' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tx3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tot3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot3' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tot3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.to4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to4' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx4' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tx4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tot4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot4' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tot4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.to5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to5' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx5' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tx5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tot5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot5' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tot5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.to6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to6' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx6' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tx6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tot6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot6' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tot6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.to7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to7' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx7' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tx7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tot7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot7' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tot7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.to8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to8' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx8' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tx8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tot8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot8' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tot8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rateother() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.rateotherColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rateother' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.rateotherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ratecst1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.ratecst1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ratecst1' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.ratecst1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ratecst2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.ratecst2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ratecst2' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.ratecst2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optn() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart2.optnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optn' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.optnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablepart2.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tablepart2.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp1idNull() As Boolean
            Return Me.IsNull(Me.tablepart2.p1idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp1idNull()
            Me(Me.tablepart2.p1idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfromdatNull() As Boolean
            Return Me.IsNull(Me.tablepart2.fromdatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfromdatNull()
            Me(Me.tablepart2.fromdatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstodatNull() As Boolean
            Return Me.IsNull(Me.tablepart2.todatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettodatNull()
            Me(Me.tablepart2.todatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto1Null() As Boolean
            Return Me.IsNull(Me.tablepart2.to1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto1Null()
            Me(Me.tablepart2.to1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx1Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tx1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx1Null()
            Me(Me.tablepart2.tx1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istot1Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tot1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settot1Null()
            Me(Me.tablepart2.tot1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto2Null() As Boolean
            Return Me.IsNull(Me.tablepart2.to2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto2Null()
            Me(Me.tablepart2.to2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx2Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tx2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx2Null()
            Me(Me.tablepart2.tx2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istot2Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tot2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settot2Null()
            Me(Me.tablepart2.tot2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto3Null() As Boolean
            Return Me.IsNull(Me.tablepart2.to3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto3Null()
            Me(Me.tablepart2.to3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx3Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tx3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx3Null()
            Me(Me.tablepart2.tx3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istot3Null() As Boolean
            Return Me.IsNull(Me.tablepart2.tot3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settot3Null()
            Me(Me.tablepart2.tot3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto4Null() As Boolean
            Return Me.IsNull(Me.tablepart2.to4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto4Null()
            Me(Me.tablepart2.to4Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
