' Gives typed access to the cells of rows in the part1 and part2 tables of the Assesses_masterDs
' DataSet. Each property reads or writes one cell through the DataRow indexer. It looks the cell
' up by the DataColumn object on the row's table reference (tablepart1 or tablepart2), not by name
' or position. Getters convert the stored object to Double or String and turn a failed conversion,
' such as a DBNull cell, into a StrongTypingException. Callers test IsXxxNull before reading and
' use SetXxxNull to clear a cell. part2Row fills its table reference in its constructor, before
' any property can run.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class part1Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' s8 is typed as a plain Double, so a missing value cannot be shown through this property;
        ''' it can only be detected with Iss8Null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s8() As Double
            Get
                ' The Try wraps only the conversion. For a null cell the indexer returns
                ' DBNull.Value without failing, so the failure surfaces at the cast.
                Try 
                    ' CType from Object to Double follows the Visual Basic conversion rules. A
                    ' stored 2.5 comes back as 2.5, while DBNull.Value cannot be converted and
                    ' raises InvalidCastException.
                    Return CType(Me(Me.tablepart1.s8Column),Double)
                Catch e As Global.System.InvalidCastException
                    ' Every InvalidCastException from the cast lands here, whatever its cause, and
                    ' the original is kept as the inner exception. Other exceptions from the
                    ' indexer are not caught and reach the caller unchanged, for example reading a
                    ' row that has been deleted.
                    Throw New Global.System.Data.StrongTypingException("The value for column 's8' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                ' The indexer setter stores the boxed Double and runs the table's column-change
                ' events and constraint checks. Writing to a row whose RowState is Unchanged moves
                ' it to Modified.
                Me(Me.tablepart1.s8Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' p8 follows the same read and write path as s8, but against p8Column. The two cells are
        ''' separate, so setting one leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p8() As Double
            Get
                Try 
                    ' Reading never alters the row. Only the setter below and Setp8Null change
                    ' what p8Column holds.
                    Return CType(Me(Me.tablepart1.p8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p8' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a value after Setp8Null replaces the DBNull, so Isp8Null returns False
                ' again from then on.
                Me(Me.tablepart1.p8Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' s9 repeats the s8 pattern against its own column. None of these accessors depends on how
        ''' the numbered columns relate to each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s9() As Double
            Get
                Try 
                    ' A null s9 cell makes this conversion fail, which the catch below reports as
                    ' a StrongTypingException naming s9.
                    Return CType(Me(Me.tablepart1.s9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's9' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                ' No range check is made here. Any Double, including negative values, NaN or
                ' infinity, is passed straight to the column, which then applies whatever
                ' constraints it carries.
                Me(Me.tablepart1.s9Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' p9 is read and written exactly like p8, with the same rule: check Isp9Null before
        ''' reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p9' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment goes through the row's indexer, so if the row is inside a
                ' BeginEdit block the new value stays proposed until EndEdit or CancelEdit.
                Me(Me.tablepart1.p9Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' s10 and the members that follow up to p12 differ only in the column they target. A new
        ''' column would need its own property, Is and Set helpers in the same shape.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s10() As Double
            Get
                Try 
                    ' Conversion happens on every read, and nothing is cached in the row object.
                    ' Two reads after an intervening write therefore see the new value.
                    Return CType(Me(Me.tablepart1.s10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's10' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s10Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' p10 reads and writes p10Column on the same table reference that the other part1
        ''' properties use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p10' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p10Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' s11 has the same null rule as the others: if Iss11Null returns True, reading s11 throws
        ''' rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's11' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s11Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' p11 follows the same get and set pattern. A failed read produces an exception message
        ''' naming column p11 in table part1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p11' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p11Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' s12 uses the same cast-and-rethrow pattern. The message text names the column, which is
        ''' the only way to tell which property failed from the exception alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's12' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' p12 behaves like the other p columns, with its own column object and null helpers
        ''' further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p12' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' s42 is handled identically to s8 through s12. Its number has no effect on how it is read
        ''' or written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s42() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s42Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's42' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s42Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' p42 pairs with s42 in naming only. Both getters and setters touch just their own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p42() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p42Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p42' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p42Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull with a DataColumn checks the cell's current value and returns True only for
        ''' DBNull. A stored 0 in a Double column, for instance, reports as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablepart1.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            ' Convert.DBNull is the same object as DBNull.Value, so storing it marks the cell
            ' null. If the column disallows nulls, the assignment raises NoNullAllowedException
            ' instead.
            Me(Me.tablepart1.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Callers reading p1id on a part1 row should test this first, because the typed getter
        ''' throws on a null cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp1idNull() As Boolean
            Return Me.IsNull(Me.tablepart1.p1idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp1idNull()
            ' Clearing p1id this way still counts as a change, so an Unchanged row becomes
            ' Modified just as with a normal assignment.
            Me(Me.tablepart1.p1idColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' fromdat and todat are tested and cleared independently. Nothing here keeps one null when
        ''' the other is, or the reverse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfromdatNull() As Boolean
            Return Me.IsNull(Me.tablepart1.fromdatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfromdatNull()
            ' After this call, any typed read of fromdat fails until a new value is assigned.
            Me(Me.tablepart1.fromdatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstodatNull() As Boolean
            ' Returns the null state of todat alone and ignores fromdat.
            Return Me.IsNull(Me.tablepart1.todatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettodatNull()
            Me(Me.tablepart1.todatColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Is and Set helpers from s1 onward follow one rule: call Iss1Null, and read s1 only
        ''' when it returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss1Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets1Null()
            ' Clearing s1 leaves p1 untouched. Each null helper affects exactly one column.
            Me(Me.tablepart1.s1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp1Null() As Boolean
            ' Returns True only when p1Column holds DBNull. It never throws for a null cell,
            ' unlike the typed getter.
            Return Me.IsNull(Me.tablepart1.p1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp1Null()
            Me(Me.tablepart1.p1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss2Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets2Null()
            ' Setting s2 to DBNull is the only way to store an absent value, because the s2
            ' property accepts only a Double.
            Me(Me.tablepart1.s2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp2Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp2Null()
            Me(Me.tablepart1.p2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss3Null() As Boolean
            ' s3 through s7 and p3 through p7 each get their own Is and Set pair in the same form
            ' as s1 and p1.
            Return Me.IsNull(Me.tablepart1.s3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets3Null()
            Me(Me.tablepart1.s3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp3Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp3Null()
            ' Storing DBNull goes through the indexer, so column-change events fire just as for an
            ' ordinary value.
            Me(Me.tablepart1.p3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss4Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets4Null()
            Me(Me.tablepart1.s4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp4Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp4Null()
            Me(Me.tablepart1.p4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss5Null() As Boolean
            ' Testing s5 never changes the row or its RowState.
            Return Me.IsNull(Me.tablepart1.s5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets5Null()
            Me(Me.tablepart1.s5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp5Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp5Null()
            Me(Me.tablepart1.p5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss6Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets6Null()
            Me(Me.tablepart1.s6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp6Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp6Null()
            ' Clearing p6 makes a later read of a p6 property raise StrongTypingException until a
            ' value is written again.
            Me(Me.tablepart1.p6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss7Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets7Null()
            Me(Me.tablepart1.s7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp7Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp7Null()
            Me(Me.tablepart1.p7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss8Null() As Boolean
            ' Iss8Null is the guard for the s8 getter above. Example: if it returns True, reading
            ' s8 throws, and if it returns False, s8 returns the stored number.
            Return Me.IsNull(Me.tablepart1.s8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets8Null()
            ' Writing DBNull to s8 is the reverse of the s8 setter. The two together let a caller
            ' move the cell between null and a number.
            Me(Me.tablepart1.s8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp8Null() As Boolean
            ' Isp8Null guards the p8 getter in the same way that Iss8Null guards s8.
            Return Me.IsNull(Me.tablepart1.p8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp8Null()
            Me(Me.tablepart1.p8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss9Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets9Null()
            ' After Sets9Null, Iss9Null returns True until s9 is assigned again.
            Me(Me.tablepart1.s9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp9Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp9Null()
            Me(Me.tablepart1.p9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss10Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets10Null()
            Me(Me.tablepart1.s10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp10Null() As Boolean
            ' Returns the null state of p10 from the same column object that the p10 property
            ' reads.
            Return Me.IsNull(Me.tablepart1.p10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp10Null()
            Me(Me.tablepart1.p10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss11Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets11Null()
            ' Clears s11 alone. Sibling columns keep their values.
            Me(Me.tablepart1.s11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp11Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp11Null()
            Me(Me.tablepart1.p11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss12Null() As Boolean
            ' Guards the s12 getter. Check this before reading s12 to avoid the conversion
            ' exception.
            Return Me.IsNull(Me.tablepart1.s12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets12Null()
            Me(Me.tablepart1.s12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp12Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp12Null()
            Me(Me.tablepart1.p12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss42Null() As Boolean
            ' Iss42Null guards s42 exactly as the lower-numbered checks guard their columns.
            Return Me.IsNull(Me.tablepart1.s42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets42Null()
            Me(Me.tablepart1.s42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp42Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp42Null()
            ' This is the last null helper for part1. Every typed Double property here has a
            ' matching Is and Set pair in this class.
            Me(Me.tablepart1.p42Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class part2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend, so only code in the same assembly can create these rows
        ''' directly. The DataRowBuilder argument is supplied by the DataTable's own row creation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table, which is why Me.Table can be
            ' read on the next line.
            MyBase.New(rb)
            ' Caches the owning table as part2DataTable so that each property reaches its column
            ' objects without another cast. If the row's table is not a part2DataTable, this cast
            ' throws and the row is never built.
            Me.tablepart2 = CType(Me.Table,part2DataTable)
        End Sub
        
        ''' <summary>
        ''' assessesid on part2 is text. The getter fails on DBNull just as the Double properties
        ''' do, rather than returning Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    ' CType from Object to String accepts a stored string as is, but cannot
                    ' convert DBNull.Value, so a null cell raises InvalidCastException here.
                    Return CType(Me(Me.tablepart2.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing passes a null reference to the indexer, not DBNull.Value. How
                ' the column treats that depends on its own settings.
                Me(Me.tablepart2.assessesidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' p1id on part2 follows the same string pattern as assessesid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p1id() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart2.p1idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1id' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.p1idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fromdat is stored and returned as a String, with no date parsing or format check. Any
        ''' text the caller writes is kept as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdat() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart2.fromdatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdat' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.fromdatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' todat is handled like fromdat. Neither property compares or validates the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property todat() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart2.todatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'todat' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.todatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' to1, tx1 and tot1 are three independent Double cells. None of their setters reads or
        ''' updates the others, so any total must be computed and stored by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to1() As Double
            Get
                Try 
                    ' As with part1, a DBNull in to1Column makes this conversion fail and surface
                    ' as a StrongTypingException naming to1.
                    Return CType(Me(Me.tablepart2.to1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to1' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tx1 is read and written like to1, against its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx1' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tx1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tot1 is a stored value, not a computed one. Setting to1 or tx1 leaves it as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot1() As Double
            Get
                Try 
                    ' Reading tot1 returns whatever was last stored, even if it no longer agrees
                    ' with to1 and tx1.
                    Return CType(Me(Me.tablepart2.tot1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot1' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tot1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' to2, tx2 and tot2 repeat the first group's pattern with their own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.to2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to2' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tx2 follows the same get and set rules as tx1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx2' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tx2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tot2 is stored independently, like tot1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tot2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot2' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tot2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The third group, to3, tx3 and tot3, keeps the same three-column layout.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.to3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to3' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tx3 follows the same cast-and-rethrow pattern as the other Double properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx3' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tx3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tot3 is stored independently and is not recalculated when to3 or tx3 change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tot3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot3' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tot3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' to4 starts the fourth group, handled exactly like the earlier ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.to4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to4' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tx4 reads and writes tx4Column only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx4' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tx4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tot4, like the other tot columns, holds whatever value was last assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tot4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tot4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tot4' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.tot4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' to5 is read and written like to1 through to4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.to5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to5' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart2.to5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tx5 is the last typed property in part2Row. Its getter throws StrongTypingException when
        ''' the cell is null, like every other getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tx5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart2.tx5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tx5' in table 'part2' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment stores the value and marks an Unchanged row as Modified, the same
                ' as every other setter in this class.
                Me(Me.tablepart2.tx5Column) = value
            End Set
        End Property
        
    End Class
    
End Class
