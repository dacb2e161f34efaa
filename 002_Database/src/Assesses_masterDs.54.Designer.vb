Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class perc201Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetenttypeNull()
            Me(Me.tableperc201.enttypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgoodidNull() As Boolean
            Return Me.IsNull(Me.tableperc201.goodidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgoodidNull()
            Me(Me.tableperc201.goodidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalNull() As Boolean
            Return Me.IsNull(Me.tableperc201.valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalNull()
            Me(Me.tableperc201.valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrateNull() As Boolean
            Return Me.IsNull(Me.tableperc201.rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrateNull()
            Me(Me.tableperc201.rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxamtNull() As Boolean
            Return Me.IsNull(Me.tableperc201.taxamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxamtNull()
            Me(Me.tableperc201.taxamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfdateNull() As Boolean
            Return Me.IsNull(Me.tableperc201.fdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfdateNull()
            Me(Me.tableperc201.fdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval2Null() As Boolean
            Return Me.IsNull(Me.tableperc201.val2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval2Null()
            Me(Me.tableperc201.val2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsctaxNull() As Boolean
            Return Me.IsNull(Me.tableperc201.ctaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetctaxNull()
            Me(Me.tableperc201.ctaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrdtaxNull() As Boolean
            Return Me.IsNull(Me.tableperc201.rdtaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrdtaxNull()
            Me(Me.tableperc201.rdtaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotNull() As Boolean
            Return Me.IsNull(Me.tableperc201.totColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotNull()
            Me(Me.tableperc201.totColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptaxNull() As Boolean
            Return Me.IsNull(Me.tableperc201.ptaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptaxNull()
            Me(Me.tableperc201.ptaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxpercNull() As Boolean
            Return Me.IsNull(Me.tableperc201.txpercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxpercNull()
            Me(Me.tableperc201.txpercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxcrdtNull() As Boolean
            Return Me.IsNull(Me.tableperc201.txcrdtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxcrdtNull()
            Me(Me.tableperc201.txcrdtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableperc201.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tableperc201.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddTxNull() As Boolean
            Return Me.IsNull(Me.tableperc201.AddTxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddTxNull()
            Me(Me.tableperc201.AddTxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecIdNull() As Boolean
            Return Me.IsNull(Me.tableperc201.RecIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecIdNull()
            Me(Me.tableperc201.RecIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsataxNull() As Boolean
            Return Me.IsNull(Me.tableperc201.ataxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetataxNull()
            Me(Me.tableperc201.ataxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class perc202Row
        Inherits Global.System.Data.DataRow
        
        Private tableperc202 As perc202DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableperc202 = CType(Me.Table,perc202DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableperc202.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'perc202' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc202.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ret202id() As String
            Get
                Try 
                    Return CType(Me(Me.tableperc202.ret202idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ret202id' in table 'perc202' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc202.ret202idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property enttype() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableperc202.enttypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'enttype' in table 'perc202' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc202.enttypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc202.valColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val' in table 'perc202' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc202.valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc202.rateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate' in table 'perc202' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc202.rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc202.taxamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxamt' in table 'perc202' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc202.taxamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableperc202.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableperc202.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isret202idNull() As Boolean
            Return Me.IsNull(Me.tableperc202.ret202idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setret202idNull()
            Me(Me.tableperc202.ret202idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsenttypeNull() As Boolean
            Return Me.IsNull(Me.tableperc202.enttypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetenttypeNull()
            Me(Me.tableperc202.enttypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalNull() As Boolean
            Return Me.IsNull(Me.tableperc202.valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalNull()
            Me(Me.tableperc202.valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrateNull() As Boolean
            Return Me.IsNull(Me.tableperc202.rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrateNull()
            Me(Me.tableperc202.rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxamtNull() As Boolean
            Return Me.IsNull(Me.tableperc202.taxamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxamtNull()
            Me(Me.tableperc202.taxamtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class permiteRow
        Inherits Global.System.Data.DataRow
        
        Private tablepermite As permiteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepermite = CType(Me.Table,permiteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assid() As String
            Get
                Try 
                    Return CType(Me(Me.tablepermite.assidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assid' in table 'permite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepermite.assidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property permid() As String
            Get
                Try 
                    Return CType(Me(Me.tablepermite.permidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'permid' in table 'permite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepermite.permidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contname() As String
            Get
                Try 
                    Return CType(Me(Me.tablepermite.contnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contname' in table 'permite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepermite.contnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablepermite.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'permite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepermite.descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property begdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablepermite.begdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'begdate' in table 'permite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepermite.begdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property compdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablepermite.compdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'compdate' in table 'permite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepermite.compdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amt() As String
            Get
                Try 
                    Return CType(Me(Me.tablepermite.amtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt' in table 'permite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepermite.amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property challanno() As String
            Get
                Try 
                    Return CType(Me(Me.tablepermite.challannoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'challanno' in table 'permite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepermite.challannoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tablepermite.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'permite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepermite.dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassidNull() As Boolean
            Return Me.IsNull(Me.tablepermite.assidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassidNull()
            Me(Me.tablepermite.assidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspermidNull() As Boolean
            Return Me.IsNull(Me.tablepermite.permidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpermidNull()
            Me(Me.tablepermite.permidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontnameNull() As Boolean
            Return Me.IsNull(Me.tablepermite.contnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontnameNull()
            Me(Me.tablepermite.contnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tablepermite.descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescNull()
            Me(Me.tablepermite.descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbegdateNull() As Boolean
            Return Me.IsNull(Me.tablepermite.begdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbegdateNull()
            Me(Me.tablepermite.begdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscompdateNull() As Boolean
            Return Me.IsNull(Me.tablepermite.compdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcompdateNull()
            Me(Me.tablepermite.compdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamtNull() As Boolean
            Return Me.IsNull(Me.tablepermite.amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamtNull()
            Me(Me.tablepermite.amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschallannoNull() As Boolean
            Return Me.IsNull(Me.tablepermite.challannoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchallannoNull()
            Me(Me.tablepermite.challannoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablepermite.dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tablepermite.dateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class production_capacityRow
        Inherits Global.System.Data.DataRow
        
        Private tableproduction_capacity As production_capacityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproduction_capacity = CType(Me.Table,production_capacityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduction_capacity.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'production_capacity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_capacity.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comdesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduction_capacity.comdescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comdesc' in table 'production_capacity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_capacity.comdescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_capacity.cmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmt' in table 'production_capacity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_capacity.cmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cval() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_capacity.cvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cval' in table 'production_capacity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_capacity.cvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableproduction_capacity.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableproduction_capacity.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomdescNull() As Boolean
            Return Me.IsNull(Me.tableproduction_capacity.comdescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomdescNull()
            Me(Me.tableproduction_capacity.comdescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmtNull() As Boolean
            Return Me.IsNull(Me.tableproduction_capacity.cmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmtNull()
            Me(Me.tableproduction_capacity.cmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscvalNull() As Boolean
            Return Me.IsNull(Me.tableproduction_capacity.cvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcvalNull()
            Me(Me.tableproduction_capacity.cvalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class production_masterRow
        Inherits Global.System.Data.DataRow
        
        Private tableproduction_master As production_masterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproduction_master = CType(Me.Table,production_masterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.lmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lmt' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.lmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lqty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.lqtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lqty' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.lqtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lval() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproduction_master.lvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lval' in table 'production_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduction_master.lvalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
