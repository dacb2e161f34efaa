' Gives typed read and write access to the cells of three tables in the MastersDs data set:
' AdtNotes, ADTRDET and ASSESSEE. Each row class keeps a reference to its owning typed table and
' reaches every cell through that table's column objects, so nothing is stored in the row wrapper
' itself and every read and write goes through the DataRow indexer. Getters cast the boxed cell
' value to the property type. When a cell holds DBNull, the cast raises InvalidCastException, and
' most getters rewrap it as a StrongTypingException that names the column and the table. Callers
' that may meet empty cells should test the matching Is...Null function before reading. The
' Set...Null subs store DBNull, which is how these rows clear a cell whose property type cannot
' carry a null.
Option Strict Off
Option Explicit On

Partial Public Class MastersDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AdtNotesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads the cell through tableAdtNotes, the row's typed table, and unboxes it to Double. A
        ''' cell holding 7 comes back as 7.0. A DBNull cell makes CType throw InvalidCastException,
        ''' which the Catch below turns into a StrongTypingException so the caller learns which
        ''' column of which table was empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TabId() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAdtNotes.TabIdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The original cast failure is passed as the inner exception, so a handler can
                    ' still inspect the underlying InvalidCastException after catching the
                    ' StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TabId' in table 'AdtNotes' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer lets the table check the value against the column's
                ' type and constraints. It also records the change, so a row that was Unchanged
                ' becomes Modified and shows up in GetChanges or a later adapter update.
                Me(Me.tableAdtNotes.TabIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same pattern as TabId. Because the property is Double, a whole number stored
        ''' here is read back as a Double, so a comparison such as EntTy = 2 compares 2.0 with a
        ''' widened 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntTy() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAdtNotes.EntTyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntTy' in table 'AdtNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdtNotes.EntTyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AssId is Double in this row but Integer in ASSESSEERow further down. Code that matches
        ''' one against the other has to convert between the two types: a note value of 15.0 equals
        ''' an ASSESSEE value of 15 only after conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssId() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAdtNotes.AssIdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssId' in table 'AdtNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdtNotes.AssIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a String column, a DBNull cell still fails the cast and is reported as a
        ''' StrongTypingException. It is not returned as Nothing or as an empty string, so display
        ''' code should check IsFlNameNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdtNotes.FlNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlName' in table 'AdtNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdtNotes.FlNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is kept as a String, so whatever text is written, leading zeros included, is
        ''' read back unchanged. No trimming or formatting happens on either read or write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolicyNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdtNotes.PolicyNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolicyNo' in table 'AdtNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdtNotes.PolicyNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Desc1 works like the other String getters: it returns the stored text as is and throws
        ''' StrongTypingException only when the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdtNotes.Desc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc1' in table 'AdtNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdtNotes.Desc1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull checks the column for DBNull without casting, so it never throws for an empty
        ''' cell. The safe read pattern is: If Not row.IsTabIdNull() Then id = row.TabId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTabIdNull() As Boolean
            Return Me.IsNull(Me.tableAdtNotes.TabIdColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Storing it is how this Double column is emptied, since
        ''' the TabId setter accepts only a Double. The write fails if the column does not allow
        ''' nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTabIdNull()
            Me(Me.tableAdtNotes.TabIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the EntTy cell holds DBNull. A stored 0 counts as a value, so 0.0
        ''' and empty stay distinct.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntTyNull() As Boolean
            Return Me.IsNull(Me.tableAdtNotes.EntTyColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsEntTyNull returns True and the EntTy getter throws, until a number is
        ''' written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntTyNull()
            Me(Me.tableAdtNotes.EntTyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading AssId. A DBNull cell has no Double to return, so the getter
        ''' would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssIdNull() As Boolean
            Return Me.IsNull(Me.tableAdtNotes.AssIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssIdNull()
            Me(Me.tableAdtNotes.AssIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A cell holding an empty string is not null. This returns False for an empty string and
        ''' True only when the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlNameNull() As Boolean
            Return Me.IsNull(Me.tableAdtNotes.FlNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlNameNull()
            Me(Me.tableAdtNotes.FlNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolicyNoNull() As Boolean
            Return Me.IsNull(Me.tableAdtNotes.PolicyNoColumn)
        End Function
        
        ''' <summary>
        ''' Clearing with DBNull is not the same as setting PolicyNo to an empty string. After this
        ''' call IsPolicyNoNull returns True and the PolicyNo getter throws, whereas an empty string
        ''' reads back normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolicyNoNull()
            Me(Me.tableAdtNotes.PolicyNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc1Null() As Boolean
            Return Me.IsNull(Me.tableAdtNotes.Desc1Column)
        End Function
        
        ''' <summary>
        ''' This is an ordinary cell write, so clearing a cell on an Unchanged row marks the row
        ''' Modified, just as a setter call would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc1Null()
            Me(Me.tableAdtNotes.Desc1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ADTRDETRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table as its typed class. It is set once in the constructor, and every
        ''' property and null helper below reaches its column object through it rather than looking
        ''' columns up by name.
        ''' </summary>
        Private tableADTRDET As ADTRDETDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so outside code cannot create rows directly; rows come from a
        ''' DataRowBuilder supplied by the table. The base constructor attaches the row to its table
        ''' first, which is why Me.Table can be cast on the next line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the builder to come from an ADTRDETDataTable. A row built for any
            ' other table type would make CType throw here, and no property of the row could then
            ' work.
            Me.tableADTRDET = CType(Me.Table,ADTRDETDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other properties of this class, TABID has no Try/Catch, and the class offers
        ''' no IsTABIDNull or SetTABIDNull. Reading a DBNull cell therefore raises the raw
        ''' InvalidCastException rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TABID() As Double
            Get
                Return CType(Me(Me.tableADTRDET.TABIDColumn),Double)
            End Get
            Set
                Me(Me.tableADTRDET.TABIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored text unchanged and throws StrongTypingException only when the cell is
        ''' DBNull. Check IsNAMENull before reading if the cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ADD1 and ADD2 are separate columns, and each can be DBNull on its own. Code that joins
        ''' them should check IsADD1Null and IsADD2Null separately instead of assuming both are
        ''' filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.ADD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADD1' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.ADD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADD2() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.ADD2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADD2' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.ADD2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AREA follows the same String pattern. An empty string reads back as an empty string;
        ''' only DBNull makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.AREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AREA' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.AREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.CITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CITY' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.CITYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PIN is held as a Double, so leading zeros are lost: writing 0123 stores 123, and reading
        ''' gives 123.0. Padding it back for display is up to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.PINColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIN' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.PINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike PIN, this column is kept as a String, so separators, spaces and leading zeros
        ''' survive a write and a read unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPH() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.OPHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPH' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.OPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RPH() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.RPHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RPH' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.RPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAX' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.FAXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MOBILE is a String like OPH, RPH and FAX. Each of these columns can be DBNull on its own
        ''' and has its own Is...Null check further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOBILE() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.MOBILEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOBILE' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.MOBILEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and returned as text, so values with letters or leading zeros are kept exactly as
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MEMBNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.MEMBNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMBNO' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.MEMBNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.VNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VNAME' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.VNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VCAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.VCAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VCAP' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.VCAPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the H1 cell as a String. A DBNull cell throws StrongTypingException naming H1 and
        ''' ADTRDET.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property H1() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.H1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H1' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.H1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.F1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.F1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HdFt is read and written as a plain String, with no parsing. Any structure inside the
        ''' text is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HdFt() As String
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.HdFtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HdFt' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.HdFtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as a Double with no rounding: a stored 12.5 comes back as 12.5. A DBNull cell
        ''' throws StrongTypingException, so check IsLPadMrgnNull before using the value in
        ''' arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LPadMrgn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableADTRDET.LPadMrgnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LPadMrgn' in table 'ADTRDET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADTRDET.LPadMrgnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks only for DBNull, so a NAME cell holding an empty string returns False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableADTRDET.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADD1Null() As Boolean
            Return Me.IsNull(Me.tableADTRDET.ADD1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADD1Null()
            Me(Me.tableADTRDET.ADD1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADD2Null() As Boolean
            Return Me.IsNull(Me.tableADTRDET.ADD2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADD2Null()
            Me(Me.tableADTRDET.ADD2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAREANull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.AREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAREANull()
            Me(Me.tableADTRDET.AREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCITYNull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.CITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCITYNull()
            Me(Me.tableADTRDET.CITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading PIN. A Double getter has no value to return for an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPINNull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.PINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPINNull()
            ' Clearing the cell with DBNull is the only way to leave PIN empty through this row.
            ' Writing 0 instead stores the number 0, and IsPINNull then returns False.
            Me(Me.tableADTRDET.PINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPHNull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.OPHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPHNull()
            Me(Me.tableADTRDET.OPHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRPHNull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.RPHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRPHNull()
            Me(Me.tableADTRDET.RPHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tableADTRDET.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOBILENull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.MOBILEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOBILENull()
            Me(Me.tableADTRDET.MOBILEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers tell an empty MEMBNO cell apart from one holding an empty string, which the
        ''' getter would return without error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMEMBNONull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.MEMBNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMEMBNONull()
            Me(Me.tableADTRDET.MEMBNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVNAMENull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.VNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVNAMENull()
            Me(Me.tableADTRDET.VNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVCAPNull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.VCAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVCAPNull()
            Me(Me.tableADTRDET.VCAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsH1Null() As Boolean
            Return Me.IsNull(Me.tableADTRDET.H1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetH1Null()
            Me(Me.tableADTRDET.H1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1Null() As Boolean
            Return Me.IsNull(Me.tableADTRDET.F1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1Null()
            Me(Me.tableADTRDET.F1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHdFtNull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.HdFtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHdFtNull()
            Me(Me.tableADTRDET.HdFtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading LPadMrgn. A DBNull cell would make the getter throw instead of
        ''' returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLPadMrgnNull() As Boolean
            Return Me.IsNull(Me.tableADTRDET.LPadMrgnColumn)
        End Function
        
        ''' <summary>
        ''' Empties LPadMrgn by storing DBNull. A later read then throws until a number is written
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLPadMrgnNull()
            Me(Me.tableADTRDET.LPadMrgnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ASSESSEERow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning ASSESSEEDataTable, set in the constructor. Every accessor
        ''' below uses it to reach its column.
        ''' </summary>
        Private tableASSESSEE As ASSESSEEDataTable
        
        ''' <summary>
        ''' Rows are built only through a DataRowBuilder from their table. The base constructor must
        ''' run first so that Me.Table is set before the cast on the next line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableASSESSEE = CType(Me.Table,ASSESSEEDataTable)
        End Sub
        
        ''' <summary>
        ''' TabId is Integer here, where the AdtNotes and ADTRDET TabId columns use Double. The
        ''' getter unboxes the cell with CType, and a DBNull cell is reported as a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TabId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableASSESSEE.TabIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TabId' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSESSEE.TabIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AssId is Integer in this table. Matching it against the Double AssId of AdtNotesRow
        ''' needs a conversion, for example CInt(note.AssId) = row.AssId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableASSESSEE.AssIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssId' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSESSEE.AssIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern as the other tables' NAME property, but the error message names
        ''' ASSESSEE, so the table involved can be told apart when the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSESSEE.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSESSEE.NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a String with no format check here. Any text the column accepts is kept and
        ''' returned exactly as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSESSEE.PANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAN' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSESSEE.PANColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TIN behaves like PAN: it is plain text with no validation on write, and it throws
        ''' StrongTypingException only on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSESSEE.TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIN' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSESSEE.TINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' STATUS is returned as the raw stored text. Any meaning of its values is decided by the
        ''' code that reads it, not by this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSESSEE.STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUS' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSESSEE.STATUSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FILENO is kept as a String, so leading zeros and any separators in the stored value are
        ''' preserved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FILENO() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSESSEE.FILENOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FILENO' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSESSEE.FILENOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RADD1 reads and writes through tableASSESSEE like the other accessors, so it depends on
        ''' the constructor having cast the owning table. A DBNull cell throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RADD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSESSEE.RADD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RADD1' in table 'ASSESSEE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSESSEE.RADD1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
