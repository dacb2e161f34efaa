' Defines strongly typed row accessors for three tables of the Assesses_masterDs DataSet:
' purchase, purchase_comm and ret212. Each row class holds a reference to its owning typed table
' and passes that table's column objects to the DataRow indexer, so every property, null test and
' null setter in a class goes through that one table field. Getters cast the stored Object to the
' property's type and turn the InvalidCastException that a DBNull cell causes into a
' StrongTypingException. Callers are therefore expected to call the matching IsXNull function
' before reading a column that may be empty. SetXNull writes DBNull into the cell, and the getter
' then throws until a real value is stored again.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class purchaseRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Reads the assessesid cell through the column object held by tablepurchase rather than by
        ''' column name, so no name lookup happens on each access. A DBNull cell makes CType throw
        ''' InvalidCastException, which the Catch wraps in a StrongTypingException that keeps the
        ''' original exception as InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property assessesid() As String
            Get
                Try
                    Return CType(Me(Me.tablepurchase.assessesidColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException raised by the cast arrives here. The new
                    ' exception's message always names DBNull, and the inner exception carries the
                    ' runtime's own conversion message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning through the DataRow indexer converts the value to the column's
                ' DataType and raises the table's ColumnChanging and ColumnChanged events. For an
                ' Unchanged row outside BeginEdit, it also moves RowState to Modified.
                Me(Me.tablepurchase.assessesidColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read pattern as assessesid, applied to saleid. For example, after SetsaleidNull,
        ''' IssaleidNull returns True and the next read of saleid throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property saleid() As String
            Get
                Try
                    Return CType(Me(Me.tablepurchase.saleidColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saleid' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepurchase.saleidColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The cast to String does no numeric parsing, so a stored invno such as "007" reads back
        ''' as "007", leading zeros included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property invno() As String
            Get
                Try
                    Return CType(Me(Me.tablepurchase.invnoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invno' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepurchase.invnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a reserved VB keyword, so the property is named _date, yet it maps to the column
        ''' 'date' through dateColumn, and the message quotes 'date'. It returns the stored value as
        ''' a String, unlike ddate below, which returns a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _date() As String
            Get
                Try
                    Return CType(Me(Me.tablepurchase.dateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepurchase.dateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' On a row whose name cell was never assigned, the read returns the column's default
        ''' value. If that default is DBNull, the read throws, so populate the cell or test
        ''' IsnameNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property name() As String
            Get
                Try
                    Return CType(Me(Me.tablepurchase.nameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepurchase.nameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' rcno is handled as text, like the other identifier-style columns here; nothing in this
        ''' class checks its format.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rcno() As String
            Get
                Try
                    Return CType(Me(Me.tablepurchase.rcnoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rcno' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepurchase.rcnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Numeric cells are read with CType to Double, so a stored 1250.5 comes back as 1250.5. A
        ''' missing value is not turned into 0: DBNull throws, and callers that want a zero must
        ''' test IsgtotalNull and supply it themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property gtotal() As Double
            Get
                Try
                    Return CType(Me(Me.tablepurchase.gtotalColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gtotal' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                ' The value is boxed as a Double before storage. If the column's DataType is
                ' different, the DataRow indexer converts it and throws when it cannot.
                Me(Me.tablepurchase.gtotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' month is stored and returned as a String. No conversion to or from a number or a Date
        ''' happens in this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property month() As String
            Get
                Try
                    Return CType(Me(Me.tablepurchase.monthColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'month' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepurchase.monthColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' custno is the only Integer accessor in this row class. CType to Integer succeeds for a
        ''' boxed Int32 such as 42, and a DBNull cell throws as in the other getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property custno() As Integer
            Get
                Try
                    Return CType(Me(Me.tablepurchase.custnoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'custno' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablepurchase.custnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' gbill follows the same Double read path as gtotal, including the exception when the cell
        ''' is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property gbill() As Double
            Get
                Try
                    Return CType(Me(Me.tablepurchase.gbillColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gbill' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablepurchase.gbillColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' gtax is read independently of gbill and gtotal. This class computes nothing from the
        ''' three, so any relation between them is kept by the code that sets them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property gtax() As Double
            Get
                Try
                    Return CType(Me(Me.tablepurchase.gtaxColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gtax' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablepurchase.gtaxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ddate is the only Date-typed accessor in this row class. A missing value does not become
        ''' Date.MinValue; it raises StrongTypingException, so test IsddateNull whenever the date
        ''' may be absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ddate() As Date
            Get
                Try
                    Return CType(Me(Me.tablepurchase.ddateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ddate' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablepurchase.ddateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AddTx exists in both purchase and purchase_comm, and each row class binds it to its own
        ''' table's AddTxColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AddTx() As Double
            Get
                Try
                    Return CType(Me(Me.tablepurchase.AddTxColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddTx' in table 'purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablepurchase.AddTxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull, given the column object, returns True when the cell holds DBNull. Call
        ''' this before the assessesid getter, which throws in exactly that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.assessesidColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Writing it uses the same indexer as the setter, so it
        ''' raises the same column events and row-state change, and it throws NoNullAllowedException
        ''' if the column's AllowDBNull is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetassessesidNull()
            Me(Me.tablepurchase.assessesidColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A True result here means reading saleid would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IssaleidNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.saleidColumn)
        End Function

        ''' <summary>
        ''' Clears saleid to DBNull. Storing an empty string instead would leave IssaleidNull
        ''' returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetsaleidNull()
            Me(Me.tablepurchase.saleidColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests invno in the purchase table only; the invno cell of a purchase_comm row is checked
        ''' by that class's own IsinvnoNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsinvnoNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.invnoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetinvnoNull()
            Me(Me.tablepurchase.invnoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the 'date' column through dateColumn. The underscore comes only from the property
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.dateColumn)
        End Function

        ''' <summary>
        ''' After this call, _date throws on read, while ddate is a separate column and is
        ''' unaffected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_dateNull()
            Me(Me.tablepurchase.dateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.nameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnameNull()
            Me(Me.tablepurchase.nameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsrcnoNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.rcnoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetrcnoNull()
            Me(Me.tablepurchase.rcnoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsgtotalNull distinguishes a cleared gtotal from a stored 0.0, which reads back
        ''' normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsgtotalNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.gtotalColumn)
        End Function

        ''' <summary>
        ''' Leaves the cell empty rather than zero, so a later gtotal read throws while IsgtotalNull
        ''' returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetgtotalNull()
            Me(Me.tablepurchase.gtotalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmonthNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.monthColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmonthNull()
            Me(Me.tablepurchase.monthColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading custno, because there is no Integer fallback for a DBNull
        ''' cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscustnoNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.custnoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcustnoNull()
            Me(Me.tablepurchase.custnoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsgbillNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.gbillColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetgbillNull()
            Me(Me.tablepurchase.gbillColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsgtaxNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.gtaxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetgtaxNull()
            Me(Me.tablepurchase.gtaxColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True for a missing ddate. Only this test avoids the StrongTypingException that
        ''' the ddate getter raises.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsddateNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.ddateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetddateNull()
            Me(Me.tablepurchase.ddateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the purchase table's AddTx cell only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddTxNull() As Boolean
            Return Me.IsNull(Me.tablepurchase.AddTxColumn)
        End Function

        ''' <summary>
        ''' Clears only the purchase table's AddTx cell; the purchase_comm column of the same name
        ''' is untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddTxNull()
            Me(Me.tablepurchase.AddTxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Typed row for the purchase_comm table. The only constructor is Friend and takes a
    ''' DataRowBuilder, so code outside the assembly obtains these rows from the table rather than
    ''' creating them with New.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class purchase_commRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed view of the owning table, assigned once in the constructor. Every accessor below
        ''' reads its column objects from this field.
        ''' </summary>
        Private tablepurchase_comm As purchase_commDataTable

        ''' <summary>
        ''' MyBase.New attaches the row to the table carried by the DataRowBuilder. Only after that
        ''' call does Me.Table return that table, which is why the cast comes after the base call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType throws InvalidCastException if the builder's table is not a
            ' purchase_commDataTable, so the constructor fails instead of returning a row with no
            ' typed table.
            Me.tablepurchase_comm = CType(Me.Table, purchase_commDataTable)
        End Sub

        ''' <summary>
        ''' Same column name as in purchaseRow, but read from tablepurchase_comm, and the error
        ''' message names 'purchase_comm'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property assessesid() As String
            Get
                Try
                    Return CType(Me(Me.tablepurchase_comm.assessesidColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'purchase_comm' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepurchase_comm.assessesidColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' goodid is read as a String, and DBNull raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property goodid() As String
            Get
                Try
                    Return CType(Me(Me.tablepurchase_comm.goodidColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'goodid' in table 'purchase_comm' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepurchase_comm.goodidColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' goods is separate from goodid. Each has its own column, null test and null setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property goods() As String
            Get
                Try
                    Return CType(Me(Me.tablepurchase_comm.goodsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'goods' in table 'purchase_comm' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepurchase_comm.goodsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' valgoods is read as a Double with no rounding, so a stored 99.99 comes back as 99.99.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property valgoods() As Double
            Get
                Try
                    Return CType(Me(Me.tablepurchase_comm.valgoodsColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valgoods' in table 'purchase_comm' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablepurchase_comm.valgoodsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' tax is stored independently of valgoods and total. Nothing in this class derives one
        ''' from another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tax() As Double
            Get
                Try
                    Return CType(Me(Me.tablepurchase_comm.taxColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tax' in table 'purchase_comm' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablepurchase_comm.taxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' total is read directly from its cell. The class does not recompute it from valgoods and
        ''' tax, so changing one of those leaves total as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property total() As Double
            Get
                Try
                    Return CType(Me(Me.tablepurchase_comm.totalColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'purchase_comm' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablepurchase_comm.totalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the invno column of purchase_comm, which is a separate column from the invno
        ''' column of purchase.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property invno() As String
            Get
                Try
                    Return CType(Me(Me.tablepurchase_comm.invnoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invno' in table 'purchase_comm' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepurchase_comm.invnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' perc is returned exactly as stored, with no scaling: a stored 12.5 reads back as 12.5,
        ''' and any arithmetic on it happens in the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property perc() As Double
            Get
                Try
                    Return CType(Me(Me.tablepurchase_comm.percColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perc' in table 'purchase_comm' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablepurchase_comm.percColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' comid is treated as text, so a value such as "0012" keeps its leading zeros.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property comid() As String
            Get
                Try
                    Return CType(Me(Me.tablepurchase_comm.comidColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comid' in table 'purchase_comm' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepurchase_comm.comidColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AddRt is read as a Double, and a DBNull cell raises StrongTypingException as in the
        ''' other getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AddRt() As Double
            Get
                Try
                    Return CType(Me(Me.tablepurchase_comm.AddRtColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddRt' in table 'purchase_comm' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablepurchase_comm.AddRtColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Bound to the purchase_comm table's own AddTxColumn, not the purchase table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AddTx() As Double
            Get
                Try
                    Return CType(Me(Me.tablepurchase_comm.AddTxColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddTx' in table 'purchase_comm' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablepurchase_comm.AddTxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True when the purchase_comm assessesid cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablepurchase_comm.assessesidColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull through the indexer, so the column's AllowDBNull setting decides whether
        ''' this succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetassessesidNull()
            Me(Me.tablepurchase_comm.assessesidColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsgoodidNull() As Boolean
            Return Me.IsNull(Me.tablepurchase_comm.goodidColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetgoodidNull()
            Me(Me.tablepurchase_comm.goodidColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsgoodsNull() As Boolean
            Return Me.IsNull(Me.tablepurchase_comm.goodsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetgoodsNull()
            Me(Me.tablepurchase_comm.goodsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets a caller tell a missing valgoods apart from a stored 0.0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvalgoodsNull() As Boolean
            Return Me.IsNull(Me.tablepurchase_comm.valgoodsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvalgoodsNull()
            Me(Me.tablepurchase_comm.valgoodsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstaxNull() As Boolean
            Return Me.IsNull(Me.tablepurchase_comm.taxColumn)
        End Function

        ''' <summary>
        ''' Clears tax only. total and valgoods keep their current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettaxNull()
            Me(Me.tablepurchase_comm.taxColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tablepurchase_comm.totalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettotalNull()
            Me(Me.tablepurchase_comm.totalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsinvnoNull() As Boolean
            Return Me.IsNull(Me.tablepurchase_comm.invnoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetinvnoNull()
            Me(Me.tablepurchase_comm.invnoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before reading perc. A DBNull perc throws on read instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspercNull() As Boolean
            Return Me.IsNull(Me.tablepurchase_comm.percColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpercNull()
            Me(Me.tablepurchase_comm.percColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscomidNull() As Boolean
            Return Me.IsNull(Me.tablepurchase_comm.comidColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcomidNull()
            Me(Me.tablepurchase_comm.comidColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True when AddRt holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddRtNull() As Boolean
            Return Me.IsNull(Me.tablepurchase_comm.AddRtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddRtNull()
            Me(Me.tablepurchase_comm.AddRtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddTxNull() As Boolean
            Return Me.IsNull(Me.tablepurchase_comm.AddTxColumn)
        End Function

        ''' <summary>
        ''' Clears only the purchase_comm AddTx cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddTxNull()
            Me(Me.tablepurchase_comm.AddTxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class ret212Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Same construction order as purchase_commRow: the base call attaches the row to its
        ''' table, and then the typed table is cached for the accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Every ret212 accessor below depends on tableret212 being set here. A builder from
            ' any other table type makes this cast throw.
            Me.tableret212 = CType(Me.Table, ret212DataTable)
        End Sub

        ''' <summary>
        ''' This table spells the column Assessesid with a capital A, and the error message quotes
        ''' it that way. VB member names ignore case, so callers may write either spelling of the
        ''' property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Assessesid() As String
            Get
                Try
                    Return CType(Me(Me.tableret212.AssessesidColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assessesid' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableret212.AssessesidColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' avimot1a is read as a Double, and a DBNull cell raises StrongTypingException that quotes
        ''' the column and the 'ret212' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimot1a() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimot1aColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimot1a' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableret212.avimot1aColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' hispd1a is read on its own. A DBNull here does not affect reading avimot1a or
        ''' othermot1a.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispd1a() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispd1aColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispd1a' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableret212.hispd1aColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' othermot1a completes the first group of three columns, all of which follow the same
        ''' Double read and write path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermot1a() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermot1aColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermot1a' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableret212.othermot1aColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' avimot1b is a separate column from avimot1a. Setting one leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property avimot1b() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.avimot1bColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avimot1b' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableret212.avimot1bColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' hispd1b is read with the same cast and exception wrapping as hispd1a.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property hispd1b() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.hispd1bColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hispd1b' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableret212.hispd1bColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' othermot1b is read with CType to Double. A DBNull cell throws, so a missing value never
        ''' reads as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property othermot1b() As Double
            Get
                Try
                    Return CType(Me(Me.tableret212.othermot1bColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'othermot1b' in table 'ret212' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                ' Writing through the indexer raises the ret212 table's column-change events and
                ' can change the row's RowState, like every setter in this file.
                Me(Me.tableret212.othermot1bColumn) = value
            End Set
        End Property

    End Class

End Class
