' Defines a typed table with one wide record per row: a string key, long runs of Double amount
' columns in parallel groups, six string fields and four trailing values, 75 columns in all.
' InitClass creates the columns and caches each in a field, and InitVars re-reads those fields by
' name from Columns, so the fields are only valid after one of the two has run. Rows come from
' NewRowFromBuilder, so every row is a ret212Row; the overridden On* handlers then pass each
' standard row event on as a typed event. GetTypedTableSchema describes the table to an XML schema
' set.
Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ret212DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Raised from OnRowChanged once the base handler has run, with the row cast to ret212Row
        ''' and the DataRowAction passed through unchanged.
        ''' </summary>
        Public Event ret212RowChanged As ret212RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base handler, while the row's values can still be
        ''' read.
        ''' </summary>
        Public Event ret212RowDeleting As ret212RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base handler. By then the row is marked deleted, so
        ''' reading its current values from a handler throws.
        ''' </summary>
        Public Event ret212RowDeleted As ret212RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addret212Row(ByVal row As ret212Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. Values are placed by position, so the parameter order
        ''' must match the column order that InitClass creates. For example, ret212id is the 71st
        ''' argument and lands at index 70, the same index its column gets. Every Double parameter
        ''' is a value type, so this overload cannot leave a numeric column as DBNull. A caller who
        ''' means "no value" gets 0 stored instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addret212Row( _
                    ByVal Assessesid As String,  _
                    ByVal avimot1a As Double,  _
                    ByVal hispd1a As Double,  _
                    ByVal othermot1a As Double,  _
                    ByVal avimot1b As Double,  _
                    ByVal hispd1b As Double,  _
                    ByVal othermot1b As Double,  _
                    ByVal avimot1c As Double,  _
                    ByVal hispd1c As Double,  _
                    ByVal othermot1c As Double,  _
                    ByVal avimot1d As Double,  _
                    ByVal hispd1d As Double,  _
                    ByVal othermot1d As Double,  _
                    ByVal avimot1e As Double,  _
                    ByVal hispd1e As Double,  _
                    ByVal othermot1e As Double,  _
                    ByVal avimottot1 As Double,  _
                    ByVal hispdtot1 As Double,  _
                    ByVal othermottot1 As Double,  _
                    ByVal avimot2a As Double,  _
                    ByVal hispd2a As Double,  _
                    ByVal othermot2a As Double,  _
                    ByVal avimot2b As Double,  _
                    ByVal hispd2b As Double,  _
                    ByVal othermot2b As Double,  _
                    ByVal avimot2c As Double,  _
                    ByVal hispd2c As Double,  _
                    ByVal othermot2c As Double,  _
                    ByVal avimot2d As Double,  _
                    ByVal hispd2d As Double,  _
                    ByVal othermot2d As Double,  _
                    ByVal avimot2e As Double,  _
                    ByVal hispd2e As Double,  _
                    ByVal othermot2e As Double,  _
                    ByVal avimottot2 As Double,  _
                    ByVal hispdtot2 As Double,  _
                    ByVal othermottot2 As Double,  _
                    ByVal hispdqnty As Double,  _
                    ByVal hispdval As Double,  _
                    ByVal vaporqnty As Double,  _
                    ByVal vaporval As Double,  _
                    ByVal avimotqnty As Double,  _
                    ByVal avimotval As Double,  _
                    ByVal othermotqnty As Double,  _
                    ByVal othermotval As Double,  _
                    ByVal totsale As Double,  _
                    ByVal dedqnty As Double,  _
                    ByVal total As Double,  _
                    ByVal blnc As Double,  _
                    ByVal tottx As Double,  _
                    ByVal tottxpay As Double,  _
                    ByVal hspdqty As Double,  _
                    ByVal hspdrate As Double,  _
                    ByVal hspdtx As Double,  _
                    ByVal vapqty As Double,  _
                    ByVal vaprate As Double,  _
                    ByVal vaptx As Double,  _
                    ByVal avmotqty As Double,  _
                    ByVal avmotrate As Double,  _
                    ByVal avmottx As Double,  _
                    ByVal othmotqty As Double,  _
                    ByVal othmotrate As Double,  _
                    ByVal othmottx As Double,  _
                    ByVal amttax As Double,  _
                    ByVal totaltax As Double,  _
                    ByVal amttaxpaid As Double,  _
                    ByVal chalno As String,  _
                    ByVal chaldate As String,  _
                    ByVal fdate As String,  _
                    ByVal tdate As String,  _
                    ByVal ret212id As String,  _
                    ByVal val1 As Double,  _
                    ByVal val2 As Double,  _
                    ByVal val3 As Double,  _
                    ByVal val4 As Double) As ret212Row
            ' NewRow goes through NewRowFromBuilder, so this cast holds. The row stays detached,
            ' with no events raised, until Rows.Add.
            Dim rowret212Row As ret212Row = CType(Me.NewRow,ret212Row)
            ' The array order is the whole mapping from argument to column. Swapping two Double
            ' entries would silently store each value in the other's column, because nothing
            ' checks names here.
            Dim columnValuesArray() As Object = New Object() {Assessesid, avimot1a, hispd1a, othermot1a, avimot1b, hispd1b, othermot1b, avimot1c, hispd1c, othermot1c, avimot1d, hispd1d, othermot1d, avimot1e, hispd1e, othermot1e, avimottot1, hispdtot1, othermottot1, avimot2a, hispd2a, othermot2a, avimot2b, hispd2b, othermot2b, avimot2c, hispd2c, othermot2c, avimot2d, hispd2d, othermot2d, avimot2e, hispd2e, othermot2e, avimottot2, hispdtot2, othermottot2, hispdqnty, hispdval, vaporqnty, vaporval, avimotqnty, avimotval, othermotqnty, othermotval, totsale, dedqnty, total, blnc, tottx, tottxpay, hspdqty, hspdrate, hspdtx, vapqty, vaprate, vaptx, avmotqty, avmotrate, avmottx, othmotqty, othmotrate, othmottx, amttax, totaltax, amttaxpaid, chalno, chaldate, fdate, tdate, ret212id, val1, val2, val3, val4}
            ' Setting ItemArray converts and checks each value against its column type and
            ' MaxLength. If any value fails, this throws before the row is added, so the table is
            ' left unchanged.
            rowret212Row.ItemArray = columnValuesArray
            ' This is where ret212RowChanging and ret212RowChanged fire, with the Add action,
            ' through the overridden handlers below.
            Me.Rows.Add(rowret212Row)
            Return rowret212Row
        End Function
        
        ''' <summary>
        ''' Lets a For Each loop run over the table directly, yielding the same DataRow objects as
        ''' Rows. Rows still includes rows marked deleted until changes are accepted, and reading
        ''' values from those rows throws. Loop bodies may need to check RowState first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but no data, and it makes the new table through
        ''' CreateInstance, which is why the cast to ret212DataTable succeeds. InitVars then points
        ''' the clone's cached column fields at the clone's own Columns entries. Without it, typed
        ''' access on the clone would use fields that are not bound to its columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ret212DataTable = CType(MyBase.Clone,ret212DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a fresh table of this exact type, such as in
        ''' Clone. This keeps copies typed rather than plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ret212DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAssessesid = MyBase.Columns("Assessesid")
            Me.columnavimot1a = MyBase.Columns("avimot1a")
            Me.columnhispd1a = MyBase.Columns("hispd1a")
            Me.columnothermot1a = MyBase.Columns("othermot1a")
            Me.columnavimot1b = MyBase.Columns("avimot1b")
            Me.columnhispd1b = MyBase.Columns("hispd1b")
            Me.columnothermot1b = MyBase.Columns("othermot1b")
            Me.columnavimot1c = MyBase.Columns("avimot1c")
            Me.columnhispd1c = MyBase.Columns("hispd1c")
            Me.columnothermot1c = MyBase.Columns("othermot1c")
            Me.columnavimot1d = MyBase.Columns("avimot1d")
            Me.columnhispd1d = MyBase.Columns("hispd1d")
            Me.columnothermot1d = MyBase.Columns("othermot1d")
            Me.columnavimot1e = MyBase.Columns("avimot1e")
            Me.columnhispd1e = MyBase.Columns("hispd1e")
            Me.columnothermot1e = MyBase.Columns("othermot1e")
            Me.columnavimottot1 = MyBase.Columns("avimottot1")
            Me.columnhispdtot1 = MyBase.Columns("hispdtot1")
            Me.columnothermottot1 = MyBase.Columns("othermottot1")
            Me.columnavimot2a = MyBase.Columns("avimot2a")
            Me.columnhispd2a = MyBase.Columns("hispd2a")
            Me.columnothermot2a = MyBase.Columns("othermot2a")
            Me.columnavimot2b = MyBase.Columns("avimot2b")
            Me.columnhispd2b = MyBase.Columns("hispd2b")
            Me.columnothermot2b = MyBase.Columns("othermot2b")
            Me.columnavimot2c = MyBase.Columns("avimot2c")
            Me.columnhispd2c = MyBase.Columns("hispd2c")
            Me.columnothermot2c = MyBase.Columns("othermot2c")
            Me.columnavimot2d = MyBase.Columns("avimot2d")
            Me.columnhispd2d = MyBase.Columns("hispd2d")
            Me.columnothermot2d = MyBase.Columns("othermot2d")
            Me.columnavimot2e = MyBase.Columns("avimot2e")
            Me.columnhispd2e = MyBase.Columns("hispd2e")
            Me.columnothermot2e = MyBase.Columns("othermot2e")
            Me.columnavimottot2 = MyBase.Columns("avimottot2")
            Me.columnhispdtot2 = MyBase.Columns("hispdtot2")
            Me.columnothermottot2 = MyBase.Columns("othermottot2")
            Me.columnhispdqnty = MyBase.Columns("hispdqnty")
            Me.columnhispdval = MyBase.Columns("hispdval")
            Me.columnvaporqnty = MyBase.Columns("vaporqnty")
            Me.columnvaporval = MyBase.Columns("vaporval")
            Me.columnavimotqnty = MyBase.Columns("avimotqnty")
            Me.columnavimotval = MyBase.Columns("avimotval")
            Me.columnothermotqnty = MyBase.Columns("othermotqnty")
            Me.columnothermotval = MyBase.Columns("othermotval")
            Me.columntotsale = MyBase.Columns("totsale")
            Me.columndedqnty = MyBase.Columns("dedqnty")
            Me.columntotal = MyBase.Columns("total")
            Me.columnblnc = MyBase.Columns("blnc")
            Me.columntottx = MyBase.Columns("tottx")
            Me.columntottxpay = MyBase.Columns("tottxpay")
            Me.columnhspdqty = MyBase.Columns("hspdqty")
            Me.columnhspdrate = MyBase.Columns("hspdrate")
            Me.columnhspdtx = MyBase.Columns("hspdtx")
            Me.columnvapqty = MyBase.Columns("vapqty")
            Me.columnvaprate = MyBase.Columns("vaprate")
            Me.columnvaptx = MyBase.Columns("vaptx")
            Me.columnavmotqty = MyBase.Columns("avmotqty")
            Me.columnavmotrate = MyBase.Columns("avmotrate")
            Me.columnavmottx = MyBase.Columns("avmottx")
            Me.columnothmotqty = MyBase.Columns("othmotqty")
            Me.columnothmotrate = MyBase.Columns("othmotrate")
            Me.columnothmottx = MyBase.Columns("othmottx")
            Me.columnamttax = MyBase.Columns("amttax")
            Me.columntotaltax = MyBase.Columns("totaltax")
            Me.columnamttaxpaid = MyBase.Columns("amttaxpaid")
            Me.columnchalno = MyBase.Columns("chalno")
            Me.columnchaldate = MyBase.Columns("chaldate")
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columntdate = MyBase.Columns("tdate")
            Me.columnret212id = MyBase.Columns("ret212id")
            Me.columnval1 = MyBase.Columns("val1")
            Me.columnval2 = MyBase.Columns("val2")
            Me.columnval3 = MyBase.Columns("val3")
            Me.columnval4 = MyBase.Columns("val4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Assessesid is created first and sits at index 0, matching the first argument of
            ' Addret212Row.
            Me.columnAssessesid = New Global.System.Data.DataColumn("Assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssessesid)
            ' The first group runs a to e in threes of avimot, hispd and othermot, indices 1 to
            ' 15. Three totals for the group follow at 16 to 18. The second group repeats this
            ' pattern at 19 to 33, with its totals at 34 to 36.
            Me.columnavimot1a = New Global.System.Data.DataColumn("avimot1a", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimot1a)
            Me.columnhispd1a = New Global.System.Data.DataColumn("hispd1a", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispd1a)
            Me.columnothermot1a = New Global.System.Data.DataColumn("othermot1a", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermot1a)
            Me.columnavimot1b = New Global.System.Data.DataColumn("avimot1b", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimot1b)
            Me.columnhispd1b = New Global.System.Data.DataColumn("hispd1b", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispd1b)
            Me.columnothermot1b = New Global.System.Data.DataColumn("othermot1b", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermot1b)
            Me.columnavimot1c = New Global.System.Data.DataColumn("avimot1c", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimot1c)
            Me.columnhispd1c = New Global.System.Data.DataColumn("hispd1c", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispd1c)
            Me.columnothermot1c = New Global.System.Data.DataColumn("othermot1c", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermot1c)
            Me.columnavimot1d = New Global.System.Data.DataColumn("avimot1d", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimot1d)
            Me.columnhispd1d = New Global.System.Data.DataColumn("hispd1d", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispd1d)
            Me.columnothermot1d = New Global.System.Data.DataColumn("othermot1d", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermot1d)
            Me.columnavimot1e = New Global.System.Data.DataColumn("avimot1e", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimot1e)
            Me.columnhispd1e = New Global.System.Data.DataColumn("hispd1e", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispd1e)
            Me.columnothermot1e = New Global.System.Data.DataColumn("othermot1e", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermot1e)
            Me.columnavimottot1 = New Global.System.Data.DataColumn("avimottot1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimottot1)
            Me.columnhispdtot1 = New Global.System.Data.DataColumn("hispdtot1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispdtot1)
            Me.columnothermottot1 = New Global.System.Data.DataColumn("othermottot1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermottot1)
            Me.columnavimot2a = New Global.System.Data.DataColumn("avimot2a", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimot2a)
            Me.columnhispd2a = New Global.System.Data.DataColumn("hispd2a", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispd2a)
            Me.columnothermot2a = New Global.System.Data.DataColumn("othermot2a", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermot2a)
            Me.columnavimot2b = New Global.System.Data.DataColumn("avimot2b", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimot2b)
            Me.columnhispd2b = New Global.System.Data.DataColumn("hispd2b", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispd2b)
            Me.columnothermot2b = New Global.System.Data.DataColumn("othermot2b", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermot2b)
            Me.columnavimot2c = New Global.System.Data.DataColumn("avimot2c", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimot2c)
            Me.columnhispd2c = New Global.System.Data.DataColumn("hispd2c", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispd2c)
            Me.columnothermot2c = New Global.System.Data.DataColumn("othermot2c", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermot2c)
            Me.columnavimot2d = New Global.System.Data.DataColumn("avimot2d", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimot2d)
            Me.columnhispd2d = New Global.System.Data.DataColumn("hispd2d", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispd2d)
            Me.columnothermot2d = New Global.System.Data.DataColumn("othermot2d", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermot2d)
            Me.columnavimot2e = New Global.System.Data.DataColumn("avimot2e", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimot2e)
            Me.columnhispd2e = New Global.System.Data.DataColumn("hispd2e", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispd2e)
            Me.columnothermot2e = New Global.System.Data.DataColumn("othermot2e", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermot2e)
            Me.columnavimottot2 = New Global.System.Data.DataColumn("avimottot2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimottot2)
            Me.columnhispdtot2 = New Global.System.Data.DataColumn("hispdtot2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispdtot2)
            Me.columnothermottot2 = New Global.System.Data.DataColumn("othermottot2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermottot2)
            ' From here on, the quantity, value, rate and tax columns are single Double columns at
            ' indices 37 to 65, in the order given to Addret212Row.
            Me.columnhispdqnty = New Global.System.Data.DataColumn("hispdqnty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispdqnty)
            Me.columnhispdval = New Global.System.Data.DataColumn("hispdval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhispdval)
            Me.columnvaporqnty = New Global.System.Data.DataColumn("vaporqnty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaporqnty)
            Me.columnvaporval = New Global.System.Data.DataColumn("vaporval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaporval)
            Me.columnavimotqnty = New Global.System.Data.DataColumn("avimotqnty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimotqnty)
            Me.columnavimotval = New Global.System.Data.DataColumn("avimotval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavimotval)
            Me.columnothermotqnty = New Global.System.Data.DataColumn("othermotqnty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermotqnty)
            Me.columnothermotval = New Global.System.Data.DataColumn("othermotval", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothermotval)
            Me.columntotsale = New Global.System.Data.DataColumn("totsale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotsale)
            Me.columndedqnty = New Global.System.Data.DataColumn("dedqnty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndedqnty)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columnblnc = New Global.System.Data.DataColumn("blnc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblnc)
            Me.columntottx = New Global.System.Data.DataColumn("tottx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntottx)
            Me.columntottxpay = New Global.System.Data.DataColumn("tottxpay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntottxpay)
            Me.columnhspdqty = New Global.System.Data.DataColumn("hspdqty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhspdqty)
            Me.columnhspdrate = New Global.System.Data.DataColumn("hspdrate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhspdrate)
            Me.columnhspdtx = New Global.System.Data.DataColumn("hspdtx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhspdtx)
            Me.columnvapqty = New Global.System.Data.DataColumn("vapqty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvapqty)
            Me.columnvaprate = New Global.System.Data.DataColumn("vaprate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaprate)
            Me.columnvaptx = New Global.System.Data.DataColumn("vaptx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaptx)
            Me.columnavmotqty = New Global.System.Data.DataColumn("avmotqty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavmotqty)
            Me.columnavmotrate = New Global.System.Data.DataColumn("avmotrate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavmotrate)
            Me.columnavmottx = New Global.System.Data.DataColumn("avmottx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavmottx)
            Me.columnothmotqty = New Global.System.Data.DataColumn("othmotqty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothmotqty)
            Me.columnothmotrate = New Global.System.Data.DataColumn("othmotrate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothmotrate)
            Me.columnothmottx = New Global.System.Data.DataColumn("othmottx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothmottx)
            Me.columnamttax = New Global.System.Data.DataColumn("amttax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamttax)
            Me.columntotaltax = New Global.System.Data.DataColumn("totaltax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotaltax)
            Me.columnamttaxpaid = New Global.System.Data.DataColumn("amttaxpaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamttaxpaid)
            ' chalno, chaldate, fdate and tdate (indices 66 to 69) are plain strings. The table
            ' does no date parsing or checking on them, so any text is accepted and kept as given.
            Me.columnchalno = New Global.System.Data.DataColumn("chalno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchalno)
            Me.columnchaldate = New Global.System.Data.DataColumn("chaldate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchaldate)
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columntdate = New Global.System.Data.DataColumn("tdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdate)
            ' ret212id is a second String column at index 70. No key or uniqueness rule is placed
            ' on it or on Assessesid here, so duplicate values are accepted.
            Me.columnret212id = New Global.System.Data.DataColumn("ret212id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnret212id)
            ' val1 to val4 are the last four columns, indices 71 to 74, matching the last four
            ' arguments of Addret212Row.
            Me.columnval1 = New Global.System.Data.DataColumn("val1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval1)
            Me.columnval2 = New Global.System.Data.DataColumn("val2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval2)
            Me.columnval3 = New Global.System.Data.DataColumn("val3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval3)
            Me.columnval4 = New Global.System.Data.DataColumn("val4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval4)
            ' Sets the same maximum length on each of the six String columns after they exist.
            ' Assigning a longer string to any of them throws at assignment time, including
            ' through ItemArray in Addret212Row.
            Me.columnAssessesid.MaxLength = 536870910
            Me.columnchalno.MaxLength = 536870910
            Me.columnchaldate.MaxLength = 536870910
            Me.columnfdate.MaxLength = 536870910
            Me.columntdate.MaxLength = 536870910
            Me.columnret212id.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newret212Row() As ret212Row
            Return CType(Me.NewRow,ret212Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ret212Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ret212Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ret212RowChanged(Me, New ret212RowChangeEvent(CType(e.Row,ret212Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ret212RowChanging(Me, New ret212RowChangeEvent(CType(e.Row,ret212Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ret212RowDeleted(Me, New ret212RowChangeEvent(CType(e.Row,ret212Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ret212RowDeleting(Me, New ret212RowChangeEvent(CType(e.Row,ret212Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeret212Row(ByVal row As ret212Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset is created only to read its schema and namespace; it holds no data and
            ' is not returned.
            Dim ds As Assesses_masterDs = New Assesses_masterDs()
            ' The dataset's full schema, covering all of its tables and not just this one, goes
            ' into the caller's schema set.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs set to Decimal.MaxValue means zero or more elements from
            ' the XML Schema namespace, with no upper bound.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only where a matching declaration is known
            ' and skips them otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1, so exactly one diffgram element is expected after
            ' the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to whatever Namespace the new dataset reports, so it follows any change to the
            ' dataset's namespace with no edit here.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Must stay equal to the class name; a renamed class would otherwise be described
            ' under its old name.
            attribute2.FixedValue = "ret212DataTable"
            type.Attributes.Add(attribute2)
            ' The sequence becomes the type's content only after both wildcards are in it, and
            ' their order sets the order expected in instance documents.
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
