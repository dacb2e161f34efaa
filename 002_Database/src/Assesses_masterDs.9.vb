' Typed row classes for two tables of the Assesses_masterDs DataSet, giving each column a property
' of a fixed .NET type on top of the untyped DataRow indexer. Every getter reads the current value
' of the cell through a column object cached from the owning typed table and converts it with
' CType. When the cell holds DBNull, that conversion fails and the failure is rethrown as a
' StrongTypingException that names the column and the table. Setters write back through the same
' indexer, so DataRow change events, edit state and the column's own checks still apply. The
' IsXNull and SetXNull pairs are how a database null is tested for and stored, and callers test
' them before reading a column that may be empty.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContStoverRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the ContStoverDataTable that owns this row. Every accessor below
        ''' takes its DataColumn objects from it, so columns are found by object reference rather
        ''' than by a name lookup on each access.
        ''' </summary>
        Private tableContStover As ContStoverDataTable
        
        ''' <summary>
        ''' Read/write access to the ContNm text column. If "A" is stored, the getter returns "A".
        ''' After SetContNmNull the cell holds DBNull, which cannot become a String, so the getter
        ''' throws instead of returning Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContNm() As String
            Get
                ' Only InvalidCastException is caught. Other exceptions from the indexer, such as
                ' reading a row that has been deleted, are not caught and reach the caller
                ' unchanged.
                Try 
                    ' Me(column) returns the current version of the cell as an Object, and CType
                    ' then converts it to String.
                    Return CType(Me(Me.tableContStover.ContNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so the
                    ' failed conversion can still be inspected when debugging.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContNm' in table 'ContStover' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer checks the value against the column's settings and raises
                ' ColumnChanging and ColumnChanged on the table. Inside BeginEdit, the change
                ' stays in the proposed version until EndEdit.
                Me(Me.tableContStover.ContNmColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double-valued Amt column. Double is a value type, so a missing value cannot be returned
        ''' and a DBNull cell makes the getter throw. For example, summing rows holding 10.0, DBNull
        ''' and 5.5 must skip the middle row, checked with IsAmtNull, to reach 15.5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amt() As Double
            Get
                Try 
                    ' A DBNull cell raises InvalidCastException at this conversion, and the Catch
                    ' below turns it into the column-specific error.
                    Return CType(Me(Me.tableContStover.AmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt' in table 'ContStover' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing a Double replaces any earlier DBNull, so IsAmtNull returns False
                ' afterwards.
                Me(Me.tableContStover.AmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull tests the current value of RefId for DBNull. An empty string or a zero is
        ''' not counted as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefIdNull() As Boolean
            Return Me.IsNull(Me.tableContStover.RefIdColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value, so afterwards IsRefIdNull reports
        ''' True. If the column disallows nulls, the row rejects the write with
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefIdNull()
            Me(Me.tableContStover.RefIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same DBNull test, applied to ContId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContIdNull() As Boolean
            Return Me.IsNull(Me.tableContStover.ContIdColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into ContId. Like any cell write, this moves an Unchanged row to the
        ''' Modified state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContIdNull()
            Me(Me.tableContStover.ContIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for a missing InvDt. Do it before converting the cell to Date, because Date has no
        ''' value meaning missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvDtNull() As Boolean
            Return Me.IsNull(Me.tableContStover.InvDtColumn)
        End Function
        
        ''' <summary>
        ''' Clears InvDt back to a database null rather than to any default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvDtNull()
            Me(Me.tableContStover.InvDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether InvNo currently holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvNoNull() As Boolean
            Return Me.IsNull(Me.tableContStover.InvNoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in InvNo. Reading IsInvNoNull directly afterwards returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            Me(Me.tableContStover.InvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True in the case where the ContNm getter above would throw
        ''' StrongTypingException, so checking this first avoids the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContNmNull() As Boolean
            Return Me.IsNull(Me.tableContStover.ContNmColumn)
        End Function
        
        ''' <summary>
        ''' An empty string and a database null are different values here: IsContNmNull is False
        ''' after ContNm = "" but True after this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContNmNull()
            Me(Me.tableContStover.ContNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells a missing amount apart from 0.0. Storing 0 through Amt leaves this False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmtNull() As Boolean
            Return Me.IsNull(Me.tableContStover.AmtColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Amt. Reading the Amt property afterwards throws until a number is
        ''' written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmtNull()
            Me(Me.tableContStover.AmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CSTApplRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DataTable creates its rows from a DataRowBuilder. Because the constructor is Friend,
        ''' code outside this assembly must obtain rows from the table rather than calling New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table and record. Me.Table is not set
            ' until this runs, so it must come before the cast below.
            MyBase.New(rb)
            ' Caches the owner as a CSTApplDataTable so the accessors can use its typed column
            ' properties. If the row belonged to another table type, this CType would throw
            ' InvalidCastException.
            Me.tableCSTAppl = CType(Me.Table,CSTApplDataTable)
        End Sub
        
        ''' <summary>
        ''' Text column DNm. The getter returns the stored string unchanged, with no trimming or
        ''' case change. A DBNull cell throws instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DNm() As String
            Get
                Try 
                    ' CType from Object to String returns the stored String. A DBNull cell fails
                    ' here and is reported by the Catch.
                    Return CType(Me(Me.tableCSTAppl.DNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table. Every accessor in this
                    ' class reports an empty cell the same way, so the message is what tells them
                    ' apart.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DNm' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setters add no checks of their own. Type, MaxLength and null rules come from the
                ' DataColumn and are enforced by the indexer.
                Me(Me.tableCSTAppl.DNmColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is held as free text. Nothing in this accessor limits it to a set of values or
        ''' normalises its casing before it is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PAdd and OAdd are separate columns. Copying one into the other is a get followed by a
        ''' set, and it throws if the source cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAdd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.PAddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAdd' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.PAddColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern as PAdd, on the OAdd column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OAdd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.OAddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OAdd' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.OAddColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' God1, God2 and God3 are three separate columns, not an array. Code that handles them
        ''' must name each property, and any one of them may be DBNull while the others hold text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property God1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.God1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'God1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.God1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second of the God columns; it is stored and read independently of God1 and God3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property God2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.God2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'God2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.God2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property God3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.God3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'God3' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.God3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Brch1 to Brch3 follow the same pattern as the God group: three independent text cells,
        ''' each of which throws on its own DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brch1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Brch1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brch1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Brch1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brch2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Brch2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brch2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Brch2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brch3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Brch3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brch3' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Brch3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of five Bus columns. Reading Bus1 through Bus5 in sequence stops at the first
        ''' DBNull cell with a StrongTypingException, unless each read is guarded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bus1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Bus1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bus1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Bus1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bus2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Bus2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bus2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Bus2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bus3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Bus3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bus3' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Bus3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bus4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Bus4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bus4' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Bus4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the Bus group. Writing it leaves Bus1 to Bus4 untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bus5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Bus5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bus5' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Bus5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reg1 and Law1 come before Reg2 and Law2, alternating rather than grouped by name.
        ''' Property order in this class does not affect the table's column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reg1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Reg1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reg1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Reg1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Law1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Law1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Law1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Law1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reg2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Reg2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reg2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Reg2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Law2 pairs by name with Law1 above. Each is a separate column read and written on its
        ''' own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Law2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Law2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Law2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Law2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column Memberof, with the same DBNull behaviour as the other string accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memberof() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.MemberofColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Memberof' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.MemberofColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lang and Script are independent text columns. Setting one does not change or validate
        ''' the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lang() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.LangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lang' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.LangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Script() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.ScriptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Script' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.ScriptColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column. Date is a value type, so a DBNull cell cannot come back as Nothing: the
        ''' getter throws StrongTypingException, and callers that treat the date as optional must
        ''' guard the read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusStart() As Date
            Get
                Try 
                    ' CType to Date unboxes the stored DateTime, returning its time of day and
                    ' Kind as they were stored.
                    Return CType(Me(Me.tableCSTAppl.BusStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusStart' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter parameter is a Date, so assigning Nothing stores DateTime.MinValue,
                ' not DBNull.
                Me(Me.tableCSTAppl.BusStartColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FirstSale is independent of BusStart. Each setter writes its own value without comparing
        ''' it to the other date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstSale() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.FirstSaleColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstSale' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.FirstSaleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' YrTy and AcTy are text columns, returned exactly as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YrTy() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.YrTyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YrTy' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.YrTyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcTy() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.AcTyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTy' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.AcTyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcFrom and AcTo are separate Date cells. This setter writes its value without comparing
        ''' it to AcTo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.AcFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcFrom' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.AcFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' End of the account range, with the same DBNull-throws rule as AcFrom.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.AcToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTo' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.AcToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Resale1 and Resale2 are two independent text columns, and either may be DBNull on its
        ''' own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resale1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Resale1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resale1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Resale1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resale2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Resale2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resale2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Resale2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mfg1 and Mfg2 follow the same numbered pattern as Resale; each getter throws only for
        ''' its own empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mfg1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Mfg1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mfg1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Mfg1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mfg2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Mfg2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mfg2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Mfg2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mine1, like every string accessor here, returns the stored text or throws
        ''' StrongTypingException for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Mine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mine1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Mine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Mine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mine2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Mine2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GenDist1 and GenDist2 are separate columns, each written through the indexer with the
        ''' column's own rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenDist1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.GenDist1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenDist1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.GenDist1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenDist2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.GenDist2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenDist2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.GenDist2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pckng1 and Pckng2 behave like the other numbered pairs: independent cells, each read and
        ''' written through its own column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pckng1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Pckng1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pckng1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Pckng1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pckng2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Pckng2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pckng2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Pckng2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' InForm1 and InForm2 are separate text columns, read and written through their own column
        ''' objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InForm1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.InForm1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InForm1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.InForm1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last accessor of the row; same pattern of a guarded read and a direct write through the
        ''' indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InForm2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.InForm2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InForm2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.InForm2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
