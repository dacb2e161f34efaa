Option Strict Off
Option Explicit On

Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paiddetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover11Null()
            Me(Me.tablepaiddet.Ptover11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover12Null()
            Me(Me.tablepaiddet.Ptover12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover1Null()
            Me(Me.tablepaiddet.CSTtover1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover2Null()
            Me(Me.tablepaiddet.CSTtover2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover3Null()
            Me(Me.tablepaiddet.CSTtover3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover4Null()
            Me(Me.tablepaiddet.CSTtover4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover5Null()
            Me(Me.tablepaiddet.CSTtover5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover6Null()
            Me(Me.tablepaiddet.CSTtover6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover7Null()
            Me(Me.tablepaiddet.CSTtover7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover8Null()
            Me(Me.tablepaiddet.CSTtover8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover9Null()
            Me(Me.tablepaiddet.CSTtover9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover10Null()
            Me(Me.tablepaiddet.CSTtover10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover11Null()
            Me(Me.tablepaiddet.CSTtover11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover12Null()
            Me(Me.tablepaiddet.CSTtover12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay1Null()
            Me(Me.tablepaiddet.CSTPay1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay2Null()
            Me(Me.tablepaiddet.CSTPay2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay3Null()
            Me(Me.tablepaiddet.CSTPay3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay4Null()
            Me(Me.tablepaiddet.CSTPay4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay5Null()
            Me(Me.tablepaiddet.CSTPay5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay6Null()
            Me(Me.tablepaiddet.CSTPay6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay7Null()
            Me(Me.tablepaiddet.CSTPay7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay8Null()
            Me(Me.tablepaiddet.CSTPay8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay9Null()
            Me(Me.tablepaiddet.CSTPay9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay10Null()
            Me(Me.tablepaiddet.CSTPay10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay11Null()
            Me(Me.tablepaiddet.CSTPay11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay12Null()
            Me(Me.tablepaiddet.CSTPay12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLumpsumNull() As Boolean
            Return Me.IsNull(Me.tablepaiddet.LumpsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLumpsumNull()
            Me(Me.tablepaiddet.LumpsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessno13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno13Null()
            Me(Me.tablepaiddet.assessno13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate13Null()
            Me(Me.tablepaiddet.assessdate13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby13Null()
            Me(Me.tablepaiddet.submitedby13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate13Null()
            Me(Me.tablepaiddet.duedate13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction13Null()
            Me(Me.tablepaiddet.juridiction13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno13Null()
            Me(Me.tablepaiddet.orderno13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt13Null()
            Me(Me.tablepaiddet.orderdt13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch13Null()
            Me(Me.tablepaiddet.purch13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales13Null()
            Me(Me.tablepaiddet.sales13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay13Null()
            Me(Me.tablepaiddet.taxpay13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit13Null()
            Me(Me.tablepaiddet.taxcredit13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax13Null()
            Me(Me.tablepaiddet.nettax13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid13Null()
            Me(Me.tablepaiddet.taxpaid13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover13Null()
            Me(Me.tablepaiddet.Stover13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover13Null()
            Me(Me.tablepaiddet.Ptover13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTtover13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTtover13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTtover13Null()
            Me(Me.tablepaiddet.CSTtover13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTPay13Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.CSTPay13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTPay13Null()
            Me(Me.tablepaiddet.CSTPay13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetTyConvNull() As Boolean
            Return Me.IsNull(Me.tablepaiddet.RetTyConvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetTyConvNull()
            Me(Me.tablepaiddet.RetTyConvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConvMonNull() As Boolean
            Return Me.IsNull(Me.tablepaiddet.ConvMonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConvMonNull()
            Me(Me.tablepaiddet.ConvMonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRPNMNull() As Boolean
            Return Me.IsNull(Me.tablepaiddet.GRPNMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRPNMNull()
            Me(Me.tablepaiddet.GRPNMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qrybuildRow
        Inherits Global.System.Data.DataRow
        
        Private tableqrybuild As qrybuildDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqrybuild = CType(Me.Table,qrybuildDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fld() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrybuild.fldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fld' in table 'qrybuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrybuild.fldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfldNull() As Boolean
            Return Me.IsNull(Me.tableqrybuild.fldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfldNull()
            Me(Me.tableqrybuild.fldColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SaveQryRow
        Inherits Global.System.Data.DataRow
        
        Private tableSaveQry As SaveQryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSaveQry = CType(Me.Table,SaveQryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Repid() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSaveQry.RepidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repid' in table 'SaveQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaveQry.RepidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cond() As String
            Get
                Try 
                    Return CType(Me(Me.tableSaveQry.CondColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cond' in table 'SaveQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaveQry.CondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSaveQry.ColNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColName' in table 'SaveQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaveQry.ColNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableSaveQry.ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'SaveQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaveQry.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToVal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSaveQry.ToValColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToVal' in table 'SaveQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaveQry.ToValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepidNull() As Boolean
            Return Me.IsNull(Me.tableSaveQry.RepidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRepidNull()
            Me(Me.tableSaveQry.RepidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCondNull() As Boolean
            Return Me.IsNull(Me.tableSaveQry.CondColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCondNull()
            Me(Me.tableSaveQry.CondColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColNameNull() As Boolean
            Return Me.IsNull(Me.tableSaveQry.ColNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColNameNull()
            Me(Me.tableSaveQry.ColNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValueNull() As Boolean
            Return Me.IsNull(Me.tableSaveQry.ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValueNull()
            Me(Me.tableSaveQry.ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToValNull() As Boolean
            Return Me.IsNull(Me.tableSaveQry.ToValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToValNull()
            Me(Me.tableSaveQry.ToValColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class setquaryRow
        Inherits Global.System.Data.DataRow
        
        Private tablesetquary As setquaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesetquary = CType(Me.Table,setquaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cond() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetquary.condColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cond' in table 'setquary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetquary.condColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colname() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetquary.colnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colname' in table 'setquary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetquary.colnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetquary.valColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val' in table 'setquary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetquary.valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscondNull() As Boolean
            Return Me.IsNull(Me.tablesetquary.condColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcondNull()
            Me(Me.tablesetquary.condColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolnameNull() As Boolean
            Return Me.IsNull(Me.tablesetquary.colnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolnameNull()
            Me(Me.tablesetquary.colnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalNull() As Boolean
            Return Me.IsNull(Me.tablesetquary.valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalNull()
            Me(Me.tablesetquary.valColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class StoreDetRow
        Inherits Global.System.Data.DataRow
        
        Private tableStoreDet As StoreDetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStoreDet = CType(Me.Table,StoreDetDataTable)
        End Sub
        
    End Class
    
End Class
