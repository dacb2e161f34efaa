Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class detspRow
        Inherits Global.System.Data.DataRow
        
        Private tabledetsp As detspDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscst3Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.cst3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcst3Null()
            Me(Me.tabledetsp.cst3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscsto1Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.csto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcsto1Null()
            Me(Me.tabledetsp.csto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscsto2Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.csto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcsto2Null()
            Me(Me.tabledetsp.csto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscsto3Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.csto3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcsto3Null()
            Me(Me.tabledetsp.csto3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprd1Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.prd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprd1Null()
            Me(Me.tabledetsp.prd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprd2Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.prd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprd2Null()
            Me(Me.tabledetsp.prd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprd3Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.prd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprd3Null()
            Me(Me.tabledetsp.prd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurd1Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.purd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurd1Null()
            Me(Me.tabledetsp.purd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurd2Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.purd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurd2Null()
            Me(Me.tabledetsp.purd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurd3Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.purd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurd3Null()
            Me(Me.tabledetsp.purd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iset1Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.et1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setet1Null()
            Me(Me.tabledetsp.et1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iset2Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.et2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setet2Null()
            Me(Me.tabledetsp.et2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iset3Null() As Boolean
            Return Me.IsNull(Me.tabledetsp.et3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setet3Null()
            Me(Me.tabledetsp.et3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EmployerRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmployer As EmployerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployer = CType(Me.Table,EmployerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApplNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.ApplNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplNm' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.ApplNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EstNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstNm' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EstNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BAdd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.BAddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAdd' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.BAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApplAdd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.ApplAddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplAdd' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.ApplAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPh() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.OPhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPh' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.OPhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RPh() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.RPhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RPh' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.RPhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApplStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.ApplStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplStatus' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.ApplStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.BStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BStatus' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.BStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.CommDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommDt' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.CommDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RcNoDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.RcNoDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcNoDt' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.RcNoDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.UGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UGST' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.UGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCST() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.UCSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCST' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.UCSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UGP() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.UGPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UGP' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.UGPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.USEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USE' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.USEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.UCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UC' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.UCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UIT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.UITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UIT' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.UITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USEP() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.USEPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USEP' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.USEPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.BDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDt' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.BDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MF() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.MFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MF' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.MFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EntNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntNo' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EntNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubEntNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.SubEntNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubEntNo' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.SubEntNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnrlNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.EnrlNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnrlNo' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.EnrlNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RevSght() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.RevSghtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RevSght' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.RevSghtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prof() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployer.ProfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prof' in table 'Employer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployer.ProfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApplNmNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.ApplNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApplNmNull()
            Me(Me.tableEmployer.ApplNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstNmNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EstNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstNmNull()
            Me(Me.tableEmployer.EstNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBAddNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.BAddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBAddNull()
            Me(Me.tableEmployer.BAddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApplAddNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.ApplAddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApplAddNull()
            Me(Me.tableEmployer.ApplAddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPhNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.OPhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPhNull()
            Me(Me.tableEmployer.OPhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRPhNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.RPhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRPhNull()
            Me(Me.tableEmployer.RPhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableEmployer.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableEmployer.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApplStatusNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.ApplStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApplStatusNull()
            Me(Me.tableEmployer.ApplStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBStatusNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.BStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBStatusNull()
            Me(Me.tableEmployer.BStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommDtNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.CommDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommDtNull()
            Me(Me.tableEmployer.CommDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRcNoDtNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.RcNoDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRcNoDtNull()
            Me(Me.tableEmployer.RcNoDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUGSTNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.UGSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUGSTNull()
            Me(Me.tableEmployer.UGSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCSTNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.UCSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCSTNull()
            Me(Me.tableEmployer.UCSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUGPNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.UGPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUGPNull()
            Me(Me.tableEmployer.UGPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSENull() As Boolean
            Return Me.IsNull(Me.tableEmployer.USEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSENull()
            Me(Me.tableEmployer.USEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.UCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCNull()
            Me(Me.tableEmployer.UCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUITNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.UITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUITNull()
            Me(Me.tableEmployer.UITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSEPNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.USEPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSEPNull()
            Me(Me.tableEmployer.USEPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBDtNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.BDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBDtNull()
            Me(Me.tableEmployer.BDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMFNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.MFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMFNull()
            Me(Me.tableEmployer.MFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntNoNull() As Boolean
            Return Me.IsNull(Me.tableEmployer.EntNoColumn)
        End Function
        
    End Class
    
End Class
