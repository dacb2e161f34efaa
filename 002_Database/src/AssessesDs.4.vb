' Typed access to one DataSet: a FileDetRow class reads and writes the string columns eCstNo8
' through eCstNo13, and offers an Is…Null test and a Set…Null writer for each of the FileDet
' columns TabId, AssId, eFileDt1–13, AdtDt, AdtApl, eFileApl, eFileNo1–13, eCstDt1–13 and
' eCstNo1–13. Every one of these members reaches its column object through the row's tableFileDet.
' The string getters turn a DBNull cell into a StrongTypingException, so callers are expected to
' call the matching Is…Null method before reading. Four small EventArgs classes follow, each
' pairing one row type with a DataRowAction and exposing both read-only. Option Strict Off allows
' implicit narrowing and late binding throughout the file, while Option Explicit On still requires
' every variable to be declared.
Option Strict Off
Option Explicit On

Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet

    Partial Public Class FileDetRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' eCstNo8 reads and writes this row's eCstNo8 cell as a String through the DataRow
        ''' indexer, passing the column object rather than its name. DebuggerNonUserCode makes the
        ''' debugger step over the accessor when Just My Code is on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property eCstNo8() As String
            Get
                ' The Try guards only the conversion. A cell holding DBNull cannot be converted to
                ' String, and that InvalidCastException is the only failure translated here. Other
                ' exceptions pass through with their own type, such as
                ' DeletedRowInaccessibleException from reading a deleted row.
                Try
                    ' The indexer returns the current value as Object, and CType converts it with
                    ' Visual Basic rules. Worked case: a stored "A7" comes back as "A7", while
                    ' DBNull.Value makes this line throw InvalidCastException.
                    Return CType(Me(Me.tableFileDet.eCstNo8Column), String)
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure as a StrongTypingException whose message names the
                    ' column and table, keeping the original exception as InnerException. To read
                    ' safely, call IseCstNo8Null first and read only when it returns False.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo8' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writing through the indexer lets DataRow apply the column's ReadOnly, MaxLength
                ' and constraint settings and raise ColumnChanging and ColumnChanged. Any
                ' violation of those settings surfaces at this line as an exception.
                Me(Me.tableFileDet.eCstNo8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' eCstNo9 follows the same pattern for its own column: reads convert the cell to String,
        ''' and writes go straight through the DataRow indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property eCstNo9() As String
            Get
                ' Only the cast is guarded, so a Nothing tableFileDet or a deleted row still fails
                ' with its own exception type rather than StrongTypingException.
                Try
                    ' Worked case: if eCstNo9 holds "0042", the getter returns "0042" with the
                    ' leading zeros kept, because converting a String to String involves no
                    ' numeric parsing.
                    Return CType(Me(Me.tableFileDet.eCstNo9Column), String)
                Catch e As Global.System.InvalidCastException
                    ' The message text is fixed for this column. When several cells of the row are
                    ' DBNull, only the first getter actually called raises, and the message names
                    ' that column alone.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo9' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning a non-Nothing String replaces any DBNull the cell held, so a following
                ' IseCstNo9Null call returns False.
                Me(Me.tableFileDet.eCstNo9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes eCstNo10 as a String. The row's current version must exist, so a
        ''' deleted row fails on both the get and the set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property eCstNo10() As String
            Get
                Try
                    ' The value is taken from the current version, or from the proposed version
                    ' while the row is inside BeginEdit, so an edit not yet ended is already
                    ' visible here.
                    Return CType(Me(Me.tableFileDet.eCstNo10Column), String)
                Catch e As Global.System.InvalidCastException
                    ' Callers that catch StrongTypingException get the same handling from each of
                    ' the six string getters in this class, without having to catch
                    ' InvalidCastException themselves.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo10' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writing a value equal to the one already stored still goes through the indexer,
                ' so the column change events are raised anyway.
                Me(Me.tableFileDet.eCstNo10Column) = value
            End Set
        End Property

        ''' <summary>
        ''' eCstNo11 supplies no default for DBNull. For an empty cell the getter throws instead of
        ''' returning Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property eCstNo11() As String
            Get
                Try
                    ' Worked case: after SeteCstNo11Null has run, the cell holds DBNull.Value, so
                    ' this CType fails and control moves to the Catch below.
                    Return CType(Me(Me.tableFileDet.eCstNo11Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo11' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The setter accepts any String without checks of its own. Length or format rules
                ' have to come from the column definition or from the caller.
                Me(Me.tableFileDet.eCstNo11Column) = value
            End Set
        End Property

        ''' <summary>
        ''' eCstNo12 reads and writes its cell as a String, using the same guarded read as its
        ''' sibling accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property eCstNo12() As String
            Get
                Try
                    Return CType(Me(Me.tableFileDet.eCstNo12Column), String)
                Catch e As Global.System.InvalidCastException
                    ' Keeping the InvalidCastException as the inner exception preserves its stack
                    ' trace, which shows where the conversion failed.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo12' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFileDet.eCstNo12Column) = value
            End Set
        End Property

        ''' <summary>
        ''' eCstNo13 is the last string accessor in this file. It pairs with IseCstNo13Null and
        ''' SeteCstNo13Null at the end of the class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property eCstNo13() As String
            Get
                Try
                    Return CType(Me(Me.tableFileDet.eCstNo13Column), String)
                Catch e As Global.System.InvalidCastException
                    ' Worked case: a row whose eCstNo13 was never assigned, with DBNull as the
                    ' column default, throws here on the first read. IseCstNo13Null would have
                    ' returned True.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo13' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' After a successful assignment, an Unchanged row that belongs to a table can move
                ' to the Modified state.
                Me(Me.tableFileDet.eCstNo13Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Calls DataRow.IsNull with the column object, which returns True when the current cell is
        ''' DBNull. This method never raises StrongTypingException, so it serves as the guard before
        ''' reading a typed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTabIdNull() As Boolean
            Return Me.IsNull(Me.tableFileDet.TabIdColumn)
        End Function

        ''' <summary>
        ''' Stores Convert.DBNull, the same object as DBNull.Value, so IsTabIdNull returns True
        ''' afterward. If the column has AllowDBNull set to False, this assignment throws
        ''' NoNullAllowedException instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTabIdNull()
            Me(Me.tableFileDet.TabIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The test reads the current version, so it reflects changes not yet accepted, not the
        ''' value last accepted by AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAssIdNull() As Boolean
            Return Me.IsNull(Me.tableFileDet.AssIdColumn)
        End Function

        ''' <summary>
        ''' Clearing AssId on an attached, Unchanged row marks the row Modified, so the row appears
        ''' in GetChanges until AcceptChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAssIdNull()
            Me(Me.tableFileDet.AssIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each of the thirteen numbered eFileDt columns gets an identical test-and-clear pair.
        ''' Index n maps directly to eFileDtnColumn with no arithmetic, so another numbered column
        ''' would need its own explicit pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt1Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt1Column)
        End Function

        ''' <summary>
        ''' Clearing one numbered column leaves the others alone. Worked case: with eFileDt1 and
        ''' eFileDt2 both set, SeteFileDt1Null leaves IseFileDt2Null returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt1Null()
            Me(Me.tableFileDet.eFileDt1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt2Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt2Column)
        End Function

        ''' <summary>
        ''' Inside a BeginEdit block the DBNull goes into the proposed version, and IseFileDt2Null
        ''' sees it immediately. CancelEdit then restores the earlier value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt2Null()
            Me(Me.tableFileDet.eFileDt2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt3Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt3Null()
            Me(Me.tableFileDet.eFileDt3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' As with every test here, the result describes only this row. Checking the same column
        ''' across a whole table means calling this method once per row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt4Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt4Null()
            Me(Me.tableFileDet.eFileDt4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt5Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt5Column)
        End Function

        ''' <summary>
        ''' Writing DBNull raises the same ColumnChanging and ColumnChanged events as any other
        ''' write to eFileDt5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt5Null()
            Me(Me.tableFileDet.eFileDt5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt6Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt6Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt6Null()
            Me(Me.tableFileDet.eFileDt6Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt7Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt7Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt7Null()
            Me(Me.tableFileDet.eFileDt7Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' An exception from this call, such as on a deleted row, propagates to the caller, because
        ''' neither the test nor the clear catches anything.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt8Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt8Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt8Null()
            Me(Me.tableFileDet.eFileDt8Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt9Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt9Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt9Null()
            Me(Me.tableFileDet.eFileDt9Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt10Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt10Null()
            ' DBNull is accepted here whatever the column's DataType, which makes this the
            ' type-independent way to empty eFileDt10.
            Me(Me.tableFileDet.eFileDt10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt11Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt11Null()
            Me(Me.tableFileDet.eFileDt11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt12Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt12Null()
            Me(Me.tableFileDet.eFileDt12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileDt13Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileDt13Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileDt13Null()
            Me(Me.tableFileDet.eFileDt13Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' AdtDt has its own test-and-clear pair that works the same way as the numbered series: it
        ''' checks for DBNull and writes DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAdtDtNull() As Boolean
            Return Me.IsNull(Me.tableFileDet.AdtDtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAdtDtNull()
            Me(Me.tableFileDet.AdtDtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAdtAplNull() As Boolean
            Return Me.IsNull(Me.tableFileDet.AdtAplColumn)
        End Function

        ''' <summary>
        ''' Clearing AdtApl does not touch AdtDt or any other column. Each Set…Null writes exactly
        ''' one cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAdtAplNull()
            Me(Me.tableFileDet.AdtAplColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' eFileApl is tested for DBNull only. An empty string or a zero stored in the cell counts
        ''' as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileAplNull() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileAplColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileAplNull()
            Me(Me.tableFileDet.eFileAplColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo1Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo1Column)
        End Function

        ''' <summary>
        ''' eFileNo1 starts the numbered eFileNo series, which mirrors eFileDt one-for-one in both
        ''' test and clear behaviour.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo1Null()
            Me(Me.tableFileDet.eFileNo1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo2Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo2Null()
            Me(Me.tableFileDet.eFileNo2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo3Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo3Null()
            Me(Me.tableFileDet.eFileNo3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Worked case: a row loaded with eFileNo4 = DBNull returns True here, and after eFileNo4
        ''' is assigned any non-null value the same row returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo4Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo4Null()
            Me(Me.tableFileDet.eFileNo4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo5Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo5Null()
            Me(Me.tableFileDet.eFileNo5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo6Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo6Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo6Null()
            Me(Me.tableFileDet.eFileNo6Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo7Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo7Column)
        End Function

        ''' <summary>
        ''' An assignment raises the column change events, so a handler attached to the table sees
        ''' this clear as an ordinary value change to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo7Null()
            Me(Me.tableFileDet.eFileNo7Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo8Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo8Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo8Null()
            Me(Me.tableFileDet.eFileNo8Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo9Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo9Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo9Null()
            Me(Me.tableFileDet.eFileNo9Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo10Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo10Null()
            ' Clearing on a detached row only changes the stored value, since the row belongs to
            ' no table and appears in no change set.
            Me(Me.tableFileDet.eFileNo10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo11Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo11Null()
            Me(Me.tableFileDet.eFileNo11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo12Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo12Null()
            Me(Me.tableFileDet.eFileNo12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseFileNo13Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eFileNo13Column)
        End Function

        ''' <summary>
        ''' eFileNo13 closes the numbered eFileNo series. The next series, eCstDt, uses the same
        ''' index range of 1 to 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteFileNo13Null()
            Me(Me.tableFileDet.eFileNo13Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' eCstDt1 starts the eCstDt series of test-and-clear pairs, which behave like the eFileDt
        ''' pairs above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt1Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt1Null()
            Me(Me.tableFileDet.eCstDt1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt2Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt2Null()
            Me(Me.tableFileDet.eCstDt2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt3Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt3Null()
            Me(Me.tableFileDet.eCstDt3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt4Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt4Column)
        End Function

        ''' <summary>
        ''' Like every Set…Null here, this overwrites whatever value the cell held. The previous
        ''' value stays reachable only through the Original version until AcceptChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt4Null()
            Me(Me.tableFileDet.eCstDt4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt5Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt5Null()
            Me(Me.tableFileDet.eCstDt5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt6Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt6Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt6Null()
            Me(Me.tableFileDet.eCstDt6Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt7Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt7Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt7Null()
            Me(Me.tableFileDet.eCstDt7Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A True result here means the cell holds DBNull in the version being read, not that the
        ''' column is absent from the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt8Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt8Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt8Null()
            Me(Me.tableFileDet.eCstDt8Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt9Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt9Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt9Null()
            Me(Me.tableFileDet.eCstDt9Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt10Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt10Null()
            ' The row must be editable. A deleted row throws here, and a column marked ReadOnly
            ' rejects the write with an exception.
            Me(Me.tableFileDet.eCstDt10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt11Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt11Null()
            Me(Me.tableFileDet.eCstDt11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt12Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt12Null()
            Me(Me.tableFileDet.eCstDt12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstDt13Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstDt13Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstDt13Null()
            Me(Me.tableFileDet.eCstDt13Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' eCstNo1 through eCstNo7 have a test-and-clear pair but no string accessor in this file.
        ''' eCstNo8 through eCstNo13 also have the typed getters and setters defined above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo1Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstNo1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo1Null()
            Me(Me.tableFileDet.eCstNo1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo2Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstNo2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo2Null()
            Me(Me.tableFileDet.eCstNo2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo3Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstNo3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo3Null()
            Me(Me.tableFileDet.eCstNo3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo4Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstNo4Column)
        End Function

        ''' <summary>
        ''' Clearing eCstNo4 writes DBNull directly, the same effect as assigning DBNull.Value
        ''' through the row's indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo4Null()
            Me(Me.tableFileDet.eCstNo4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo5Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstNo5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo5Null()
            Me(Me.tableFileDet.eCstNo5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo6Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstNo6Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo6Null()
            Me(Me.tableFileDet.eCstNo6Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo7Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstNo7Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo7Null()
            Me(Me.tableFileDet.eCstNo7Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Use this test before reading eCstNo8. A True result means the eCstNo8 getter would throw
        ''' StrongTypingException for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo8Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstNo8Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo8Null()
            ' After this call IseCstNo8Null returns True, and reading eCstNo8 throws until a
            ' string is assigned again.
            Me(Me.tableFileDet.eCstNo8Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo9Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstNo9Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo9Null()
            Me(Me.tableFileDet.eCstNo9Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Pairs with the eCstNo10 property above. Check this method before reading that property
        ''' to avoid the exception path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo10Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstNo10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo10Null()
            Me(Me.tableFileDet.eCstNo10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo11Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstNo11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo11Null()
            ' Clearing eCstNo11 is the only way in this file to make that cell DBNull, since the
            ' typed setter takes a String.
            Me(Me.tableFileDet.eCstNo11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo12Null() As Boolean
            Return Me.IsNull(Me.tableFileDet.eCstNo12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo12Null()
            Me(Me.tableFileDet.eCstNo12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseCstNo13Null() As Boolean
            ' Pairs with eCstNo13 as the guard for its getter. The three members together give a
            ' complete read, write and clear interface for that column.
            Return Me.IsNull(Me.tableFileDet.eCstNo13Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteCstNo13Null()
            Me(Me.tableFileDet.eCstNo13Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' AssessesRowChangeEvent carries one AssessesRow and the DataRowAction applied to it, such as
    ''' Add, Change or Delete, for a row-change notification. Both values are fixed at construction
    ''' and exposed read-only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class AssessesRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Set only in the constructor and never reassigned in this class. Row therefore returns
        ''' exactly the instance passed in, including Nothing, because no check is made.
        ''' </summary>
        Private eventRow As AssessesRow

        ''' <summary>
        ''' Kept as given, so any DataRowAction value, including DataRowAction.Nothing, reaches
        ''' handlers unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As AssessesRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the EventArgs constructor before filling the fields. No validation happens, so
            ' the object reflects exactly what its creator supplied.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the stored reference, so a handler that edits this row edits the live row, not a
        ''' copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As AssessesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Lets handlers branch on what happened, for example doing work only when the value equals
        ''' DataRowAction.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' macrosRowChangeEvent has the same shape as AssessesRowChangeEvent but is typed for
    ''' macrosRow, so handlers get the row without casting from DataRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class macrosRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Assigned once in the constructor. Nothing else in this class changes it, so the event's
        ''' row cannot be swapped after creation.
        ''' </summary>
        Private eventRow As macrosRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As macrosRow, ByVal action As Global.System.Data.DataRowAction)
            ' Takes both arguments as given, with no null check on row and no range check on
            ' action.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Row returns the macrosRow reference the event was built with.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As macrosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Handlers compare this value against DataRowAction members to decide whether the change
        ''' concerns them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' paiddetRowChangeEvent pairs a paiddetRow with the DataRowAction applied to it, following the
    ''' same read-only pattern as the event classes above.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class paiddetRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Holds the row reference for the lifetime of the event object. It is never copied or
        ''' reassigned here.
        ''' </summary>
        Private eventRow As paiddetRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As paiddetRow, ByVal action As Global.System.Data.DataRowAction)
            ' Fields are filled in the order row then action, and neither value is checked.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Gives handlers the typed paiddetRow directly, so paiddet columns can be read without a
        ''' cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As paiddetRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Exposes the stored action. The class provides no setter, so a handler cannot alter what
        ''' other handlers see.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' qrybuildRowChangeEvent is the qrybuildRow counterpart of the same pattern: an immutable pair
    ''' of row and DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class qrybuildRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Set only by the constructor below. Row exposes it without transformation.
        ''' </summary>
        Private eventRow As qrybuildRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As qrybuildRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the base EventArgs constructor, then stores both arguments with no checks.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the qrybuildRow given at construction, which may be Nothing if the creator
        ''' passed Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As qrybuildRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Returns the DataRowAction given at construction, fixed for the life of this object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
