' Adds typed row classes for the exemption, lumpsum, refund and sepreturn tables of the
' ApplicationDs DataSet, each deriving from System.Data.DataRow. Every accessor reaches its cell
' through a field that holds the row's typed table, and indexes the row by that table's DataColumn
' object rather than by name or ordinal. Reads cast the stored object to String, and a DBNull cell
' makes the read throw StrongTypingException. Callers that may meet an empty cell must call the
' matching IsXxxNull function before they read. Writes go straight through the DataRow indexer,
' and the SetXxxNull methods store Convert.DBNull to empty a cell; nothing here parses, trims or
' validates the text.
Partial Public Class ApplicationDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class exemptionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Empties the dealid cell by storing Convert.DBNull, the DBNull.Value singleton, which is
        ''' how a DataRow marks a value as absent. After this, DataRow.IsNull on the column returns
        ''' True. DebuggerNonUserCodeAttribute makes the debugger step over this member by default,
        ''' as it does for every member below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdealidNull()
            Me(Me.tableexemption.dealidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Passes the column object to DataRow.IsNull, so the test reads the cell's current value.
        ''' Use it as a guard before reading exempid: the lumpsum and refund getters below show that
        ''' a typed read of a DBNull cell throws rather than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexempidNull() As Boolean
            Return Me.IsNull(Me.tableexemption.exempidColumn)
        End Function
        
        ''' <summary>
        ''' On a row that already belongs to a table, this assignment raises the table's
        ''' ColumnChanging and ColumnChanged events and records a change in the row's state, just as
        ''' a normal value write would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexempidNull()
            Me(Me.tableexemption.exempidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull. An empty string stored in respname counts as a value, so a
        ''' blank name and a missing name stay distinct here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrespnameNull() As Boolean
            Return Me.IsNull(Me.tableexemption.respnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrespnameNull()
            Me(Me.tableexemption.respnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DBNull status is a separate state from every string value, including the empty string.
        ''' Code that branches on status should check this first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableexemption.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tableexemption.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the exemption table's own bname column. The lumpsum and refund rows have columns
        ''' with the same name, but those belong to their own tables and are tested separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbnameNull() As Boolean
            Return Me.IsNull(Me.tableexemption.bnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbnameNull()
            Me(Me.tableexemption.bnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tableexemption.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tableexemption.addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregnoNull() As Boolean
            Return Me.IsNull(Me.tableexemption.regnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregnoNull()
            Me(Me.tableexemption.regnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks for DBNull only. Whether a stored regdate is a well-formed date is not checked
        ''' anywhere in this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregdateNull() As Boolean
            Return Me.IsNull(Me.tableexemption.regdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregdateNull()
            Me(Me.tableexemption.regdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same DBNull test as the others, applied to exempyear. A year held as text such as "0" or
        ''' "" is a value, not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexempyearNull() As Boolean
            Return Me.IsNull(Me.tableexemption.exempyearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexempyearNull()
            Me(Me.tableexemption.exempyearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsretyearNull() As Boolean
            Return Me.IsNull(Me.tableexemption.retyearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetretyearNull()
            Me(Me.tableexemption.retyearColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the cell held as dateColumn. The underscore appears only in the member name, and
        ''' the column itself is the one the lumpsum and refund messages call 'date'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tableexemption.dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tableexemption.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplaceNull() As Boolean
            Return Me.IsNull(Me.tableexemption.placeColumn)
        End Function
        
        ''' <summary>
        ''' Like every SetXxxNull here, this does not check whether the column allows nulls. If the
        ''' column has AllowDBNull set to False, the DataRow indexer rejects the write with an
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplaceNull()
            Me(Me.tableexemption.placeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Last null test for exemption. It has the same pattern as the rest and no ordering
        ''' dependency on the other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstoaddNull() As Boolean
            Return Me.IsNull(Me.tableexemption.toaddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettoaddNull()
            Me(Me.tableexemption.toaddColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed row for the lumpsum table. It has fifteen String properties, each with an IsXxxNull
    ''' and SetXxxNull pair, and all of them read and write through tablelumpsum.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class lumpsumRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table, already cast to lumpsumDataTable. The constructor sets it once,
        ''' so every accessor reaches column objects such as dealidColumn without casting on each
        ''' call.
        ''' </summary>
        Private tablelumpsum As lumpsumDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast runs after MyBase.New has tied the row to its table. If that table is not a
            ' lumpsumDataTable, CType throws InvalidCastException and no row is made.
            Me.tablelumpsum = CType(Me.Table,lumpsumDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dealid() As String
            Get
                ' Casting DBNull.Value to String throws InvalidCastException, and the Catch turns
                ' it into a StrongTypingException that names the column and table, keeping the
                ' original as InnerException. Example: a new row whose dealid was never set holds
                ' DBNull, the default DataColumn default value, so reading dealid throws while
                ' IsdealidNull returns True.
                Try 
                    Return CType(Me(Me.tablelumpsum.dealidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dealid' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer checks the value against the column's DataType and
                ' constraints, so a value the column rejects throws here instead of being stored.
                ' A successful write raises the column-change events.
                Me(Me.tablelumpsum.dealidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as dealid. If lumpsumid identifies the row elsewhere, callers still
        ''' get an exception rather than an empty string when the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lumpsumid() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.lumpsumidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lumpsumid' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.lumpsumidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' appname is read and written as plain text. No length, case or blank checks happen on
        ''' either path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appname() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.appnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appname' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.appnameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any String, including "", is accepted by the setter. Only DBNull makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property natureb() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.naturebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'natureb' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.naturebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.addressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' regno in lumpsum is held in lumpsumDataTable's own column. A value set here is not seen
        ''' through a refund or exemption row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regno() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.regnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regno' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.regnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read. Code that reads cst without first calling IscstNull must expect
        ''' StrongTypingException for rows where the column was never filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cst() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.cstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cst' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.cstColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fromdate is typed String, like every column here, so no date parsing happens in this
        ''' row. Any comparison with todate is a text comparison unless the caller converts the
        ''' values first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.fromdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdate' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.fromdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with fromdate. The row does not enforce an ordering between the two, and either
        ''' one may be DBNull on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property todate() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.todateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'todate' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.todateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' turnover is stored as text, so arithmetic on it needs an explicit conversion by the
        ''' caller. A blank string passes through the setter unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property turnover() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.turnoverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'turnover' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.turnoverColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same as turnover. The row keeps no link between taxableto and turnover; each is set and
        ''' read on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxableto() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.taxabletoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxableto' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.taxabletoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps to dateColumn. The exception text names the column 'date', without the underscore
        ''' the property carries.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.dateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' place is read through the same DBNull-to-StrongTypingException path as the other
        ''' getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property place() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.placeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'place' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.placeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' toadd uses the guarded read and direct write pattern. Call IstoaddNull first when the
        ''' cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toadd() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.toaddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toadd' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.toaddColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last property of lumpsum. A DBNull bname throws on read here, while an empty string
        ''' comes back unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bname() As String
            Get
                Try 
                    Return CType(Me(Me.tablelumpsum.bnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bname' in table 'lumpsum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelumpsum.bnameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read-side guard for dealid. The dealid getter cannot return Nothing for DBNull and
        ''' throws instead, so calling this first is the only non-exception way to detect the empty
        ''' case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdealidNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.dealidColumn)
        End Function
        
        ''' <summary>
        ''' Writing Convert.DBNull here is the only way this class offers to empty dealid while
        ''' keeping the getter's contract. After the call, IsdealidNull returns True and reading
        ''' dealid throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdealidNull()
            Me(Me.tablelumpsum.dealidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same test for lumpsumid. Returns False for any stored string, even an empty one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslumpsumidNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.lumpsumidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlumpsumidNull()
            Me(Me.tablelumpsum.lumpsumidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappnameNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.appnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappnameNull()
            Me(Me.tablelumpsum.appnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnaturebNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.naturebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnaturebNull()
            Me(Me.tablelumpsum.naturebColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the address getter. A DBNull address and a blank address are distinct cases.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tablelumpsum.addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregnoNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.regnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregnoNull()
            Me(Me.tablelumpsum.regnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscstNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.cstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcstNull()
            Me(Me.tablelumpsum.cstColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' fromdate and todate are tested independently. A row may have one date set and the other
        ''' null, and this check reports only on fromdate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfromdateNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.fromdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfromdateNull()
            Me(Me.tablelumpsum.fromdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstodateNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.todateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettodateNull()
            Me(Me.tablelumpsum.todateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before converting turnover to a number. Otherwise the conversion never runs,
        ''' because the getter throws first for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsturnoverNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.turnoverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetturnoverNull()
            Me(Me.tablelumpsum.turnoverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxabletoNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.taxabletoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxabletoNull()
            Me(Me.tablelumpsum.taxabletoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests dateColumn, the column behind the _date property. The underscore belongs only to
        ''' the member names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tablelumpsum.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplaceNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.placeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplaceNull()
            Me(Me.tablelumpsum.placeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for toadd. It reads the current value, so a pending edit inside BeginEdit is
        ''' what it sees.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstoaddNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.toaddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettoaddNull()
            Me(Me.tablelumpsum.toaddColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Last null test in lumpsum. Like the others, it reports True only for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbnameNull() As Boolean
            Return Me.IsNull(Me.tablelumpsum.bnameColumn)
        End Function
        
        ''' <summary>
        ''' Empties bname with Convert.DBNull. A later read of bname throws until a new value is
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbnameNull()
            Me(Me.tablelumpsum.bnameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed row for the refund table, with eight String columns that follow the same pattern as
    ''' lumpsumRow. Seven names are shared with lumpsum (dealid, bname, regno, fromdate, todate,
    ''' place, toadd), but here they resolve to refundDataTable's own column objects, so the two
    ''' sets are independent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class refundRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor to the owning refundDataTable, and used by every accessor
        ''' below to reach its column objects.
        ''' </summary>
        Private tablerefund As refundDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Runs after the base DataRow is tied to its table. If that table is not a
            ' refundDataTable, the CType throws InvalidCastException.
            Me.tablerefund = CType(Me.Table,refundDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dealid() As String
            Get
                ' Example: a refund row added with only refundid set still holds DBNull in dealid,
                ' so this getter throws StrongTypingException naming column 'dealid' in table
                ' 'refund', and IsdealidNull returns True.
                Try 
                    Return CType(Me(Me.tablerefund.dealidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dealid' in table 'refund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Goes through the DataRow indexer, so the column's type and constraint checks
                ' apply, and a successful write raises the column-change events.
                Me(Me.tablerefund.dealidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property refundid() As String
            Get
                ' refundid is read with the same DBNull guard as the other refund columns.
                Try 
                    Return CType(Me(Me.tablerefund.refundidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'refundid' in table 'refund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerefund.refundidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bname() As String
            Get
                Try 
                    Return CType(Me(Me.tablerefund.bnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bname' in table 'refund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerefund.bnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regno() As String
            Get
                Try 
                    Return CType(Me(Me.tablerefund.regnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regno' in table 'refund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerefund.regnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed String, so no date handling happens here. Any comparison between fromdate and
        ''' todate is on text unless the caller converts it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablerefund.fromdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdate' in table 'refund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerefund.fromdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property todate() As String
            Get
                Try 
                    Return CType(Me(Me.tablerefund.todateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'todate' in table 'refund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerefund.todateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property place() As String
            Get
                Try 
                    Return CType(Me(Me.tablerefund.placeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'place' in table 'refund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerefund.placeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last refund property. It has the same guarded read and direct write as the rest.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toadd() As String
            Get
                Try 
                    Return CType(Me(Me.tablerefund.toaddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toadd' in table 'refund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerefund.toaddColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for the dealid getter. It returns True only when the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdealidNull() As Boolean
            Return Me.IsNull(Me.tablerefund.dealidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdealidNull()
            Me(Me.tablerefund.dealidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrefundidNull() As Boolean
            Return Me.IsNull(Me.tablerefund.refundidColumn)
        End Function
        
        ''' <summary>
        ''' Stores Convert.DBNull in refundid. After this call IsrefundidNull returns True, and the
        ''' refundid getter throws until a new value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrefundidNull()
            Me(Me.tablerefund.refundidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbnameNull() As Boolean
            Return Me.IsNull(Me.tablerefund.bnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbnameNull()
            Me(Me.tablerefund.bnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregnoNull() As Boolean
            Return Me.IsNull(Me.tablerefund.regnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregnoNull()
            Me(Me.tablerefund.regnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports on fromdate alone. todate may be null or set regardless of this result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfromdateNull() As Boolean
            Return Me.IsNull(Me.tablerefund.fromdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfromdateNull()
            Me(Me.tablerefund.fromdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstodateNull() As Boolean
            Return Me.IsNull(Me.tablerefund.todateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettodateNull()
            Me(Me.tablerefund.todateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplaceNull() As Boolean
            Return Me.IsNull(Me.tablerefund.placeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplaceNull()
            Me(Me.tablerefund.placeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstoaddNull() As Boolean
            Return Me.IsNull(Me.tablerefund.toaddColumn)
        End Function
        
        ''' <summary>
        ''' Empties toadd in the refund table only. The toadd column of lumpsum or exemption rows is
        ''' untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettoaddNull()
            Me(Me.tablerefund.toaddColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sepreturnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Same construction as the other rows. The base DataRow is built from the DataRowBuilder
        ''' first, then Me.Table is cast to sepreturnDataTable and kept in tablesepreturn for the
        ''' accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesepreturn = CType(Me.Table,sepreturnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assid() As String
            Get
                ' Same guarded read: a DBNull assid makes the cast throw, and the Catch rethrows
                ' it as StrongTypingException for column 'assid' in table 'sepreturn'.
                Try 
                    Return CType(Me(Me.tablesepreturn.assidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assid' in table 'sepreturn' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes assid through the DataRow indexer, so the column's type and constraint
                ' checks apply here as they do for every setter in this file.
                Me(Me.tablesepreturn.assidColumn) = value
            End Set
        End Property
    End Class
    
End Class
