Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ret212Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vapqty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.vapqtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vapqty' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.vapqtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vaprate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.vaprateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vaprate' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.vaprateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vaptx() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.vaptxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vaptx' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.vaptxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avmotqty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.avmotqtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avmotqty' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.avmotqtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avmotrate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.avmotrateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avmotrate' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.avmotrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avmottx() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.avmottxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avmottx' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.avmottxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property othmotqty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.othmotqtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othmotqty' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.othmotqtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property othmotrate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.othmotrateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othmotrate' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.othmotrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property othmottx() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.othmottxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othmottx' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.othmottxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amttax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.amttaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amttax' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.amttaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totaltax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.totaltaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totaltax' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.totaltaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amttaxpaid() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.amttaxpaidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amttaxpaid' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.amttaxpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chalno() As String
            Get
                Try 
                    Return CType(Me(Me.tableret212.chalnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chalno' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.chalnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chaldate() As String
            Get
                Try 
                    Return CType(Me(Me.tableret212.chaldateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chaldate' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.chaldateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableret212.fdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fdate' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.fdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableret212.tdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdate' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.tdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ret212id() As String
            Get
                Try 
                    Return CType(Me(Me.tableret212.ret212idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ret212id' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.ret212idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.val1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val1' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.val1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.val2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val2' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.val2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.val3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val3' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.val3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret212.val4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val4' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret212.val4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssessesidNull() As Boolean
            Return Me.IsNull(Me.tableret212.AssessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssessesidNull()
            Me(Me.tableret212.AssessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isavimot1aNull() As Boolean
            Return Me.IsNull(Me.tableret212.avimot1aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setavimot1aNull()
            Me(Me.tableret212.avimot1aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishispd1aNull() As Boolean
            Return Me.IsNull(Me.tableret212.hispd1aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethispd1aNull()
            Me(Me.tableret212.hispd1aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isothermot1aNull() As Boolean
            Return Me.IsNull(Me.tableret212.othermot1aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setothermot1aNull()
            Me(Me.tableret212.othermot1aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isavimot1bNull() As Boolean
            Return Me.IsNull(Me.tableret212.avimot1bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setavimot1bNull()
            Me(Me.tableret212.avimot1bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishispd1bNull() As Boolean
            Return Me.IsNull(Me.tableret212.hispd1bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethispd1bNull()
            Me(Me.tableret212.hispd1bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isothermot1bNull() As Boolean
            Return Me.IsNull(Me.tableret212.othermot1bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setothermot1bNull()
            Me(Me.tableret212.othermot1bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isavimot1cNull() As Boolean
            Return Me.IsNull(Me.tableret212.avimot1cColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setavimot1cNull()
            Me(Me.tableret212.avimot1cColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishispd1cNull() As Boolean
            Return Me.IsNull(Me.tableret212.hispd1cColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethispd1cNull()
            Me(Me.tableret212.hispd1cColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isothermot1cNull() As Boolean
            Return Me.IsNull(Me.tableret212.othermot1cColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setothermot1cNull()
            Me(Me.tableret212.othermot1cColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isavimot1dNull() As Boolean
            Return Me.IsNull(Me.tableret212.avimot1dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setavimot1dNull()
            Me(Me.tableret212.avimot1dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishispd1dNull() As Boolean
            Return Me.IsNull(Me.tableret212.hispd1dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethispd1dNull()
            Me(Me.tableret212.hispd1dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isothermot1dNull() As Boolean
            Return Me.IsNull(Me.tableret212.othermot1dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setothermot1dNull()
            Me(Me.tableret212.othermot1dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isavimot1eNull() As Boolean
            Return Me.IsNull(Me.tableret212.avimot1eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setavimot1eNull()
            Me(Me.tableret212.avimot1eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishispd1eNull() As Boolean
            Return Me.IsNull(Me.tableret212.hispd1eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethispd1eNull()
            Me(Me.tableret212.hispd1eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isothermot1eNull() As Boolean
            Return Me.IsNull(Me.tableret212.othermot1eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setothermot1eNull()
            Me(Me.tableret212.othermot1eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isavimottot1Null() As Boolean
            Return Me.IsNull(Me.tableret212.avimottot1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setavimottot1Null()
            Me(Me.tableret212.avimottot1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishispdtot1Null() As Boolean
            Return Me.IsNull(Me.tableret212.hispdtot1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethispdtot1Null()
            Me(Me.tableret212.hispdtot1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isothermottot1Null() As Boolean
            Return Me.IsNull(Me.tableret212.othermottot1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setothermottot1Null()
            Me(Me.tableret212.othermottot1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isavimot2aNull() As Boolean
            Return Me.IsNull(Me.tableret212.avimot2aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setavimot2aNull()
            Me(Me.tableret212.avimot2aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishispd2aNull() As Boolean
            Return Me.IsNull(Me.tableret212.hispd2aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethispd2aNull()
            Me(Me.tableret212.hispd2aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isothermot2aNull() As Boolean
            Return Me.IsNull(Me.tableret212.othermot2aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setothermot2aNull()
            Me(Me.tableret212.othermot2aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isavimot2bNull() As Boolean
            Return Me.IsNull(Me.tableret212.avimot2bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setavimot2bNull()
            Me(Me.tableret212.avimot2bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishispd2bNull() As Boolean
            Return Me.IsNull(Me.tableret212.hispd2bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethispd2bNull()
            Me(Me.tableret212.hispd2bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isothermot2bNull() As Boolean
            Return Me.IsNull(Me.tableret212.othermot2bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setothermot2bNull()
            Me(Me.tableret212.othermot2bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isavimot2cNull() As Boolean
            Return Me.IsNull(Me.tableret212.avimot2cColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setavimot2cNull()
            Me(Me.tableret212.avimot2cColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishispd2cNull() As Boolean
            Return Me.IsNull(Me.tableret212.hispd2cColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethispd2cNull()
            Me(Me.tableret212.hispd2cColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isothermot2cNull() As Boolean
            Return Me.IsNull(Me.tableret212.othermot2cColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setothermot2cNull()
            Me(Me.tableret212.othermot2cColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isavimot2dNull() As Boolean
            Return Me.IsNull(Me.tableret212.avimot2dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setavimot2dNull()
            Me(Me.tableret212.avimot2dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishispd2dNull() As Boolean
            Return Me.IsNull(Me.tableret212.hispd2dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethispd2dNull()
            Me(Me.tableret212.hispd2dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isothermot2dNull() As Boolean
            Return Me.IsNull(Me.tableret212.othermot2dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setothermot2dNull()
            Me(Me.tableret212.othermot2dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isavimot2eNull() As Boolean
            Return Me.IsNull(Me.tableret212.avimot2eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setavimot2eNull()
            Me(Me.tableret212.avimot2eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishispd2eNull() As Boolean
            Return Me.IsNull(Me.tableret212.hispd2eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethispd2eNull()
            Me(Me.tableret212.hispd2eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isothermot2eNull() As Boolean
            Return Me.IsNull(Me.tableret212.othermot2eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setothermot2eNull()
            Me(Me.tableret212.othermot2eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isavimottot2Null() As Boolean
            Return Me.IsNull(Me.tableret212.avimottot2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setavimottot2Null()
            Me(Me.tableret212.avimottot2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishispdtot2Null() As Boolean
            Return Me.IsNull(Me.tableret212.hispdtot2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethispdtot2Null()
            Me(Me.tableret212.hispdtot2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isothermottot2Null() As Boolean
            Return Me.IsNull(Me.tableret212.othermottot2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setothermottot2Null()
            Me(Me.tableret212.othermottot2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshispdqntyNull() As Boolean
            Return Me.IsNull(Me.tableret212.hispdqntyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethispdqntyNull()
            Me(Me.tableret212.hispdqntyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshispdvalNull() As Boolean
            Return Me.IsNull(Me.tableret212.hispdvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethispdvalNull()
            Me(Me.tableret212.hispdvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvaporqntyNull() As Boolean
            Return Me.IsNull(Me.tableret212.vaporqntyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvaporqntyNull()
            Me(Me.tableret212.vaporqntyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvaporvalNull() As Boolean
            Return Me.IsNull(Me.tableret212.vaporvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvaporvalNull()
            Me(Me.tableret212.vaporvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavimotqntyNull() As Boolean
            Return Me.IsNull(Me.tableret212.avimotqntyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavimotqntyNull()
            Me(Me.tableret212.avimotqntyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavimotvalNull() As Boolean
            Return Me.IsNull(Me.tableret212.avimotvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavimotvalNull()
            Me(Me.tableret212.avimotvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsothermotqntyNull() As Boolean
            Return Me.IsNull(Me.tableret212.othermotqntyColumn)
        End Function
        
    End Class
    
End Class
