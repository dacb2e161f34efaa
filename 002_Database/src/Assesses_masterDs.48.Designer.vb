Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class part2Row
        Inherits Global.System.Data.DataRow
        
        Private tablepart2 As part2DataTable
        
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
        Public Property yn() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart2.ynColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yn' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.ynColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditMode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart2.EditModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditMode' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.EditModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAddTx1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.SAddTx1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAddTx1' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.SAddTx1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAddTx4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.SAddTx4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAddTx4' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.SAddTx4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAddTx12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.SAddTx12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAddTx12' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.SAddTx12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAddTxOth() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.SAddTxOthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAddTxOth' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.SAddTxOthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAddTxTot() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.SAddTxTotColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAddTxTot' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.SAddTxTotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAddRt1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.SAddRt1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAddRt1' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.SAddRt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAddRt4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.SAddRt4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAddRt4' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.SAddRt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAddRt12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.SAddRt12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAddRt12' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.SAddRt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAddRtOth() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.SAddRtOthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAddRtOth' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.SAddRtOthColumn) = value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsynNull() As Boolean
            Return Me.IsNull(Me.tablepart2.ynColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetynNull()
            Me(Me.tablepart2.ynColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditModeNull() As Boolean
            Return Me.IsNull(Me.tablepart2.EditModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditModeNull()
            Me(Me.tablepart2.EditModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAddTx1Null() As Boolean
            Return Me.IsNull(Me.tablepart2.SAddTx1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAddTx1Null()
            Me(Me.tablepart2.SAddTx1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAddTx4Null() As Boolean
            Return Me.IsNull(Me.tablepart2.SAddTx4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAddTx4Null()
            Me(Me.tablepart2.SAddTx4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAddTx12Null() As Boolean
            Return Me.IsNull(Me.tablepart2.SAddTx12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAddTx12Null()
            Me(Me.tablepart2.SAddTx12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAddTxOthNull() As Boolean
            Return Me.IsNull(Me.tablepart2.SAddTxOthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAddTxOthNull()
            Me(Me.tablepart2.SAddTxOthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAddTxTotNull() As Boolean
            Return Me.IsNull(Me.tablepart2.SAddTxTotColumn)
        End Function
        
    End Class
    
End Class
