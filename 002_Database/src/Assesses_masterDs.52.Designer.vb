Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PartnersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePartners = CType(Me.Table,PartnersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property partnerid() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePartners.partneridColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'partnerid' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.partneridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pname() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.pnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pname' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.pnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pfname() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.pfnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pfname' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.pfnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dob() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.dobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.dobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desig() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.desigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desig' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.desigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doj() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.dojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doj' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.dojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property othersin() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.othersinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othersin' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.othersinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property othersout() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.othersoutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othersout' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.othersoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property panno() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.pannoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'panno' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.pannoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cadd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.caddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cadd' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.caddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tpno() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.tpnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tpno' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.tpnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.emailidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailid' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.emailidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property padd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.paddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'padd' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.paddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tpno1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.tpno1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tpno1' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.tpno1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property auth() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.authColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'auth' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.authColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bywhom() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.bywhomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bywhom' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.bywhomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deswhom() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.deswhomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deswhom' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.deswhomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tinno() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.tinnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tinno' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.tinnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Share]() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePartners.ShareColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Share' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.ShareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Room1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Room1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Room1' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Room1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Road1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Road1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Road1' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Road1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Area1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area1' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Area1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.State1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State1' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.State1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.City1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City1' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.City1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dist1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Dist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dist1' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Dist1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Fax1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax1' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Fax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Room2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Room2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Room2' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Room2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Road2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Road2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Road2' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Road2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Area2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area2' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Area2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.State2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State2' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.State2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.City2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City2' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.City2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dist2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Dist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dist2' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Dist2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Fax2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax2' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Fax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Email2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email2' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Email2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Website() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.WebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Website' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.BusStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusStatus' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.BusStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtBus() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.ExtBusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtBus' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.ExtBusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Funcn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.FuncnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funcn' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.FuncnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pin1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Pin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pin1' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Pin1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pin2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Pin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pin2' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Pin2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdtFlg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePartners.UpdtFlgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdtFlg' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.UpdtFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Extr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extr1' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Extr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extr2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Extr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extr2' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Extr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extr3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartners.Extr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extr3' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.Extr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WitId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePartners.WitIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WitId' in table 'Partners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartners.WitIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspartneridNull() As Boolean
            Return Me.IsNull(Me.tablePartners.partneridColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpartneridNull()
            Me(Me.tablePartners.partneridColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablePartners.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tablePartners.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspnameNull() As Boolean
            Return Me.IsNull(Me.tablePartners.pnameColumn)
        End Function
        
    End Class
    
End Class
