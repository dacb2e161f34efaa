Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paiddetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcredit5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxcredit5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcredit5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxcredit5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettax5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.nettax5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettax5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.nettax5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpaid5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpaid5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpaid5' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpaid5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno6() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate6() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby6() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate6() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction6() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno6() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt6() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcredit6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxcredit6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcredit6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxcredit6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettax6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.nettax6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettax6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.nettax6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpaid6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpaid6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpaid6' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpaid6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno7() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate7() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby7() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate7() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction7() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno7() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt7() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcredit7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxcredit7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcredit7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxcredit7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettax7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.nettax7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettax7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.nettax7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpaid7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpaid7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpaid7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpaid7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno8() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate8() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby8() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate8() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction8() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno8() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt8() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcredit8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxcredit8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcredit8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxcredit8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettax8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.nettax8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettax8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.nettax8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpaid8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpaid8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpaid8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpaid8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno9() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate9() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
