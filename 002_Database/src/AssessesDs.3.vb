' Gives each listed column of a row in the paiddet table a pair of helpers: an Is...Null function
' that asks DataRow.IsNull whether the stored value is DBNull, and a Set...Null sub that writes
' Convert.DBNull into the same column. Both halves of a pair fetch the DataColumn object from the
' row's tablepaiddet member, so they index by column object rather than by name and depend on the
' row belonging to that table. The pairs cover the suffix 9 to 12 groups from assessno through
' taxpaid, IsLumpsum, Stover1 to Stover12 and Ptover1 to Ptover10, plus the Set half for taxpaid8.
' Callers test with the Is form before reading a value that may be missing, and use the Set form
' to clear a value so the row holds no value for that column.
Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paiddetRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears taxpaid8 by storing DBNull. On a row whose state is Unchanged, the assignment
        ''' moves RowState to Modified, so the cleared value shows up in GetChanges and can be
        ''' undone with RejectChanges until AcceptChanges is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid8Null()
            ' Convert.DBNull is the same object as DBNull.Value, which is the value DataRow.IsNull
            ' tests for, so IsNull on this column returns True once this line has run.
            Me(Me.tablepaiddet.taxpaid8Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the value is DBNull. A stored zero or any other real value gives
        ''' False, so a missing entry and a zero entry stay distinguishable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno9Null() As Boolean
            ' Passing the DataColumn object avoids the name lookup that the IsNull(String)
            ' overload performs. On a row that has been deleted but not yet accepted there is no
            ' current version to read, so this call throws DeletedRowInaccessibleException instead
            ' of returning a result.
            Return Me.IsNull(Me.tablepaiddet.assessno9Column)
        End Function
        
        ''' <summary>
        ''' Fails with NoNullAllowedException if the column was defined with AllowDBNull set to
        ''' False, so this helper is only usable on nullable columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno9Null()
            ' Assigning through the DataRow indexer raises the table's ColumnChanging and
            ' ColumnChanged events, so handlers attached to them run for this clear just as they
            ' would for a normal value, and see DBNull as the proposed value.
            Me(Me.tablepaiddet.assessno9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before converting the value to a date, because DBNull cannot be converted to
        ''' DateTime and a direct cast of it throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate9Column)
        End Function
        
        ''' <summary>
        ''' Inside a BeginEdit block the DBNull is held as the proposed value; it becomes the
        ''' current value only on EndEdit, and CancelEdit discards it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate9Null()
            Me(Me.tablepaiddet.assessdate9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: a row loaded with a submitedby9 value returns False here; after
        ''' Setsubmitedby9Null it returns True, and after RejectChanges on that row it returns False
        ''' again because the original value comes back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby9Column)
        End Function
        
        ''' <summary>
        ''' A row in the Added state stays Added after this call; only an Unchanged row becomes
        ''' Modified, so a new row with some columns cleared is still reported as a new row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby9Null()
            Me(Me.tablepaiddet.submitedby9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Keep this function and Setduedate9Null on the same column object. The pair agrees only
        ''' because both take duedate9Column from tablepaiddet, so renaming or remapping one without
        ''' the other breaks that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate9Column)
        End Function
        
        ''' <summary>
        ''' On a detached row, such as one made with NewRow and not yet added to the table, the
        ''' value is stored but RowState stays Detached, since the table does not yet track the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate9Null()
            Me(Me.tablepaiddet.duedate9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over this member when Just My Code
        ''' is on, so stepping into a call goes straight back to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction9Column)
        End Function
        
        ''' <summary>
        ''' If juridiction9Column is read-only, for example because it carries an Expression, the
        ''' assignment throws ReadOnlyException instead of clearing the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction9Null()
            Me(Me.tablepaiddet.juridiction9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The column passed to IsNull must belong to the row's own table, or DataRow throws
        ''' ArgumentException; taking the column from tablepaiddet keeps that true for rows of this
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno9Column)
        End Function
        
        ''' <summary>
        ''' DataSet and DataTable writes are not synchronized, so callers clearing values from
        ''' several threads need their own locking around rows of the same table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno9Null()
            Me(Me.tablepaiddet.orderno9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' In a DataView sorted ascending on this column, rows for which this returns True come
        ''' before every row with a date, because DataColumn comparisons place DBNull below any
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt9Column)
        End Function
        
        ''' <summary>
        ''' After AcceptChanges the DBNull becomes the original value as well, and RejectChanges can
        ''' no longer bring back the date that was cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt9Null()
            Me(Me.tablepaiddet.orderdt9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Aggregates such as Sum in DataTable.Compute skip DBNull entries, so a purch9 that tests
        ''' True here adds nothing to a total instead of counting as zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch9Column)
        End Function
        
        ''' <summary>
        ''' A filter such as purch9 IS NULL in DataTable.Select or a DataView RowFilter finds the
        ''' rows this sub has cleared, using the same DBNull test as the Is form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch9Null()
            Me(Me.tablepaiddet.purch9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Inside a BeginEdit block this reads the proposed value, so it already reports True right
        ''' after Setsales9Null, before EndEdit commits the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales9Column)
        End Function
        
        ''' <summary>
        ''' Clearing keeps the column in the table and the row in its collection; only the stored
        ''' value changes, so indexes into ItemArray stay the same.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales9Null()
            Me(Me.tablepaiddet.sales9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Arithmetic over two columns needs both checks: with taxpay9 holding 500 and taxcredit9
        ''' holding DBNull, Convert.ToDecimal on taxcredit9 throws InvalidCastException, so test
        ''' each one first and choose a substitute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay9Column)
        End Function
        
        ''' <summary>
        ''' A value-typed parameter cannot carry DBNull, so this sub is the way to mark taxpay9 as
        ''' missing rather than writing zero into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay9Null()
            Me(Me.tablepaiddet.taxpay9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' To learn whether the value was missing before any edits, use the row's IsNull overload
        ''' that takes DataRowVersion.Original; this helper reads the default version, which
        ''' reflects pending changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit9Column)
        End Function
        
        ''' <summary>
        ''' Storing DBNull does not touch RowError or column errors, so any error text already set
        ''' on the row stays until ClearErrors is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit9Null()
            Me(Me.tablepaiddet.taxcredit9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' When nettax9 is bound to a control through a DataView, a change from DBNull to a value,
        ''' or back, raises ListChanged so the control refreshes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax9Column)
        End Function
        
        ''' <summary>
        ''' The DataRow also raises the table's RowChanged event with the Change action once the
        ''' assignment completes, so row-level handlers see the clear too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax9Null()
            Me(Me.tablepaiddet.nettax9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each call here is a lookup on the current record, with no caching, so repeated checks
        ''' after other code changes the row always see the latest state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid9Column)
        End Function
        
        ''' <summary>
        ''' Calling this on a value that is already DBNull still passes through the ColumnChanging
        ''' and ColumnChanged events, so handlers must cope with DBNull arriving as both old and new
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid9Null()
            Me(Me.tablepaiddet.taxpaid9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The suffix 10 group repeats the suffix 9 pattern column for column; each Is function
        ''' here uses the same DataRow.IsNull test as its suffix 9 counterpart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessno10Column)
        End Function
        
        ''' <summary>
        ''' Because every Set helper writes the shared DBNull object, clearing many columns in a
        ''' loop allocates nothing per call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno10Null()
            Me(Me.tablepaiddet.assessno10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An unset date and a stored DateTime.MinValue are different: the first returns True here,
        ''' the second False, so code that uses MinValue as a marker must test both ways.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate10Column)
        End Function
        
        ''' <summary>
        ''' Wrap several Set...Null calls in BeginEdit and EndEdit to have constraints checked once
        ''' and the row raise one change instead of one per column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate10Null()
            Me(Me.tablepaiddet.assessdate10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby10Null()
            Me(Me.tablepaiddet.submitedby10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A column added to the table with no default value holds DBNull on new rows, so this
        ''' returns True for a fresh row until the column is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate10Null()
            Me(Me.tablepaiddet.duedate10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A value loaded as a database NULL by a data adapter Fill arrives as DBNull, so this
        ''' returns True for such rows without any Set call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction10Null()
            Me(Me.tablepaiddet.juridiction10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Comparing the value with DBNull.Value using Is gives the same answer as this function;
        ''' the helper just saves repeating the column lookup at each call site.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno10Null()
            Me(Me.tablepaiddet.orderno10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt10Null()
            Me(Me.tablepaiddet.orderdt10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row from GetChanges is a copy in another table, so calling the helpers on it reads and
        ''' writes that copy, not the row in this DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch10Null()
            Me(Me.tablepaiddet.purch10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales10Null()
            Me(Me.tablepaiddet.sales10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Is form never throws for a present value of any type; only deleted or removed rows
        ''' raise errors, so it is the first check to make before any typed conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay10Null()
            Me(Me.tablepaiddet.taxpay10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: with taxcredit10 cleared, Compute with Sum over that column across three rows
        ''' holding 100, DBNull and 50 gives 150, since the DBNull row is skipped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit10Null()
            Me(Me.tablepaiddet.taxcredit10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax10Null()
            Me(Me.tablepaiddet.nettax10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For suffix 11 and 12 below, the same DBNull test applies; only the column object taken
        ''' from tablepaiddet changes with each pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid10Null()
            Me(Me.tablepaiddet.taxpaid10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessno11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno11Null()
            Me(Me.tablepaiddet.assessno11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate11Null()
            Me(Me.tablepaiddet.assessdate11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby11Null()
            Me(Me.tablepaiddet.submitedby11Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DataView filter of duedate11 IS NULL and this function agree row by row, so either can
        ''' pick out rows with no due date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate11Null()
            Me(Me.tablepaiddet.duedate11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction11Null()
            Me(Me.tablepaiddet.juridiction11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno11Null()
            Me(Me.tablepaiddet.orderno11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt11Null()
            Me(Me.tablepaiddet.orderdt11Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored zero in purch11 returns False here and counts in sums, while DBNull returns
        ''' True and is skipped, so the two must not be used interchangeably.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch11Null()
            Me(Me.tablepaiddet.purch11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales11Null()
            Me(Me.tablepaiddet.sales11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay11Null()
            Me(Me.tablepaiddet.taxpay11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit11Null()
            Me(Me.tablepaiddet.taxcredit11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax11Null()
            Me(Me.tablepaiddet.nettax11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid11Null()
            Me(Me.tablepaiddet.taxpaid11Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Rows merged in with DataSet.Merge keep DBNull values from the source row, so this can
        ''' turn True after a merge even though no Set call ran here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessno12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno12Null()
            Me(Me.tablepaiddet.assessno12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate12Null()
            Me(Me.tablepaiddet.assessdate12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby12Null()
            Me(Me.tablepaiddet.submitedby12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate12Null()
            Me(Me.tablepaiddet.duedate12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction12Null()
            Me(Me.tablepaiddet.juridiction12Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null-checking a string column this way is not the same as testing for text; a present
        ''' value of any length returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno12Null()
            Me(Me.tablepaiddet.orderno12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt12Null()
            Me(Me.tablepaiddet.orderdt12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch12Null()
            Me(Me.tablepaiddet.purch12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales12Null()
            Me(Me.tablepaiddet.sales12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay12Null()
            Me(Me.tablepaiddet.taxpay12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit12Null()
            Me(Me.tablepaiddet.taxcredit12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax12Null()
            Me(Me.tablepaiddet.nettax12Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The helpers for suffix 12 close the repeating group; the columns that follow are single
        ''' columns and numbered series of their own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid12Null()
            Me(Me.tablepaiddet.taxpaid12Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsLumpsum can hold True, False or DBNull; when this returns True the flag was never set,
        ''' which code must not treat as False without choosing to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsLumpsumNull() As Boolean
            Return Me.IsNull(Me.tablepaiddet.IsLumpsumColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the flag returns it to the unset state, distinct from False, and a RowFilter of
        ''' IsLumpsum IS NULL then finds this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsLumpsumNull()
            Me(Me.tablepaiddet.IsLumpsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Stover1 to Stover12 each get their own pair below; code that walks all twelve must call
        ''' each Is function by name, since no shown member takes an index.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover1Null()
            Me(Me.tablepaiddet.Stover1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: with Stover1 holding 200 and Stover2 DBNull, IsStover1Null gives False and
        ''' IsStover2Null gives True, so a loop summing the series should add 200 and skip the
        ''' second.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover2Null()
            Me(Me.tablepaiddet.Stover2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover3Null()
            Me(Me.tablepaiddet.Stover3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover4Null()
            Me(Me.tablepaiddet.Stover4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover5Null()
            Me(Me.tablepaiddet.Stover5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover6Null()
            Me(Me.tablepaiddet.Stover6Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A Stover value loaded as a database NULL and one cleared by SetStover7Null look the same
        ''' here; only RowState, Modified for the cleared row, tells them apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover7Null()
            Me(Me.tablepaiddet.Stover7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover8Null()
            Me(Me.tablepaiddet.Stover8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover9Null()
            Me(Me.tablepaiddet.Stover9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover10Null()
            Me(Me.tablepaiddet.Stover10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover11Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover11Null()
            Me(Me.tablepaiddet.Stover11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStover12Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Stover12Column)
        End Function
        
        ''' <summary>
        ''' After SetStover12Null, GetChanges(DataRowState.Modified) includes this row if it was
        ''' Unchanged before, so a save routine that only sends changed rows will pick it up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStover12Null()
            Me(Me.tablepaiddet.Stover12Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Ptover1 to Ptover10 follow the same pattern as the Stover series, each pair using its
        ''' own column object from tablepaiddet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover1Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover1Null()
            Me(Me.tablepaiddet.Ptover1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover2Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover2Null()
            Me(Me.tablepaiddet.Ptover2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover3Null()
            Me(Me.tablepaiddet.Ptover3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover4Null()
            Me(Me.tablepaiddet.Ptover4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Sorting a DataView on Ptover5 ascending puts rows for which this returns True first,
        ''' ahead of every stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover5Null()
            Me(Me.tablepaiddet.Ptover5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover6Null()
            Me(Me.tablepaiddet.Ptover6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover7Null()
            Me(Me.tablepaiddet.Ptover7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover8Null()
            Me(Me.tablepaiddet.Ptover8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover9Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover9Column)
        End Function
        
        ''' <summary>
        ''' Like every Set helper here, this changes the in-memory row only; a database stays as it
        ''' is until the changed rows are written back by separate code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover9Null()
            Me(Me.tablepaiddet.Ptover9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtover10Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.Ptover10Column)
        End Function
        
        ''' <summary>
        ''' As with the other Set helpers, constraints on the column decide whether the clear
        ''' succeeds: NoNullAllowedException if nulls are not allowed, ReadOnlyException if the
        ''' column is read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtover10Null()
            Me(Me.tablepaiddet.Ptover10Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
