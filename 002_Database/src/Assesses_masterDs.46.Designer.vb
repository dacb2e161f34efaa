Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class general1Row
        Inherits Global.System.Data.DataRow
        
        Private tablegeneral1 As general1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsrettnoNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.rettnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetrettnoNull()
            Me(Me.tablegeneral1.rettnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isno1Null() As Boolean
            Return Me.IsNull(Me.tablegeneral1.no1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setno1Null()
            Me(Me.tablegeneral1.no1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isno2Null() As Boolean
            Return Me.IsNull(Me.tablegeneral1.no2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setno2Null()
            Me(Me.tablegeneral1.no2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isno3Null() As Boolean
            Return Me.IsNull(Me.tablegeneral1.no3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setno3Null()
            Me(Me.tablegeneral1.no3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdatereturnNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.datereturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdatereturnNull()
            Me(Me.tablegeneral1.datereturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsacknledgenoNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.acknledgenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetacknledgenoNull()
            Me(Me.tablegeneral1.acknledgenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsplaceNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.placeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetplaceNull()
            Me(Me.tablegeneral1.placeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_dateNull()
            Me(Me.tablegeneral1.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstotturnoverNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.totturnoverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettotturnoverNull()
            Me(Me.tablegeneral1.totturnoverColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class godownRow
        Inherits Global.System.Data.DataRow
        
        Private tablegodown As godownDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegodown = CType(Me.Table,godownDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tablegodown.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'godown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegodown.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property godownid() As String
            Get
                Try 
                    Return CType(Me(Me.tablegodown.godownidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'godownid' in table 'godown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegodown.godownidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property branchid() As Double
            Get
                Try 
                    Return CType(Me(Me.tablegodown.branchidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branchid' in table 'godown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegodown.branchidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablegodown.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'godown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegodown.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hsncode() As String
            Get
                Try 
                    Return CType(Me(Me.tablegodown.hsncodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hsncode' in table 'godown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegodown.hsncodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property opnbal() As Double
            Get
                Try 
                    Return CType(Me(Me.tablegodown.opnbalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opnbal' in table 'godown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegodown.opnbalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property intax() As Double
            Get
                Try 
                    Return CType(Me(Me.tablegodown.intaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intax' in table 'godown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegodown.intaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property outtax() As Double
            Get
                Try 
                    Return CType(Me(Me.tablegodown.outtaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outtax' in table 'godown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegodown.outtaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property clsbal() As Double
            Get
                Try 
                    Return CType(Me(Me.tablegodown.clsbalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clsbal' in table 'godown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegodown.clsbalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property apprxval() As Double
            Get
                Try 
                    Return CType(Me(Me.tablegodown.apprxvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'apprxval' in table 'godown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegodown.apprxvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fromdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablegodown.fromdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdate' in table 'godown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegodown.fromdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property todate() As String
            Get
                Try 
                    Return CType(Me(Me.tablegodown.todateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'todate' in table 'godown' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegodown.todateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablegodown.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetassessesidNull()
            Me(Me.tablegodown.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsgodownidNull() As Boolean
            Return Me.IsNull(Me.tablegodown.godownidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetgodownidNull()
            Me(Me.tablegodown.godownidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbranchidNull() As Boolean
            Return Me.IsNull(Me.tablegodown.branchidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbranchidNull()
            Me(Me.tablegodown.branchidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablegodown.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnameNull()
            Me(Me.tablegodown.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IshsncodeNull() As Boolean
            Return Me.IsNull(Me.tablegodown.hsncodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SethsncodeNull()
            Me(Me.tablegodown.hsncodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsopnbalNull() As Boolean
            Return Me.IsNull(Me.tablegodown.opnbalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetopnbalNull()
            Me(Me.tablegodown.opnbalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsintaxNull() As Boolean
            Return Me.IsNull(Me.tablegodown.intaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetintaxNull()
            Me(Me.tablegodown.intaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsouttaxNull() As Boolean
            Return Me.IsNull(Me.tablegodown.outtaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetouttaxNull()
            Me(Me.tablegodown.outtaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsclsbalNull() As Boolean
            Return Me.IsNull(Me.tablegodown.clsbalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetclsbalNull()
            Me(Me.tablegodown.clsbalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsapprxvalNull() As Boolean
            Return Me.IsNull(Me.tablegodown.apprxvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetapprxvalNull()
            Me(Me.tablegodown.apprxvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfromdateNull() As Boolean
            Return Me.IsNull(Me.tablegodown.fromdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfromdateNull()
            Me(Me.tablegodown.fromdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstodateNull() As Boolean
            Return Me.IsNull(Me.tablegodown.todateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettodateNull()
            Me(Me.tablegodown.todateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class infoRow
        Inherits Global.System.Data.DataRow
        
        Private tableinfo As infoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinfo = CType(Me.Table,infoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tover() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.toverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tover' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.toverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property taxable() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.taxableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxable' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.taxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property regactno() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.regactnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regactno' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.regactnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property datereg() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.dateregColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datereg' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.dateregColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property esttover() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.esttoverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'esttover' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.esttoverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property authper() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.authperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'authper' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.authperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tableinfo.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinfo.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstoverNull() As Boolean
            Return Me.IsNull(Me.tableinfo.toverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettoverNull()
            Me(Me.tableinfo.toverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstaxableNull() As Boolean
            Return Me.IsNull(Me.tableinfo.taxableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettaxableNull()
            Me(Me.tableinfo.taxableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsregactnoNull() As Boolean
            Return Me.IsNull(Me.tableinfo.regactnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetregactnoNull()
            Me(Me.tableinfo.regactnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdateregNull() As Boolean
            Return Me.IsNull(Me.tableinfo.dateregColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdateregNull()
            Me(Me.tableinfo.dateregColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsesttoverNull() As Boolean
            Return Me.IsNull(Me.tableinfo.esttoverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetesttoverNull()
            Me(Me.tableinfo.esttoverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsauthperNull() As Boolean
            Return Me.IsNull(Me.tableinfo.authperColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetauthperNull()
            Me(Me.tableinfo.authperColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableinfo.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetstatusNull()
            Me(Me.tableinfo.statusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class managerRow
        Inherits Global.System.Data.DataRow
        
        Private tablemanager As managerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemanager = CType(Me.Table,managerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mname() As String
            Get
                Try 
                    Return CType(Me(Me.tablemanager.mnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mname' in table 'manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemanager.mnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property desig() As String
            Get
                Try 
                    Return CType(Me(Me.tablemanager.desigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desig' in table 'manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemanager.desigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tablemanager.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemanager.dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property add1() As String
            Get
                Try 
                    Return CType(Me(Me.tablemanager.add1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add1' in table 'manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemanager.add1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property add2() As String
            Get
                Try 
                    Return CType(Me(Me.tablemanager.add2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add2' in table 'manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemanager.add2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property brch() As String
            Get
                Try 
                    Return CType(Me(Me.tablemanager.brchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brch' in table 'manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemanager.brchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nomnm() As String
            Get
                Try 
                    Return CType(Me(Me.tablemanager.nomnmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomnm' in table 'manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemanager.nomnmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property nomst() As String
            Get
                Try 
                    Return CType(Me(Me.tablemanager.nomstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomst' in table 'manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemanager.nomstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cstfld() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemanager.cstfldColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cstfld' in table 'manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemanager.cstfldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemanager.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemanager.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmnameNull() As Boolean
            Return Me.IsNull(Me.tablemanager.mnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmnameNull()
            Me(Me.tablemanager.mnameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
