Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paiddetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTPay7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.CSTPay7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTPay7' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.CSTPay7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTPay8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.CSTPay8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTPay8' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.CSTPay8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTPay9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.CSTPay9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTPay9' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.CSTPay9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTPay10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.CSTPay10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTPay10' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.CSTPay10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTPay11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.CSTPay11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTPay11' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.CSTPay11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTPay12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.CSTPay12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTPay12' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.CSTPay12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lumpsum() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.LumpsumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lumpsum' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.LumpsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno13() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate13() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate13Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby13() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate13() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate13Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction13() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno13() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt13() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt13Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch13() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales13() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay13() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcredit13() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxcredit13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcredit13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxcredit13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettax13() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.nettax13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettax13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.nettax13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpaid13() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpaid13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpaid13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpaid13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stover13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.Stover13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stover13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.Stover13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptover13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.Ptover13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ptover13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.Ptover13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTtover13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.CSTtover13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTtover13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.CSTtover13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTPay13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.CSTPay13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTPay13' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.CSTPay13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetTyConv() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.RetTyConvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetTyConv' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.RetTyConvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConvMon() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.ConvMonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConvMon' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.ConvMonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRPNM() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.GRPNMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRPNM' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.GRPNMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablepaiddet.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tablepaiddet.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdealerNull() As Boolean
            Return Me.IsNull(Me.tablepaiddet.dealerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdealerNull()
            Me(Me.tablepaiddet.dealerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tablepaiddet.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tablepaiddet.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstinnoNull() As Boolean
            Return Me.IsNull(Me.tablepaiddet.tinnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettinnoNull()
            Me(Me.tablepaiddet.tinnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessno1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno1Null()
            Me(Me.tablepaiddet.assessno1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate1Null()
            Me(Me.tablepaiddet.assessdate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby1Null()
            Me(Me.tablepaiddet.submitedby1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate1Null()
            Me(Me.tablepaiddet.duedate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction1Null()
            Me(Me.tablepaiddet.juridiction1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno1Null()
            Me(Me.tablepaiddet.orderno1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt1Null()
            Me(Me.tablepaiddet.orderdt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch1Null()
            Me(Me.tablepaiddet.purch1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales1Null()
            Me(Me.tablepaiddet.sales1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay1Null()
            Me(Me.tablepaiddet.taxpay1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit1Null()
            Me(Me.tablepaiddet.taxcredit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax1Null()
            Me(Me.tablepaiddet.nettax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid1Null()
            Me(Me.tablepaiddet.taxpaid1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessno2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno2Null()
            Me(Me.tablepaiddet.assessno2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate2Null()
            Me(Me.tablepaiddet.assessdate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby2Null()
            Me(Me.tablepaiddet.submitedby2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate2Null()
            Me(Me.tablepaiddet.duedate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction2Null()
            Me(Me.tablepaiddet.juridiction2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno2Null()
            Me(Me.tablepaiddet.orderno2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt2Null()
            Me(Me.tablepaiddet.orderdt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch2Null()
            Me(Me.tablepaiddet.purch2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales2Null()
            Me(Me.tablepaiddet.sales2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay2Null()
            Me(Me.tablepaiddet.taxpay2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit2Null()
            Me(Me.tablepaiddet.taxcredit2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax2Null()
            Me(Me.tablepaiddet.nettax2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid2Null()
            Me(Me.tablepaiddet.taxpaid2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessno3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno3Null()
            Me(Me.tablepaiddet.assessno3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate3Null()
            Me(Me.tablepaiddet.assessdate3Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
