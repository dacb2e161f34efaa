' Gives typed access to the rows of three tables in the Assesses_masterDs data set: sale213, sales
' and sales_comm. Each getter indexes the row with a DataColumn taken from its owning typed table
' and converts the boxed value with CType. A DBNull value makes that cast throw
' InvalidCastException, which is rethrown as a StrongTypingException naming the column and table.
' Setters write back through the same DataRow indexer, which handles conversion to the column
' type, change events and row state. Because Double, Integer and Date properties cannot carry
' null, each nullable column has an IsXNull check to call before reading and a SetXNull that
' stores DBNull.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sale213Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads lost2 as a Double through the cached sale213 table's column. A stored 12.5 comes
        ''' back as 12.5. A DBNull makes CType throw InvalidCastException, which becomes a
        ''' StrongTypingException, so check Islost2Null first whenever the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lost2() As Double
            Get
                ' Only the read and cast sit in the Try, and only InvalidCastException is caught.
                ' Other failures from the DataRow indexer, such as reading a deleted row,
                ' propagate unwrapped.
                Try 
                    Return CType(Me(Me.tablesale213.lost2Column),Double)
                Catch e As Global.System.InvalidCastException
                    ' The message always says DBNull, but any InvalidCastException from the cast
                    ' lands here. The original exception is kept as the inner exception and shows
                    ' the real cause.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lost2' in table 'sale213' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer raises ColumnChanging and ColumnChanged. For an attached,
                ' unchanged row outside BeginEdit it also moves RowState to Modified. A Double
                ' cannot hold DBNull, so clearing the column needs Setlost2Null rather than this
                ' setter.
                Me(Me.tablesale213.lost2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns remainstk as a Double. A row whose remainstk was never set and whose column has
        ''' no default value holds DBNull, so this getter throws instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property remainstk() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesale213.remainstkColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'remainstk' in table 'sale213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesale213.remainstkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the total column of sale213. The value is returned as stored; nothing here derives
        ''' it from lost1, lost2 or remainstk.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesale213.totalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'sale213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesale213.totalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fdate is kept and returned as text, with no date parsing in either direction. An empty
        ''' string is a real value: IsfdateNull returns False for it, and this getter returns it
        ''' without throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablesale213.fdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fdate' in table 'sale213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesale213.fdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns saleid as a String from the sale213 table. salesRow has its own saleid property
        ''' on a different table, and no code here links the two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesale213.saleidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleid' in table 'sale213' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesale213.saleidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only when the Assessesid column holds DBNull. It goes through DataRow.IsNull with
        ''' the column object, so no name lookup happens on each call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssessesidNull() As Boolean
            Return Me.IsNull(Me.tablesale213.AssessesidColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Storing it through the indexer can raise
        ''' NoNullAllowedException if the column does not allow DBNull, and it raises the same
        ''' change events as any typed setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssessesidNull()
            Me(Me.tablesale213.AssessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the column named date. The leading underscore in the method name does not appear
        ''' in the column, which is reached through dateColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablesale213.dateColumn)
        End Function
        
        ''' <summary>
        ''' Clears the date column by storing DBNull. Afterwards Is_dateNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tablesale213.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether soldofday holds DBNull. The check does not read or convert the value, so
        ''' it never throws a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssoldofdayNull() As Boolean
            Return Me.IsNull(Me.tablesale213.soldofdayColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in soldofday, which is the only way this class offers to empty that
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsoldofdayNull()
            Me(Me.tablesale213.soldofdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks lost1 for DBNull before any typed read of that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islost1Null() As Boolean
            Return Me.IsNull(Me.tablesale213.lost1Column)
        End Function
        
        ''' <summary>
        ''' Clears lost1; the row keeps its other column values unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlost1Null()
            Me(Me.tablesale213.lost1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the lost2 getter: when this returns True, reading lost2 throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islost2Null() As Boolean
            Return Me.IsNull(Me.tablesale213.lost2Column)
        End Function
        
        ''' <summary>
        ''' Sets lost2 to DBNull. Assigning 0 through the lost2 setter would store a real zero, and
        ''' Islost2Null would then return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlost2Null()
            Me(Me.tablesale213.lost2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the remainstk getter, which throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsremainstkNull() As Boolean
            Return Me.IsNull(Me.tablesale213.remainstkColumn)
        End Function
        
        ''' <summary>
        ''' Empties remainstk by storing DBNull, so later reads of the property throw until a number
        ''' is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetremainstkNull()
            Me(Me.tablesale213.remainstkColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when total is DBNull; check it before reading the Double property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tablesale213.totalColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in total; IstotalNull then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tablesale213.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull. A stored empty string still counts as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfdateNull() As Boolean
            Return Me.IsNull(Me.tablesale213.fdateColumn)
        End Function
        
        ''' <summary>
        ''' Clears fdate to DBNull, which is distinct from assigning an empty string through the
        ''' fdate setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfdateNull()
            Me(Me.tablesale213.fdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the saleid getter of sale213, which throws on DBNull even though String could
        ''' hold Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssaleidNull() As Boolean
            Return Me.IsNull(Me.tablesale213.saleidColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in saleid of sale213 and raises the usual column change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsaleidNull()
            Me(Me.tablesale213.saleidColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class salesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table, set once in the constructor. Every accessor in this class reads its
        ''' DataColumn objects from here rather than looking columns up by name.
        ''' </summary>
        Private tablesales As salesDataTable
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. Rows are built from a DataRowBuilder
        ''' that the DataTable supplies when it creates a row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor has to run first, because it binds the row to its table and
            ' only then does Me.Table return that table.
            MyBase.New(rb)
            ' The cast succeeds only when the builder came from a salesDataTable. Any other table
            ' type throws InvalidCastException here, before any accessor is used.
            Me.tablesales = CType(Me.Table,salesDataTable)
        End Sub
        
        ''' <summary>
        ''' Returns assessesid of the sales table as a String. A DBNull value throws
        ''' StrongTypingException; it does not return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesales.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.assessesidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads saleid from the sales table through the cached column, using the same
        ''' throw-on-DBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saleid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesales.saleidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleid' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.saleidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns invno as text. The column sales_comm also exposes as invno belongs to another
        ''' table and is read separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invno() As String
            Get
                Try 
                    Return CType(Me(Me.tablesales.invnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invno' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.invnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is named _date but maps to the column called date, as the exception text
        ''' shows, since Date is a Visual Basic keyword. The value is a String and is not parsed.
        ''' For a real Date value, use ddate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tablesales.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.dateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns name as a String from sales; DBNull throws, so call IsnameNull first for
        ''' optional names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesales.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads rcno as text; empty strings pass through, and only DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcno() As String
            Get
                Try 
                    Return CType(Me(Me.tablesales.rcnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rcno' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.rcnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' gtotal is read as a stored Double. Nothing here computes it from gbill, gtax or AddTx.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gtotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesales.gtotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gtotal' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.gtotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' month is kept as a String and returned exactly as stored, without any range or format
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property month() As String
            Get
                Try 
                    Return CType(Me(Me.tablesales.monthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'month' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.monthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' custno converts to Integer. The setter passes an Integer, which the indexer converts to
        ''' the column's data type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property custno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesales.custnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'custno' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.custnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns gbill as a Double; a DBNull value throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gbill() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesales.gbillColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gbill' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.gbillColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' gtax is read as a stored Double and is not recalculated from any other column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gtax() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesales.gtaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gtax' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.gtaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike _date, ddate is a real Date value. Reading it while it is DBNull throws, and
        ''' assigning Nothing from Visual Basic stores Date.MinValue rather than DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ddate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesales.ddateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ddate' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.ddateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads AddTx as a Double. sales_commRow has an AddTx of its own on another table, and
        ''' nothing here sums one into the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddTx() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesales.AddTxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddTx' in table 'sales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales.AddTxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks assessesid of sales for DBNull before the string getter is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablesales.assessesidColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in assessesid; IsassessesidNull then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tablesales.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for saleid on the sales table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssaleidNull() As Boolean
            Return Me.IsNull(Me.tablesales.saleidColumn)
        End Function
        
        ''' <summary>
        ''' Clears saleid on this row only; rows in other tables that carry a saleid are not
        ''' touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsaleidNull()
            Me(Me.tablesales.saleidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when invno holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvnoNull() As Boolean
            Return Me.IsNull(Me.tablesales.invnoColumn)
        End Function
        
        ''' <summary>
        ''' Empties invno by storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvnoNull()
            Me(Me.tablesales.invnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the date column, the one behind the _date property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablesales.dateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the date column; the ddate column is left as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tablesales.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the name getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablesales.nameColumn)
        End Function
        
        ''' <summary>
        ''' Clears name to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablesales.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when rcno holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrcnoNull() As Boolean
            Return Me.IsNull(Me.tablesales.rcnoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in rcno.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrcnoNull()
            Me(Me.tablesales.rcnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading gtotal, because a Double cannot represent DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgtotalNull() As Boolean
            Return Me.IsNull(Me.tablesales.gtotalColumn)
        End Function
        
        ''' <summary>
        ''' Clears gtotal. Afterwards the gtotal getter throws instead of returning a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgtotalNull()
            Me(Me.tablesales.gtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when month holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmonthNull() As Boolean
            Return Me.IsNull(Me.tablesales.monthColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in month.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmonthNull()
            Me(Me.tablesales.monthColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading custno, because Integer cannot carry DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscustnoNull() As Boolean
            Return Me.IsNull(Me.tablesales.custnoColumn)
        End Function
        
        ''' <summary>
        ''' Clears custno. Assigning 0 through the setter would instead store a real zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcustnoNull()
            Me(Me.tablesales.custnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the gbill getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgbillNull() As Boolean
            Return Me.IsNull(Me.tablesales.gbillColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in gbill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgbillNull()
            Me(Me.tablesales.gbillColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the gtax getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgtaxNull() As Boolean
            Return Me.IsNull(Me.tablesales.gtaxColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in gtax.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgtaxNull()
            Me(Me.tablesales.gtaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading ddate; a Date property has no null state of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsddateNull() As Boolean
            Return Me.IsNull(Me.tablesales.ddateColumn)
        End Function
        
        ''' <summary>
        ''' Clears ddate to DBNull, which differs from storing Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetddateNull()
            Me(Me.tablesales.ddateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the AddTx getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddTxNull() As Boolean
            Return Me.IsNull(Me.tablesales.AddTxColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in AddTx of the sales table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddTxNull()
            Me(Me.tablesales.AddTxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sales_commRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Same construction path as salesRow. The row binds to its table first, then caches the
        ''' typed sales_comm table that every accessor below reads its columns from.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the builder's table is not a sales_commDataTable, so
            ' rows of this class come only from that table type.
            Me.tablesales_comm = CType(Me.Table,sales_commDataTable)
        End Sub
        
        ''' <summary>
        ''' Returns assessesid from sales_comm; DBNull throws StrongTypingException, with the table
        ''' name sales_comm in the message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesales_comm.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'sales_comm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales_comm.assessesidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads goodid as text; only DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property goodid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesales_comm.goodidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'goodid' in table 'sales_comm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales_comm.goodidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns goods as a String, exactly as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property goods() As String
            Get
                Try 
                    Return CType(Me(Me.tablesales_comm.goodsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'goods' in table 'sales_comm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales_comm.goodsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' valgoods is a stored Double. Reading it while it is DBNull throws; it is not treated as
        ''' 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valgoods() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesales_comm.valgoodsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valgoods' in table 'sales_comm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales_comm.valgoodsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tax is read as stored. This class never derives it from valgoods or perc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesales_comm.taxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tax' in table 'sales_comm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales_comm.taxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' total is a stored Double, not valgoods plus tax worked out here. If valgoods 100 and tax
        ''' 5 are written but total is not, total keeps its old value or DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesales_comm.totalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'sales_comm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales_comm.totalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns invno from sales_comm; nothing here checks it against invno values in sales.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invno() As String
            Get
                Try 
                    Return CType(Me(Me.tablesales_comm.invnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invno' in table 'sales_comm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales_comm.invnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads perc as a Double. No range is enforced when reading or writing, so any Double the
        ''' column accepts is returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property perc() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesales_comm.percColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perc' in table 'sales_comm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales_comm.percColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns comid as text; DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesales_comm.comidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comid' in table 'sales_comm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales_comm.comidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads AddRt as a Double. Nothing here relates it to AddTx.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddRt() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesales_comm.AddRtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddRt' in table 'sales_comm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales_comm.AddRtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns AddTx of sales_comm as a stored Double, separate from the sales table's AddTx.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddTx() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesales_comm.AddTxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddTx' in table 'sales_comm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesales_comm.AddTxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for assessesid on sales_comm.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablesales_comm.assessesidColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in assessesid of sales_comm.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tablesales_comm.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when goodid holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgoodidNull() As Boolean
            Return Me.IsNull(Me.tablesales_comm.goodidColumn)
        End Function
        
        ''' <summary>
        ''' Clears goodid to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgoodidNull()
            Me(Me.tablesales_comm.goodidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the goods getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgoodsNull() As Boolean
            Return Me.IsNull(Me.tablesales_comm.goodsColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in goods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgoodsNull()
            Me(Me.tablesales_comm.goodsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading valgoods as a Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalgoodsNull() As Boolean
            Return Me.IsNull(Me.tablesales_comm.valgoodsColumn)
        End Function
        
        ''' <summary>
        ''' Clears valgoods; total and tax keep their stored values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalgoodsNull()
            Me(Me.tablesales_comm.valgoodsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the tax getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxNull() As Boolean
            Return Me.IsNull(Me.tablesales_comm.taxColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in tax.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxNull()
            Me(Me.tablesales_comm.taxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading total on sales_comm.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tablesales_comm.totalColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in total; IstotalNull then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tablesales_comm.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when invno of sales_comm holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvnoNull() As Boolean
            Return Me.IsNull(Me.tablesales_comm.invnoColumn)
        End Function
        
        ''' <summary>
        ''' Clears invno on this row to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvnoNull()
            Me(Me.tablesales_comm.invnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading perc, because its Double getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspercNull() As Boolean
            Return Me.IsNull(Me.tablesales_comm.percColumn)
        End Function
    End Class
    
End Class
