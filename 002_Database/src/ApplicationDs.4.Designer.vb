Option Strict Off
Option Explicit On

Partial Public Class ApplicationDs
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub sepreturnRowChangeEventHandler(ByVal sender As Object, ByVal e As sepreturnRowChangeEvent)
    
    Public Delegate Sub App601RowChangeEventHandler(ByVal sender As Object, ByVal e As App601RowChangeEvent)
    
    Public Delegate Sub exemptionRowChangeEventHandler(ByVal sender As Object, ByVal e As exemptionRowChangeEvent)
    
    Public Delegate Sub refundRowChangeEventHandler(ByVal sender As Object, ByVal e As refundRowChangeEvent)
    
    Public Delegate Sub lumpsumRowChangeEventHandler(ByVal sender As Object, ByVal e As lumpsumRowChangeEvent)
    
    Partial Public Class sepreturnRow
        Inherits Global.System.Data.DataRow
        
        Private tablesepreturn As sepreturnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assname() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.assnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assname' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.assnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sepid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.sepidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sepid' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.sepidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regno() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.regnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regno' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.regnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bname1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.bname1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bname1' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.bname1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breg1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.breg1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breg1' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.breg1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bjur1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.bjur1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bjur1' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.bjur1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bname2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.bname2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bname2' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.bname2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breg2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.breg2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breg2' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.breg2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bjur2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.bjur2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bjur2' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.bjur2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bname3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.bname3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bname3' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.bname3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breg3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.breg3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breg3' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.breg3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bjur3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.bjur3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bjur3' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.bjur3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bname4() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.bname4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bname4' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.bname4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breg4() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.breg4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breg4' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.breg4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bjur4() As String
            Get
                Try 
                    Return CType(Me(Me.tablesepreturn.bjur4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bjur4' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesepreturn.bjur4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassidNull() As Boolean
            Return Me.IsNull(Me.tablesepreturn.assidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassidNull()
            Me(Me.tablesepreturn.assidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassnameNull() As Boolean
            Return Me.IsNull(Me.tablesepreturn.assnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassnameNull()
            Me(Me.tablesepreturn.assnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssepidNull() As Boolean
            Return Me.IsNull(Me.tablesepreturn.sepidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsepidNull()
            Me(Me.tablesepreturn.sepidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregnoNull() As Boolean
            Return Me.IsNull(Me.tablesepreturn.regnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregnoNull()
            Me(Me.tablesepreturn.regnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tablesepreturn.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tablesepreturn.addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbname1Null() As Boolean
            Return Me.IsNull(Me.tablesepreturn.bname1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbname1Null()
            Me(Me.tablesepreturn.bname1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreg1Null() As Boolean
            Return Me.IsNull(Me.tablesepreturn.breg1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreg1Null()
            Me(Me.tablesepreturn.breg1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbjur1Null() As Boolean
            Return Me.IsNull(Me.tablesepreturn.bjur1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbjur1Null()
            Me(Me.tablesepreturn.bjur1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbname2Null() As Boolean
            Return Me.IsNull(Me.tablesepreturn.bname2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbname2Null()
            Me(Me.tablesepreturn.bname2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreg2Null() As Boolean
            Return Me.IsNull(Me.tablesepreturn.breg2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreg2Null()
            Me(Me.tablesepreturn.breg2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbjur2Null() As Boolean
            Return Me.IsNull(Me.tablesepreturn.bjur2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbjur2Null()
            Me(Me.tablesepreturn.bjur2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbname3Null() As Boolean
            Return Me.IsNull(Me.tablesepreturn.bname3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbname3Null()
            Me(Me.tablesepreturn.bname3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreg3Null() As Boolean
            Return Me.IsNull(Me.tablesepreturn.breg3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreg3Null()
            Me(Me.tablesepreturn.breg3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbjur3Null() As Boolean
            Return Me.IsNull(Me.tablesepreturn.bjur3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbjur3Null()
            Me(Me.tablesepreturn.bjur3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbname4Null() As Boolean
            Return Me.IsNull(Me.tablesepreturn.bname4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbname4Null()
            Me(Me.tablesepreturn.bname4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreg4Null() As Boolean
            Return Me.IsNull(Me.tablesepreturn.breg4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreg4Null()
            Me(Me.tablesepreturn.breg4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbjur4Null() As Boolean
            Return Me.IsNull(Me.tablesepreturn.bjur4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbjur4Null()
            Me(Me.tablesepreturn.bjur4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class sepreturnRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As sepreturnRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As sepreturnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As sepreturnRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class App601RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As App601Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As App601Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As App601Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class exemptionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As exemptionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As exemptionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As exemptionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class refundRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As refundRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As refundRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As refundRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class lumpsumRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As lumpsumRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As lumpsumRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As lumpsumRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
