Partial Public Class SetupDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ImpOptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataTy() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpOpt.DataTyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataTy' in table 'ImpOpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpOpt.DataTyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nm() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpOpt.NmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nm' in table 'ImpOpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpOpt.NmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FromPos() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpOpt.FromPosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FromPos' in table 'ImpOpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpOpt.FromPosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LenFld() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpOpt.LenFldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LenFld' in table 'ImpOpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpOpt.LenFldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpOpt.ColNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColNo' in table 'ImpOpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpOpt.ColNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColName() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpOpt.ColNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColName' in table 'ImpOpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpOpt.ColNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StrPnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpOpt.StrPntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StrPnt' in table 'ImpOpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpOpt.StrPntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndPnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpOpt.EndPntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndPnt' in table 'ImpOpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpOpt.EndPntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableImpOpt.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableImpOpt.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataTyNull() As Boolean
            Return Me.IsNull(Me.tableImpOpt.DataTyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataTyNull()
            Me(Me.tableImpOpt.DataTyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNmNull() As Boolean
            Return Me.IsNull(Me.tableImpOpt.NmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNmNull()
            Me(Me.tableImpOpt.NmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFromPosNull() As Boolean
            Return Me.IsNull(Me.tableImpOpt.FromPosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFromPosNull()
            Me(Me.tableImpOpt.FromPosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLenFldNull() As Boolean
            Return Me.IsNull(Me.tableImpOpt.LenFldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLenFldNull()
            Me(Me.tableImpOpt.LenFldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColNoNull() As Boolean
            Return Me.IsNull(Me.tableImpOpt.ColNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColNoNull()
            Me(Me.tableImpOpt.ColNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColNameNull() As Boolean
            Return Me.IsNull(Me.tableImpOpt.ColNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColNameNull()
            Me(Me.tableImpOpt.ColNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrPntNull() As Boolean
            Return Me.IsNull(Me.tableImpOpt.StrPntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrPntNull()
            Me(Me.tableImpOpt.StrPntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndPntNull() As Boolean
            Return Me.IsNull(Me.tableImpOpt.EndPntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndPntNull()
            Me(Me.tableImpOpt.EndPntColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class mailinfoRow
        Inherits Global.System.Data.DataRow
        
        Private tablemailinfo As mailinfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemailinfo = CType(Me.Table,mailinfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As String
            Get
                Try 
                    Return CType(Me(Me.tablemailinfo.idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'mailinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemailinfo.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property title() As String
            Get
                Try 
                    Return CType(Me(Me.tablemailinfo.titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'title' in table 'mailinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemailinfo.titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _sub() As String
            Get
                Try 
                    Return CType(Me(Me.tablemailinfo.subColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sub' in table 'mailinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemailinfo.subColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt() As String
            Get
                Try 
                    Return CType(Me(Me.tablemailinfo.txtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt' in table 'mailinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemailinfo.txtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablemailinfo.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tablemailinfo.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstitleNull() As Boolean
            Return Me.IsNull(Me.tablemailinfo.titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettitleNull()
            Me(Me.tablemailinfo.titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_subNull() As Boolean
            Return Me.IsNull(Me.tablemailinfo.subColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_subNull()
            Me(Me.tablemailinfo.subColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxtNull() As Boolean
            Return Me.IsNull(Me.tablemailinfo.txtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxtNull()
            Me(Me.tablemailinfo.txtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class pagesetupRow
        Inherits Global.System.Data.DataRow
        
        Private tablepagesetup As pagesetupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepagesetup = CType(Me.Table,pagesetupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lineinch() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepagesetup.lineinchColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lineinch' in table 'pagesetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepagesetup.lineinchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pagelen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepagesetup.pagelenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pagelen' in table 'pagesetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepagesetup.pagelenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property top() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepagesetup.topColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'top' in table 'pagesetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepagesetup.topColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property left() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepagesetup.leftColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'left' in table 'pagesetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepagesetup.leftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property break() As String
            Get
                Try 
                    Return CType(Me(Me.tablepagesetup.breakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'break' in table 'pagesetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepagesetup.breakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property export() As String
            Get
                Try 
                    Return CType(Me(Me.tablepagesetup.exportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'export' in table 'pagesetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepagesetup.exportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslineinchNull() As Boolean
            Return Me.IsNull(Me.tablepagesetup.lineinchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlineinchNull()
            Me(Me.tablepagesetup.lineinchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspagelenNull() As Boolean
            Return Me.IsNull(Me.tablepagesetup.pagelenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpagelenNull()
            Me(Me.tablepagesetup.pagelenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstopNull() As Boolean
            Return Me.IsNull(Me.tablepagesetup.topColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettopNull()
            Me(Me.tablepagesetup.topColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsleftNull() As Boolean
            Return Me.IsNull(Me.tablepagesetup.leftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetleftNull()
            Me(Me.tablepagesetup.leftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbreakNull() As Boolean
            Return Me.IsNull(Me.tablepagesetup.breakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbreakNull()
            Me(Me.tablepagesetup.breakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexportNull() As Boolean
            Return Me.IsNull(Me.tablepagesetup.exportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexportNull()
            Me(Me.tablepagesetup.exportColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class setpathRow
        Inherits Global.System.Data.DataRow
        
        Private tablesetpath As setpathDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesetpath = CType(Me.Table,setpathDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Explorer() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.ExplorerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Explorer' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.ExplorerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Software() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.SoftwareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Software' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.SoftwareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Letter() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.LetterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.LetterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Filemanager() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.FilemanagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Filemanager' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.FilemanagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Backup() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.BackupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Backup' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.BackupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property defprinter() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.defprinterColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'defprinter' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.defprinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dlength() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.dlengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlength' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.dlengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtop() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.dtopColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtop' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.dtopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dleft() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.dleftColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dleft' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.dleftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dpchar() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.dpcharColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dpchar' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.dpcharColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dport() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.dportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dport' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.dportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wprinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.wprinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wprinter' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.wprinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wlength() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.wlengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wlength' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.wlengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wtop() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.wtopColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wtop' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.wtopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wleft() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.wleftColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wleft' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.wleftColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
