' Exposes the Double columns of the part3 table as typed properties of part3Row, each reading or
' writing one cell of the underlying DataRow through a column object held by tablepart3. Every
' getter converts the stored Object to Double. When the cell holds DBNull, that conversion raises
' an InvalidCastException, which the getter rethrows as a StrongTypingException naming the column
' and table. Every setter hands its value straight to the row's indexer. The properties share only
' the row itself and can be called in any order, but a column must hold a value before its getter
' is read. None of them computes one cell from another.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class part3Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The attribute makes the debugger step over this accessor under Just My Code, so a failed
        ''' read is reported at the calling line rather than inside the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CTotOth() As Double
            Get
                Try 
                    ' Because the indexer returns Object, CType goes through the Visual Basic
                    ' runtime conversion. A stored 3.75 comes back as 3.75, while DBNull.Value
                    ' cannot be converted and throws.
                    Return CType(Me(Me.tablepart3.CTotOthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The original exception is kept as InnerException, so callers need to catch
                    ' only StrongTypingException and the underlying cast failure still shows in
                    ' logs.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CTotOth' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer takes DataRow's normal path: column and row change
                ' events fire, and an Unchanged row becomes Modified.
                Me(Me.tablepart3.CTotOthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A row just created by NewRow starts each cell at its column's DefaultValue, which is
        ''' DBNull unless the column sets otherwise, so read RAddTx1 only after assigning it or
        ''' after checking IsNull with the same column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RAddTx1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RAddTx1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAddTx1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter is a Double, so this setter cannot store DBNull. Assigning Nothing
                ' here stores 0.0, not an empty cell; to clear the cell, assign DBNull.Value
                ' through the row indexer.
                Me(Me.tablepart3.RAddTx1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This accessor does not recompute RTot1 from any other cell; it returns only what was
        ''' last stored in its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RTot1() As Double
            Get
                ' The Try covers only the cast. An exception raised by the indexer itself, such as
                ' DeletedRowInaccessibleException on a deleted row, is a different type and passes
                ' through unwrapped.
                Try 
                    Return CType(Me(Me.tablepart3.RTot1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTot1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.RTot1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit, the indexer reads and writes the proposed version, so
        ''' this getter returns the value just assigned even before the edit is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RAddTx4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RAddTx4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAddTx4' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the row is inside BeginEdit, CancelEdit discards this assignment and the
                ' getter returns the earlier value again.
                Me(Me.tablepart3.RAddTx4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' After RejectChanges, RTot4 reads the value it had at the last AcceptChanges, or fails as
        ''' DBNull if it had none then.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RTot4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RTot4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTot4' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                ' A ColumnChanging handler on the table can replace ProposedValue, so the number
                ' stored may differ from value. An exception thrown by that handler leaves this
                ' setter unchanged.
                Me(Me.tablepart3.RTot4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The plain indexer reads the default version. To see RAddTx12 as it was before
        ''' uncommitted changes, index the row with the column and DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RAddTx12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RAddTx12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAddTx12' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column is marked ReadOnly or has an Expression, the indexer refuses the
                ' write and its exception reaches the caller unwrapped.
                Me(Me.tablepart3.RAddTx12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Values round-trip as binary doubles. Storing 0.1 + 0.2 reads back as
        ''' 0.30000000000000004, so compare RTot12 with a tolerance rather than with equals.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RTot12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RTot12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTot12' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column takes part in a unique or foreign-key constraint and constraints
                ' are enforced, this assignment can throw ConstraintException.
                Me(Me.tablepart3.RTot12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DataView sorted or filtered on RAddTxOth re-evaluates the row after this write, so the
        ''' row may move in or drop out of that view.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RAddTxOth() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RAddTxOthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAddTxOth' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                ' DataRow writes are not synchronized, so concurrent writes to the same table must
                ' be serialized by the caller.
                Me(Me.tablepart3.RAddTxOthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double.NaN is stored and returned unchanged, and any comparison with it is False, so a
        ''' NaN RTotOth never equals itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RTotOth() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RTotOthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTotOth' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                ' Positive or negative infinity is accepted as given. For example, 1E308 * 10
                ' becomes Infinity before the call, and that Infinity is what gets stored.
                Me(Me.tablepart3.RTotOthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each getter checks only its own cell, so a DBNull in UAddTx1 does not stop other
        ''' properties of the same row from being read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UAddTx1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UAddTx1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAddTx1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a Detached row from NewRow, this assignment changes only the row. The table
                ' does not see the value until the row is added with Rows.Add.
                Me(Me.tablepart3.UAddTx1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcceptChanges makes the current UTot1 the new original value and returns the row to
        ''' Unchanged; reading is unaffected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UTot1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UTot1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTot1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UTot1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType is an explicit conversion, so this line behaves the same whatever Option Strict
        ''' setting the file uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UAddTx4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UAddTx4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAddTx4' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UAddTx4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A boxed Integer 7 stored in the cell converts to 7.0 here. The conversion only rejects
        ''' values the runtime cannot turn into a Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UTot4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UTot4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTot4' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UTot4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The column name appears three times in this block: the property, the column object and
        ''' the message string. A rename must change all three, because the message is plain text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UAddTx12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UAddTx12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAddTx12' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UAddTx12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is cached. Each read looks the cell up and converts it again, so hoist repeated
        ''' reads out of tight loops.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UTot12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UTot12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTot12' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UTot12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Negative zero is kept as stored, but it compares equal to 0.0, so -0.0 and 0.0 are
        ''' indistinguishable to most callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UAddTxOth() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UAddTxOthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAddTxOth' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UAddTxOthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Indexing by the DataColumn object skips the lookup by name that indexing by a string
        ''' would need.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UTotOth() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UTotOthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTotOth' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UTotOthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No range check happens here. A COthRt of -5 or 1E9 is stored exactly as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COthRt() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.COthRtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COthRt' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.COthRtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Outside an explicit edit, this single assignment also raises RowChanging and RowChanged
        ''' on the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ROthRt() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.ROthRtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROthRt' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.ROthRtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Doubles hold integers exactly only up to 2^53. Assigning 9007199254740993 stores
        ''' 9007199254740992.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UOthRt() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UOthRtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOthRt' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UOthRtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only the getter wraps exceptions. Anything the indexer throws during this assignment
        ''' reaches the caller with its own type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CTotTover() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CTotToverColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CTotTover' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CTotToverColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' After this write, HasChanges on the containing DataSet reports True until changes are
        ''' accepted or rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CTotTx() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CTotTxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CTotTx' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CTotTxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A row modified through this setter is included in GetChanges output until AcceptChanges
        ''' runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CTotAddTx() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CTotAddTxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CTotAddTx' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CTotAddTxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this file ties CGrdTot to CTotTx or CTotAddTx; callers that expect a relation
        ''' between them must write each one themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CGrdTot() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CGrdTotColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGrdTot' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CGrdTotColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Testing IsNull before reading avoids paying for a thrown and rewrapped exception each
        ''' time a row lacks RTotTover.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RTotTover() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RTotToverColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTotTover' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.RTotToverColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A boxed Decimal 12.34 in the cell converts to the nearest Double rather than failing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RTotTx() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RTotTxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTotTx' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.RTotTxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A boxed Single 0.1 converts to 0.100000001490116, because the conversion widens the
        ''' single-precision value rather than reparsing it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RTotAddTx() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RTotAddTxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTotAddTx' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.RTotAddTxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ColumnChanged fires after the value is stored, so a handler reading RGrdTot during that
        ''' event sees the new number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RGrdTot() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RGrdTotColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RGrdTot' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.RGrdTotColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because the getter throws rather than returning 0, a missing UTotTover stays
        ''' distinguishable from a stored zero; substituting 0 on error erases that difference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UTotTover() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UTotToverColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTotTover' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UTotToverColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each property assignment raises its own row events. Wrapping several writes in BeginEdit
        ''' and EndEdit yields a single RowChanged for the batch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UTotTx() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UTotTxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTotTx' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UTotTxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without a ColumnChanging handler that alters it, a finite value round-trips exactly:
        ''' writing 1234.5678 and reading back gives 1234.5678.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UTotAddTx() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UTotAddTxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTotAddTx' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UTotAddTxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writing to a row in the Added state leaves it Added. Only an Unchanged row becomes
        ''' Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UGrdTot() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UGrdTotColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UGrdTot' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UGrdTotColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Tx8 properties follow the same independent pattern as the other columns; none reads
        ''' any other cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tx81() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.Tx81Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tx81' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.Tx81Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading never changes RowState. Only the setters mark the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tx84() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.Tx84Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tx84' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.Tx84Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tx812 pairs with Tx812Column. Its name differs from Tx81 by one digit, so a copied block
        ''' that keeps the wrong column object still compiles.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tx812() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.Tx812Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tx812' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.Tx812Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A RowFilter on Tx8Oth is re-evaluated after this write, which may remove the row from a
        ''' filtered view.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tx8Oth() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.Tx8OthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tx8Oth' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.Tx8OthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tx8Tot is read from its own column alone; no Tx8 part is summed here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tx8Tot() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.Tx8TotColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tx8Tot' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.Tx8TotColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The AddRt accessors are plain storage like the rest, with no bounds or rounding applied
        ''' on either read or write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAddRt1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CAddRt1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAddRt1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CAddRt1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An exception thrown by a ColumnChanging handler aborts this write and surfaces from the
        ''' setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAddRt4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CAddRt4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAddRt4' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CAddRt4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Between BeginLoadData and EndLoadData, the table defers constraint checks, so a
        ''' violating write here may only fail at EndLoadData.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAddRt12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CAddRt12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAddRt12' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CAddRt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAddRtOth() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.CAddRtOthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAddRtOth' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.CAddRtOthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter and setter touch only RAddRt1Column; no other cell in the row changes when
        ''' this one is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RAddRt1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RAddRt1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAddRt1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.RAddRt1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Row events raised by this write run synchronously on the calling thread before the
        ''' setter returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RAddRt4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RAddRt4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAddRt4' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.RAddRt4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Integer 15 widens to 15.0 at the call site, and reading back returns the
        ''' Double 15.0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RAddRt12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RAddRt12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAddRt12' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.RAddRt12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A row whose RAddRtOth is DBNull is still a valid DataRow, but reading it through this
        ''' property throws even when the other cells hold values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RAddRtOth() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.RAddRtOthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAddRtOth' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.RAddRtOthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the column disallows nulls, a new row added before UAddRt1 is assigned is rejected
        ''' when it is added to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UAddRt1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UAddRt1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAddRt1' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UAddRt1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every accessor here, this one catches only the cast failure. A change to that
        ''' handling has to be repeated in each property to keep them consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UAddRt4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UAddRt4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAddRt4' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UAddRt4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
