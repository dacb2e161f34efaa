Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BankAcctsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBnkIdNull()
            Me(Me.tableBankAccts.BnkIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BranchesRow
        Inherits Global.System.Data.DataRow
        
        Private tableBranches As BranchesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBranches = CType(Me.Table,BranchesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property branchid() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBranches.branchidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branchid' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.branchidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property add() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tpno() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.tpnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tpno' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.tpnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailid() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.emailidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailid' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.emailidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property website() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.websiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'website' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.websiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stateact() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.stateactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stateact' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.stateactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cstact() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.cstactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cstact' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.cstactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pincode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.pincodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pincode' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.pincodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property branchname() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.branchnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branchname' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.branchnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property godyn() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.godynColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'godyn' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.godynColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRoom() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.BRoomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRoom' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.BRoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRoad() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.BRoadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRoad' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.BRoadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.BAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BArea' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.BAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BTaluka() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.BTalukaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BTaluka' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.BTalukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.BCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BCity' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.BCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDist() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.BDistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDist' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.BDistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdtFlg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBranches.UpdtFlgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdtFlg' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.UpdtFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.Extr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extr1' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.Extr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.Extr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extr2' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.Extr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranches.Extr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extr3' in table 'Branches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranches.Extr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbranchidNull() As Boolean
            Return Me.IsNull(Me.tableBranches.branchidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbranchidNull()
            Me(Me.tableBranches.branchidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableBranches.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableBranches.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddNull() As Boolean
            Return Me.IsNull(Me.tableBranches.addColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddNull()
            Me(Me.tableBranches.addColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstpnoNull() As Boolean
            Return Me.IsNull(Me.tableBranches.tpnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettpnoNull()
            Me(Me.tableBranches.tpnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailidNull() As Boolean
            Return Me.IsNull(Me.tableBranches.emailidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailidNull()
            Me(Me.tableBranches.emailidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswebsiteNull() As Boolean
            Return Me.IsNull(Me.tableBranches.websiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwebsiteNull()
            Me(Me.tableBranches.websiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tableBranches.dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tableBranches.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstateactNull() As Boolean
            Return Me.IsNull(Me.tableBranches.stateactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstateactNull()
            Me(Me.tableBranches.stateactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscstactNull() As Boolean
            Return Me.IsNull(Me.tableBranches.cstactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcstactNull()
            Me(Me.tableBranches.cstactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspincodeNull() As Boolean
            Return Me.IsNull(Me.tableBranches.pincodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpincodeNull()
            Me(Me.tableBranches.pincodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbranchnameNull() As Boolean
            Return Me.IsNull(Me.tableBranches.branchnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbranchnameNull()
            Me(Me.tableBranches.branchnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgodynNull() As Boolean
            Return Me.IsNull(Me.tableBranches.godynColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgodynNull()
            Me(Me.tableBranches.godynColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRoomNull() As Boolean
            Return Me.IsNull(Me.tableBranches.BRoomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRoomNull()
            Me(Me.tableBranches.BRoomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRoadNull() As Boolean
            Return Me.IsNull(Me.tableBranches.BRoadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRoadNull()
            Me(Me.tableBranches.BRoadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBAreaNull() As Boolean
            Return Me.IsNull(Me.tableBranches.BAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBAreaNull()
            Me(Me.tableBranches.BAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBTalukaNull() As Boolean
            Return Me.IsNull(Me.tableBranches.BTalukaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBTalukaNull()
            Me(Me.tableBranches.BTalukaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBCityNull() As Boolean
            Return Me.IsNull(Me.tableBranches.BCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBCityNull()
            Me(Me.tableBranches.BCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBDistNull() As Boolean
            Return Me.IsNull(Me.tableBranches.BDistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBDistNull()
            Me(Me.tableBranches.BDistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableBranches.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableBranches.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdtFlgNull() As Boolean
            Return Me.IsNull(Me.tableBranches.UpdtFlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdtFlgNull()
            Me(Me.tableBranches.UpdtFlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtr1Null() As Boolean
            Return Me.IsNull(Me.tableBranches.Extr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtr1Null()
            Me(Me.tableBranches.Extr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtr2Null() As Boolean
            Return Me.IsNull(Me.tableBranches.Extr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtr2Null()
            Me(Me.tableBranches.Extr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtr3Null() As Boolean
            Return Me.IsNull(Me.tableBranches.Extr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtr3Null()
            Me(Me.tableBranches.Extr3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class challanRow
        Inherits Global.System.Data.DataRow
        
        Private tablechallan As challanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechallan = CType(Me.Table,challanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property challanid() As String
            Get
                Try 
                    Return CType(Me(Me.tablechallan.challanidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'challanid' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.challanidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tablechallan.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablechallan.fromdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdate' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.fromdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property todate() As String
            Get
                Try 
                    Return CType(Me(Me.tablechallan.todateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'todate' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.todateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxsec13() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.taxsec13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxsec13' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.taxsec13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purchtax() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.purchtaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purchtax' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.purchtaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lumptax() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.lumptaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lumptax' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.lumptaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxdeduc() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.taxdeducColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxdeduc' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.taxdeducColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property penalty() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.penaltyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'penalty' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.penaltyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
