Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntNoNull()
            Me(Me.tableEmployer.EntNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubEntNoNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.SubEntNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubEntNoNull()
            Me(Me.tableEmployer.SubEntNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnrlNoNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EnrlNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnrlNoNull()
            Me(Me.tableEmployer.EnrlNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRevSghtNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.RevSghtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRevSghtNull()
            Me(Me.tableEmployer.RevSghtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.ProfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfNull()
            Me(Me.tableEmployer.ProfColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class F202_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableF202_1 As F202_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableF202_1 = CType(Me.Table,F202_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ret202id() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.ret202idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ret202id' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.ret202idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property month() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.monthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'month' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.monthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.totColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.totColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resoldval() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.resoldvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resoldval' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.resoldvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resoldtax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.resoldtaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resoldtax' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.resoldtaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manuperc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.manupercColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manuperc' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.manupercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manuval() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.manuvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manuval' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.manuvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manutax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.manutaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manutax' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.manutaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totval() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.totvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totval' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.totvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tottax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.tottaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tottax' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.tottaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pturn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.pturnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pturn' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.pturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pexempt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.pexemptColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pexempt' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.pexemptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pfromreg() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.pfromregColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pfromreg' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.pfromregColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pfromunreg() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.pfromunregColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pfromunreg' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.pfromunregColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.purch1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch1' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.purch1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amt1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.amt1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt1' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.amt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.purch4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch4' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.purch4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amt4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.amt4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt4' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.amt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.purch12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch12' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.purch12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amt12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.amt12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt12' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.amt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property percentoth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.percentothColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'percentoth' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.percentothColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purchoth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.purchothColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purchoth' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.purchothColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amtoth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.amtothColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amtoth' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.amtothColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totpurch() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.totpurchColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totpurch' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.totpurchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lumpsumt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.lumpsumtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lumpsumt' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.lumpsumtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxonpurch() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.taxonpurchColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxonpurch' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.taxonpurchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interest() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.interestColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interest' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.interestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property penalty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.penaltyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'penalty' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.penaltyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.totalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateofpay() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.dateofpayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateofpay' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.dateofpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chalno() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.chalnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chalno' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.chalnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bank() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.bankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.bankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stottoprevyr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.stottoprevyrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stottoprevyr' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.stottoprevyrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stottoperiod() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.stottoperiodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stottoperiod' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.stottoperiodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptottoprevyr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.ptottoprevyrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptottoprevyr' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.ptottoprevyrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptottoperiod() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.ptottoperiodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptottoperiod' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.ptottoperiodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toretailinvoice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.toretailinvoiceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toretailinvoice' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.toretailinvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property permissionno() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.permissionnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'permissionno' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.permissionnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retfrmno() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.retfrmnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'retfrmno' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.retfrmnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rettono() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.rettonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rettono' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.rettonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.fdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fdate' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.fdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.tdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdate' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.tdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chalamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF202_1.chalamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chalamt' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.chalamtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
