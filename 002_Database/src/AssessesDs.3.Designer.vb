Option Strict Off
Option Explicit On

Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paiddetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsLumpsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsLumpsum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LumpsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLumpsum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessno13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessno13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessdate13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessdate13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property submitedby13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubmitedby13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedate13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property juridiction13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuridiction13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderno13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderno13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orderdt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purch13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurch13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpay13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpay13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcredit13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcredit13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettax13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettax13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxpaid13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxpaid13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stover13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStover13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptover13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtover13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTtover13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTtover13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTPay13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPay13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RetTyConvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetTyConv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConvMonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConvMon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GRPNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRPNM
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paiddetRow
            Get
                Return CType(Me.Rows(index),paiddetRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddpaiddetRow(ByVal row As paiddetRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
