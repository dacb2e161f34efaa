Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class F203Row
        Inherits Global.System.Data.DataRow
        
        Private tableF203 As F203DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exempdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.exempdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exempdate' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.exempdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totexempamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.totexempamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totexempamt' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.totexempamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totavailamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.totavailamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totavailamt' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.totavailamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property balamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.balamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'balamt' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.balamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property availment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.availmentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'availment' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.availmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.tx13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx13' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.tx13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interest13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.interest13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interest13' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.interest13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property penalty13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.penalty13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'penalty13' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.penalty13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.tx14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx14' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.tx14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interest14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.interest14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interest14' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.interest14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property penalty14() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.penalty14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'penalty14' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.penalty14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.fdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fdate' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.fdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.tdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdate' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.tdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property usedexemp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.usedexempColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'usedexemp' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.usedexempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableF203.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableF203.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isret203idNull() As Boolean
            Return Me.IsNull(Me.tableF203.ret203idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setret203idNull()
            Me(Me.tableF203.ret203idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmonthNull() As Boolean
            Return Me.IsNull(Me.tableF203.monthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmonthNull()
            Me(Me.tableF203.monthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IselegissuedbyNull() As Boolean
            Return Me.IsNull(Me.tableF203.elegissuedbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetelegissuedbyNull()
            Me(Me.tableF203.elegissuedbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IselegcertnoNull() As Boolean
            Return Me.IsNull(Me.tableF203.elegcertnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetelegcertnoNull()
            Me(Me.tableF203.elegcertnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IselegdateNull() As Boolean
            Return Me.IsNull(Me.tableF203.elegdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetelegdateNull()
            Me(Me.tableF203.elegdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscertissuedbyNull() As Boolean
            Return Me.IsNull(Me.tableF203.certissuedbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcertissuedbyNull()
            Me(Me.tableF203.certissuedbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscertnoNull() As Boolean
            Return Me.IsNull(Me.tableF203.certnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcertnoNull()
            Me(Me.tableF203.certnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscertdateNull() As Boolean
            Return Me.IsNull(Me.tableF203.certdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcertdateNull()
            Me(Me.tableF203.certdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrelevantnoNull() As Boolean
            Return Me.IsNull(Me.tableF203.relevantnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrelevantnoNull()
            Me(Me.tableF203.relevantnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgrtdfperNull() As Boolean
            Return Me.IsNull(Me.tableF203.grtdfperColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgrtdfperNull()
            Me(Me.tableF203.grtdfperColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgrtdtperNull() As Boolean
            Return Me.IsNull(Me.tableF203.grtdtperColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgrtdtperNull()
            Me(Me.tableF203.grtdtperColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexempamtNull() As Boolean
            Return Me.IsNull(Me.tableF203.exempamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexempamtNull()
            Me(Me.tableF203.exempamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddexempamtNull() As Boolean
            Return Me.IsNull(Me.tableF203.addexempamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddexempamtNull()
            Me(Me.tableF203.addexempamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexempcertnoNull() As Boolean
            Return Me.IsNull(Me.tableF203.exempcertnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexempcertnoNull()
            Me(Me.tableF203.exempcertnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexempdateNull() As Boolean
            Return Me.IsNull(Me.tableF203.exempdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexempdateNull()
            Me(Me.tableF203.exempdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotexempamtNull() As Boolean
            Return Me.IsNull(Me.tableF203.totexempamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotexempamtNull()
            Me(Me.tableF203.totexempamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotavailamtNull() As Boolean
            Return Me.IsNull(Me.tableF203.totavailamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotavailamtNull()
            Me(Me.tableF203.totavailamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbalamtNull() As Boolean
            Return Me.IsNull(Me.tableF203.balamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbalamtNull()
            Me(Me.tableF203.balamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavailmentNull() As Boolean
            Return Me.IsNull(Me.tableF203.availmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavailmentNull()
            Me(Me.tableF203.availmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx13Null() As Boolean
            Return Me.IsNull(Me.tableF203.tx13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx13Null()
            Me(Me.tableF203.tx13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinterest13Null() As Boolean
            Return Me.IsNull(Me.tableF203.interest13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinterest13Null()
            Me(Me.tableF203.interest13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispenalty13Null() As Boolean
            Return Me.IsNull(Me.tableF203.penalty13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpenalty13Null()
            Me(Me.tableF203.penalty13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx14Null() As Boolean
            Return Me.IsNull(Me.tableF203.tx14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx14Null()
            Me(Me.tableF203.tx14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinterest14Null() As Boolean
            Return Me.IsNull(Me.tableF203.interest14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinterest14Null()
            Me(Me.tableF203.interest14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispenalty14Null() As Boolean
            Return Me.IsNull(Me.tableF203.penalty14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpenalty14Null()
            Me(Me.tableF203.penalty14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfdateNull() As Boolean
            Return Me.IsNull(Me.tableF203.fdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfdateNull()
            Me(Me.tableF203.fdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdateNull() As Boolean
            Return Me.IsNull(Me.tableF203.tdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdateNull()
            Me(Me.tableF203.tdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsusedexempNull() As Boolean
            Return Me.IsNull(Me.tableF203.usedexempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetusedexempNull()
            Me(Me.tableF203.usedexempColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class F204Row
        Inherits Global.System.Data.DataRow
        
        Private tableF204 As F204DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableF204 = CType(Me.Table,F204DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableF204.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ret204id() As String
            Get
                Try 
                    Return CType(Me(Me.tableF204.ret204idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ret204id' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.ret204idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property month() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableF204.monthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'month' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.monthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property issuedby() As String
            Get
                Try 
                    Return CType(Me(Me.tableF204.issuedbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'issuedby' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.issuedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no() As String
            Get
                Try 
                    Return CType(Me(Me.tableF204.noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tableF204.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property perfdef() As String
            Get
                Try 
                    Return CType(Me(Me.tableF204.perfdefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perfdef' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.perfdefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pertdef() As String
            Get
                Try 
                    Return CType(Me(Me.tableF204.pertdefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pertdef' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.pertdefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amtgrtd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF204.amtgrtdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amtgrtd' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.amtgrtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF204.addamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addamt' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.addamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateaddamt() As String
            Get
                Try 
                    Return CType(Me(Me.tableF204.dateaddamtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateaddamt' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.dateaddamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF204.totalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totavail() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF204.totavailColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totavail' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.totavailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property baldef() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF204.baldefColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'baldef' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.baldefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property availment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF204.availmentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'availment' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.availmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF204.tx11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx11' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.tx11Column) = value
            End Set
        End Property
        
    End Class
    
End Class
