Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AuditCommRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoodsDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditComm.GoodsDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoodsDesc' in table 'AuditComm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditComm.GoodsDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PurchDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAuditComm.PurchDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchDt' in table 'AuditComm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditComm.PurchDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amt1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditComm.Amt1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt1' in table 'AuditComm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditComm.Amt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amt2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditComm.Amt2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt2' in table 'AuditComm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditComm.Amt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amt3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditComm.Amt3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt3' in table 'AuditComm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditComm.Amt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TxRt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditComm.TxRtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TxRt' in table 'AuditComm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditComm.TxRtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tx() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditComm.TxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tx' in table 'AuditComm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditComm.TxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditComm.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'AuditComm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditComm.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditComm.SchNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchNo' in table 'AuditComm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditComm.SchNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpFrm() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditComm.ImpFrmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpFrm' in table 'AuditComm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditComm.ImpFrmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblFlg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAuditComm.TblFlgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TblFlg' in table 'AuditComm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditComm.TblFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSINoNull() As Boolean
            Return Me.IsNull(Me.tableAuditComm.SINoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSINoNull()
            Me(Me.tableAuditComm.SINoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoodsDescNull() As Boolean
            Return Me.IsNull(Me.tableAuditComm.GoodsDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoodsDescNull()
            Me(Me.tableAuditComm.GoodsDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPurchDtNull() As Boolean
            Return Me.IsNull(Me.tableAuditComm.PurchDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPurchDtNull()
            Me(Me.tableAuditComm.PurchDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmt1Null() As Boolean
            Return Me.IsNull(Me.tableAuditComm.Amt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmt1Null()
            Me(Me.tableAuditComm.Amt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmt2Null() As Boolean
            Return Me.IsNull(Me.tableAuditComm.Amt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmt2Null()
            Me(Me.tableAuditComm.Amt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmt3Null() As Boolean
            Return Me.IsNull(Me.tableAuditComm.Amt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmt3Null()
            Me(Me.tableAuditComm.Amt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTxRtNull() As Boolean
            Return Me.IsNull(Me.tableAuditComm.TxRtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTxRtNull()
            Me(Me.tableAuditComm.TxRtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTxNull() As Boolean
            Return Me.IsNull(Me.tableAuditComm.TxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTxNull()
            Me(Me.tableAuditComm.TxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAuditComm.RemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarkNull()
            Me(Me.tableAuditComm.RemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchNoNull() As Boolean
            Return Me.IsNull(Me.tableAuditComm.SchNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchNoNull()
            Me(Me.tableAuditComm.SchNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpFrmNull() As Boolean
            Return Me.IsNull(Me.tableAuditComm.ImpFrmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpFrmNull()
            Me(Me.tableAuditComm.ImpFrmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTblFlgNull() As Boolean
            Return Me.IsNull(Me.tableAuditComm.TblFlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTblFlgNull()
            Me(Me.tableAuditComm.TblFlgColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AuditGoodsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAuditGoods As AuditGoodsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAuditGoods = CType(Me.Table,AuditGoodsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditGoods.IdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'AuditGoods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditGoods.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Goods() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditGoods.GoodsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Goods' in table 'AuditGoods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditGoods.GoodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditGoods.GTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GType' in table 'AuditGoods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditGoods.GTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Turnover() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditGoods.TurnoverColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turnover' in table 'AuditGoods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditGoods.TurnoverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditGoods.RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'AuditGoods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditGoods.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditGoods.TaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax' in table 'AuditGoods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditGoods.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditGoods.TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'AuditGoods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditGoods.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableAuditGoods.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableAuditGoods.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoodsNull() As Boolean
            Return Me.IsNull(Me.tableAuditGoods.GoodsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoodsNull()
            Me(Me.tableAuditGoods.GoodsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGTypeNull() As Boolean
            Return Me.IsNull(Me.tableAuditGoods.GTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGTypeNull()
            Me(Me.tableAuditGoods.GTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTurnoverNull() As Boolean
            Return Me.IsNull(Me.tableAuditGoods.TurnoverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTurnoverNull()
            Me(Me.tableAuditGoods.TurnoverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableAuditGoods.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tableAuditGoods.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNull() As Boolean
            Return Me.IsNull(Me.tableAuditGoods.TaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNull()
            Me(Me.tableAuditGoods.TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableAuditGoods.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableAuditGoods.TotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BankAcctsRow
        Inherits Global.System.Data.DataRow
        
        Private tableBankAccts As BankAcctsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBankAccts = CType(Me.Table,BankAcctsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankAccts.AssessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assessesid' in table 'BankAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankAccts.AssessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSRcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankAccts.BSRcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSRcode' in table 'BankAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankAccts.BSRcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property micr() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankAccts.micrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'micr' in table 'BankAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankAccts.micrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acctid() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankAccts.AcctidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acctid' in table 'BankAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankAccts.AcctidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcctType() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankAccts.AcctTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcctType' in table 'BankAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankAccts.AcctTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bankid() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBankAccts.bankidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bankid' in table 'BankAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankAccts.bankidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bankname() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankAccts.BanknameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bankname' in table 'BankAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankAccts.BanknameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankAccts.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'BankAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankAccts.branchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optn() As String
            Get
                Try 
                    Return CType(Me(Me.tableBankAccts.optnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optn' in table 'BankAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankAccts.optnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BnkId() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBankAccts.BnkIdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BnkId' in table 'BankAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBankAccts.BnkIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssessesidNull() As Boolean
            Return Me.IsNull(Me.tableBankAccts.AssessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssessesidNull()
            Me(Me.tableBankAccts.AssessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSRcodeNull() As Boolean
            Return Me.IsNull(Me.tableBankAccts.BSRcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSRcodeNull()
            Me(Me.tableBankAccts.BSRcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmicrNull() As Boolean
            Return Me.IsNull(Me.tableBankAccts.micrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmicrNull()
            Me(Me.tableBankAccts.micrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcctidNull() As Boolean
            Return Me.IsNull(Me.tableBankAccts.AcctidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcctidNull()
            Me(Me.tableBankAccts.AcctidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcctTypeNull() As Boolean
            Return Me.IsNull(Me.tableBankAccts.AcctTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcctTypeNull()
            Me(Me.tableBankAccts.AcctTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbankidNull() As Boolean
            Return Me.IsNull(Me.tableBankAccts.bankidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbankidNull()
            Me(Me.tableBankAccts.bankidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanknameNull() As Boolean
            Return Me.IsNull(Me.tableBankAccts.BanknameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanknameNull()
            Me(Me.tableBankAccts.BanknameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableBankAccts.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbranchNull()
            Me(Me.tableBankAccts.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptnNull() As Boolean
            Return Me.IsNull(Me.tableBankAccts.optnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptnNull()
            Me(Me.tableBankAccts.optnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBnkIdNull() As Boolean
            Return Me.IsNull(Me.tableBankAccts.BnkIdColumn)
        End Function
        
    End Class
    
End Class
