Option Strict Off
Option Explicit On

Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paiddetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpaid1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpaid1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpaid1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpaid1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate2() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate2() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt2() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcredit2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxcredit2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcredit2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxcredit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettax2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.nettax2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettax2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.nettax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpaid2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpaid2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpaid2' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpaid2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate3() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate3() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt3() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcredit3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxcredit3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcredit3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxcredit3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettax3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.nettax3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettax3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.nettax3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpaid3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpaid3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpaid3' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpaid3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate4() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate4() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt4() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcredit4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxcredit4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcredit4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxcredit4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettax4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.nettax4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettax4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.nettax4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpaid4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpaid4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpaid4' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpaid4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno5() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate5() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby5() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate5() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction5() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno5() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt5() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt5Column) = value
            End Set
        End Property
        
    End Class
    
End Class
