Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PartnersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpnameNull()
            Me(Me.tablePartners.pnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspfnameNull() As Boolean
            Return Me.IsNull(Me.tablePartners.pfnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpfnameNull()
            Me(Me.tablePartners.pfnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdobNull() As Boolean
            Return Me.IsNull(Me.tablePartners.dobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdobNull()
            Me(Me.tablePartners.dobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdesigNull() As Boolean
            Return Me.IsNull(Me.tablePartners.desigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdesigNull()
            Me(Me.tablePartners.desigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdojNull() As Boolean
            Return Me.IsNull(Me.tablePartners.dojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdojNull()
            Me(Me.tablePartners.dojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tablePartners.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tablePartners.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsothersinNull() As Boolean
            Return Me.IsNull(Me.tablePartners.othersinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetothersinNull()
            Me(Me.tablePartners.othersinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsothersoutNull() As Boolean
            Return Me.IsNull(Me.tablePartners.othersoutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetothersoutNull()
            Me(Me.tablePartners.othersoutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspannoNull() As Boolean
            Return Me.IsNull(Me.tablePartners.pannoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpannoNull()
            Me(Me.tablePartners.pannoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscaddNull() As Boolean
            Return Me.IsNull(Me.tablePartners.caddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcaddNull()
            Me(Me.tablePartners.caddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstpnoNull() As Boolean
            Return Me.IsNull(Me.tablePartners.tpnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettpnoNull()
            Me(Me.tablePartners.tpnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailidNull() As Boolean
            Return Me.IsNull(Me.tablePartners.emailidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailidNull()
            Me(Me.tablePartners.emailidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspaddNull() As Boolean
            Return Me.IsNull(Me.tablePartners.paddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpaddNull()
            Me(Me.tablePartners.paddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istpno1Null() As Boolean
            Return Me.IsNull(Me.tablePartners.tpno1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settpno1Null()
            Me(Me.tablePartners.tpno1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsauthNull() As Boolean
            Return Me.IsNull(Me.tablePartners.authColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetauthNull()
            Me(Me.tablePartners.authColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbywhomNull() As Boolean
            Return Me.IsNull(Me.tablePartners.bywhomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbywhomNull()
            Me(Me.tablePartners.bywhomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeswhomNull() As Boolean
            Return Me.IsNull(Me.tablePartners.deswhomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeswhomNull()
            Me(Me.tablePartners.deswhomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstinnoNull() As Boolean
            Return Me.IsNull(Me.tablePartners.tinnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettinnoNull()
            Me(Me.tablePartners.tinnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShareNull() As Boolean
            Return Me.IsNull(Me.tablePartners.ShareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShareNull()
            Me(Me.tablePartners.ShareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoom1Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Room1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoom1Null()
            Me(Me.tablePartners.Room1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoad1Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Road1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoad1Null()
            Me(Me.tablePartners.Road1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArea1Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Area1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArea1Null()
            Me(Me.tablePartners.Area1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsState1Null() As Boolean
            Return Me.IsNull(Me.tablePartners.State1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetState1Null()
            Me(Me.tablePartners.State1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCity1Null() As Boolean
            Return Me.IsNull(Me.tablePartners.City1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCity1Null()
            Me(Me.tablePartners.City1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDist1Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Dist1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDist1Null()
            Me(Me.tablePartners.Dist1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax1Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Fax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax1Null()
            Me(Me.tablePartners.Fax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoom2Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Room2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoom2Null()
            Me(Me.tablePartners.Room2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoad2Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Road2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoad2Null()
            Me(Me.tablePartners.Road2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArea2Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Area2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArea2Null()
            Me(Me.tablePartners.Area2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsState2Null() As Boolean
            Return Me.IsNull(Me.tablePartners.State2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetState2Null()
            Me(Me.tablePartners.State2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCity2Null() As Boolean
            Return Me.IsNull(Me.tablePartners.City2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCity2Null()
            Me(Me.tablePartners.City2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDist2Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Dist2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDist2Null()
            Me(Me.tablePartners.Dist2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax2Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Fax2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax2Null()
            Me(Me.tablePartners.Fax2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail2Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Email2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail2Null()
            Me(Me.tablePartners.Email2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebsiteNull() As Boolean
            Return Me.IsNull(Me.tablePartners.WebsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebsiteNull()
            Me(Me.tablePartners.WebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusStatusNull() As Boolean
            Return Me.IsNull(Me.tablePartners.BusStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusStatusNull()
            Me(Me.tablePartners.BusStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtBusNull() As Boolean
            Return Me.IsNull(Me.tablePartners.ExtBusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtBusNull()
            Me(Me.tablePartners.ExtBusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuncnNull() As Boolean
            Return Me.IsNull(Me.tablePartners.FuncnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuncnNull()
            Me(Me.tablePartners.FuncnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPin1Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Pin1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPin1Null()
            Me(Me.tablePartners.Pin1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPin2Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Pin2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPin2Null()
            Me(Me.tablePartners.Pin2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdtFlgNull() As Boolean
            Return Me.IsNull(Me.tablePartners.UpdtFlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdtFlgNull()
            Me(Me.tablePartners.UpdtFlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtr1Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Extr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtr1Null()
            Me(Me.tablePartners.Extr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtr2Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Extr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtr2Null()
            Me(Me.tablePartners.Extr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtr3Null() As Boolean
            Return Me.IsNull(Me.tablePartners.Extr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtr3Null()
            Me(Me.tablePartners.Extr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWitIdNull() As Boolean
            Return Me.IsNull(Me.tablePartners.WitIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWitIdNull()
            Me(Me.tablePartners.WitIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class perc201Row
        Inherits Global.System.Data.DataRow
        
        Private tableperc201 As perc201DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableperc201 = CType(Me.Table,perc201DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableperc201.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property percid() As String
            Get
                Try 
                    Return CType(Me(Me.tableperc201.percidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'percid' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.percidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property enttype() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableperc201.enttypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'enttype' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.enttypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property goodid() As String
            Get
                Try 
                    Return CType(Me(Me.tableperc201.goodidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'goodid' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.goodidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc201.valColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc201.rateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rate' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc201.taxamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxamt' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.taxamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableperc201.fdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fdate' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.fdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc201.val2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val2' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.val2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ctax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc201.ctaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ctax' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.ctaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rdtax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc201.rdtaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rdtax' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.rdtaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc201.totColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.totColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptax() As String
            Get
                Try 
                    Return CType(Me(Me.tableperc201.ptaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptax' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.ptaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txperc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc201.txpercColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txperc' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.txpercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txcrdt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc201.txcrdtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txcrdt' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.txcrdtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [type]() As String
            Get
                Try 
                    Return CType(Me(Me.tableperc201.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddTx() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc201.AddTxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddTx' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.AddTxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecId() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc201.RecIdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecId' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.RecIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property atax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableperc201.ataxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'atax' in table 'perc201' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperc201.ataxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableperc201.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableperc201.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspercidNull() As Boolean
            Return Me.IsNull(Me.tableperc201.percidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpercidNull()
            Me(Me.tableperc201.percidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsenttypeNull() As Boolean
            Return Me.IsNull(Me.tableperc201.enttypeColumn)
        End Function
        
    End Class
    
End Class
