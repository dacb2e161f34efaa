Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class production_masterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property imt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.imtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imt' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.imtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iqty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.iqtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iqty' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.iqtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ival() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.ivalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ival' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.ivalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tom() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.tomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tom' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.tomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.nomColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nom' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.nomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vom() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.vomColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vom' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.vomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property actprod() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.actprodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'actprod' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.actprodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nosemp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.nosempColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nosemp' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.nosempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totsal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.totsalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totsal' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.totsalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property electno() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.electnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'electno' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.electnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eunit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.eunitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eunit' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.eunitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.eamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eamt' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.eamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property funit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.funitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'funit' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.funitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property famt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.famtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'famt' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.famtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ssize() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.ssizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ssize' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.ssizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rent() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.rentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rent' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.rentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appval() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.appvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appval' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.appvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableproduction_master.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslmtNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.lmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlmtNull()
            Me(Me.tableproduction_master.lmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslqtyNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.lqtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlqtyNull()
            Me(Me.tableproduction_master.lqtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslvalNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.lvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlvalNull()
            Me(Me.tableproduction_master.lvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimtNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.imtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimtNull()
            Me(Me.tableproduction_master.imtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiqtyNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.iqtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetiqtyNull()
            Me(Me.tableproduction_master.iqtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsivalNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.ivalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetivalNull()
            Me(Me.tableproduction_master.ivalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstomNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.tomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettomNull()
            Me(Me.tableproduction_master.tomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.nomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableproduction_master.nomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvomNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.vomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvomNull()
            Me(Me.tableproduction_master.vomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsactprodNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.actprodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetactprodNull()
            Me(Me.tableproduction_master.actprodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnosempNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.nosempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnosempNull()
            Me(Me.tableproduction_master.nosempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotsalNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.totsalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotsalNull()
            Me(Me.tableproduction_master.totsalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IselectnoNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.electnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetelectnoNull()
            Me(Me.tableproduction_master.electnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseunitNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.eunitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteunitNull()
            Me(Me.tableproduction_master.eunitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseamtNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.eamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteamtNull()
            Me(Me.tableproduction_master.eamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfunitNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.funitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfunitNull()
            Me(Me.tableproduction_master.funitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfamtNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.famtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfamtNull()
            Me(Me.tableproduction_master.famtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsssizeNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.ssizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetssizeNull()
            Me(Me.tableproduction_master.ssizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrentNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.rentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrentNull()
            Me(Me.tableproduction_master.rentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappvalNull() As Boolean
            Return Me.IsNull(Me.tableproduction_master.appvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappvalNull()
            Me(Me.tableproduction_master.appvalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class purch213Row
        Inherits Global.System.Data.DataRow
        
        Private tablepurch213 As purch213DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepurch213 = CType(Me.Table,purch213DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tablepurch213.AssessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assessesid' in table 'purch213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepurch213.AssessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tablepurch213.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'purch213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepurch213.dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stkbeg() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepurch213.stkbegColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stkbeg' in table 'purch213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepurch213.stkbegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prchsofday() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepurch213.prchsofdayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prchsofday' in table 'purch213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepurch213.prchsofdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manfact() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepurch213.manfactColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manfact' in table 'purch213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepurch213.manfactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gained() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepurch213.gainedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gained' in table 'purch213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepurch213.gainedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepurch213.totalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'purch213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepurch213.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totalofmonth() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepurch213.totalofmonthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totalofmonth' in table 'purch213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepurch213.totalofmonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablepurch213.fdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fdate' in table 'purch213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepurch213.fdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purchid() As String
            Get
                Try 
                    Return CType(Me(Me.tablepurch213.purchidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purchid' in table 'purch213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepurch213.purchidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssessesidNull() As Boolean
            Return Me.IsNull(Me.tablepurch213.AssessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssessesidNull()
            Me(Me.tablepurch213.AssessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablepurch213.dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tablepurch213.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstkbegNull() As Boolean
            Return Me.IsNull(Me.tablepurch213.stkbegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstkbegNull()
            Me(Me.tablepurch213.stkbegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprchsofdayNull() As Boolean
            Return Me.IsNull(Me.tablepurch213.prchsofdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprchsofdayNull()
            Me(Me.tablepurch213.prchsofdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmanfactNull() As Boolean
            Return Me.IsNull(Me.tablepurch213.manfactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmanfactNull()
            Me(Me.tablepurch213.manfactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgainedNull() As Boolean
            Return Me.IsNull(Me.tablepurch213.gainedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgainedNull()
            Me(Me.tablepurch213.gainedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tablepurch213.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tablepurch213.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalofmonthNull() As Boolean
            Return Me.IsNull(Me.tablepurch213.totalofmonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalofmonthNull()
            Me(Me.tablepurch213.totalofmonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfdateNull() As Boolean
            Return Me.IsNull(Me.tablepurch213.fdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfdateNull()
            Me(Me.tablepurch213.fdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspurchidNull() As Boolean
            Return Me.IsNull(Me.tablepurch213.purchidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpurchidNull()
            Me(Me.tablepurch213.purchidColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class purchaseRow
        Inherits Global.System.Data.DataRow
        
        Private tablepurchase As purchaseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepurchase = CType(Me.Table,purchaseDataTable)
        End Sub
        
    End Class
    
End Class
