' Defines part of a typed dataset's row classes, exposing each column of the manager, nature,
' otherinfo and Owner tables as a strongly typed property with a matching pair of null helpers.
' Every row caches a reference to its typed table, then reads and writes through that table's
' column objects rather than column names or indexes. Each property getter casts the stored Object
' with the VB runtime conversions that Option Strict Off allows, and turns a failed cast into a
' StrongTypingException naming the table and column. Callers are expected to check the Is...Null
' helper before reading a nullable column, and to use the Set...Null helper to clear one.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class managerRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Checks the current value of the desig column through the table's column object, so it
        ''' keeps working if the column's position in the table changes; it returns True for DBNull,
        ''' not for an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdesigNull() As Boolean
            Return Me.IsNull(Me.tablemanager.desigColumn)
        End Function
        
        ''' <summary>
        ''' Clears desig by storing DBNull rather than Nothing, the value IsdesigNull tests for; if
        ''' the column is configured to disallow nulls, the DataRow raises NoNullAllowedException
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdesigNull()
            Me(Me.tablemanager.desigColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The leading underscore is needed because Date is a Visual Basic keyword; the column
        ''' itself is still the one exposed as dateColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablemanager.dateColumn)
        End Function
        
        ''' <summary>
        ''' After this call Is_dateNull returns True until a new value is assigned; reading the
        ''' typed date property in between would fail the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tablemanager.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is...Null check in this class follows the same pattern: a call to DataRow.IsNull
        ''' with the typed column, which reports True only for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadd1Null() As Boolean
            Return Me.IsNull(Me.tablemanager.add1Column)
        End Function
        
        ''' <summary>
        ''' Clearing add1 does not touch add2; the two columns are independent and each has its own
        ''' pair of null helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadd1Null()
            Me(Me.tablemanager.add1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadd2Null() As Boolean
            Return Me.IsNull(Me.tablemanager.add2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadd2Null()
            Me(Me.tablemanager.add2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this before reading brch through its typed property, because a DBNull value there
        ''' throws instead of returning a default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbrchNull() As Boolean
            Return Me.IsNull(Me.tablemanager.brchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbrchNull()
            Me(Me.tablemanager.brchColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests nomnm for DBNull; a zero-length string stored in the column counts as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomnmNull() As Boolean
            Return Me.IsNull(Me.tablemanager.nomnmColumn)
        End Function
        
        ''' <summary>
        ''' Like the other setters, this writes into the row's current or proposed version,
        ''' depending on whether an edit is open, so DataRow.RejectChanges or CancelEdit can restore
        ''' the previous value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomnmNull()
            Me(Me.tablemanager.nomnmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomstNull() As Boolean
            Return Me.IsNull(Me.tablemanager.nomstColumn)
        End Function
        
        ''' <summary>
        ''' Clears nomst only; the related nomnm column keeps whatever it holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomstNull()
            Me(Me.tablemanager.nomstColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards reads of cstfld; the check does not look at the column's data type, only whether
        ''' the stored value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscstfldNull() As Boolean
            Return Me.IsNull(Me.tablemanager.cstfldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcstfldNull()
            Me(Me.tablemanager.cstfldColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when id holds DBNull, for example on a new row whose id has not been
        ''' assigned and has no default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablemanager.idColumn)
        End Function
        
        ''' <summary>
        ''' If id takes part in a primary key or unique constraint, clearing it may be refused by
        ''' the table's constraint checks when the row is part of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tablemanager.idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class natureRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of the owning table, cached once in the constructor so every property can
        ''' reach its column objects without recasting Me.Table.
        ''' </summary>
        Private tablenature As natureDataTable
        
        ''' <summary>
        ''' Friend scope means only code in the same assembly, in practice the typed table's row
        ''' factory, builds these rows; the DataRowBuilder ties the new row to its table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast must come after MyBase.New, because the base constructor is what sets
            ' Me.Table from the builder; if the row is ever built for a table of another type, the
            ' cast throws here.
            Me.tablenature = CType(Me.Table,natureDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes assessesid as a String; a DBNull value cannot convert, so the getter
        ''' throws rather than returning Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                ' The Try block exists only to replace the bare cast failure with an exception
                ' that names the table and column, keeping the original exception as the inner
                ' one.
                Try 
                    Return CType(Me(Me.tablenature.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message assumes DBNull, but any InvalidCastException from the conversion
                    ' is caught and reported the same way.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the DataRow indexer lets the table convert the value to the
                ' column's type and raise its change events.
                Me(Me.tablenature.assessesidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the column as an Integer; for example a stored 7 comes back as 7, but DBNull
        ''' throws instead of giving 0, so check Isno1Null first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no1() As Integer
            Get
                Try 
                    ' With Option Strict Off, CType on an Object uses the VB runtime conversion,
                    ' so a stored numeric value of another type is converted where it fits.
                    Return CType(Me(Me.tablenature.no1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no1' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer setter cannot express null; use Setno1Null to clear the column.
                Me(Me.tablenature.no1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' no2 to no14 repeat the pattern of no1, each bound to its own column object in the nature
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenature.no2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no2' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenature.no2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no3() As Integer
            Get
                Try 
                    ' Worked case: if no3 holds 12 this returns 12; after Setno3Null the same line
                    ' fails and the catch below raises StrongTypingException.
                    Return CType(Me(Me.tablenature.no3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no3' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenature.no3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenature.no4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no4' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing no4 only changes that column; the numbered columns are independent and
                ' nothing here keeps them in sequence or sums them.
                Me(Me.tablenature.no4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenature.no5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no5' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenature.no5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no6() As Integer
            Get
                Try 
                    ' A DBNull in no6 reaches the catch block as InvalidCastException from the VB
                    ' conversion.
                    Return CType(Me(Me.tablenature.no6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no6' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenature.no6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenature.no7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no7' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenature.no7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no8() As Integer
            Get
                Try 
                    ' The same Integer cast applies to no8; values out of the Integer range could
                    ' not be returned even if the column stored them.
                    Return CType(Me(Me.tablenature.no8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no8' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenature.no8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenature.no9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no9' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenature.no9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no10() As Integer
            Get
                Try 
                    ' no10 is read through the cached tablenature reference, the same as the other
                    ' numbered columns.
                    Return CType(Me(Me.tablenature.no10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no10' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenature.no10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenature.no11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no11' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenature.no11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no12() As Integer
            Get
                Try 
                    ' Check Isno12Null before reading, as with every numbered column.
                    Return CType(Me(Me.tablenature.no12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no12' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenature.no12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablenature.no13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no13' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablenature.no13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property no14() As Integer
            Get
                Try 
                    ' no14 is the last of the fourteen numbered Integer columns this row exposes.
                    Return CType(Me(Me.tablenature.no14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no14' in table 'nature' is DBNull.", e)
                End Try
            End Get
            Set
                ' As with the other numbered setters, there is no range check here; any limits
                ' come from the column or table constraints.
                Me(Me.tablenature.no14Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guards the assessesid getter; True means the getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablenature.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            ' Convert.DBNull is the same object as DBNull.Value, the marker DataRow.IsNull looks
            ' for.
            Me(Me.tablenature.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each numbered column has its own Is...Null helper; a null in no1 says nothing about no2
        ''' to no14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno1Null() As Boolean
            Return Me.IsNull(Me.tablenature.no1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno1Null()
            ' Worked case: after this call Isno1Null returns True, and assigning no1 = 5 makes it
            ' return False again.
            Me(Me.tablenature.no1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno2Null() As Boolean
            Return Me.IsNull(Me.tablenature.no2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno2Null()
            Me(Me.tablenature.no2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno3Null() As Boolean
            Return Me.IsNull(Me.tablenature.no3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno3Null()
            Me(Me.tablenature.no3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno4Null() As Boolean
            Return Me.IsNull(Me.tablenature.no4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno4Null()
            Me(Me.tablenature.no4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno5Null() As Boolean
            Return Me.IsNull(Me.tablenature.no5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno5Null()
            Me(Me.tablenature.no5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno6Null() As Boolean
            ' Tests only no6; a row can mix null and non-null numbered columns.
            Return Me.IsNull(Me.tablenature.no6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno6Null()
            Me(Me.tablenature.no6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno7Null() As Boolean
            Return Me.IsNull(Me.tablenature.no7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno7Null()
            Me(Me.tablenature.no7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno8Null() As Boolean
            Return Me.IsNull(Me.tablenature.no8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno8Null()
            Me(Me.tablenature.no8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno9Null() As Boolean
            Return Me.IsNull(Me.tablenature.no9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno9Null()
            Me(Me.tablenature.no9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno10Null() As Boolean
            Return Me.IsNull(Me.tablenature.no10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno10Null()
            ' Clearing no10 may raise NoNullAllowedException if the column disallows nulls.
            Me(Me.tablenature.no10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno11Null() As Boolean
            Return Me.IsNull(Me.tablenature.no11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno11Null()
            Me(Me.tablenature.no11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno12Null() As Boolean
            Return Me.IsNull(Me.tablenature.no12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno12Null()
            Me(Me.tablenature.no12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno13Null() As Boolean
            Return Me.IsNull(Me.tablenature.no13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno13Null()
            Me(Me.tablenature.no13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno14Null() As Boolean
            ' Reports whether no14 holds DBNull; this is the last of the nature null checks.
            Return Me.IsNull(Me.tablenature.no14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno14Null()
            ' Clears the last numbered column.
            Me(Me.tablenature.no14Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class otherinfoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the otherinfo table, filled once by the constructor and used by every
        ''' member below.
        ''' </summary>
        Private tableotherinfo As otherinfoDataTable
        
        ''' <summary>
        ''' Created only by the table's row factory inside the assembly, like the nature row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Depends on the base constructor having set Me.Table from the builder first.
            Me.tableotherinfo = CType(Me.Table,otherinfoDataTable)
        End Sub
        
        ''' <summary>
        ''' Every otherinfo column is exposed as a String, so each getter fails on DBNull in the
        ''' same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableotherinfo.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'otherinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableotherinfo.assessesidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' occat is read as text; no validation of its contents happens here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property occat() As String
            Get
                Try 
                    Return CType(Me(Me.tableotherinfo.occatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'occat' in table 'otherinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableotherinfo.occatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pername() As String
            Get
                Try 
                    ' A DBNull pername is reported through StrongTypingException; check
                    ' IspernameNull before reading.
                    Return CType(Me(Me.tableotherinfo.pernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pername' in table 'otherinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableotherinfo.pernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regno() As String
            Get
                Try 
                    Return CType(Me(Me.tableotherinfo.regnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regno' in table 'otherinfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored as given; any length or format limits come from the column
                ' or table constraints, not from this setter.
                Me(Me.tableotherinfo.regnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Named with an underscore because Date is a Visual Basic keyword, and typed as String, so
        ''' the value comes back as text, not as a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tableotherinfo.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The error message uses the plain column name date, not the property name.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'otherinfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' Whatever string is assigned is stored as is; this setter does no date parsing.
                Me(Me.tableotherinfo.dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property verify() As String
            Get
                Try 
                    ' verify is a String column and its contents are not interpreted here.
                    Return CType(Me(Me.tableotherinfo.verifyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'verify' in table 'otherinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableotherinfo.verifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Try 
                    ' A DBNull status produces StrongTypingException, not an empty string.
                    Return CType(Me(Me.tableotherinfo.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'otherinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableotherinfo.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property details() As String
            Get
                Try 
                    ' details follows the same String pattern as the other otherinfo columns.
                    Return CType(Me(Me.tableotherinfo.detailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'details' in table 'otherinfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableotherinfo.detailsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guards reads of assessesid in the otherinfo table; independent of the same-named column
        ''' in nature.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableotherinfo.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableotherinfo.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoccatNull() As Boolean
            Return Me.IsNull(Me.tableotherinfo.occatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoccatNull()
            Me(Me.tableotherinfo.occatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspernameNull() As Boolean
            Return Me.IsNull(Me.tableotherinfo.pernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpernameNull()
            Me(Me.tableotherinfo.pernameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregnoNull() As Boolean
            Return Me.IsNull(Me.tableotherinfo.regnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregnoNull()
            Me(Me.tableotherinfo.regnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with the _date property, using the same underscore naming.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tableotherinfo.dateColumn)
        End Function
        
        ''' <summary>
        ''' After this call Is_dateNull returns True and the _date getter throws until a new string
        ''' is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tableotherinfo.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsverifyNull() As Boolean
            Return Me.IsNull(Me.tableotherinfo.verifyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetverifyNull()
            Me(Me.tableotherinfo.verifyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            ' Tests status for DBNull only; an empty string counts as a value.
            Return Me.IsNull(Me.tableotherinfo.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tableotherinfo.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetailsNull() As Boolean
            Return Me.IsNull(Me.tableotherinfo.detailsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetailsNull()
            ' Clears details, the last otherinfo column.
            Me(Me.tableotherinfo.detailsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OwnerRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor called by the Owner table's row factory; the cached tableOwner field
        ''' is assigned here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Must run after MyBase.New so that Me.Table already refers to the Owner table.
            Me.tableOwner = CType(Me.Table,OwnerDataTable)
        End Sub
        
        ''' <summary>
        ''' ownerid is exposed as a Double; a DBNull value throws instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ownerid() As Double
            Get
                Try 
                    ' The VB conversion turns the stored Object into a Double; a failed conversion
                    ' lands in the catch and is reported as a DBNull error.
                    Return CType(Me(Me.tableOwner.owneridColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ownerid' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                ' The table converts the Double to the column's type on assignment.
                Me(Me.tableOwner.owneridColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern as assessesid in the other tables, but bound to the Owner table's
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.assessesidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' oname is read as text through the cached Owner table reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oname() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.onameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oname' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOwner.onameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ofname is a String column, read and written like oname.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ofname() As String
            Get
                Try 
                    Return CType(Me(Me.tableOwner.ofnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ofname' in table 'Owner' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigns the given string to ofname through the DataRow indexer.
                Me(Me.tableOwner.ofnameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
