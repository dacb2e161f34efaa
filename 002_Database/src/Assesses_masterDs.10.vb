' Gives typed access to each column of one row in the CSTAppl table of the Assesses_masterDs
' DataSet, so callers use String, Date or Integer values instead of the Object values the DataRow
' indexer returns. Each property finds its DataColumn through the tableCSTAppl field and reads or
' writes through the row's own indexer, so the row itself holds every value. A getter converts the
' stored Object with CType, and when that conversion raises InvalidCastException it rethrows a
' StrongTypingException that names the column. A setter passes the value straight to the indexer,
' where the DataTable's type conversion, constraints and change tracking apply. Two helper pairs
' at the end test for and store DBNull in the DNm and Status columns, and the Partial declarations
' merge all of these members into the rest of the DataSet and row classes at compile time.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class Assesses_masterDs
    Inherits global.System.Data.DataSet
    
    Partial Public Class CSTApplRow
        Inherits global.System.Data.DataRow
        
        ''' <summary>
        ''' The getter reads through the DataRow indexer, which returns the Default version of the
        ''' cell: the proposed value while the row is between BeginEdit and EndEdit, and the current
        ''' value otherwise. When the cell holds DBNull.Value, CType raises InvalidCastException.
        ''' The Catch wraps it in a StrongTypingException whose InnerException keeps the original
        ''' error, so a caller that may meet an empty cell must test Me.IsNull on the column before
        ''' reading.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InForm3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.InForm3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InForm3' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and marks an attached Unchanged row as Modified. The DataColumn converts
                ' the value to its own DataType, and a value it cannot convert surfaces here as an
                ' ArgumentException, not as a StrongTypingException.
                Me(Me.tableCSTAppl.InForm3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every String property in this class follows the same pattern as InForm3 and differs only
        ''' in the column object it uses and the column name in its message. A new column therefore
        ''' needs a copy of this block with both of those changed together.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApplFullNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.ApplFullNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplFullNm' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.ApplFullNmColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over these accessors when Just My
        ''' Code is enabled. A StrongTypingException thrown here therefore shows up at the caller's
        ''' line rather than inside the property.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelSt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.RelStColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelSt' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.RelStColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so this getter cannot return Nothing for an empty cell, and a
        ''' DBNull value ends in the StrongTypingException below. Other stored types still go
        ''' through the runtime conversion that CType uses with Option Strict Off, so a string
        ''' holding a parseable date is converted rather than rejected.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApplDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.ApplDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplDt' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Date is boxed as it is assigned. The column then stores it under its own
                ' DataType rules, and assigning it again later replaces the earlier value in the
                ' Current version once the change is accepted.
                Me(Me.tableCSTAppl.ApplDtColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApplNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.ApplNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplNm' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.ApplNmColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bname() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.BnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bname' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.BnameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Add is a property here, not a collection method. It reads and writes only the cell that
        ''' AddColumn selects, following the same DBNull rule as the other String accessors.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Add() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.AddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Add' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.AddColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.AppDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppDes' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.AppDesColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Place() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.PlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Place' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.PlaceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A row whose RowState is Deleted throws DeletedRowInaccessibleException from the indexer,
        ''' both on read and on write. The Catch below does not intercept it because it handles only
        ''' InvalidCastException, so that exception reaches the caller unchanged.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Firm() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.FirmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firm' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.FirmColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' On a row made with NewRow, a column without a DefaultValue starts as DBNull. Reading
        ''' DtOrd before assigning it therefore throws, so assign the value first or check the
        ''' column with IsNull.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtOrd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.DtOrdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtOrd' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.DtOrdColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OfficerNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.OfficerNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OfficerNm' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.OfficerNmColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OfficerDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.OfficerDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OfficerDes' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.OfficerDesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Prdfrom and Prdto are written independently, and nothing in this class compares them. A
        ''' pair whose Prdfrom falls after its Prdto is stored exactly as given, so any ordering
        ''' rule has to be enforced by the code that sets them.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prdfrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.PrdfromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prdfrom' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.PrdfromColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prdto() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.PrdtoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prdto' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.PrdtoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For Integer properties, CType on an Object uses the runtime numeric conversion, which
        ''' rounds half to even. If the cell held a Decimal of 1234.5, the getter would return 1234,
        ''' and 1235.5 would give 1236. A string such as "42" would also convert, while DBNull still
        ''' raises the wrapped exception.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSTAmt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.CSTAmtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSTAmt' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                ' The property type is Integer, so any narrowing happens at the call site before
                ' this setter runs. With Option Strict Off, passing a Long above 2147483647
                ' compiles, but it throws OverflowException in the caller before the row is
                ' touched.
                Me(Me.tableCSTAppl.CSTAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PnlSec1, PnlAct1 and PnlAmt1 form a numbered group, and PnlSec2, PnlAct2 and PnlAmt2
        ''' repeat it. Each member maps to its own column and is set on its own, so filling only one
        ''' of a group's members leaves the other cells as they were.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PnlSec1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.PnlSec1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlSec1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.PnlSec1Column) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PnlAct1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.PnlAct1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlAct1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.PnlAct1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading PnlAmt1 on a row where it was never written and has no default does not give
        ''' zero. It raises StrongTypingException, so code that sums amounts must first test each
        ''' cell with IsNull or supply its own fallback.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PnlAmt1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.PnlAmt1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlAmt1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.PnlAmt1Column) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PnlSec2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.PnlSec2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlSec2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.PnlSec2Column) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PnlAct2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.PnlAct2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlAct2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.PnlAct2Column) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PnlAmt2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.PnlAmt2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlAmt2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.PnlAmt2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tot is a plain stored value. No setter in this class recomputes it when CSTAmt, PnlAmt1,
        ''' PnlAmt2 or any other Integer column changes, so it keeps whatever value was last
        ''' assigned to it.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.TotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tot' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                ' When the Tot column is marked ReadOnly in its table, this assignment throws
                ' ReadOnlyException from the indexer. Values written before the row was added to
                ' the table are not subject to that check.
                Me(Me.tableCSTAppl.TotColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.ApNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApNm' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.ApNmColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.ApDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApDes' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.ApDesColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.OwnNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnNm' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.OwnNmColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnCertNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.OwnCertNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnCertNo' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.OwnCertNoColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnDist() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.OwnDistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnDist' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.OwnDistColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.OwnPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnPO' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.OwnPOColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.OwnCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnCity' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.OwnCityColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treasury() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.TreasuryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Treasury' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.TreasuryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ChlNo is held as text, so leading zeros and any separators are stored and returned
        ''' unchanged. No numeric conversion is applied in either direction.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChlNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.ChlNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChlNo' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.ChlNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ChlDt is typed String, so it is stored and returned as text with no date parsing or
        ''' validation, unlike ApplDt, DtOrd, Prdfrom and Prdto. Two rows holding the same day in
        ''' different text forms will not compare equal.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChlDt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.ChlDtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChlDt' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.ChlDtColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusiDist() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.BusiDistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusiDist' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.BusiDistColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BusiFrom and BusiTo, like CstFrom and CstTo further down, are String properties. Any
        ''' range they describe is not checked or ordered here, and sorting rows on them in a
        ''' DataView compares the text, not dates.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusiFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.BusiFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusiFrom' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.BusiFromColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusiTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.BusiToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusiTo' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.BusiToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Turnover uses the same Integer conversion rule as CSTAmt. A caller holding a larger or
        ''' fractional figure has to narrow it before assigning, because rounding or overflow
        ''' happens in that conversion and not in the row.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Turnover() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.TurnoverColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turnover' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.TurnoverColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CstFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.CstFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CstFrom' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.CstFromColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CstTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.CstToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CstTo' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.CstToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotTx and PnlPay are independent Integer cells with the same DBNull behavior. Neither is
        ''' derived from the other, nor from the penalty amounts, by any code in this class.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotTx() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.TotTxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotTx' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.TotTxColumn) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PnlPay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.PnlPayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PnlPay' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.PnlPayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ext1 and Ext2 are String, while Ext3 and Ext4 are Integer. All four follow the getter
        ''' rule above, so an unset Ext3 or Ext4 raises StrongTypingException instead of reading as
        ''' zero.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ext1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Ext1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ext1' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Ext1Column) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ext2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Ext2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ext2' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Ext2Column) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ext3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Ext3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ext3' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Ext3Column) = value
            End Set
        End Property
        
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ext4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCSTAppl.Ext4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ext4' in table 'CSTAppl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTAppl.Ext4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull checks the Default version of the DNm cell for DBNull.Value. Calling this before
        ''' reading the cell is how a caller avoids the exception pattern that the typed getters in
        ''' this class rely on.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDNmNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.DNmColumn)
        End Function
        
        ''' <summary>
        ''' Stores Convert.DBNull, which is the same object as DBNull.Value, because none of the
        ''' typed setters can pass a database null. The write goes through the indexer, so it raises
        ''' column events and changes RowState like any other assignment.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDNmNull()
            Me(Me.tableCSTAppl.DNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Status has its own test, independent of DNm. The two helper pairs share no state, so
        ''' testing or clearing one column has no effect on the other.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.StatusColumn)
        End Function
        
        ''' <summary>
        ''' Clearing Status here and then testing it with IsStatusNull returns True until some other
        ''' code writes a non-null value into the column. Until then, reading the cell through a
        ''' typed cast would hit the same InvalidCastException path that the properties above wrap.
        ''' </summary>
        <global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableCSTAppl.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
