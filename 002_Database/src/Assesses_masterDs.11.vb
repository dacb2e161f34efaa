' Strongly typed access to the cells of two tables in the Assesses_masterDs data set: the rest of
' F202_1Row and the start of F203Row. Each property reads or writes one cell. It uses the row
' indexer with a column object taken from the row's own typed table, so storage, validation and
' change tracking stay in DataRow, and the property only adds a fixed .NET type. Getters convert
' the stored object with CType. When the cell holds DBNull, that conversion raises
' InvalidCastException, which the getter turns into a StrongTypingException naming the column and
' table. The paired IsXNull and SetXNull methods test for DBNull and store it, so a caller reading
' a cell that may be empty should call IsXNull before the property.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class F202_1Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Double view of the resoldperc cell. An empty cell does not read as zero: the conversion
        ''' of DBNull fails and the getter throws. A row cleared with SetresoldpercNull must
        ''' therefore be checked with IsresoldpercNull before this property is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resoldperc() As Double
            Get
                Try 
                    ' CType on an Object does a runtime conversion. A stored 12.5 comes back as
                    ' 12.5, while DBNull has no conversion to Double and raises the
                    ' InvalidCastException caught below.
                    Return CType(Me(Me.tableF202_1.resoldpercColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException becomes the inner exception, so a handler
                    ' catching StrongTypingException can still see the failed conversion. The
                    ' message names DBNull whatever value was actually stored.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resoldperc' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer runs the table's column validation and raises
                ' ColumnChanging and ColumnChanged. On an Unchanged row it also moves RowState to
                ' Modified, which is what a data adapter's Update looks at when choosing the
                ' command for this row.
                Me(Me.tableF202_1.resoldpercColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double parameter cannot carry null, so passing Nothing from Visual Basic stores 0.0
        ''' rather than an empty cell. SetexemptsaleNull is the only typed way to clear this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exemptsale() As Double
            Get
                Try 
                    ' Example: after row.exemptsale = 1500 this returns 1500.0; after
                    ' SetexemptsaleNull it throws StrongTypingException instead.
                    Return CType(Me(Me.tableF202_1.exemptsaleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exemptsale' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.exemptsaleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EditMode is a String, yet an empty cell still throws here rather than returning Nothing
        ''' or "". The String conversion of DBNull fails in the same way the numeric ones do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditMode() As String
            Get
                Try 
                    ' On a row that has been deleted, the indexer read fails before the conversion
                    ' is reached, so the catch below does not apply to that case.
                    Return CType(Me(Me.tableF202_1.EditModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditMode' in table 'F202_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF202_1.EditModeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull reads the row's default version, so a value assigned inside BeginEdit
        ''' already counts before EndEdit. The column passed in comes from the row's own table,
        ''' which keeps IsNull from rejecting it as foreign.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.assessesidColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value, so storing it marks the cell empty.
        ''' If the column has AllowDBNull set to False, the table rejects the assignment with
        ''' NoNullAllowedException and the cell keeps its old value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableF202_1.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull. An empty string stored in ret202id is a value, so this
        ''' reports False for "" and the getter returns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isret202idNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.ret202idColumn)
        End Function
        
        ''' <summary>
        ''' After this call Isret202idNull stays True until another value is assigned. RejectChanges
        ''' on the row would bring back the last accepted value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setret202idNull()
            Me(Me.tableF202_1.ret202idColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Zero is not null: a month cell holding 0 makes this return False. Only a cell set to
        ''' DBNull, or never filled in a column with no default, returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmonthNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.monthColumn)
        End Function
        
        ''' <summary>
        ''' Clearing month goes through the same indexer as a normal write, so column-change
        ''' handlers on the table see DBNull as the proposed value and can refuse it by throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmonthNull()
            Me(Me.tableF202_1.monthColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' When several numeric cells of one row are read together, each needs its own check. One
        ''' empty cell makes its getter throw, so a combined read fails instead of treating that
        ''' cell as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.totColumn)
        End Function
        
        ''' <summary>
        ''' Inside BeginEdit this change is held as the proposed value, and constraint checks on it
        ''' wait until EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotNull()
            Me(Me.tableF202_1.totColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresoldvalNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.resoldvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresoldvalNull()
            Me(Me.tableF202_1.resoldvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every IsXNull here, this checks only for DBNull and does no range test. A negative
        ''' or very large number stored in resoldtax reports False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresoldtaxNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.resoldtaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresoldtaxNull()
            Me(Me.tableF202_1.resoldtaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' manuperc has the same empty-cell rule as resoldperc: a cleared cell must be detected
        ''' here, because the typed getter has no fallback value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmanupercNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.manupercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmanupercNull()
            Me(Me.tableF202_1.manupercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmanuvalNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.manuvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmanuvalNull()
            Me(Me.tableF202_1.manuvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmanutaxNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.manutaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmanutaxNull()
            Me(Me.tableF202_1.manutaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the totval cell on its own. Nothing in this row class keeps a total in step with
        ''' the cells it might be made from, so an empty totval and filled parts can exist together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotvalNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.totvalColumn)
        End Function
        
        ''' <summary>
        ''' Clearing totval changes no other column of the row. Any related cells keep their current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotvalNull()
            Me(Me.tableF202_1.totvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstottaxNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.tottaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettottaxNull()
            Me(Me.tableF202_1.tottaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspturnNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.pturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpturnNull()
            Me(Me.tableF202_1.pturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspexemptNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.pexemptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpexemptNull()
            Me(Me.tableF202_1.pexemptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspfromregNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.pfromregColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpfromregNull()
            Me(Me.tableF202_1.pfromregColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspfromunregNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.pfromunregColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpfromunregNull()
            Me(Me.tableF202_1.pfromunregColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch1Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.purch1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch1Null()
            Me(Me.tableF202_1.purch1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns False for a stored 0 as well as for any other number. Only DBNull counts as
        ''' missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isamt1Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.amt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setamt1Null()
            Me(Me.tableF202_1.amt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch4Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.purch4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch4Null()
            Me(Me.tableF202_1.purch4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isamt4Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.amt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setamt4Null()
            Me(Me.tableF202_1.amt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch12Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.purch12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch12Null()
            Me(Me.tableF202_1.purch12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isamt12Null() As Boolean
            Return Me.IsNull(Me.tableF202_1.amt12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setamt12Null()
            Me(Me.tableF202_1.amt12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspercentothNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.percentothColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpercentothNull()
            Me(Me.tableF202_1.percentothColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspurchothNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.purchothColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpurchothNull()
            Me(Me.tableF202_1.purchothColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamtothNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.amtothColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamtothNull()
            Me(Me.tableF202_1.amtothColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the other IsXNull methods, this takes no version argument, so it reports the
        ''' default version and cannot see whether the value accepted before the last change was
        ''' null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotpurchNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.totpurchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotpurchNull()
            Me(Me.tableF202_1.totpurchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslumpsumtNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.lumpsumtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlumpsumtNull()
            Me(Me.tableF202_1.lumpsumtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxonpurchNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.taxonpurchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxonpurchNull()
            Me(Me.tableF202_1.taxonpurchColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For interest and penalty, as for every column, the typed getter offers no default. A
        ''' caller wanting 0 for an empty cell must branch on this test itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinterestNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.interestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinterestNull()
            Me(Me.tableF202_1.interestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspenaltyNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.penaltyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpenaltyNull()
            Me(Me.tableF202_1.penaltyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tableF202_1.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks only for DBNull. Whatever type the dateofpay column holds, this does not look at
        ''' whether a stored value is a sensible date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdateofpayNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.dateofpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdateofpayNull()
            Me(Me.tableF202_1.dateofpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A chalno cell holding an empty string is not null here, so callers that treat blank and
        ''' missing alike must test for both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschalnoNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.chalnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchalnoNull()
            Me(Me.tableF202_1.chalnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbankNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.bankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbankNull()
            Me(Me.tableF202_1.bankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstottoprevyrNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.stottoprevyrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstottoprevyrNull()
            Me(Me.tableF202_1.stottoprevyrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstottoperiodNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.stottoperiodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstottoperiodNull()
            Me(Me.tableF202_1.stottoperiodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptottoprevyrNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.ptottoprevyrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptottoprevyrNull()
            Me(Me.tableF202_1.ptottoprevyrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptottoperiodNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.ptottoperiodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptottoperiodNull()
            Me(Me.tableF202_1.ptottoperiodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstoretailinvoiceNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.toretailinvoiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettoretailinvoiceNull()
            Me(Me.tableF202_1.toretailinvoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspermissionnoNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.permissionnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpermissionnoNull()
            Me(Me.tableF202_1.permissionnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' retfrmno and rettono are tested separately. Clearing one leaves the other as it was, so
        ''' a row can hold one end of the pair without the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsretfrmnoNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.retfrmnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetretfrmnoNull()
            Me(Me.tableF202_1.retfrmnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrettonoNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.rettonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrettonoNull()
            Me(Me.tableF202_1.rettonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' fdate and tdate have independent null flags. This class does not check that both are
        ''' present, or how they compare.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfdateNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.fdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfdateNull()
            Me(Me.tableF202_1.fdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdateNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.tdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdateNull()
            Me(Me.tableF202_1.tdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschalamtNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.chalamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchalamtNull()
            Me(Me.tableF202_1.chalamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with the resoldperc property above. Call this first, since the getter throws
        ''' StrongTypingException on an empty cell rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresoldpercNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.resoldpercColumn)
        End Function
        
        ''' <summary>
        ''' The only typed way to empty resoldperc, because the property's Double setter cannot
        ''' receive null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresoldpercNull()
            Me(Me.tableF202_1.resoldpercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexemptsaleNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.exemptsaleColumn)
        End Function
        
        ''' <summary>
        ''' Once exemptsale is cleared, IsexemptsaleNull returns True and the exemptsale getter
        ''' throws until a number is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexemptsaleNull()
            Me(Me.tableF202_1.exemptsaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' EditMode is a String, but an empty cell is still reported only through this method. The
        ''' getter does not turn DBNull into Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditModeNull() As Boolean
            Return Me.IsNull(Me.tableF202_1.EditModeColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into EditMode. Assigning "" through the property would leave IsEditModeNull
        ''' returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditModeNull()
            Me(Me.tableF202_1.EditModeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class F203Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend access means rows can be built only inside this assembly, from the DataRowBuilder
        ''' the table passes in when it creates a row. The constructor then caches the owning table
        ''' as F203DataTable, and every property below uses that cached reference to find its
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table, so Me.Table is set by the time
            ' the next line reads it.
            MyBase.New(rb)
            ' If the builder came from a table that is not an F203DataTable, this cast throws and
            ' no row is built. Any F203Row that does exist can therefore reach the typed column
            ' fields.
            Me.tableF203 = CType(Me.Table,F203DataTable)
        End Sub
        
        ''' <summary>
        ''' The assessesid cell of an F203 row, exposed as String. An empty cell throws
        ''' StrongTypingException rather than returning Nothing, so test IsassessesidNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored as given; no trimming or format check happens here. " 1" and
                ' "1" are kept as different values.
                Me(Me.tableF203.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ret203id() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.ret203idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ret203id' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.ret203idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' month is exposed as Integer. A stored boxed 4 reads back as 4, while DBNull fails the
        ''' conversion and is rethrown with the column named.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property month() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableF203.monthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'month' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                ' No range check happens here: 0 or 13 reaches the table unless a column or table
                ' rule there rejects it.
                Me(Me.tableF203.monthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' elegissuedby, elegcertno and elegdate are three independent string cells. Setting one
        ''' neither fills nor checks the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property elegissuedby() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.elegissuedbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elegissuedby' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.elegissuedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property elegcertno() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.elegcertnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elegcertno' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.elegcertnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' elegdate is held as text, so neither getter nor setter parses or validates a date.
        ''' Comparing two such values compares strings: "10/01" sorts before "9/01".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property elegdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.elegdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elegdate' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.elegdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' certissuedby, certno and certdate follow the same independent string pattern as the eleg
        ''' cells above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property certissuedby() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.certissuedbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'certissuedby' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.certissuedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property certno() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.certnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'certno' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.certnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' certdate is also plain text. A value such as "not set" is stored and returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property certdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.certdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'certdate' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.certdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' relevantno is kept as a String, so leading zeros in a value such as "007" are preserved
        ''' rather than dropped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property relevantno() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.relevantnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relevantno' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.relevantnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' grtdfper and grtdtper are both text. Nothing here checks that one comes before the
        ''' other, or that either is filled when the other is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grtdfper() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.grtdfperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grtdfper' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.grtdfperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grtdtper() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.grtdtperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grtdtper' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.grtdtperColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' exempamt is a Double. Writing Nothing stores 0.0, and an empty cell makes the getter
        ''' throw rather than read as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exempamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.exempamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exempamt' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.exempamtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' addexempamt is a separate cell from exempamt. The row keeps the two independent and
        ''' works out no sum of them, so a sum of 250 and 100 is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addexempamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableF203.addexempamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addexempamt' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.addexempamtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' exempcertno is a String cell with the same DBNull rule as the other text properties:
        ''' check for null before reading, since the getter throws on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exempcertno() As String
            Get
                Try 
                    Return CType(Me(Me.tableF203.exempcertnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exempcertno' in table 'F203' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF203.exempcertnoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
