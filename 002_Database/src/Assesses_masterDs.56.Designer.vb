Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet

    Partial Public Class ret212Row
        Inherits Global.System.Data.DataRow

        Private tableret212 As ret212DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimot1c() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimot1cColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimot1c' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.avimot1cColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispd1c() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispd1cColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispd1c' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hispd1cColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermot1c() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermot1cColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermot1c' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.othermot1cColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimot1d() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimot1dColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimot1d' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.avimot1dColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispd1d() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispd1dColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispd1d' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hispd1dColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermot1d() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermot1dColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermot1d' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.othermot1dColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimot1e() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimot1eColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimot1e' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.avimot1eColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispd1e() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispd1eColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispd1e' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hispd1eColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermot1e() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermot1eColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermot1e' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.othermot1eColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimottot1() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimottot1Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimottot1' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.avimottot1Column) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispdtot1() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispdtot1Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispdtot1' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hispdtot1Column) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermottot1() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermottot1Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermottot1' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.othermottot1Column) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimot2a() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimot2aColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimot2a' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.avimot2aColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispd2a() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispd2aColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispd2a' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hispd2aColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermot2a() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermot2aColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermot2a' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.othermot2aColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimot2b() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimot2bColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimot2b' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.avimot2bColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispd2b() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispd2bColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispd2b' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hispd2bColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermot2b() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermot2bColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermot2b' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.othermot2bColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimot2c() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimot2cColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimot2c' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.avimot2cColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispd2c() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispd2cColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispd2c' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hispd2cColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermot2c() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermot2cColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermot2c' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.othermot2cColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimot2d() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimot2dColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimot2d' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.avimot2dColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispd2d() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispd2dColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispd2d' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hispd2dColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermot2d() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermot2dColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermot2d' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.othermot2dColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimot2e() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimot2eColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimot2e' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.avimot2eColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispd2e() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispd2eColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispd2e' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hispd2eColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermot2e() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermot2eColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermot2e' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.othermot2eColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimottot2() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimottot2Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimottot2' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.avimottot2Column) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispdtot2() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispdtot2Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispdtot2' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hispdtot2Column) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermottot2() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermottot2Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermottot2' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.othermottot2Column) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispdqnty() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispdqntyColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispdqnty' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hispdqntyColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispdval() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispdvalColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispdval' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hispdvalColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vaporqnty() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.vaporqntyColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vaporqnty' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.vaporqntyColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vaporval() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.vaporvalColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vaporval' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.vaporvalColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimotqnty() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimotqntyColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimotqnty' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.avimotqntyColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimotval() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimotvalColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimotval' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.avimotvalColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermotqnty() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermotqntyColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermotqnty' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.othermotqntyColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermotval() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermotvalColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermotval' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.othermotvalColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property totsale() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.totsaleColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totsale' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.totsaleColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dedqnty() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.dedqntyColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dedqnty' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.dedqntyColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property total() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.totalColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.totalColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property blnc() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.blncColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blnc' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.blncColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tottx() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.tottxColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tottx' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.tottxColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tottxpay() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.tottxpayColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tottxpay' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.tottxpayColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hspdqty() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hspdqtyColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hspdqty' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hspdqtyColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hspdrate() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hspdrateColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hspdrate' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hspdrateColumn) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hspdtx() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hspdtxColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hspdtx' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Double)
                Me(Me.tableret212.hspdtxColumn) = Value
            End Set
        End Property
    End Class

End Class
