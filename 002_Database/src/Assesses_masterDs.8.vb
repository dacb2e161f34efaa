' Adds DBNull checks and clears to the Assesses_master row, and defines an Audit row with typed
' properties over its columns. Each Is...Null function asks the base DataRow whether one cell
' holds DBNull. The Set...Null sub with the same column name writes Convert.DBNull into that cell,
' so callers test with one and clear with the other. Both row classes reach their DataColumn
' objects through a typed table reference held on the row (tableAssesses_master, tableAudit); the
' AuditRow constructor fills its reference from the owning table before any property runs. Audit
' getters cast the stored Object to the property type and turn a failed cast into a
' StrongTypingException, so a null cell must be detected before it is read.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Assesses_masterRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value, so this write marks taluka as holding
        ''' no value. If talukaColumn has AllowDBNull set to False, the indexer refuses the write
        ''' with a NoNullAllowedException instead of storing it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettalukaNull()
            ' Indexing by the DataColumn object skips a lookup by name in the column collection.
            ' On an Unchanged row that already belongs to a table, the write moves RowState to
            ' Modified until AcceptChanges or RejectChanges runs.
            Me(Me.tableAssesses_master.talukaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the cell holds DBNull. A stored zero-length string is a value and
        ''' gives False, so code that treats blank text as missing needs its own check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.cityColumn)
        End Function
        
        ''' <summary>
        ''' Worked pair: after SetcityNull runs on a row, IscityNull on that row returns True
        ''' because both use cityColumn. Assigning any non-null value to that cell afterwards makes
        ''' it return False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcityNull()
            Me(Me.tableAssesses_master.cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull reads the row's default version: the proposed value while an edit opened by
        ''' BeginEdit is in progress, otherwise the current one. On a deleted row it throws
        ''' DeletedRowInaccessibleException instead of returning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdistrictNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.districtColumn)
        End Function
        
        ''' <summary>
        ''' Inside a BeginEdit block the DBNull goes into the proposed version and becomes current
        ''' only at EndEdit. CancelEdit brings back the earlier district value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdistrictNull()
            Me(Me.tableAssesses_master.districtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A typed read that casts pincode from Object fails when the cell is DBNull, so this test
        ''' belongs before such a read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspincodeNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.pincodeColumn)
        End Function
        
        ''' <summary>
        ''' Only pincode is cleared; the other cells of the row keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpincodeNull()
            Me(Me.tableAssesses_master.pincodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' These checks call the DataRow.IsNull overload that takes a DataColumn. That column must
        ''' belong to this row's table, or the base call throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstpnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.tpnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettpnoNull()
            Me(Me.tableAssesses_master.tpnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The answer comes from the row in memory only; nothing is read from the database here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.faxnoColumn)
        End Function
        
        ''' <summary>
        ''' The cleared faxno stays in memory until whatever saves this DataSet writes the Modified
        ''' row back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxnoNull()
            Me(Me.tableAssesses_master.faxnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailidNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.emailidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailidNull()
            Me(Me.tableAssesses_master.emailidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswebsiteNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.websiteColumn)
        End Function
        
        ''' <summary>
        ''' The write goes through the indexer even when the cell is already DBNull, so on an
        ''' Unchanged row it can still mark the row Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwebsiteNull()
            Me(Me.tableAssesses_master.websiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbnameNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.bnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbnameNull()
            Me(Me.tableAssesses_master.bnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspannoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.pannoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpannoNull()
            Me(Me.tableAssesses_master.pannoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A new row starts with each column's DefaultValue, so IsiecodeNull is True on a fresh row
        ''' only when that default is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiecodeNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.iecodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetiecodeNull()
            Me(Me.tableAssesses_master.iecodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsceregnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.ceregnoColumn)
        End Function
        
        ''' <summary>
        ''' Clearing ceregno does not touch eessvsno, enroll or regno; each column has its own pair
        ''' of members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetceregnoNull()
            Me(Me.tableAssesses_master.ceregnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseessvsnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.eessvsnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteessvsnoNull()
            Me(Me.tableAssesses_master.eessvsnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsenrollNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.enrollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetenrollNull()
            Me(Me.tableAssesses_master.enrollColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The same DBNull test as the other pairs, applied to regnoColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.regnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregnoNull()
            Me(Me.tableAssesses_master.regnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.statusColumn)
        End Function
        
        ''' <summary>
        ''' A column marked ReadOnly, or one computed from an Expression, rejects this write with an
        ''' exception instead of storing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tableAssesses_master.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetailpropNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.detailpropColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetailpropNull()
            Me(Me.tableAssesses_master.detailpropColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' tinno and tindate are checked separately; a row can have either one null without the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstinnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.tinnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettinnoNull()
            Me(Me.tableAssesses_master.tinnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfilenoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.filenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfilenoNull()
            Me(Me.tableAssesses_master.filenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tableAssesses_master.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscstnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.cstnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcstnoNull()
            Me(Me.tableAssesses_master.cstnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' cstdate is tested on its own; a null cstdate says nothing about cstno.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscstdateNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.cstdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcstdateNull()
            Me(Me.tableAssesses_master.cstdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' exemption and deferment each have their own test, and neither depends on the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexemptionNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.exemptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexemptionNull()
            Me(Me.tableAssesses_master.exemptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdefermentNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.defermentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdefermentNull()
            Me(Me.tableAssesses_master.defermentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' shd3 follows the same rule as every other check in this class: True for DBNull, False
        ''' for any stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshd3Null() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.shd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshd3Null()
            Me(Me.tableAssesses_master.shd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjurisNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.jurisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjurisNull()
            Me(Me.tableAssesses_master.jurisColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The column name addressj is used exactly as it stands in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressjNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.addressjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressjNull()
            Me(Me.tableAssesses_master.addressjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstateNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstateNull()
            Me(Me.tableAssesses_master.stateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istpno2Null() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.tpno2Column)
        End Function
        
        ''' <summary>
        ''' tpno and tpno2 are separate columns, so clearing tpno2 leaves tpno unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settpno2Null()
            Me(Me.tableAssesses_master.tpno2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmobileNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmobileNull()
            Me(Me.tableAssesses_master.mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstindateNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.tindateColumn)
        End Function
        
        ''' <summary>
        ''' Clearing tindate does not clear tinno; this class does not keep the two in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettindateNull()
            Me(Me.tableAssesses_master.tindateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslumpsumNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.lumpsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlumpsumNull()
            Me(Me.tableAssesses_master.lumpsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The checks for PermNo, ServTxNo and SSINo follow the same IsNull pattern as the
        ''' lower-case columns above; only the column objects differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPermNoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.PermNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPermNoNull()
            Me(Me.tableAssesses_master.PermNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServTxNoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.ServTxNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServTxNoNull()
            Me(Me.tableAssesses_master.ServTxNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSINoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.SSINoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSINoNull()
            Me(Me.tableAssesses_master.SSINoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' AuditorNm and MembNo are separate cells, and a null in one does not imply a null in the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuditorNmNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.AuditorNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuditorNmNull()
            Me(Me.tableAssesses_master.AuditorNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMembNoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.MembNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMembNoNull()
            Me(Me.tableAssesses_master.MembNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' RetTyConv and ConvMon are tested independently; nothing here requires both to be set or
        ''' both to be null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetTyConvNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.RetTyConvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetTyConvNull()
            Me(Me.tableAssesses_master.RetTyConvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConvMonNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.ConvMonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConvMonNull()
            Me(Me.tableAssesses_master.ConvMonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRPNMNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.GRPNMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRPNMNull()
            Me(Me.tableAssesses_master.GRPNMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMunicNoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.MunicNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMunicNoNull()
            Me(Me.tableAssesses_master.MunicNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdtAplNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.AdtAplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdtAplNull()
            Me(Me.tableAssesses_master.AdtAplColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the last null check of the row; like the others, it only reads the in-memory
        ''' cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseFileAplNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.eFileAplColumn)
        End Function
        
        ''' <summary>
        ''' After this call IseFileAplNull returns True for the row, unless the indexer rejected the
        ''' DBNull under AllowDBNull set to False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteFileAplNull()
            Me(Me.tableAssesses_master.eFileAplColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AuditRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend keeps construction inside the assembly, and the DataRowBuilder argument can only
        ''' come from a DataTable, so Audit rows are obtained through their table. The
        ''' DebuggerNonUserCode attribute tells the debugger to step over this member and the others
        ''' like it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it binds the row to its table; Me.Table
            ' has its value only after that.
            MyBase.New(rb)
            ' Caching the typed table gives each property direct access to its column objects. The
            ' CType throws InvalidCastException if the owning table is not an AuditDataTable.
            Me.tableAudit = CType(Me.Table,AuditDataTable)
        End Sub
        
        ''' <summary>
        ''' Getter example: a cell holding 7 returns 7. A DBNull cell makes the cast fail, and the
        ''' caller receives a StrongTypingException instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                ' Only InvalidCastException is caught. Any other exception raised while reading
                ' the cell, such as DeletedRowInaccessibleException on a deleted row, passes
                ' through unchanged.
                Try 
                    Return CType(Me(Me.tableAudit.IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException and keeps the cast error as
                    ' InnerException, so callers can catch either the specific type or
                    ' DataException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                ' An Integer cannot carry DBNull, so this setter always stores a number. The
                ' indexer raises the table's ColumnChanging and ColumnChanged events around the
                ' store.
                Me(Me.tableAudit.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converting a DBNull cell to String throws InvalidCastException, so a missing RefNo
        ''' surfaces as StrongTypingException, never as Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.RefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefNo' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.RefNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as Id: a stored 3 comes back as 3, and a DBNull cell throws through the
        ''' Catch below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SrNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAudit.SrNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SrNo' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.SrNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Desc is read and written like any other String column of Audit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.DescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: a cell holding 1250.75 is returned as that Double. Amt1 to Amt4 are four
        ''' independent cells, and nothing here sums or compares them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amt1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAudit.Amt1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt1' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.Amt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amt2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAudit.Amt2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt2' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.Amt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amt3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAudit.Amt3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt3' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.Amt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amt4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAudit.Amt4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt4' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.Amt4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Txt1, Txt2 and Txt3 are separate String cells; each getter fails only on its own DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Txt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.Txt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Txt1' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.Txt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Txt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.Txt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Txt2' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.Txt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Txt3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.Txt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Txt3' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.Txt3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so the getter never returns Nothing; a DBNull cell gives
        ''' StrongTypingException instead of a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dt1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAudit.Dt1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dt1' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter cannot be null, so this setter always stores a Date.
                Me(Me.tableAudit.Dt1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bon, Con, Enb and Flg work alike: each casts its cell to String, and a DBNull cell
        ''' throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bon() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.BonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bon' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.BonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Con() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.ConColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Con' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.ConColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enb() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.EnbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enb' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.EnbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flg() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.FlgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flg' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.FlgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TxtNum is stored and returned as String; this property does no numeric parsing or range
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TxtNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.TxtNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TxtNum' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.TxtNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HeadFlg follows the same String cast and DBNull rule as Flg. The two are separate cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HeadFlg() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.HeadFlgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeadFlg' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.HeadFlgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RefA and RefB are plain String cells; this class links neither of them to RefNo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.RefAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefA' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAudit.RefAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefB() As String
            Get
                Try 
                    Return CType(Me(Me.tableAudit.RefBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefB' in table 'Audit' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row in a table, the table raises ColumnChanging before the new RefB value
                ' is stored and ColumnChanged after.
                Me(Me.tableAudit.RefBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
