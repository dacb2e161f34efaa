' Typed row access for two tables of the Assesses_masterDs DataSet. For its SAdd columns, part2Row
' gets pairs of methods: one tests a column for DBNull and one writes DBNull into it. part3Row
' gets a constructor that caches its owning part3DataTable, plus one read/write property per
' column. Each part3Row getter reads the cell through the row indexer using a column object from
' that cached table and converts the boxed value to String, Double or Integer. If that cast fails
' with InvalidCastException, which is what a DBNull cell causes, the getter throws a
' StrongTypingException instead. No getter falls back to a default, so callers must test for null
' first or handle the exception.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class part2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears SAddTxTot by writing DBNull through the column object held in tablepart2. This is
        ''' an ordinary indexer assignment, so it counts as an edit of the row just as writing a
        ''' real value would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAddTxTotNull()
            ' Convert.DBNull is the same object as DBNull.Value, so IsNull on this column returns
            ' True after the assignment.
            Me(Me.tablepart2.SAddTxTotColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether SAddRt1 currently holds DBNull, looking the cell up by column object
        ''' rather than by name. Call it before a typed read, because the typed getters in this
        ''' DataSet throw on a null cell instead of returning zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAddRt1Null() As Boolean
            Return Me.IsNull(Me.tablepart2.SAddRt1Column)
        End Function
        
        ''' <summary>
        ''' Pairs with IsSAddRt1Null: after this call that test returns True until some caller
        ''' writes a non-null value back into SAddRt1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAddRt1Null()
            Me(Me.tablepart2.SAddRt1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same null test as IsSAddRt1Null, applied to the separate SAddRt4 column. A null in one
        ''' of these columns says nothing about the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAddRt4Null() As Boolean
            Return Me.IsNull(Me.tablepart2.SAddRt4Column)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into SAddRt4 only; the other SAddRt columns keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAddRt4Null()
            Me(Me.tablepart2.SAddRt4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when SAddRt12 holds DBNull. This includes a newly created row whose column has no
        ''' default value, because such a cell starts out as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAddRt12Null() As Boolean
            Return Me.IsNull(Me.tablepart2.SAddRt12Column)
        End Function
        
        ''' <summary>
        ''' Nulls SAddRt12. Like any indexer write, it can raise the table's ColumnChanging and
        ''' ColumnChanged events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAddRt12Null()
            Me(Me.tablepart2.SAddRt12Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SAddRtOth, which follows the same pattern as the numbered SAddRt columns
        ''' above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAddRtOthNull() As Boolean
            Return Me.IsNull(Me.tablepart2.SAddRtOthColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into SAddRtOth, after which IsSAddRtOthNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAddRtOthNull()
            Me(Me.tablepart2.SAddRtOthColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class part3Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend and taking a DataRowBuilder, so part3 rows are built by their DataTable (through
        ''' NewRow or loading) rather than by callers. After the base constructor attaches the row,
        ''' the owning table is cast to part3DataTable and cached in tablepart3. Every property
        ''' below depends on that field for its column objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' This must run first, because Me.Table is only available once DataRow's constructor
            ' has taken the builder.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the owning table is not a part3DataTable.
            ' Caching the result means each accessor reaches its column without casting again.
            Me.tablepart3 = CType(Me.Table,part3DataTable)
        End Sub
        
        ''' <summary>
        ''' String column. The getter returns the stored text unchanged; a DBNull cell surfaces as a
        ''' StrongTypingException whose inner exception is the original InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    ' CType from Object to String succeeds for stored text and throws
                    ' InvalidCastException for DBNull, which the Catch below translates.
                    Return CType(Me(Me.tablepart3.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The exception is wrapped, not swallowed, so the caller sees the column and
                    ' table names in the message and keeps the inner exception for its stack
                    ' trace.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer converts the assigned value to the column's DataType. It
                ' throws if that conversion fails and raises the table's column-change events on
                ' success.
                Me(Me.tablepart3.assessesidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written the same way as assessesid. The two are separate cells, and nothing in
        ''' this property compares them or checks them against other tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p1id() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart3.p1idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1id' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.p1idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column. A cell holding 1500.75 comes back as 1500.75, while a DBNull cell throws;
        ''' there is no fallback to 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property capgood() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.capgoodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'capgood' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Double as given, with no rounding or range check at this level, so
                ' negative or very large values are kept as written.
                Me(Me.tablepart3.capgoodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An independent stored value: nothing here recomputes it when capgood changes, so any
        ''' relation between the two is kept by whoever writes them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxgood1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.taxgood1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxgood1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.taxgood1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as taxgood1. Reading this on a fresh row throws if the column has no
        ''' default value, because the cell then holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxgood2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.taxgood2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxgood2' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.taxgood2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns only what was last stored. For example, with capgood 1000, taxgood1 40 and
        ''' taxgood2 10, totgood still reads its own cell, not 1050, unless a caller wrote that sum.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totgood() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.totgoodColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totgood' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.totgoodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of a run of Double columns that are read and written alike. Each getter is
        ''' independent, so a DBNull in one does not stop reads of the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to71() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to71Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to71' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to71Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored Double.NaN or infinity is returned as is, because only the cast can fail, and a
        ''' boxed Double always casts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to74() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to74Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to74' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to74Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull-to-StrongTypingException rule. The message names to712, which tells apart
        ''' failures from its neighbouring columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to712() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to712Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to712' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to712Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and returned as a Double. Nothing in this property ties it to to71, to74 or
        ''' to712.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toother7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.toother7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toother7' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.toother7Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor. On a DBNull cell the getter throws; a caller who wants zero must test
        ''' for null first and supply it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to81() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to81Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to81' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to81Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the current version of the cell, so after an uncommitted edit the
        ''' getter returns the new value, not the original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to84() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to84Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to84' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to84Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a value here can raise the table's column-change events before the value is
        ''' stored, so handlers can see or reject the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to812() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to812Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to812' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to812Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor with no derived logic; it holds only what a caller or a fill operation
        ''' put into the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toother8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.toother8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toother8' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.toother8Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each read casts the boxed cell again and caches nothing, so a write through the indexer
        ''' by other code is seen at once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx781() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.tx781Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx781' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.tx781Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Double read and write as tx781, on its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx784() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.tx784Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx784' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.tx784Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A getter failure here leaves the row unchanged, because the cast only reads the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx7812() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.tx7812Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx7812' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.tx7812Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor. Like the others, it throws on DBNull rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txother78() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.txother78Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txother78' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.txother78Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Start of another run of Double columns, each read from its own cell with no arithmetic
        ''' between them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to91() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to91Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to91' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to91Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this column leaves to91, to912 and toother9 untouched, even if they are meant to
        ''' be related.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to94() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to94Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to94' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to94Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as its neighbours; the column name in the message is the only
        ''' difference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to912() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.to912Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to912' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.to912Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor, read and written directly with no computation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toother9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.toother9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toother9' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.toother9Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter reads the current version of the cell, so after RejectChanges it returns the
        ''' value the row held before the edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx91() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.tx91Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx91' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.tx91Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor following the same pattern as tx91.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx94() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.tx94Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx94' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.tx94Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write rules as tx91 and tx94, each on its own cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx912() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.tx912Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx912' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.tx912Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor; no total is computed here from tx91, tx94 or tx912.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txother9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.txother9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txother9' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.txother9Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor. On a fresh row with no default value for this column, reading throws
        ''' until a value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purval() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.purvalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purval' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.purvalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent stored Double; nothing recalculates it from purval.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purtx() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.purtxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purtx' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.purtxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored value only, with no summing done in the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sub1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.sub1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sub1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.sub1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as sub1, on its own cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sub2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.sub2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sub2' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.sub2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored value, not a computed sum. For example, with sub1 200 and sub2 50,
        ''' gtotal reads whatever was written, which need not be 250.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gtotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.gtotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gtotal' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.gtotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as String, not DateTime, so the row does no date parsing or validation, and any
        ''' ordering or range checks fall to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdat() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart3.fromdatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdat' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.fromdatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also plain text; nothing here checks it against fromdat.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property todat() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart3.todatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'todat' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.todatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor with the same DBNull rule as the other numeric columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property othrate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.othrateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othrate' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.othrateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property accepts any string, including an empty one; it does not limit the value to
        ''' a fixed set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optn() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart3.optnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optn' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.optnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor. A DBNull cell throws, while an empty string is returned normally, so
        ''' the two cases are distinct.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property yn() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart3.ynColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yn' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.ynColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An ordinary data column. Its value is not linked to DataRow.BeginEdit or RowState, and
        ''' writing it is itself an edit of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditMode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart3.EditModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditMode' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.EditModeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor. The cell is converted with Visual Basic's CType from Object, so a
        ''' stored Int32 of 5 returns 5, while DBNull still throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cValGoods() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepart3.cValGoodsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cValGoods' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                ' The indexer converts the assigned Integer to the column's DataType before
                ' storing it.
                Me(Me.tablepart3.cValGoodsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for the first of the CAddTx and CTot column pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAddTx1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CAddTx1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAddTx1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CAddTx1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read from its own cell. For example, with CAddTx1 30 and a stored CTot1 of 330, each
        ''' returns its own value; nothing here recomputes CTot1 from CAddTx1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTot1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CTot1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CTot1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CTot1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as CAddTx1, on a separate column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAddTx4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CAddTx4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAddTx4' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CAddTx4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored value only; it is not kept in step with CAddTx4 by this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTot4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CTot4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CTot4' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CTot4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor that throws StrongTypingException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAddTx12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CAddTx12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAddTx12' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CAddTx12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of CAddTx12; whatever was last written is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTot12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CTot12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CTot12' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CTot12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last accessor in this part of the class, with the same cast-and-wrap getter and
        ''' pass-through setter as the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAddTxOth() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CAddTxOthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAddTxOth' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CAddTxOthColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
