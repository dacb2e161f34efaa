Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ret212Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetothermotqntyNull()
            Me(Me.tableret212.othermotqntyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsothermotvalNull() As Boolean
            Return Me.IsNull(Me.tableret212.othermotvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetothermotvalNull()
            Me(Me.tableret212.othermotvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotsaleNull() As Boolean
            Return Me.IsNull(Me.tableret212.totsaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotsaleNull()
            Me(Me.tableret212.totsaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedqntyNull() As Boolean
            Return Me.IsNull(Me.tableret212.dedqntyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedqntyNull()
            Me(Me.tableret212.dedqntyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableret212.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tableret212.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsblncNull() As Boolean
            Return Me.IsNull(Me.tableret212.blncColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetblncNull()
            Me(Me.tableret212.blncColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstottxNull() As Boolean
            Return Me.IsNull(Me.tableret212.tottxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettottxNull()
            Me(Me.tableret212.tottxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstottxpayNull() As Boolean
            Return Me.IsNull(Me.tableret212.tottxpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettottxpayNull()
            Me(Me.tableret212.tottxpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshspdqtyNull() As Boolean
            Return Me.IsNull(Me.tableret212.hspdqtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethspdqtyNull()
            Me(Me.tableret212.hspdqtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshspdrateNull() As Boolean
            Return Me.IsNull(Me.tableret212.hspdrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethspdrateNull()
            Me(Me.tableret212.hspdrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshspdtxNull() As Boolean
            Return Me.IsNull(Me.tableret212.hspdtxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethspdtxNull()
            Me(Me.tableret212.hspdtxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvapqtyNull() As Boolean
            Return Me.IsNull(Me.tableret212.vapqtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvapqtyNull()
            Me(Me.tableret212.vapqtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvaprateNull() As Boolean
            Return Me.IsNull(Me.tableret212.vaprateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvaprateNull()
            Me(Me.tableret212.vaprateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvaptxNull() As Boolean
            Return Me.IsNull(Me.tableret212.vaptxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvaptxNull()
            Me(Me.tableret212.vaptxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavmotqtyNull() As Boolean
            Return Me.IsNull(Me.tableret212.avmotqtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavmotqtyNull()
            Me(Me.tableret212.avmotqtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavmotrateNull() As Boolean
            Return Me.IsNull(Me.tableret212.avmotrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavmotrateNull()
            Me(Me.tableret212.avmotrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavmottxNull() As Boolean
            Return Me.IsNull(Me.tableret212.avmottxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavmottxNull()
            Me(Me.tableret212.avmottxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsothmotqtyNull() As Boolean
            Return Me.IsNull(Me.tableret212.othmotqtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetothmotqtyNull()
            Me(Me.tableret212.othmotqtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsothmotrateNull() As Boolean
            Return Me.IsNull(Me.tableret212.othmotrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetothmotrateNull()
            Me(Me.tableret212.othmotrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsothmottxNull() As Boolean
            Return Me.IsNull(Me.tableret212.othmottxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetothmottxNull()
            Me(Me.tableret212.othmottxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamttaxNull() As Boolean
            Return Me.IsNull(Me.tableret212.amttaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamttaxNull()
            Me(Me.tableret212.amttaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotaltaxNull() As Boolean
            Return Me.IsNull(Me.tableret212.totaltaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotaltaxNull()
            Me(Me.tableret212.totaltaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamttaxpaidNull() As Boolean
            Return Me.IsNull(Me.tableret212.amttaxpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamttaxpaidNull()
            Me(Me.tableret212.amttaxpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschalnoNull() As Boolean
            Return Me.IsNull(Me.tableret212.chalnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchalnoNull()
            Me(Me.tableret212.chalnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschaldateNull() As Boolean
            Return Me.IsNull(Me.tableret212.chaldateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchaldateNull()
            Me(Me.tableret212.chaldateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfdateNull() As Boolean
            Return Me.IsNull(Me.tableret212.fdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfdateNull()
            Me(Me.tableret212.fdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdateNull() As Boolean
            Return Me.IsNull(Me.tableret212.tdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdateNull()
            Me(Me.tableret212.tdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isret212idNull() As Boolean
            Return Me.IsNull(Me.tableret212.ret212idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setret212idNull()
            Me(Me.tableret212.ret212idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval1Null() As Boolean
            Return Me.IsNull(Me.tableret212.val1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval1Null()
            Me(Me.tableret212.val1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval2Null() As Boolean
            Return Me.IsNull(Me.tableret212.val2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval2Null()
            Me(Me.tableret212.val2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval3Null() As Boolean
            Return Me.IsNull(Me.tableret212.val3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval3Null()
            Me(Me.tableret212.val3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval4Null() As Boolean
            Return Me.IsNull(Me.tableret212.val4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval4Null()
            Me(Me.tableret212.val4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ret3BRow
        Inherits Global.System.Data.DataRow
        
        Private tableret3B As ret3BDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableret3B = CType(Me.Table,ret3BDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.AssessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assessesid' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.AssessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grstosales() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.grstosalesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grstosales' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.grstosalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lessa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lessaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lessa' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lessaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lessb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lessbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lessb' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lessbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lessc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lesscColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lessc' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lesscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lessd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lessdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lessd' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lessdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lesse() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lesseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lesse' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lesseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lessf() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lessfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lessf' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lessfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lesstotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lesstotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lesstotal' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lesstotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property balance12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.balance12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'balance12' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.balance12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deda() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.dedaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deda' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.dedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dedb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.dedbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dedb' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.dedbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dedc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.dedcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dedc' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.dedcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dedd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.deddColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dedd' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.deddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dede() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.dedeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dede' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.dedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dedf() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.dedfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dedf' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.dedfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dedtotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.dedtotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dedtotal' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.dedtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property balance34() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.balance34Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'balance34' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.balance34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ded8A() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.ded8AColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ded8A' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.ded8AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettxinstate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.nettxinstateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettxinstate' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.nettxinstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate11' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto11' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx11' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate12' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto12' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx12' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate13' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto13' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto13Column) = value
            End Set
        End Property
        
    End Class
    
End Class
