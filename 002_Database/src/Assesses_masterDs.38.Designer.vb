Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AuditRow
        Inherits Global.System.Data.DataRow
        
        Private tableAudit As AuditDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flg1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.Flg1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flg1' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.Flg1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flg2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.Flg2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flg2' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.Flg2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableAudit.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableAudit.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefNoNull() As Boolean
            Return Me.IsNull(Me.tableAudit.RefNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefNoNull()
            Me(Me.tableAudit.RefNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSrNoNull() As Boolean
            Return Me.IsNull(Me.tableAudit.SrNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSrNoNull()
            Me(Me.tableAudit.SrNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescNull() As Boolean
            Return Me.IsNull(Me.tableAudit.DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescNull()
            Me(Me.tableAudit.DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmt1Null() As Boolean
            Return Me.IsNull(Me.tableAudit.Amt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmt1Null()
            Me(Me.tableAudit.Amt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmt2Null() As Boolean
            Return Me.IsNull(Me.tableAudit.Amt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmt2Null()
            Me(Me.tableAudit.Amt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmt3Null() As Boolean
            Return Me.IsNull(Me.tableAudit.Amt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmt3Null()
            Me(Me.tableAudit.Amt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmt4Null() As Boolean
            Return Me.IsNull(Me.tableAudit.Amt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmt4Null()
            Me(Me.tableAudit.Amt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTxt1Null() As Boolean
            Return Me.IsNull(Me.tableAudit.Txt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTxt1Null()
            Me(Me.tableAudit.Txt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTxt2Null() As Boolean
            Return Me.IsNull(Me.tableAudit.Txt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTxt2Null()
            Me(Me.tableAudit.Txt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTxt3Null() As Boolean
            Return Me.IsNull(Me.tableAudit.Txt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTxt3Null()
            Me(Me.tableAudit.Txt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDt1Null() As Boolean
            Return Me.IsNull(Me.tableAudit.Dt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDt1Null()
            Me(Me.tableAudit.Dt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBonNull() As Boolean
            Return Me.IsNull(Me.tableAudit.BonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBonNull()
            Me(Me.tableAudit.BonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConNull() As Boolean
            Return Me.IsNull(Me.tableAudit.ConColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConNull()
            Me(Me.tableAudit.ConColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnbNull() As Boolean
            Return Me.IsNull(Me.tableAudit.EnbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnbNull()
            Me(Me.tableAudit.EnbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlgNull() As Boolean
            Return Me.IsNull(Me.tableAudit.FlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlgNull()
            Me(Me.tableAudit.FlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTxtNumNull() As Boolean
            Return Me.IsNull(Me.tableAudit.TxtNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTxtNumNull()
            Me(Me.tableAudit.TxtNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeadFlgNull() As Boolean
            Return Me.IsNull(Me.tableAudit.HeadFlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeadFlgNull()
            Me(Me.tableAudit.HeadFlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefANull() As Boolean
            Return Me.IsNull(Me.tableAudit.RefAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefANull()
            Me(Me.tableAudit.RefAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefBNull() As Boolean
            Return Me.IsNull(Me.tableAudit.RefBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefBNull()
            Me(Me.tableAudit.RefBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlg1Null() As Boolean
            Return Me.IsNull(Me.tableAudit.Flg1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlg1Null()
            Me(Me.tableAudit.Flg1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlg2Null() As Boolean
            Return Me.IsNull(Me.tableAudit.Flg2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlg2Null()
            Me(Me.tableAudit.Flg2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AuditAnnxRow
        Inherits Global.System.Data.DataRow
        
        Private tableAuditAnnx As AuditAnnxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAuditAnnx = CType(Me.Table,AuditAnnxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditAnnx.IdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'AuditAnnx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditAnnx.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrmTyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditAnnx.FrmTypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrmTyp' in table 'AuditAnnx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditAnnx.FrmTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrmNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditAnnx.FrmNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrmNo' in table 'AuditAnnx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditAnnx.FrmNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrmSer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditAnnx.FrmSerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrmSer' in table 'AuditAnnx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditAnnx.FrmSerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoFrm() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditAnnx.NoFrmColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoFrm' in table 'AuditAnnx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditAnnx.NoFrmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrmDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAuditAnnx.FrmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrmDate' in table 'AuditAnnx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditAnnx.FrmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditAnnx.PNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PName' in table 'AuditAnnx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditAnnx.PNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditAnnx.TinNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TinNo' in table 'AuditAnnx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditAnnx.TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableAuditAnnx.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableAuditAnnx.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrmTypNull() As Boolean
            Return Me.IsNull(Me.tableAuditAnnx.FrmTypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrmTypNull()
            Me(Me.tableAuditAnnx.FrmTypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrmNoNull() As Boolean
            Return Me.IsNull(Me.tableAuditAnnx.FrmNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrmNoNull()
            Me(Me.tableAuditAnnx.FrmNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrmSerNull() As Boolean
            Return Me.IsNull(Me.tableAuditAnnx.FrmSerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrmSerNull()
            Me(Me.tableAuditAnnx.FrmSerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoFrmNull() As Boolean
            Return Me.IsNull(Me.tableAuditAnnx.NoFrmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoFrmNull()
            Me(Me.tableAuditAnnx.NoFrmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrmDateNull() As Boolean
            Return Me.IsNull(Me.tableAuditAnnx.FrmDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrmDateNull()
            Me(Me.tableAuditAnnx.FrmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPNameNull() As Boolean
            Return Me.IsNull(Me.tableAuditAnnx.PNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPNameNull()
            Me(Me.tableAuditAnnx.PNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTinNoNull() As Boolean
            Return Me.IsNull(Me.tableAuditAnnx.TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTinNoNull()
            Me(Me.tableAuditAnnx.TinNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AuditCmltRow
        Inherits Global.System.Data.DataRow
        
        Private tableAuditCmlt As AuditCmltDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAuditCmlt = CType(Me.Table,AuditCmltDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditCmlt.IdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'AuditCmlt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditCmlt.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Goods() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditCmlt.GoodsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Goods' in table 'AuditCmlt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditCmlt.GoodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpnStk() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditCmlt.OpnStkColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpnStk' in table 'AuditCmlt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditCmlt.OpnStkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Purchase() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditCmlt.PurchaseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Purchase' in table 'AuditCmlt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditCmlt.PurchaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sales() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditCmlt.SalesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sales' in table 'AuditCmlt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditCmlt.SalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mfg() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditCmlt.MfgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mfg' in table 'AuditCmlt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditCmlt.MfgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cumm() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditCmlt.CummColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cumm' in table 'AuditCmlt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditCmlt.CummColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClsStk() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuditCmlt.ClsStkColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClsStk' in table 'AuditCmlt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditCmlt.ClsStkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sortage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditCmlt.SortageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sortage' in table 'AuditCmlt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditCmlt.SortageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableAuditCmlt.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableAuditCmlt.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoodsNull() As Boolean
            Return Me.IsNull(Me.tableAuditCmlt.GoodsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoodsNull()
            Me(Me.tableAuditCmlt.GoodsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpnStkNull() As Boolean
            Return Me.IsNull(Me.tableAuditCmlt.OpnStkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpnStkNull()
            Me(Me.tableAuditCmlt.OpnStkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPurchaseNull() As Boolean
            Return Me.IsNull(Me.tableAuditCmlt.PurchaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPurchaseNull()
            Me(Me.tableAuditCmlt.PurchaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesNull() As Boolean
            Return Me.IsNull(Me.tableAuditCmlt.SalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesNull()
            Me(Me.tableAuditCmlt.SalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMfgNull() As Boolean
            Return Me.IsNull(Me.tableAuditCmlt.MfgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMfgNull()
            Me(Me.tableAuditCmlt.MfgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCummNull() As Boolean
            Return Me.IsNull(Me.tableAuditCmlt.CummColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCummNull()
            Me(Me.tableAuditCmlt.CummColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClsStkNull() As Boolean
            Return Me.IsNull(Me.tableAuditCmlt.ClsStkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClsStkNull()
            Me(Me.tableAuditCmlt.ClsStkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortageNull() As Boolean
            Return Me.IsNull(Me.tableAuditCmlt.SortageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortageNull()
            Me(Me.tableAuditCmlt.SortageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AuditCommRow
        Inherits Global.System.Data.DataRow
        
        Private tableAuditComm As AuditCommDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAuditComm = CType(Me.Table,AuditCommDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SINo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuditComm.SINoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SINo' in table 'AuditComm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuditComm.SINoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
