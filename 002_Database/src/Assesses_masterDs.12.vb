' Gives typed, per-column access to rows of two tables in Assesses_masterDs, F204 and general1, so
' callers read and write cells as Double or String instead of Object. Each property getter indexes
' the row by a DataColumn taken from the row's typed table, casts the boxed value, and turns a
' failed cast into StrongTypingException. Each setter writes back through the same indexer. Paired
' Is...Null and Set...Null methods test for and store DBNull. Callers should check the Is...Null
' method before reading a column that may be empty, because the getters throw rather than return a
' default. general1Row caches its typed table in its constructor, and every general1Row member
' reaches its column through that cached reference.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class F204Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads interest11 as a Double. A cell holding 12.5 comes back as 12.5; a cell holding
        ''' DBNull makes the cast fail, and the caller gets StrongTypingException instead. Call
        ''' Isinterest11Null first whenever the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interest11() As Double
            Get
                ' The Try guards only the cast. Any other exception from the indexer passes
                ' through unchanged, such as DeletedRowInaccessibleException when the row has been
                ' deleted.
                Try 
                    ' The indexer returns Object, so CType converts at run time based on the boxed
                    ' value's actual type. DBNull cannot be converted to Double and raises
                    ' InvalidCastException.
                    Return CType(Me(Me.tableF204.interest11Column),Double)
                Catch e As Global.System.InvalidCastException
                    ' The message names DBNull, but any InvalidCastException from the cast lands
                    ' here. The caught exception is kept as InnerException, so the real conversion
                    ' error is still visible when debugging.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interest11' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer converts the value to the column's DataType and raises the
                ' table's ColumnChanging and ColumnChanged events. For an Unchanged row it also
                ' moves RowState to Modified. A Double cannot carry DBNull, which is why
                ' Setinterest11Null exists separately.
                Me(Me.tableF204.interest11Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the interest11 pattern for penalty11. The getter throws StrongTypingException on
        ''' DBNull, so Ispenalty11Null is the check callers need before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property penalty11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF204.penalty11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'penalty11' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 0 stores zero, not DBNull, so Ispenalty11Null returns False
                ' afterwards. A zero amount and an empty cell stay distinct states in the row.
                Me(Me.tableF204.penalty11Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tx12 is read as Double through the same cast-and-wrap getter. Because CType inspects the
        ''' boxed runtime type, a numeric value of another type stored in the cell would still be
        ''' converted rather than rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF204.tx12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx12' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.tx12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' interest12 works like interest11 but on its own column. The two getters throw
        ''' independently, so a value in one column says nothing about whether the other is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interest12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF204.interest12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interest12' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.interest12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' penalty12 uses the same Double getter and setter pattern. Reading it on an empty cell
        ''' throws, so guard it with Ispenalty12Null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property penalty12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF204.penalty12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'penalty12' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.penalty12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fdate is typed String, so the row neither parses nor validates it as a date. Any
        ''' ordering or range check a caller makes with fdate and tdate compares text unless the
        ''' caller converts the values first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fdate() As String
            Get
                Try 
                    ' A String column holding DBNull still throws here, because CType cannot turn
                    ' DBNull into String. An empty cell is therefore never handed back as Nothing
                    ' or as an empty string.
                    Return CType(Me(Me.tableF204.fdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fdate' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.fdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tdate behaves exactly like fdate: it is a String with no date parsing, and the getter
        ''' raises StrongTypingException when the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableF204.tdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdate' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.tdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' usedef is read and written as Double. Its getter throws on DBNull instead of returning
        ''' 0, so a missing usedef cannot silently join a sum as zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property usedef() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF204.usedefColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'usedef' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.usedefColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' resno is held as String. A value with leading zeros keeps them, since nothing here
        ''' converts it to a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resno() As String
            Get
                Try 
                    Return CType(Me(Me.tableF204.resnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resno' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.resnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' resdate is another text-typed date-like column. As with fdate, the row performs no date
        ''' checking, and IsresdateNull must guard reads of empty cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableF204.resdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resdate' in table 'F204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF204.resdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull reads the row's default version of the column. The result therefore
        ''' reflects edits already made to this row, not only the values it was loaded with.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableF204.assessesidColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the DBNull.Value singleton. Storing it empties the cell, which a typed
        ''' Double setter cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableF204.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests ret204id for DBNull through the same tableF204 column lookup the accessors use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isret204idNull() As Boolean
            Return Me.IsNull(Me.tableF204.ret204idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setret204idNull()
            Me(Me.tableF204.ret204idColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when month holds DBNull. A stored value such as an empty string counts
        ''' as present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmonthNull() As Boolean
            Return Me.IsNull(Me.tableF204.monthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmonthNull()
            Me(Me.tableF204.monthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsissuedbyNull() As Boolean
            Return Me.IsNull(Me.tableF204.issuedbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetissuedbyNull()
            Me(Me.tableF204.issuedbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the no column. Like every Is...Null method in this class, it never throws for an
        ''' empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnoNull() As Boolean
            Return Me.IsNull(Me.tableF204.noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnoNull()
            Me(Me.tableF204.noColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The underscore matches the _date naming used for the date column. Date is a Visual Basic
        ''' keyword and cannot name a member without brackets.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tableF204.dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tableF204.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsperfdefNull and IspertdefNull differ by one letter and test separate columns. Swapping
        ''' them still compiles, so check which column a caller means.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsperfdefNull() As Boolean
            Return Me.IsNull(Me.tableF204.perfdefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetperfdefNull()
            Me(Me.tableF204.perfdefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspertdefNull() As Boolean
            Return Me.IsNull(Me.tableF204.pertdefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpertdefNull()
            Me(Me.tableF204.pertdefColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests amtgrtd for DBNull. A stored 0 makes this return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamtgrtdNull() As Boolean
            Return Me.IsNull(Me.tableF204.amtgrtdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamtgrtdNull()
            Me(Me.tableF204.amtgrtdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddamtNull() As Boolean
            Return Me.IsNull(Me.tableF204.addamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddamtNull()
            Me(Me.tableF204.addamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks dateaddamt independently of addamt. Either column can be DBNull while the other
        ''' holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdateaddamtNull() As Boolean
            Return Me.IsNull(Me.tableF204.dateaddamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdateaddamtNull()
            Me(Me.tableF204.dateaddamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when total is DBNull. That is distinct from a total that was stored as
        ''' zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableF204.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tableF204.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotavailNull() As Boolean
            Return Me.IsNull(Me.tableF204.totavailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotavailNull()
            Me(Me.tableF204.totavailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbaldefNull() As Boolean
            Return Me.IsNull(Me.tableF204.baldefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbaldefNull()
            Me(Me.tableF204.baldefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavailmentNull() As Boolean
            Return Me.IsNull(Me.tableF204.availmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavailmentNull()
            Me(Me.tableF204.availmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests tx11 for DBNull through the tableF204 column reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx11Null() As Boolean
            Return Me.IsNull(Me.tableF204.tx11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx11Null()
            Me(Me.tableF204.tx11Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before reading interest11. It returns True for DBNull, the case in which the
        ''' interest11 getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinterest11Null() As Boolean
            Return Me.IsNull(Me.tableF204.interest11Column)
        End Function
        
        ''' <summary>
        ''' After this call, Isinterest11Null returns True, and the interest11 getter throws until a
        ''' Double is written again through its setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinterest11Null()
            Me(Me.tableF204.interest11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispenalty11Null() As Boolean
            Return Me.IsNull(Me.tableF204.penalty11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpenalty11Null()
            Me(Me.tableF204.penalty11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx12Null() As Boolean
            Return Me.IsNull(Me.tableF204.tx12Column)
        End Function
        
        ''' <summary>
        ''' Empties tx12. A following tx12 read throws rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx12Null()
            Me(Me.tableF204.tx12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinterest12Null() As Boolean
            Return Me.IsNull(Me.tableF204.interest12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinterest12Null()
            Me(Me.tableF204.interest12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispenalty12Null() As Boolean
            Return Me.IsNull(Me.tableF204.penalty12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpenalty12Null()
            Me(Me.tableF204.penalty12Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty string in fdate is not DBNull. This returns False for "", and the fdate getter
        ''' then returns "" normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfdateNull() As Boolean
            Return Me.IsNull(Me.tableF204.fdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfdateNull()
            Me(Me.tableF204.fdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdateNull() As Boolean
            Return Me.IsNull(Me.tableF204.tdateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in tdate. This is the only shown way to empty tdate without writing some
        ''' string into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdateNull()
            Me(Me.tableF204.tdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsusedefNull() As Boolean
            Return Me.IsNull(Me.tableF204.usedefColumn)
        End Function
        
        ''' <summary>
        ''' Clearing usedef this way makes the usedef getter throw StrongTypingException until a new
        ''' Double is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetusedefNull()
            Me(Me.tableF204.usedefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresnoNull() As Boolean
            Return Me.IsNull(Me.tableF204.resnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresnoNull()
            Me(Me.tableF204.resnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards resdate reads. It returns True only for DBNull, not for blank text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresdateNull() As Boolean
            Return Me.IsNull(Me.tableF204.resdateColumn)
        End Function
        
        ''' <summary>
        ''' Empties resdate. Like every Set...Null in this class, it goes through the row indexer,
        ''' so ColumnChanging and ColumnChanged fire as for any other write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresdateNull()
            Me(Me.tableF204.resdateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class general1Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend restricts construction to this assembly. A DataRow needs a DataRowBuilder, which
        ''' is supplied by its DataTable, so rows come from the table rather than from direct
        ''' construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to the builder's table, which is what makes
            ' Me.Table usable on the next line.
            MyBase.New(rb)
            ' Caching the typed table lets each accessor reach its DataColumn without recasting
            ' Me.Table. This CType throws InvalidCastException if the builder's table is not a
            ' general1DataTable.
            Me.tablegeneral1 = CType(Me.Table,general1DataTable)
        End Sub
        
        ''' <summary>
        ''' assessesid is typed String in general1. Comparing it with values from other tables is a
        ''' text comparison, and reading it while it is DBNull throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.assessesidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' gid is read as String through tablegeneral1. Check IsgidNull first when the cell may be
        ''' empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gid() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.gidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gid' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.gidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fromdat is stored as text, so nothing here validates it as a date or checks it against
        ''' todat.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdat() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.fromdatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdat' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.fromdatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' todat shares fromdat's treatment: a String getter that throws on DBNull and a setter
        ''' that writes any string unchecked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property todat() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.todatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'todat' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.todatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' monthn is a String, so a value such as "03" keeps its leading zero and is never
        ''' converted to a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property monthn() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.monthnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'monthn' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.monthnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' taxfno and taxtno are separate String columns. Nothing in the row relates one to the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxfno() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.taxfnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxfno' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.taxfnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxtno() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.taxtnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxtno' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.taxtnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' retfno is read as text. Its guard is IsretfnoNull, shown further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retfno() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.retfnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'retfno' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.retfnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' rettno follows the same String getter-and-setter pattern. The getter raises
        ''' StrongTypingException when the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rettno() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.rettnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rettno' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.rettnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' no1, no2 and no3 are three independent String columns, each throwing on DBNull when
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no1() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.no1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no1' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.no1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no2() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.no2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no2' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.no2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no3() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.no3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no3' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.no3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' datereturn is held as a String, so the row does no date parsing on read or write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datereturn() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.datereturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datereturn' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.datereturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' acknledgeno is spelled as its column is. Renaming the property alone would not change
        ''' the column it reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acknledgeno() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.acknledgenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acknledgeno' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.acknledgenoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' place is a plain String column. An empty string is a valid stored value, distinct from
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property place() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.placeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'place' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.placeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a Visual Basic keyword, so the property is named _date while its column is date,
        ''' as the error text shows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.dateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' totturnover is the one Double property in general1Row. A cell holding 250000 returns
        ''' 250000.0, and DBNull throws StrongTypingException rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totturnover() As Double
            Get
                Try 
                    Return CType(Me(Me.tablegeneral1.totturnoverColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totturnover' in table 'general1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegeneral1.totturnoverColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This method has the same name as F204Row's but reads tablegeneral1, so each row type
        ''' checks its own table's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.assessesidColumn)
        End Function
        
        ''' <summary>
        ''' Empties assessesid in this general1 row only. The F204 row's column of the same name is
        ''' a different cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tablegeneral1.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgidNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.gidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgidNull()
            Me(Me.tablegeneral1.gidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards fromdat reads. It returns True only for DBNull, not for an empty or malformed
        ''' date string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfromdatNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.fromdatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfromdatNull()
            Me(Me.tablegeneral1.fromdatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstodatNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.todatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettodatNull()
            Me(Me.tablegeneral1.todatColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when monthn is DBNull. After SetmonthnNull, the monthn getter throws until
        ''' a string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmonthnNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.monthnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmonthnNull()
            Me(Me.tablegeneral1.monthnColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading taxfno, since that getter throws on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxfnoNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.taxfnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxfnoNull()
            Me(Me.tablegeneral1.taxfnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxtnoNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.taxtnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxtnoNull()
            Me(Me.tablegeneral1.taxtnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsretfnoNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.retfnoColumn)
        End Function
        
        ''' <summary>
        ''' Empties retfno. A following retfno read raises StrongTypingException until a new value
        ''' is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetretfnoNull()
            Me(Me.tablegeneral1.retfnoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
