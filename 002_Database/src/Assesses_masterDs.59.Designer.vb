Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ret3BRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx13' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate14' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto14' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx14' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate15' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto15' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx15' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate21' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto21' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx21' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate22' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto22' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx22' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate23() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate23' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto23() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto23' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx23() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx23' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate24() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate24' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto24() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto24' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx24() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx24' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txrate25() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.txrate25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txrate25' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.txrate25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleto25() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.saleto25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleto25' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.saleto25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx25() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tx25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx25' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tx25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valgood6A() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valgood6AColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valgood6A' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valgood6AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.formCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formC' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.formCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valC' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formEI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.formEIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formEI' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.formEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valEI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valEIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valEI' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formEII() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.formEIIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formEII' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.formEIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valEII() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valEIIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valEII' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valEIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.formFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formF' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.formFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valF' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.formHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formH' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.formHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valH' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.formIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'formI' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.formIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.valIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valI' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.valIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cstamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.cstamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cstamt' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.cstamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interest() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.interestColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interest' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.interestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property penalty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.penaltyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'penalty' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.penaltyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.totalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lessamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.lessamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lessamt' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.lessamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tottxpay() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.tottxpayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tottxpay' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tottxpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettxpay() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.nettxpayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettxpay' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.nettxpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettxpaid() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.nettxpaidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettxpaid' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.nettxpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property netoutstd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.netoutstdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'netoutstd' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.netoutstdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chalno() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.chalnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chalno' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.chalnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chalamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableret3B.chalamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chalamt' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.chalamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property elgcertno() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.elgcertnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elgcertno' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.elgcertnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property issuedate1() As String
            Get
                Try 
                    Return CType(Me(Me.tableret3B.issuedate1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'issuedate1' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.issuedate1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
