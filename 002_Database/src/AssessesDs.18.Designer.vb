Option Strict Off
Option Explicit On

Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StoreDetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Repid() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStoreDet.RepidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repid' in table 'StoreDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStoreDet.RepidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fldname() As String
            Get
                Try 
                    Return CType(Me(Me.tableStoreDet.fldnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fldname' in table 'StoreDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStoreDet.fldnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property colsize() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStoreDet.colsizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colsize' in table 'StoreDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStoreDet.colsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header() As String
            Get
                Try 
                    Return CType(Me(Me.tableStoreDet.headerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header' in table 'StoreDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStoreDet.headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepidNull() As Boolean
            Return Me.IsNull(Me.tableStoreDet.RepidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRepidNull()
            Me(Me.tableStoreDet.RepidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfldnameNull() As Boolean
            Return Me.IsNull(Me.tableStoreDet.fldnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfldnameNull()
            Me(Me.tableStoreDet.fldnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolsizeNull() As Boolean
            Return Me.IsNull(Me.tableStoreDet.colsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolsizeNull()
            Me(Me.tableStoreDet.colsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsheaderNull() As Boolean
            Return Me.IsNull(Me.tableStoreDet.headerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetheaderNull()
            Me(Me.tableStoreDet.headerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StoreRepRow
        Inherits Global.System.Data.DataRow
        
        Private tableStoreRep As StoreRepDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStoreRep = CType(Me.Table,StoreRepDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Repid() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStoreRep.RepidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repid' in table 'StoreRep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStoreRep.RepidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RepName() As String
            Get
                Try 
                    Return CType(Me(Me.tableStoreRep.RepNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RepName' in table 'StoreRep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStoreRep.RepNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property genby() As String
            Get
                Try 
                    Return CType(Me(Me.tableStoreRep.genbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'genby' in table 'StoreRep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStoreRep.genbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gendate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStoreRep.gendateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gendate' in table 'StoreRep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStoreRep.gendateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableStoreRep.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'StoreRep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStoreRep.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property flag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStoreRep.flagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flag' in table 'StoreRep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStoreRep.flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pagel() As String
            Get
                Try 
                    Return CType(Me(Me.tableStoreRep.pagelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pagel' in table 'StoreRep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStoreRep.pagelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property land() As String
            Get
                Try 
                    Return CType(Me(Me.tableStoreRep.landColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'land' in table 'StoreRep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStoreRep.landColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepidNull() As Boolean
            Return Me.IsNull(Me.tableStoreRep.RepidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRepidNull()
            Me(Me.tableStoreRep.RepidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepNameNull() As Boolean
            Return Me.IsNull(Me.tableStoreRep.RepNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRepNameNull()
            Me(Me.tableStoreRep.RepNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgenbyNull() As Boolean
            Return Me.IsNull(Me.tableStoreRep.genbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgenbyNull()
            Me(Me.tableStoreRep.genbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgendateNull() As Boolean
            Return Me.IsNull(Me.tableStoreRep.gendateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgendateNull()
            Me(Me.tableStoreRep.gendateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableStoreRep.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableStoreRep.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsflagNull() As Boolean
            Return Me.IsNull(Me.tableStoreRep.flagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetflagNull()
            Me(Me.tableStoreRep.flagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspagelNull() As Boolean
            Return Me.IsNull(Me.tableStoreRep.pagelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpagelNull()
            Me(Me.tableStoreRep.pagelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslandNull() As Boolean
            Return Me.IsNull(Me.tableStoreRep.landColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlandNull()
            Me(Me.tableStoreRep.landColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DISPATCHRow
        Inherits Global.System.Data.DataRow
        
        Private tableDISPATCH As DISPATCHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDISPATCH = CType(Me.Table,DISPATCHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssId() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDISPATCH.AssIdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssId' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPATCH.AssIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tabid() As Double
            Get
                Return CType(Me(Me.tableDISPATCH.TabidColumn),Double)
            End Get
            Set
                Me(Me.tableDISPATCH.TabidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDISPATCH.DisDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisDate' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPATCH.DisDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPATCH.DisDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisDoc' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPATCH.DisDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisThrough() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPATCH.DisThroughColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisThrough' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPATCH.DisThroughColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPATCH.DisToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisTo' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPATCH.DisToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Destination() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPATCH.DestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Destination' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPATCH.DestinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phothrough() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPATCH.PhothroughColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phothrough' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPATCH.PhothroughColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property photo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPATCH.photoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'photo' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPATCH.photoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisPurpos() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPATCH.DisPurposColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisPurpos' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPATCH.DisPurposColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisStatue() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDISPATCH.DisStatueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisStatue' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPATCH.DisStatueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusreson() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPATCH.StatusresonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusreson' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPATCH.StatusresonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeptName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPATCH.DeptNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeptName' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPATCH.DeptNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssIdNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.AssIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssIdNull()
            Me(Me.tableDISPATCH.AssIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisDateNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DisDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisDateNull()
            Me(Me.tableDISPATCH.DisDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisDocNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DisDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisDocNull()
            Me(Me.tableDISPATCH.DisDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisThroughNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DisThroughColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisThroughNull()
            Me(Me.tableDISPATCH.DisThroughColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisToNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DisToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisToNull()
            Me(Me.tableDISPATCH.DisToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDestinationNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DestinationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDestinationNull()
            Me(Me.tableDISPATCH.DestinationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhothroughNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.PhothroughColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhothroughNull()
            Me(Me.tableDISPATCH.PhothroughColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsphotoNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.photoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetphotoNull()
            Me(Me.tableDISPATCH.photoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisPurposNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DisPurposColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisPurposNull()
            Me(Me.tableDISPATCH.DisPurposColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisStatueNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DisStatueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisStatueNull()
            Me(Me.tableDISPATCH.DisStatueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusresonNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.StatusresonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusresonNull()
            Me(Me.tableDISPATCH.StatusresonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptNameNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DeptNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptNameNull()
            Me(Me.tableDISPATCH.DeptNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FileDetRow
        Inherits Global.System.Data.DataRow
        
        Private tableFileDet As FileDetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFileDet = CType(Me.Table,FileDetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TabId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.TabIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TabId' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.TabIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.AssIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssId' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.AssIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt1' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt2' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt3' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
