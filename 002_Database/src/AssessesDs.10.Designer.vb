Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AssessesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastWorkingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.LastWorkingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastWorkingDate' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.LastWorkingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrpNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.GrpNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrpNm' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.GrpNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdtApl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.AdtAplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdtApl' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.AdtAplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileApl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.eFileAplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileApl' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.eFileAplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnameNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.AnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnameNull()
            Me(Me.tableAssesses.AnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTinnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.TinnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTinnoNull()
            Me(Me.tableAssesses.TinnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFilenoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.FilenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFilenoNull()
            Me(Me.tableAssesses.FilenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsonameNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.onameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetonameNull()
            Me(Me.tableAssesses.onameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tableAssesses.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tableAssesses.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tableAssesses.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstindateNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.tindateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettindateNull()
            Me(Me.tableAssesses.tindateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscstnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.cstnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcstnoNull()
            Me(Me.tableAssesses.cstnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscstdateNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.cstdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcstdateNull()
            Me(Me.tableAssesses.cstdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsareaNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.areaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetareaNull()
            Me(Me.tableAssesses.areaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmobileNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmobileNull()
            Me(Me.tableAssesses.mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspannoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.pannoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpannoNull()
            Me(Me.tableAssesses.pannoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsenrollNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.enrollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetenrollNull()
            Me(Me.tableAssesses.enrollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.regnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregnoNull()
            Me(Me.tableAssesses.regnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslumpsumNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.lumpsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlumpsumNull()
            Me(Me.tableAssesses.lumpsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjurisNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.jurisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjurisNull()
            Me(Me.tableAssesses.jurisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstpnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.tpnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettpnoNull()
            Me(Me.tableAssesses.tpnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istpno2Null() As Boolean
            Return Me.IsNull(Me.tableAssesses.tpno2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settpno2Null()
            Me(Me.tableAssesses.tpno2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcityNull()
            Me(Me.tableAssesses.cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailidNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.emailidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailidNull()
            Me(Me.tableAssesses.emailidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswebsiteNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.websiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwebsiteNull()
            Me(Me.tableAssesses.websiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastWorkingDateNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.LastWorkingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastWorkingDateNull()
            Me(Me.tableAssesses.LastWorkingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrpNmNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.GrpNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrpNmNull()
            Me(Me.tableAssesses.GrpNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdtAplNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.AdtAplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdtAplNull()
            Me(Me.tableAssesses.AdtAplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseFileAplNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.eFileAplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteFileAplNull()
            Me(Me.tableAssesses.eFileAplColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class macrosRow
        Inherits Global.System.Data.DataRow
        
        Private tablemacros As macrosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemacros = CType(Me.Table,macrosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Alias() As String
            Get
                Try 
                    Return CType(Me(Me.tablemacros.AliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alias' in table 'macros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemacros.AliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property macroname() As String
            Get
                Try 
                    Return CType(Me(Me.tablemacros.macronameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'macroname' in table 'macros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemacros.macronameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dbname() As String
            Get
                Try 
                    Return CType(Me(Me.tablemacros.dbnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dbname' in table 'macros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemacros.dbnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tablename() As String
            Get
                Try 
                    Return CType(Me(Me.tablemacros.tablenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tablename' in table 'macros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemacros.tablenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fieldname() As String
            Get
                Try 
                    Return CType(Me(Me.tablemacros.fieldnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fieldname' in table 'macros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemacros.fieldnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As String
            Get
                Try 
                    Return CType(Me(Me.tablemacros.idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'macros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemacros.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AliasNull() As Boolean
            Return Me.IsNull(Me.tablemacros.AliasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AliasNull()
            Me(Me.tablemacros.AliasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmacronameNull() As Boolean
            Return Me.IsNull(Me.tablemacros.macronameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmacronameNull()
            Me(Me.tablemacros.macronameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdbnameNull() As Boolean
            Return Me.IsNull(Me.tablemacros.dbnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdbnameNull()
            Me(Me.tablemacros.dbnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstablenameNull() As Boolean
            Return Me.IsNull(Me.tablemacros.tablenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettablenameNull()
            Me(Me.tablemacros.tablenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfieldnameNull() As Boolean
            Return Me.IsNull(Me.tablemacros.fieldnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfieldnameNull()
            Me(Me.tablemacros.fieldnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablemacros.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tablemacros.idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class paiddetRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaiddet As paiddetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaiddet = CType(Me.Table,paiddetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dealer() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.dealerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dealer' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.dealerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tinno() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.tinnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tinno' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.tinnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessno1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessno1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessno1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessno1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessdate1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.assessdate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessdate1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.assessdate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property submitedby1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.submitedby1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'submitedby1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.submitedby1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.duedate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.duedate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juridiction1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.juridiction1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juridiction1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.juridiction1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderno1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderno1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderno1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderno1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orderdt1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.orderdt1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orderdt1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.orderdt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purch1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.purch1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purch1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.purch1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.sales1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.sales1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxpay1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxpay1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxpay1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxpay1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcredit1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.taxcredit1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcredit1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.taxcredit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nettax1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaiddet.nettax1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nettax1' in table 'paiddet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaiddet.nettax1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
