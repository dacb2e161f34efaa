' Typed read and write access to the fields of one ret3B row in the Assesses_masterDs DataSet,
' converting between the row's untyped Object storage and String, Double or Integer. Each property
' getter fetches a value through the DataRow indexer using a column object held by tableret3B,
' converts it with CType, and rethrows a failed conversion as StrongTypingException, so reading a
' DBNull column always throws. Each setter writes straight back through the same indexer, so the
' row's change tracking, column type checks and table events apply. The Is...Null and Set...Null
' pairs test a column for DBNull or clear it, and are the way to read nullable columns: check
' first, then read the typed property. Option Strict Off permits late binding and implicit
' narrowing conversions in this file; the getters use explicit CType, so their behaviour does not
' depend on it.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ret3BRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every property here follows one pattern: the getter reads the column through the row
        ''' indexer and converts it, and the setter assigns the raw value back with no conversion or
        ''' validation of its own. DebuggerNonUserCode marks these members as non-user code, so with
        ''' Just My Code enabled the debugger steps over them instead of into them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exempcertno() As String
            Get
                Try 
                    ' The indexer reads the default row version: the Proposed value while the row
                    ' is inside BeginEdit, otherwise the Current value, so an uncommitted edit is
                    ' already visible here. On a deleted row the indexer raises
                    ' DeletedRowInaccessibleException, which this Catch does not intercept because
                    ' it only handles InvalidCastException.
                    Return CType(Me(Me.tableret3B.exempcertnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' CType(DBNull.Value, String) raises InvalidCastException, so an empty column
                    ' ends up here. The new StrongTypingException keeps the cast failure as its
                    ' InnerException, which preserves the original stack for diagnosis.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exempcertno' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer lets the DataRow check the value against the
                ' column's DataType and constraints and raise the table's ColumnChanging and
                ' ColumnChanged events. An Unchanged row becomes Modified after this assignment,
                ' while an Added row stays Added until AcceptChanges.
                Me(Me.tableret3B.exempcertnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property issuedate2() As String
            Get
                Try 
                    ' issuedate2 is typed String, so no date parsing happens here. A stored String
                    ' is returned unchanged, and a value of another type is formatted by Visual
                    ' Basic's runtime conversion rules, so the caller receives text in whatever
                    ' form the column holds.
                    Return CType(Me(Me.tableret3B.issuedate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'issuedate2' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any String is accepted, including an empty one. An empty string is a real value
                ' and not DBNull, so a later read returns "" rather than throwing
                ' StrongTypingException.
                Me(Me.tableret3B.issuedate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vdate1() As String
            Get
                Try 
                    ' Like the other date-named columns in this row, vdate1 is handled as plain
                    ' text. Two such values compared as strings order by character, not by
                    ' calendar. For example, "9/1" sorts after "10/1" because '9' is greater than
                    ' '1'.
                    Return CType(Me(Me.tableret3B.vdate1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vdate1' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.vdate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vdate2() As String
            Get
                Try 
                    ' vdate2 is read independently of vdate1. Nothing in this class checks that
                    ' one falls before the other or that either one is present.
                    Return CType(Me(Me.tableret3B.vdate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vdate2' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.vdate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totalceiling() As Double
            Get
                Try 
                    ' For a stored boxed Double of 1500.75, CType simply unboxes it and returns
                    ' 1500.75. If the column is DBNull, the cast fails and the caller gets
                    ' StrongTypingException, not 0.
                    Return CType(Me(Me.tableret3B.totalceilingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totalceiling' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Double is boxed on assignment. If the column's DataType is not Double, the
                ' DataColumn converts the value to that type when it can; otherwise the assignment
                ' fails with ArgumentException before the row changes.
                Me(Me.tableret3B.totalceilingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opnblnc() As Double
            Get
                Try 
                    ' opnblnc and clsblnc are stored independently. The row does not derive a
                    ' closing balance from an opening one, so each holds whatever was last
                    ' assigned or loaded.
                    Return CType(Me(Me.tableret3B.opnblncColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opnblnc' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.opnblncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tottxdef() As Double
            Get
                Try 
                    ' tottxdef is read on its own like the other Double columns. If a caller wants
                    ' 0 in place of DBNull, it has to test the column first, because the getter
                    ' never supplies a default.
                    Return CType(Me(Me.tableret3B.tottxdefColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tottxdef' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tottxdefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clsblnc() As Double
            Get
                Try 
                    ' clsblnc returns the stored Double as is. A value such as 0.1 + 0.2 is held
                    ' as the nearest binary fraction, so comparing it exactly with 0.3 in calling
                    ' code gives False.
                    Return CType(Me(Me.tableret3B.clsblncColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clsblnc' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.clsblncColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Visual Basic identifier cannot start with a digit, which is why the property is
        ''' spelled _3Bid. The exception message below and the underlying column name both use 3Bid
        ''' without the underscore.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _3Bid() As String
            Get
                Try 
                    ' _3Bid is typed String, so a numeric identifier stored in the column comes
                    ' back as its text form. For example, a boxed Integer 42 is returned as "42".
                    Return CType(Me(Me.tableret3B._3BidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '3Bid' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a String to a column whose DataType is numeric makes the DataColumn
                ' try to parse it. Text that cannot be parsed is rejected with ArgumentException,
                ' and the row stays unchanged.
                Me(Me.tableret3B._3BidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property monthid() As Double
            Get
                Try 
                    ' monthid is exposed as Double, so a stored whole number such as 4 comes back
                    ' as 4.0. Callers that need an Integer index must convert it themselves, for
                    ' example with CInt, which rounds any fractional part.
                    Return CType(Me(Me.tableret3B.monthidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'monthid' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.monthidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fdate() As String
            Get
                Try 
                    ' fdate and tdate are independent String columns. No range check ties them
                    ' together, so a row may hold a tdate earlier than its fdate, or only one of
                    ' the two.
                    Return CType(Me(Me.tableret3B.fdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fdate' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.fdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdate() As String
            Get
                Try 
                    ' tdate follows the same read path as fdate. A DBNull here throws
                    ' StrongTypingException even when fdate is populated.
                    Return CType(Me(Me.tableret3B.tdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdate' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.tdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chldt() As String
            Get
                Try 
                    ' chldt is returned as stored text. Because the value is not parsed, an
                    ' unparsable or empty date string passes through without error.
                    Return CType(Me(Me.tableret3B.chldtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chldt' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.chldtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubDt() As String
            Get
                Try 
                    ' SubDt uses the identical String getter. Only DBNull makes it throw; any
                    ' text, including whitespace, is returned unchanged.
                    Return CType(Me(Me.tableret3B.SubDtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubDt' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.SubDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BnkNm() As String
            Get
                Try 
                    ' BnkNm is free text. Its value is not trimmed or checked against any list
                    ' here.
                    Return CType(Me(Me.tableret3B.BnkNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BnkNm' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.BnkNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaleCncl() As Double
            Get
                Try 
                    ' SaleCncl is read as a plain Double. It is not combined with any adjustment
                    ' columns when read, so net figures must be computed by the caller.
                    Return CType(Me(Me.tableret3B.SaleCnclColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaleCncl' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.SaleCnclColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltInc() As Double
            Get
                Try 
                    ' AltInc and AltDecr are separate columns, both typed Double. Neither getter
                    ' applies a sign, so a decrease is stored and returned as whatever value was
                    ' assigned, positive or negative.
                    Return CType(Me(Me.tableret3B.AltIncColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltInc' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.AltIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltDecr() As Double
            Get
                Try 
                    ' AltDecr reads without reference to AltInc. A DBNull in either one throws
                    ' only when that particular property is read.
                    Return CType(Me(Me.tableret3B.AltDecrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltDecr' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.AltDecrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GdsReturn() As Double
            Get
                Try 
                    ' GdsReturn follows the same Double conversion. A boxed Single 2.5F widens to
                    ' 2.5 exactly, while a Single such as 0.1F widens to a Double that is not
                    ' exactly 0.1.
                    Return CType(Me(Me.tableret3B.GdsReturnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GdsReturn' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.GdsReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotInc() As Double
            Get
                Try 
                    ' TotInc is a stored value, not a computed one. The class never sums AltInc or
                    ' other columns into it, so it stays stale if its inputs change and it is not
                    ' reassigned.
                    Return CType(Me(Me.tableret3B.TotIncColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotInc' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.TotIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotDec() As Double
            Get
                Try 
                    ' TotDec, like TotInc, is a stored column. Updating the parts it may summarise
                    ' does not refresh it.
                    Return CType(Me(Me.tableret3B.TotDecColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotDec' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.TotDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetSale() As Double
            Get
                Try 
                    ' NetSale is read from the row as stored. Any relationship to TotInc, TotDec
                    ' or SaleCncl is kept by whatever code assigns it, not by this property.
                    Return CType(Me(Me.tableret3B.NetSaleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetSale' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.NetSaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaleAdj() As Double
            Get
                Try 
                    ' SaleAdj and LsSaleAdj are distinct columns. Reading one never reads or
                    ' adjusts the other.
                    Return CType(Me(Me.tableret3B.SaleAdjColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaleAdj' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.SaleAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LsSaleAdj() As Double
            Get
                Try 
                    ' LsSaleAdj uses the same DBNull-to-exception mapping, so a row loaded without
                    ' this column filled throws on read.
                    Return CType(Me(Me.tableret3B.LsSaleAdjColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LsSaleAdj' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.LsSaleAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LsRems() As Double
            Get
                Try 
                    ' LsRems is typed Double despite its name, so the column holds a number, and
                    ' reading it never returns text.
                    Return CType(Me(Me.tableret3B.LsRemsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LsRems' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.LsRemsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotLess() As Double
            Get
                Try 
                    ' TotLess is stored, not derived. If it should equal LsSaleAdj plus LsRems,
                    ' the code that sets the row must keep those values consistent.
                    Return CType(Me(Me.tableret3B.TotLessColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotLess' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableret3B.TotLessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CstDet() As Integer
            Get
                Try 
                    ' CstDet is the only Integer property in this class. If the stored value is a
                    ' boxed Double, CType rounds it to the nearest integer with ties going to
                    ' even: 2.5 gives 2, 3.5 gives 4, and 2.6 gives 3. A value beyond Integer
                    ' range raises OverflowException, which this Catch does not intercept.
                    Return CType(Me(Me.tableret3B.CstDetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CstDet' in table 'ret3B' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer is boxed on assignment. A column declared with a wider or different
                ' numeric DataType converts it on storage.
                Me(Me.tableret3B.CstDetColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair lets callers handle DBNull for one column. Test with
        ''' the Is function before reading a typed value, and use the Set sub to clear the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssessesidNull() As Boolean
            ' IsNull with a DataColumn checks the default row version and returns True only for
            ' DBNull. An empty string, 0 or 0.0 all return False, so those count as present
            ' values.
            Return Me.IsNull(Me.tableret3B.AssessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssessesidNull()
            ' Convert.DBNull is the DBNull.Value singleton. Writing it counts as an edit, so it
            ' marks an Unchanged row Modified and raises the column change events. A column whose
            ' AllowDBNull is False rejects it.
            Me(Me.tableret3B.AssessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgrstosalesNull() As Boolean
            ' grstosales is tested for DBNull only. This function never throws on a populated
            ' column, whatever its stored type.
            Return Me.IsNull(Me.tableret3B.grstosalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgrstosalesNull()
            Me(Me.tableret3B.grstosalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslessaNull() As Boolean
            ' lessa through lessf each get their own pair. Clearing one leaves the others and
            ' lesstotal untouched, because no member here recalculates a total.
            Return Me.IsNull(Me.tableret3B.lessaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlessaNull()
            Me(Me.tableret3B.lessaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslessbNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lessbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlessbNull()
            Me(Me.tableret3B.lessbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslesscNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lesscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlesscNull()
            Me(Me.tableret3B.lesscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslessdNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lessdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlessdNull()
            Me(Me.tableret3B.lessdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslesseNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lesseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlesseNull()
            Me(Me.tableret3B.lesseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslessfNull() As Boolean
            Return Me.IsNull(Me.tableret3B.lessfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlessfNull()
            Me(Me.tableret3B.lessfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslesstotalNull() As Boolean
            ' lesstotal is checked independently of lessa through lessf. The total can be DBNull
            ' while its parts hold values, and the other way round.
            Return Me.IsNull(Me.tableret3B.lesstotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlesstotalNull()
            Me(Me.tableret3B.lesstotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbalance12Null() As Boolean
            ' balance12 is null-tested on its own. Nothing here requires it to be set when the
            ' less columns are set.
            Return Me.IsNull(Me.tableret3B.balance12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbalance12Null()
            Me(Me.tableret3B.balance12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedaNull() As Boolean
            ' deda through dedf follow the same per-column pattern as the less columns. Each Set
            ' call clears exactly one column.
            Return Me.IsNull(Me.tableret3B.dedaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedaNull()
            Me(Me.tableret3B.dedaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedbNull() As Boolean
            Return Me.IsNull(Me.tableret3B.dedbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedbNull()
            Me(Me.tableret3B.dedbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedcNull() As Boolean
            Return Me.IsNull(Me.tableret3B.dedcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedcNull()
            Me(Me.tableret3B.dedcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeddNull() As Boolean
            Return Me.IsNull(Me.tableret3B.deddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeddNull()
            Me(Me.tableret3B.deddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedeNull() As Boolean
            Return Me.IsNull(Me.tableret3B.dedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedeNull()
            Me(Me.tableret3B.dedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedfNull() As Boolean
            Return Me.IsNull(Me.tableret3B.dedfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedfNull()
            Me(Me.tableret3B.dedfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdedtotalNull() As Boolean
            ' dedtotal can be cleared without touching deda through dedf. Consistency between a
            ' total and its parts is not enforced here.
            Return Me.IsNull(Me.tableret3B.dedtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdedtotalNull()
            Me(Me.tableret3B.dedtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbalance34Null() As Boolean
            ' balance34 has the same independent null check. IsNull reads the Proposed value
            ' during an open edit, so a cleared but uncommitted column already reports True.
            Return Me.IsNull(Me.tableret3B.balance34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbalance34Null()
            Me(Me.tableret3B.balance34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isded8ANull() As Boolean
            ' ded8A follows the identical IsNull test. The column name is used as it stands.
            Return Me.IsNull(Me.tableret3B.ded8AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setded8ANull()
            Me(Me.tableret3B.ded8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnettxinstateNull() As Boolean
            ' nettxinstate can be tested and cleared like every other column. Clearing it does not
            ' cascade to related rate or sale columns.
            Return Me.IsNull(Me.tableret3B.nettxinstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnettxinstateNull()
            Me(Me.tableret3B.nettxinstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate11Null() As Boolean
            ' The txrate, saleto and tx columns repeat in numbered groups from 11 to 15. Each
            ' column has its own pair, and a group is never cleared or tested as a unit.
            Return Me.IsNull(Me.tableret3B.txrate11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate11Null()
            Me(Me.tableret3B.txrate11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto11Null() As Boolean
            ' saleto11 is independent of txrate11 and tx11. A row may hold a sale value with a
            ' DBNull rate, for example.
            Return Me.IsNull(Me.tableret3B.saleto11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto11Null()
            Me(Me.tableret3B.saleto11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx11Null() As Boolean
            ' tx11 reports True only when its own column is DBNull. A 0.0 amount counts as
            ' present.
            Return Me.IsNull(Me.tableret3B.tx11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx11Null()
            Me(Me.tableret3B.tx11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate12Null() As Boolean
            ' The 12 group mirrors the 11 group exactly, with one pair for each of txrate12,
            ' saleto12 and tx12.
            Return Me.IsNull(Me.tableret3B.txrate12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate12Null()
            Me(Me.tableret3B.txrate12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto12Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto12Null()
            Me(Me.tableret3B.saleto12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx12Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx12Null()
            Me(Me.tableret3B.tx12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate13Null() As Boolean
            ' txrate13 uses the same single-column check. No rate range is validated here.
            Return Me.IsNull(Me.tableret3B.txrate13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate13Null()
            Me(Me.tableret3B.txrate13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto13Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto13Null()
            Me(Me.tableret3B.saleto13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx13Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx13Null()
            Me(Me.tableret3B.tx13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate14Null() As Boolean
            Return Me.IsNull(Me.tableret3B.txrate14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate14Null()
            Me(Me.tableret3B.txrate14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto14Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto14Null()
            Me(Me.tableret3B.saleto14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx14Null() As Boolean
            Return Me.IsNull(Me.tableret3B.tx14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx14Null()
            ' Calling this twice leaves tx14 DBNull. The second call repeats the write and its
            ' change events but does not change RowState again.
            Me(Me.tableret3B.tx14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxrate15Null() As Boolean
            Return Me.IsNull(Me.tableret3B.txrate15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxrate15Null()
            Me(Me.tableret3B.txrate15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaleto15Null() As Boolean
            Return Me.IsNull(Me.tableret3B.saleto15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaleto15Null()
            ' saleto15 closes the 15 group. As with every Set...Null here, the write goes through
            ' the indexer, so AllowDBNull and change tracking apply.
            Me(Me.tableret3B.saleto15Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
