' Typed row accessors for two tables of this DataSet: stock1Row reads and writes the cells of a
' stock1 row, and sturnoverRow those of a sturnover row. Each property reads its cell through the
' DataRow indexer, keyed by a DataColumn object held on the owning typed table, and casts the
' boxed value to Double or String. When the cell holds DBNull, that cast raises
' InvalidCastException, and the getter rethrows it as a StrongTypingException naming the column
' and table. Writes go straight through the indexer, so DataRow change tracking and column events
' apply as usual. Paired IsXNull and SetXNull methods let callers test for DBNull or store it, and
' callers must test first, because no getter here returns a fallback value.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class stock1Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Double accessor for the pvlchrg cell of this stock1 row. For example, after pvlchrg =
        ''' 12.5 the getter returns 12.5 and IspvlchrgNull returns False; after SetpvlchrgNull,
        ''' IspvlchrgNull returns True and the getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pvlchrg() As Double
            Get
                ' The Try covers only the read and cast, and it catches only InvalidCastException.
                ' Any other exception from the indexer passes through to the caller unchanged.
                Try 
                    ' Me(column) uses the DataRow indexer overload that takes a DataColumn, not a
                    ' column-name string. CType of a DBNull cell to Double throws
                    ' InvalidCastException, which is what sends an empty cell into the Catch.
                    Return CType(Me(Me.tablestock1.pvlchrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The caught InvalidCastException is kept as the inner exception, so a handler
                    ' of StrongTypingException can still inspect the failed conversion.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pvlchrg' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is boxed into the cell through the indexer. On a row that belongs to a
                ' table, this raises the table's ColumnChanging and ColumnChanged events, and
                ' outside an explicit edit an Unchanged row becomes Modified.
                Me(Me.tablestock1.pvlchrgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern as pvlchrg, but on its own pvlnchrg column. Clearing pvlchrg
        ''' with SetpvlchrgNull leaves this cell as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pvlnchrg() As Double
            Get
                ' On a freshly created row whose column has no default value, the cell starts as
                ' DBNull, so reading it before any assignment ends in the Catch below.
                Try 
                    Return CType(Me(Me.tablestock1.pvlnchrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pvlnchrg' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Double can never put DBNull into the cell. To empty it, call
                ' SetpvlnchrgNull instead.
                Me(Me.tablestock1.pvlnchrgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for ptxchrg. Code that may meet an empty cell must branch on
        ''' IsptxchrgNull before reading, since the getter only returns a value or throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptxchrg() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestock1.ptxchrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptxchrg' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing a value here replaces any DBNull left by SetptxchrgNull, and after that
                ' IsptxchrgNull returns False.
                Me(Me.tablestock1.ptxchrgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for the ptxnchrg column. Its null state is tested and set only through
        ''' IsptxnchrgNull and SetptxnchrgNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptxnchrg() As Double
            Get
                Try 
                    ' A cell holding a Double unboxes directly. Only a DBNull cell or an
                    ' incompatible stored type fails the cast.
                    Return CType(Me(Me.tablestock1.ptxnchrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptxnchrg' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestock1.ptxnchrgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for cvlchrg, one of four c-prefixed charge columns. Each of the four has
        ''' its own Is/Set null pair further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cvlchrg() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestock1.cvlchrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cvlchrg' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes to cvlchrg do not touch the p-prefixed cells; every property in this
                ' class addresses exactly one column.
                Me(Me.tablestock1.cvlchrgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for cvlnchrg. It reads and writes only cvlnchrgColumn, so a value set on
        ''' cvlchrg never shows up here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cvlnchrg() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestock1.cvlnchrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cvlnchrg' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestock1.cvlnchrgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for ctxchrg. If the cell is DBNull, reading throws StrongTypingException
        ''' with ctxchrg and stock1 in the message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ctxchrg() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestock1.ctxchrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ctxchrg' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestock1.ctxchrgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for ctxnchrg. Test IsctxnchrgNull first when the row may not have had
        ''' this cell filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ctxnchrg() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestock1.ctxnchrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ctxnchrg' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestock1.ctxnchrgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the stock1 column named date. The property and its
        ''' Is_dateNull/Set_dateNull helpers carry a leading underscore. The value is handled as
        ''' plain text, so no date parsing or format check happens here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    ' CType of DBNull to String also throws InvalidCastException, so an empty date
                    ' surfaces as StrongTypingException rather than as Nothing or an empty string.
                    Return CType(Me(Me.tablestock1.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestock1.dateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the place column, read and written as text with no length or content
        ''' check in this code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property place() As String
            Get
                Try 
                    Return CType(Me(Me.tablestock1.placeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'place' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestock1.placeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for pyear. A whole number stored here still comes back typed as Double,
        ''' so callers that need an Integer must convert it themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pyear() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestock1.pyearColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pyear' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestock1.pyearColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for cyear, stored independently of pyear. Nothing in this row relates
        ''' the two values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cyear() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestock1.cyearColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cyear' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestock1.cyearColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for taxchrg. It is a stored cell and is not computed from any other
        ''' column in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxchrg() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestock1.taxchrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxchrg' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestock1.taxchrgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for taxnchrg, paired with IstaxnchrgNull and SettaxnchrgNull for its
        ''' empty state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxnchrg() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestock1.taxnchrgColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxnchrg' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestock1.taxnchrgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for taxtotal. Its value is whatever was last written; it is not kept in
        ''' step with taxchrg or taxnchrg here. It is also a different column from taxtot, which has
        ''' its own IstaxtotNull/SettaxtotNull pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxtotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tablestock1.taxtotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxtotal' in table 'stock1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestock1.taxtotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull reports whether the vlchrg cell currently holds DBNull. Callers use it to
        ''' test the cell without risking a failed cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvlchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.vlchrgColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the DBNull singleton. Storing it is how this row marks vlchrg empty,
        ''' and the table rejects it when that column disallows nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvlchrgNull()
            Me(Me.tablestock1.vlchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in the vlnchrg cell, independent of vlchrg and vltot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvlnchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.vlnchrgColumn)
        End Function
        
        ''' <summary>
        ''' Empties vlnchrg only. The other vl-prefixed cells keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvlnchrgNull()
            Me(Me.tablestock1.vlnchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether vltot is DBNull. Like every helper here, it reads the cell without
        ''' casting it, so it never throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvltotNull() As Boolean
            Return Me.IsNull(Me.tablestock1.vltotColumn)
        End Function
        
        ''' <summary>
        ''' Empties vltot. Like every setter here, it goes through the indexer, so column-change
        ''' events fire for this too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvltotNull()
            Me(Me.tablestock1.vltotColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for txchrg, which is a different column from ptxchrg and ctxchrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.txchrgColumn)
        End Function
        
        ''' <summary>
        ''' Marks txchrg empty by storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxchrgNull()
            Me(Me.tablestock1.txchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for the txnchrg cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxnchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.txnchrgColumn)
        End Function
        
        ''' <summary>
        ''' Marks txnchrg empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxnchrgNull()
            Me(Me.tablestock1.txnchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for txtot, a different column from txtx further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxtotNull() As Boolean
            Return Me.IsNull(Me.tablestock1.txtotColumn)
        End Function
        
        ''' <summary>
        ''' Marks txtot empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxtotNull()
            Me(Me.tablestock1.txtotColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for amtchrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamtchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.amtchrgColumn)
        End Function
        
        ''' <summary>
        ''' Marks amtchrg empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamtchrgNull()
            Me(Me.tablestock1.amtchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for amtnchrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamtnchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.amtnchrgColumn)
        End Function
        
        ''' <summary>
        ''' Marks amtnchrg empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamtnchrgNull()
            Me(Me.tablestock1.amtnchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for amttot. This is a different column from amnttot below; each pair
        ''' touches only its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamttotNull() As Boolean
            Return Me.IsNull(Me.tablestock1.amttotColumn)
        End Function
        
        ''' <summary>
        ''' Marks amttot empty without affecting amnttot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamttotNull()
            Me(Me.tablestock1.amttotColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for vltx.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvltxNull() As Boolean
            Return Me.IsNull(Me.tablestock1.vltxColumn)
        End Function
        
        ''' <summary>
        ''' Marks vltx empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvltxNull()
            Me(Me.tablestock1.vltxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for txtx.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxtxNull() As Boolean
            Return Me.IsNull(Me.tablestock1.txtxColumn)
        End Function
        
        ''' <summary>
        ''' Marks txtx empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxtxNull()
            Me(Me.tablestock1.txtxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for amttx.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamttxNull() As Boolean
            Return Me.IsNull(Me.tablestock1.amttxColumn)
        End Function
        
        ''' <summary>
        ''' Marks amttx empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamttxNull()
            Me(Me.tablestock1.amttxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for stktot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstktotNull() As Boolean
            Return Me.IsNull(Me.tablestock1.stktotColumn)
        End Function
        
        ''' <summary>
        ''' Marks stktot empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstktotNull()
            Me(Me.tablestock1.stktotColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for taxtot. This is not the taxtotal column behind the taxtotal property;
        ''' use IstaxtotalNull for that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxtotNull() As Boolean
            Return Me.IsNull(Me.tablestock1.taxtotColumn)
        End Function
        
        ''' <summary>
        ''' Marks taxtot empty while leaving taxtotal untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxtotNull()
            Me(Me.tablestock1.taxtotColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for amnttot, checked separately from amttot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamnttotNull() As Boolean
            Return Me.IsNull(Me.tablestock1.amnttotColumn)
        End Function
        
        ''' <summary>
        ''' Marks amnttot empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamnttotNull()
            Me(Me.tablestock1.amnttotColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the pvlchrg property: when this returns True, reading pvlchrg throws, so test
        ''' it first wherever the cell may be unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspvlchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.pvlchrgColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IspvlchrgNull returns True until a Double is assigned through pvlchrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpvlchrgNull()
            Me(Me.tablestock1.pvlchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for pvlnchrg before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspvlnchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.pvlnchrgColumn)
        End Function
        
        ''' <summary>
        ''' Empties pvlnchrg; assigning pvlnchrg afterwards fills it again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpvlnchrgNull()
            Me(Me.tablestock1.pvlnchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ptxchrg before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptxchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.ptxchrgColumn)
        End Function
        
        ''' <summary>
        ''' Empties ptxchrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptxchrgNull()
            Me(Me.tablestock1.ptxchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ptxnchrg before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptxnchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.ptxnchrgColumn)
        End Function
        
        ''' <summary>
        ''' Empties ptxnchrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptxnchrgNull()
            Me(Me.tablestock1.ptxnchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for cvlchrg before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscvlchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.cvlchrgColumn)
        End Function
        
        ''' <summary>
        ''' Empties cvlchrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcvlchrgNull()
            Me(Me.tablestock1.cvlchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for cvlnchrg before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscvlnchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.cvlnchrgColumn)
        End Function
        
        ''' <summary>
        ''' Empties cvlnchrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcvlnchrgNull()
            Me(Me.tablestock1.cvlnchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ctxchrg before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsctxchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.ctxchrgColumn)
        End Function
        
        ''' <summary>
        ''' Empties ctxchrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetctxchrgNull()
            Me(Me.tablestock1.ctxchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ctxnchrg before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsctxnchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.ctxnchrgColumn)
        End Function
        
        ''' <summary>
        ''' Empties ctxnchrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetctxnchrgNull()
            Me(Me.tablestock1.ctxnchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the _date property. It checks dateColumn, the same column the property reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablestock1.dateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in dateColumn, which is the only way to mark the date cell empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tablestock1.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for place before reading it as a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplaceNull() As Boolean
            Return Me.IsNull(Me.tablestock1.placeColumn)
        End Function
        
        ''' <summary>
        ''' Empties place, leaving the cell as DBNull rather than as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplaceNull()
            Me(Me.tablestock1.placeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for pyear before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspyearNull() As Boolean
            Return Me.IsNull(Me.tablestock1.pyearColumn)
        End Function
        
        ''' <summary>
        ''' Empties pyear.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpyearNull()
            Me(Me.tablestock1.pyearColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for cyear before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscyearNull() As Boolean
            Return Me.IsNull(Me.tablestock1.cyearColumn)
        End Function
        
        ''' <summary>
        ''' Empties cyear.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcyearNull()
            Me(Me.tablestock1.cyearColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for taxchrg before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.taxchrgColumn)
        End Function
        
        ''' <summary>
        ''' Empties taxchrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxchrgNull()
            Me(Me.tablestock1.taxchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for taxnchrg before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxnchrgNull() As Boolean
            Return Me.IsNull(Me.tablestock1.taxnchrgColumn)
        End Function
        
        ''' <summary>
        ''' Empties taxnchrg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxnchrgNull()
            Me(Me.tablestock1.taxnchrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the taxtotal property, checking taxtotalColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxtotalNull() As Boolean
            Return Me.IsNull(Me.tablestock1.taxtotalColumn)
        End Function
        
        ''' <summary>
        ''' Empties taxtotal. The taxtot cell has its own setter, SettaxtotNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxtotalNull()
            Me(Me.tablestock1.taxtotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sturnoverRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DataRowBuilder has no public constructor, so instances come from the sturnover table's
        ''' own row creation, such as NewRow or loading data. Friend also keeps New out of reach of
        ''' other assemblies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor runs first: it binds the row to its table, so Me.Table is set
            ' by the next line.
            MyBase.New(rb)
            ' Caches the owning table as sturnoverDataTable so each accessor below can reach its
            ' DataColumn fields without recasting. The cast throws InvalidCastException if the row
            ' belongs to a table of another type.
            Me.tablesturnover = CType(Me.Table,sturnoverDataTable)
        End Sub
        
        ''' <summary>
        ''' String accessor for Assessesid. A DBNull cell throws StrongTypingException naming
        ''' Assessesid and sturnover.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.AssessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assessesid' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.AssessesidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for stid, held as text with no format check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.stidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stid' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.stidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for fdate. Dates are kept as text, so no parsing happens here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.fdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fdate' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.fdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for tdate. Nothing here checks its order against fdate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.tdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdate' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.tdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for permno, read and written as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property permno() As String
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.permnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'permno' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.permnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for recamt. Reading an empty cell throws rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.recamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recamt' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.recamtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for amtperc2, stored as given; no scaling or range check is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amtperc2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.amtperc2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amtperc2' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.amtperc2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Despite the name, it reads and writes intColumn as a Double, so fractional values such
        ''' as 2.5 are kept as they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property int() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.intColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'int' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.intColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for total, a stored cell not derived from the other amounts here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.totalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.totalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for ded, written and read independently of total.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ded() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.dedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ded' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.dedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for txpayable. Any relation to total or ded must be kept by whoever
        ''' writes the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txpayable() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.txpayableColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txpayable' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.txpayableColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for amtpaid. On a row in a table, each write raises that table's
        ''' column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amtpaid() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.amtpaidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amtpaid' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.amtpaidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for chalno. A DBNull cell throws StrongTypingException naming chalno and
        ''' sturnover.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chalno() As String
            Get
                Try 
                    Return CType(Me(Me.tablesturnover.chalnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chalno' in table 'sturnover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesturnover.chalnoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
