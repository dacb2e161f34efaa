' Gives typed access to the rows of four tables in a DataSet: setpath, workdone, DelAnl and
' ImpOpt. Each row class keeps a reference to its owning typed table, set when the table builds
' the row, and reads and writes cells through that table's column objects rather than by name or
' index. Property getters cast the stored object to the declared type and turn a failed cast, such
' as a DBNull cell, into a StrongTypingException, so callers test the matching Is...Null function
' before reading a nullable column. The Set...Null methods store DBNull through the same indexer,
' after which Is...Null returns True and the typed getter throws.
Partial Public Class SetupDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class setpathRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writes DBNull into the servname cell through the row indexer. The assignment passes
        ''' through the column's checks, so a column with AllowDBNull set to False rejects it with
        ''' NoNullAllowedException. On an attached row whose state is Unchanged, the assignment
        ''' moves RowState to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetservnameNull()
            Me(Me.tablesetpath.servnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull looks the cell up by the column object cached on the table, not by name.
        ''' Renaming the column therefore still resolves, and True means the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackuppathNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.BackuppathColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsBackuppathNull returns True for the same row until a non-null value
        ''' is stored again through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackuppathNull()
            Me(Me.tablesetpath.BackuppathColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Uses the column object from tablesetpath instead of a name string, so no search by
        ''' column name is done on each call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResizeNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.ResizeColumn)
        End Function
        
        ''' <summary>
        ''' Clears Resize to DBNull. Whether this succeeds depends on the column's AllowDBNull
        ''' setting, which is checked at assignment time rather than when changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResizeNull()
            Me(Me.tablesetpath.ResizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only a DBNull cell counts as null here. A stored empty string or zero makes this return
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSiteNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.NSiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSiteNull()
            Me(Me.tablesetpath.NSiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ExlPathColumn and ExcelPathColumn are separate columns. Testing or clearing one has no
        ''' effect on the other's value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExlPathNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.ExlPathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExlPathNull()
            Me(Me.tablesetpath.ExlPathColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only ExcelPath. A row can hold a value here while ExlPath is DBNull, or the
        ''' reverse, so each must be checked on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExcelPathNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.ExcelPathColumn)
        End Function
        
        ''' <summary>
        ''' Same indexer write as the other Set...Null methods in this row, storing Convert.DBNull
        ''' into ExcelPathColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExcelPathNull()
            Me(Me.tablesetpath.ExcelPathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class workdoneRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table cast to workdoneDataTable. It is set once in the constructor, so
        ''' every accessor below reaches its column objects without recasting Me.Table.
        ''' </summary>
        Private tableworkdone As workdoneDataTable
        
        ''' <summary>
        ''' Friend, and takes a DataRowBuilder, which only a DataTable can supply. Rows of this type
        ''' therefore come from the table's NewRow or its load paths, not from direct construction
        ''' outside the assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table already refers to the owning table when the base constructor returns. The
            ' CType throws InvalidCastException if that table is not a workdoneDataTable.
            Me.tableworkdone = CType(Me.Table,workdoneDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads the cell as Object and casts it to String. A DBNull cell cannot be cast, so the
        ''' getter throws instead of returning Nothing or an empty string. For example, after
        ''' SetpcnameNull, reading pcname raises StrongTypingException while IspcnameNull returns
        ''' True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcname() As String
            Get
                Try 
                    Return CType(Me(Me.tableworkdone.pcnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so the
                    ' failing conversion stays visible. Any cast failure on this column takes this
                    ' path, not only a DBNull one.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcname' in table 'workdone' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assignment goes through the indexer, so column rules such as MaxLength on a
                ' string column, or an enforced unique constraint, can throw here on write rather
                ' than later on read.
                Me(Me.tableworkdone.pcnameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' dealerid and dealername are separate cells. Setting one through its property leaves the
        ''' other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dealerid() As String
            Get
                Try 
                    Return CType(Me(Me.tableworkdone.dealeridColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dealerid' in table 'workdone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableworkdone.dealeridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dealername() As String
            Get
                Try 
                    Return CType(Me(Me.tableworkdone.dealernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dealername' in table 'workdone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableworkdone.dealernameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Casts the cell to Date. A DBNull cell throws rather than yielding the default Date
        ''' value, so Is_dateNull is the only way here to detect a missing date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableworkdone.dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'workdone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableworkdone.dateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also typed as Date, so the value carries a day part as well as a clock part. A value at
        ''' half past two in the afternoon gives a TimeOfDay of 14:30:00 whatever its day part, and
        ''' that part is what distinguishes it from _date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property time() As Date
            Get
                Try 
                    Return CType(Me(Me.tableworkdone.timeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time' in table 'workdone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableworkdone.timeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same cast-and-rethrow pattern as pcname. An unset workevent surfaces as
        ''' StrongTypingException, not as an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property workevent() As String
            Get
                Try 
                    Return CType(Me(Me.tableworkdone.workeventColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'workevent' in table 'workdone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableworkdone.workeventColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the user cell through userColumn. Because the lookup uses the cached column
        ''' object, it is not affected by how the column name would compare as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property user() As String
            Get
                Try 
                    Return CType(Me(Me.tableworkdone.userColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user' in table 'workdone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableworkdone.userColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks for DBNull only. An empty string in the cell counts as not null, and the pcname
        ''' getter returns it normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcnameNull() As Boolean
            Return Me.IsNull(Me.tableworkdone.pcnameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in pcname. Afterwards the pcname getter throws until a string is assigned
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcnameNull()
            Me(Me.tableworkdone.pcnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdealeridNull() As Boolean
            Return Me.IsNull(Me.tableworkdone.dealeridColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdealeridNull()
            Me(Me.tableworkdone.dealeridColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdealernameNull() As Boolean
            Return Me.IsNull(Me.tableworkdone.dealernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdealernameNull()
            Me(Me.tableworkdone.dealernameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading _date. The getter has no fallback value, so this pair is how a
        ''' caller tells a missing date from a stored one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tableworkdone.dateColumn)
        End Function
        
        ''' <summary>
        ''' Clears the date cell only. The time cell keeps its value, so the row can hold a time
        ''' with no date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tableworkdone.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the time cell independently of the date cell. Both must be checked when a caller
        ''' reads both properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstimeNull() As Boolean
            Return Me.IsNull(Me.tableworkdone.timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettimeNull()
            Me(Me.tableworkdone.timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsworkeventNull() As Boolean
            Return Me.IsNull(Me.tableworkdone.workeventColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetworkeventNull()
            Me(Me.tableworkdone.workeventColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every Is...Null here, this reads the current cell value. An assignment made earlier
        ''' in the same edit is reflected immediately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuserNull() As Boolean
            Return Me.IsNull(Me.tableworkdone.userColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuserNull()
            Me(Me.tableworkdone.userColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DelAnlRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached DelAnlDataTable for this row, assigned once in the constructor and used by every
        ''' property and null helper below to find its column.
        ''' </summary>
        Private tableDelAnl As DelAnlDataTable
        
        ''' <summary>
        ''' Only reachable through a DataRowBuilder, so a DelAnlRow always belongs to a
        ''' DelAnlDataTable at creation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDelAnl = CType(Me.Table,DelAnlDataTable)
        End Sub
        
        ''' <summary>
        ''' Typed as Decimal, so the getter returns whatever precision the cell holds. A DBNull
        ''' RecId throws, just like a string column does, rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecId() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.RecIdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecId' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.RecIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DealNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.DealNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DealNm' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.DealNmColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TinNo and CstNo are both plain strings. Nothing in the row checks their length or
        ''' format, so any text accepted by the column is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.TinNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TinNo' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CstNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.CstNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CstNo' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.CstNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as String, so no numeric range check happens here. Comparing two values as text
        ''' orders them numerically only when both have the same number of digits: '999' sorts after
        ''' '1000'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssYr() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.AssYrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssYr' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.AssYrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.AssNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssNo' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.AssNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String, not a Date, so the row accepts any text and orders it as text. Parsing to a
        ''' Date, and any format rules, are left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssDt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.AssDtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssDt' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.AssDtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rem1, Rem2 and Rem3 are independent cells with identical handling. Each needs its own
        ''' null test before it is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rem1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.Rem1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rem1' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.Rem1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rem2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.Rem2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rem2' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.Rem2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rem3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.Rem3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rem3' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.Rem3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test this before reading RecId. A DBNull cell cannot be cast to Decimal and would
        ''' surface as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecIdNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.RecIdColumn)
        End Function
        
        ''' <summary>
        ''' If RecIdColumn is part of a primary key, its AllowDBNull is False, and storing DBNull
        ''' here is refused with NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecIdNull()
            Me(Me.tableDelAnl.RecIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDealNmNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.DealNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDealNmNull()
            Me(Me.tableDelAnl.DealNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTinNoNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTinNoNull()
            Me(Me.tableDelAnl.TinNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCstNoNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.CstNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCstNoNull()
            Me(Me.tableDelAnl.CstNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssYrNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.AssYrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssYrNull()
            Me(Me.tableDelAnl.AssYrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssNoNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.AssNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssNoNull()
            Me(Me.tableDelAnl.AssNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull. An AssDt holding an empty or unparsable string returns False and
        ''' reads back normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssDtNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.AssDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssDtNull()
            Me(Me.tableDelAnl.AssDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRem1Null() As Boolean
            Return Me.IsNull(Me.tableDelAnl.Rem1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRem1Null()
            Me(Me.tableDelAnl.Rem1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRem2Null() As Boolean
            Return Me.IsNull(Me.tableDelAnl.Rem2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRem2Null()
            Me(Me.tableDelAnl.Rem2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRem3Null() As Boolean
            Return Me.IsNull(Me.tableDelAnl.Rem3Column)
        End Function
        
        ''' <summary>
        ''' Last of the DelAnl null helpers. It writes Convert.DBNull through the same indexer path
        ''' as the Rem3 setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRem3Null()
            Me(Me.tableDelAnl.Rem3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ImpOptRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached ImpOptDataTable, set once when the row is built, giving every accessor direct
        ''' access to its column objects.
        ''' </summary>
        Private tableImpOpt As ImpOptDataTable
        
        ''' <summary>
        ''' Built only by an ImpOptDataTable through a DataRowBuilder. The cast that follows fails
        ''' if the owning table is of another type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImpOpt = CType(Me.Table,ImpOptDataTable)
        End Sub
        
        ''' <summary>
        ''' Decimal Id. Like RecId, an unset value throws on read instead of returning 0, so
        ''' IsIdNull must be checked first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpOpt.IdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'ImpOpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpOpt.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataTy is returned as raw text. Any mapping from this string to a type or behaviour
        ''' happens outside the row.
        ''' </summary>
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
        
        ''' <summary>
        ''' FromPos, LenFld and ColNo are Strings, while StrPnt and EndPnt are Decimals. Adding two
        ''' of the string values with + joins the text, so '5' + '3' gives '53', not 8, unless the
        ''' values are converted first.
        ''' </summary>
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
        
        ''' <summary>
        ''' ColNo is text even though ColName is stored next to it. Sorting rows by ColNo as text
        ''' puts '10' before '2'.
        ''' </summary>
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
        
        ''' <summary>
        ''' Decimal, so a stored value comes back ready for arithmetic, but a DBNull cell throws
        ''' instead of giving 0. Check IsStrPntNull first.
        ''' </summary>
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
        
        ''' <summary>
        ''' Read separately from StrPnt. Nothing in the row checks the two against each other, so
        ''' StrPnt 10 with EndPnt 4 is stored exactly as given.
        ''' </summary>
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
        
        ''' <summary>
        ''' True when Id holds DBNull. A row just created from the table may read True here,
        ''' depending on the column's default value.
        ''' </summary>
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
        
        ''' <summary>
        ''' Guards the StrPnt getter. Only a DBNull cell returns True, and a stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrPntNull() As Boolean
            Return Me.IsNull(Me.tableImpOpt.StrPntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrPntNull()
            Me(Me.tableImpOpt.StrPntColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the EndPnt getter. Check it before computing anything from EndPnt, because an
        ''' unset cell throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndPntNull() As Boolean
            Return Me.IsNull(Me.tableImpOpt.EndPntColumn)
        End Function
        
        ''' <summary>
        ''' Clears EndPnt. Afterwards IsEndPntNull returns True and reading EndPnt raises
        ''' StrongTypingException until a Decimal is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndPntNull()
            Me(Me.tableImpOpt.EndPntColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
