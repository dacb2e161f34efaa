Option Strict Off
Option Explicit On

Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paiddetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby9() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate9() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction9() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno9() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt9() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcredit9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxcredit9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcredit9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxcredit9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettax9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.nettax9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettax9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.nettax9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpaid9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpaid9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpaid9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpaid9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno10() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate10() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby10() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate10() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction10() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno10() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt10() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcredit10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxcredit10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcredit10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxcredit10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettax10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.nettax10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettax10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.nettax10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpaid10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpaid10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpaid10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpaid10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno11() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate11() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate11Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby11() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate11() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate11Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction11() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno11() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt11() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt11Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcredit11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxcredit11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcredit11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxcredit11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettax11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.nettax11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettax11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.nettax11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpaid11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpaid11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpaid11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpaid11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno12() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno12' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate12() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate12Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate12' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby12() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby12' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate12() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate12Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate12' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction12() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction12' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno12() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno12' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt12() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt12Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt12' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch12' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales12' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay12' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay12Column) = value
            End Set
        End Property
        
    End Class
    
End Class
