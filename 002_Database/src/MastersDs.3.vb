' Typed row classes for the ASSESSEE, DISPATCH, LETTERS and MYBOOK tables of MastersDs, giving
' each column a property of a fixed .NET type plus a pair of null helpers. The DISPATCH, LETTERS
' and MYBOOK constructors attach the row, cast Me.Table to the matching typed table and keep it in
' a field. Every accessor goes through such a field to reach its DataColumn, so no column is
' looked up by name. Getters read the DataRow indexer and cast, rewrapping a DBNull cast failure
' as a StrongTypingException that names the column and table. Callers test IsXxxNull before
' reading a nullable column, and SetXxxNull writes DBNull back through the same indexer.
Option Strict Off
Option Explicit On

Partial Public Class MastersDs
    Inherits Global.System.Data.DataSet

    Partial Public Class ASSESSEERow
        Inherits Global.System.Data.DataRow


        ''' <summary>
        ''' Reads and writes RADD2Column through the row's tableASSESSEE reference as a String.
        ''' IsRADD2Null and SetRADD2Null further down are the null pair for this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RADD2() As String
            Get
                ' The Catch takes only InvalidCastException, so any other error raised by the
                ' indexer, such as DeletedRowInaccessibleException on a deleted row, reaches the
                ' caller unchanged.
                Try
                    ' A String value comes back as is. DBNull.Value has no conversion to String,
                    ' so a row whose RADD2 was loaded as NULL throws here instead of returning
                    ' Nothing.
                    Return CType(Me(Me.tableASSESSEE.RADD2Column), String)
                Catch e As Global.System.InvalidCastException
                    ' The original exception is kept as InnerException, so the cast failure stays
                    ' visible under a message that names the column and table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RADD2' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writing through the indexer makes the table check the value against the column
                ' and raise its ColumnChanging and ColumnChanged events. An Unchanged row becomes
                ' Modified. Inside BeginEdit the value stays proposed until EndEdit.
                Me(Me.tableASSESSEE.RADD2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read and write shape as RADD2, on RAREAColumn. Callers that display the value
        ''' should check IsRAREANull first, because DBNull makes this getter throw rather than yield
        ''' an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RAREA() As String
            Get
                Try
                    Return CType(Me(Me.tableASSESSEE.RAREAColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a handler that catches
                    ' DataException also receives this one.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAREA' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableASSESSEE.RAREAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RCITY uses the same cast and rewrap. To clear the value, call SetRCITYNull: it stores
        ''' DBNull, after which IsRCITYNull returns True and this getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RCITY() As String
            Get
                Try
                    Return CType(Me(Me.tableASSESSEE.RCITYColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCITY' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableASSESSEE.RCITYColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RPIN is read and written as a String, with the same rewrap of a DBNull cast failure into
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RPIN() As String
            Get
                Try
                    ' With Option Strict Off, CType from Object uses Visual Basic's runtime
                    ' conversion. A boxed number such as 12 would therefore come back as the text
                    ' "12" instead of failing, and only values with no conversion, DBNull among
                    ' them, reach the Catch.
                    Return CType(Me(Me.tableASSESSEE.RPINColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RPIN' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableASSESSEE.RPINColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads RSTATEColumn as a String. The IsRSTATENull and SetRSTATENull pair at the end of
        ''' the class guards and clears it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RSTATE() As String
            Get
                Try
                    Return CType(Me(Me.tableASSESSEE.RSTATEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSTATE' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableASSESSEE.RSTATEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull with a DataColumn checks the default version: the proposed value while
        ''' the row is in BeginEdit, the current value otherwise. It returns True only when that
        ''' value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTabIdNull() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.TabIdColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. If TabIdColumn does not allow nulls,
        ''' the table rejects this with NoNullAllowedException instead of clearing the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTabIdNull()
            Me(Me.tableASSESSEE.TabIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True when AssIdColumn holds DBNull, which is exactly the state SetAssIdNull
        ''' below leaves behind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAssIdNull() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.AssIdColumn)
        End Function

        ''' <summary>
        ''' Clears AssId in this ASSESSEE row only; the AssId column of DISPATCH rows is a separate
        ''' column with its own helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAssIdNull()
            Me(Me.tableASSESSEE.AssIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checking for null involves no cast, so this returns False or True for DBNull where a
        ''' typed getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.NAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNAMENull()
            Me(Me.tableASSESSEE.NAMEColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for PANColumn, following the same default-version rule as IsTabIdNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPANNull() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.PANColumn)
        End Function

        ''' <summary>
        ''' The earlier PAN value stays in the row's Original version until AcceptChanges, so
        ''' RejectChanges can restore it after this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPANNull()
            Me(Me.tableASSESSEE.PANColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for TINColumn, reading the proposed value during an edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTINNull() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.TINColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTINNull()
            Me(Me.tableASSESSEE.TINColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for STATUSColumn. A True result means the column holds DBNull, not a default
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSTATUSNull() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.STATUSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSTATUSNull()
            Me(Me.tableASSESSEE.STATUSColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for FILENOColumn through the row's cached tableASSESSEE reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFILENONull() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.FILENOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFILENONull()
            Me(Me.tableASSESSEE.FILENOColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for RADD1Column, the first of the RADD1/RADD2 pair of columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRADD1Null() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.RADD1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRADD1Null()
            Me(Me.tableASSESSEE.RADD1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the RADD2 property above. When this returns True, reading RADD2 throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRADD2Null() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.RADD2Column)
        End Function

        ''' <summary>
        ''' After this call IsRADD2Null returns True, and RADD2 throws until a String is assigned
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRADD2Null()
            Me(Me.tableASSESSEE.RADD2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for RAREA. Test it before reading that property wherever the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRAREANull() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.RAREAColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in RAREAColumn, which raises the same column-change events as a normal
        ''' assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRAREANull()
            Me(Me.tableASSESSEE.RAREAColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for RCITY. A True result means the RCITY getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRCITYNull() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.RCITYColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRCITYNull()
            Me(Me.tableASSESSEE.RCITYColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for RPIN, checked against the default row version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRPINNull() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.RPINColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRPINNull()
            Me(Me.tableASSESSEE.RPINColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for RSTATE, the last column with helpers in ASSESSEERow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRSTATENull() As Boolean
            Return Me.IsNull(Me.tableASSESSEE.RSTATEColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in RSTATEColumn. Like every SetXxxNull here, this fails with
        ''' NoNullAllowedException if the column disallows nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRSTATENull()
            Me(Me.tableASSESSEE.RSTATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class DISPATCHRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed table reference, set once in the constructor. Every DISPATCH accessor dereferences
        ''' it, so it must be assigned before any property or null helper runs.
        ''' </summary>
        Private tableDISPATCH As DISPATCHDataTable

        ''' <summary>
        ''' Friend keeps construction inside this assembly. DataRowBuilder has no public
        ''' constructor, so rows come from a DataTable rather than from callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Must run first: the base constructor binds the row to its table, and Me.Table has no
            ' value before that.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder's table is not a
            ' DISPATCHDataTable. Doing it once here spares a cast in every accessor.
            Me.tableDISPATCH = CType(Me.Table, DISPATCHDataTable)
        End Sub

        ''' <summary>
        ''' AssId is exposed as a Double. A DBNull value raises StrongTypingException; test
        ''' IsAssIdNull when the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AssId() As Double
            Get
                Try
                    ' Under Option Strict Off, the conversion from Object also accepts other
                    ' numeric boxes. A stored Integer 7 returns 7.0, and a parsable string is
                    ' converted too.
                    Return CType(Me(Me.tableDISPATCH.AssIdColumn), Double)
                Catch e As Global.System.InvalidCastException
                    ' Raised for DBNull and for any value with no conversion to Double, such as a
                    ' non-numeric string.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssId' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                ' The Double is boxed and handed to the DataRow, which converts it to the column's
                ' DataType. If that conversion fails, the DataRow throws ArgumentException.
                Me(Me.tableDISPATCH.AssIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Double read and write as AssId, on TabidColumn. Both the property and the column
        ''' are spelled Tabid in this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tabid() As Double
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.TabidColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tabid' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableDISPATCH.TabidColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A stored DateTime returns directly. Under Option Strict Off a parsable date string is
        ''' converted, and DBNull throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DisDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.DisDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisDate' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Date is a value type and cannot be Nothing, so clearing this column takes
                ' SetDisDateNull, not an assignment here.
                Me(Me.tableDISPATCH.DisDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DisDoc is read as a String, with the same DBNull rewrap as the other getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DisDoc() As String
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.DisDocColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisDoc' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDISPATCH.DisDocColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads DisThroughColumn as a String; IsDisThroughNull guards it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DisThrough() As String
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.DisThroughColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisThrough' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDISPATCH.DisThroughColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads DisToColumn as a String; IsDisToNull guards it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DisTo() As String
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.DisToColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisTo' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDISPATCH.DisToColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads DestinationColumn as a String; IsDestinationNull guards it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Destination() As String
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.DestinationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Destination' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDISPATCH.DestinationColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads PhothroughColumn as a String. Its null pair is spelled IsPhothroughNull and
        ''' SetPhothroughNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Phothrough() As String
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.PhothroughColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phothrough' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDISPATCH.PhothroughColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Lower-case property over photoColumn. Its helpers keep that casing: IsphotoNull and
        ''' SetphotoNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property photo() As String
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.photoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'photo' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDISPATCH.photoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads DisPurposColumn as a String, with the usual DBNull rewrap.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DisPurpos() As String
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.DisPurposColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisPurpos' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDISPATCH.DisPurposColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A missing DisStatue is DBNull, not 0. Such a row throws here instead of reading 0, so
        ''' test IsDisStatueNull wherever zero and missing must be told apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DisStatue() As Double
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.DisStatueColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisStatue' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableDISPATCH.DisStatueColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads StatusresonColumn as a String, alongside the numeric DisStatue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Statusreson() As String
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.StatusresonColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusreson' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDISPATCH.StatusresonColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads DeptNameColumn as a String; IsDeptNameNull guards it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DeptName() As String
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.DeptNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeptName' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDISPATCH.DeptNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FinYr is read as a String, so any format it holds is returned as stored text, not as a
        ''' number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FinYr() As String
            Get
                Try
                    Return CType(Me(Me.tableDISPATCH.FinYrColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinYr' in table 'DISPATCH' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDISPATCH.FinYrColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for this table's AssIdColumn. Check it before reading the Double AssId
        ''' property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAssIdNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.AssIdColumn)
        End Function

        ''' <summary>
        ''' Clears AssId. Afterwards the AssId getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAssIdNull()
            Me(Me.tableDISPATCH.AssIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for TabidColumn, with the Tabid spelling used by this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTabidNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.TabidColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTabidNull()
            Me(Me.tableDISPATCH.TabidColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Date has no null value, so this check is the only way to tell a missing DisDate from a
        ''' real one before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDisDateNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DisDateColumn)
        End Function

        ''' <summary>
        ''' The only way to empty DisDate, since the Date setter cannot take Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDisDateNull()
            Me(Me.tableDISPATCH.DisDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDisDocNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DisDocColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDisDocNull()
            Me(Me.tableDISPATCH.DisDocColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for DisThrough.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDisThroughNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DisThroughColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDisThroughNull()
            Me(Me.tableDISPATCH.DisThroughColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDisToNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DisToColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDisToNull()
            Me(Me.tableDISPATCH.DisToColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Destination.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDestinationNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DestinationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDestinationNull()
            Me(Me.tableDISPATCH.DestinationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPhothroughNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.PhothroughColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPhothroughNull()
            Me(Me.tableDISPATCH.PhothroughColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for photo, in the same lower-case spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsphotoNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.photoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetphotoNull()
            Me(Me.tableDISPATCH.photoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDisPurposNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DisPurposColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDisPurposNull()
            Me(Me.tableDISPATCH.DisPurposColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the Double DisStatue. A False result means the getter will return a number, 0
        ''' included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDisStatueNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DisStatueColumn)
        End Function

        ''' <summary>
        ''' Clears DisStatue, which then reads as null, not as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDisStatueNull()
            Me(Me.tableDISPATCH.DisStatueColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStatusresonNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.StatusresonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStatusresonNull()
            Me(Me.tableDISPATCH.StatusresonColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDeptNameNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.DeptNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDeptNameNull()
            Me(Me.tableDISPATCH.DeptNameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for FinYr, the last column of DISPATCH.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFinYrNull() As Boolean
            Return Me.IsNull(Me.tableDISPATCH.FinYrColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in FinYrColumn through the cached typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFinYrNull()
            Me(Me.tableDISPATCH.FinYrColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Typed row for LETTERS. Unlike the other getters, the TabId getter has no Try, and TabId has
    ''' no null helper pair.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class LETTERSRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed table reference that the constructor fills and every LETTERS accessor reads.
        ''' </summary>
        Private tableLETTERS As LETTERSDataTable

        ''' <summary>
        ''' Same attach, cast and cache sequence as the DISPATCH constructor, for LETTERSDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the owning table is not a LETTERSDataTable.
            Me.tableLETTERS = CType(Me.Table, LETTERSDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TabId() As Double
            Get
                ' Without a Try, a DBNull TabId reaches the caller as a bare InvalidCastException,
                ' not as the StrongTypingException the other getters raise.
                Return CType(Me(Me.tableLETTERS.TabIdColumn), Double)
            End Get
            Set(ByVal value As Double)
                ' Stored as a boxed Double and converted by the DataRow to the column's DataType.
                Me(Me.tableLETTERS.TabIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads FnameColumn as a String; IsFnameNull guards it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fname() As String
            Get
                Try
                    Return CType(Me(Me.tableLETTERS.FnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fname' in table 'LETTERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLETTERS.FnameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads Desc1Column as a String, with the usual rewrap on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Desc1() As String
            Get
                Try
                    Return CType(Me(Me.tableLETTERS.Desc1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc1' in table 'LETTERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLETTERS.Desc1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads Desc2Column as a String, with the usual rewrap on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Desc2() As String
            Get
                Try
                    Return CType(Me(Me.tableLETTERS.Desc2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc2' in table 'LETTERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableLETTERS.Desc2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' LetterTy is a Double. A stored Integer 3 reads back as 3.0, and DBNull throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LetterTy() As Double
            Get
                Try
                    Return CType(Me(Me.tableLETTERS.LetterTyColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LetterTy' in table 'LETTERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableLETTERS.LetterTyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns a Date. Test IsGenDateNull first, since Date has no value meaning missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GenDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableLETTERS.GenDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenDate' in table 'LETTERS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableLETTERS.GenDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guard for Fname.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFnameNull() As Boolean
            Return Me.IsNull(Me.tableLETTERS.FnameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFnameNull()
            Me(Me.tableLETTERS.FnameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Desc1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDesc1Null() As Boolean
            Return Me.IsNull(Me.tableLETTERS.Desc1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDesc1Null()
            Me(Me.tableLETTERS.Desc1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for Desc2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDesc2Null() As Boolean
            Return Me.IsNull(Me.tableLETTERS.Desc2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDesc2Null()
            Me(Me.tableLETTERS.Desc2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for LetterTy. It separates a missing value from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLetterTyNull() As Boolean
            Return Me.IsNull(Me.tableLETTERS.LetterTyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLetterTyNull()
            Me(Me.tableLETTERS.LetterTyColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGenDateNull() As Boolean
            Return Me.IsNull(Me.tableLETTERS.GenDateColumn)
        End Function

        ''' <summary>
        ''' The only way to empty GenDate, since the Date setter cannot take Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGenDateNull()
            Me(Me.tableLETTERS.GenDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class MYBOOKRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Attaches the row and then caches its table as MYBOOKDataTable for this row's accessors,
        ''' in the same order as the other row constructors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not a MYBOOKDataTable. Until this
            ' line runs, tableMYBOOK is Nothing.
            Me.tableMYBOOK = CType(Me.Table, MYBOOKDataTable)
        End Sub

    End Class
End Class
