Option Strict Off
Option Explicit On

Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paiddetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby3Null()
            Me(Me.tablepaiddet.submitedby3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate3Null()
            Me(Me.tablepaiddet.duedate3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction3Null()
            Me(Me.tablepaiddet.juridiction3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno3Null()
            Me(Me.tablepaiddet.orderno3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt3Null()
            Me(Me.tablepaiddet.orderdt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch3Null()
            Me(Me.tablepaiddet.purch3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales3Null()
            Me(Me.tablepaiddet.sales3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay3Null()
            Me(Me.tablepaiddet.taxpay3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit3Null()
            Me(Me.tablepaiddet.taxcredit3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax3Null()
            Me(Me.tablepaiddet.nettax3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid3Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid3Null()
            Me(Me.tablepaiddet.taxpaid3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessno4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno4Null()
            Me(Me.tablepaiddet.assessno4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate4Null()
            Me(Me.tablepaiddet.assessdate4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby4Null()
            Me(Me.tablepaiddet.submitedby4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate4Null()
            Me(Me.tablepaiddet.duedate4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction4Null()
            Me(Me.tablepaiddet.juridiction4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno4Null()
            Me(Me.tablepaiddet.orderno4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt4Null()
            Me(Me.tablepaiddet.orderdt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch4Null()
            Me(Me.tablepaiddet.purch4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales4Null()
            Me(Me.tablepaiddet.sales4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay4Null()
            Me(Me.tablepaiddet.taxpay4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit4Null()
            Me(Me.tablepaiddet.taxcredit4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax4Null()
            Me(Me.tablepaiddet.nettax4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid4Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid4Null()
            Me(Me.tablepaiddet.taxpaid4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessno5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno5Null()
            Me(Me.tablepaiddet.assessno5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate5Null()
            Me(Me.tablepaiddet.assessdate5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby5Null()
            Me(Me.tablepaiddet.submitedby5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate5Null()
            Me(Me.tablepaiddet.duedate5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction5Null()
            Me(Me.tablepaiddet.juridiction5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno5Null()
            Me(Me.tablepaiddet.orderno5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt5Null()
            Me(Me.tablepaiddet.orderdt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch5Null()
            Me(Me.tablepaiddet.purch5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales5Null()
            Me(Me.tablepaiddet.sales5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay5Null()
            Me(Me.tablepaiddet.taxpay5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit5Null()
            Me(Me.tablepaiddet.taxcredit5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax5Null()
            Me(Me.tablepaiddet.nettax5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid5Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid5Null()
            Me(Me.tablepaiddet.taxpaid5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessno6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno6Null()
            Me(Me.tablepaiddet.assessno6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate6Null()
            Me(Me.tablepaiddet.assessdate6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby6Null()
            Me(Me.tablepaiddet.submitedby6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate6Null()
            Me(Me.tablepaiddet.duedate6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction6Null()
            Me(Me.tablepaiddet.juridiction6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno6Null()
            Me(Me.tablepaiddet.orderno6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt6Null()
            Me(Me.tablepaiddet.orderdt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch6Null()
            Me(Me.tablepaiddet.purch6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales6Null()
            Me(Me.tablepaiddet.sales6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay6Null()
            Me(Me.tablepaiddet.taxpay6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit6Null()
            Me(Me.tablepaiddet.taxcredit6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax6Null()
            Me(Me.tablepaiddet.nettax6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid6Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid6Null()
            Me(Me.tablepaiddet.taxpaid6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessno7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno7Null()
            Me(Me.tablepaiddet.assessno7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate7Null()
            Me(Me.tablepaiddet.assessdate7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby7Null()
            Me(Me.tablepaiddet.submitedby7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate7Null()
            Me(Me.tablepaiddet.duedate7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction7Null()
            Me(Me.tablepaiddet.juridiction7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno7Null()
            Me(Me.tablepaiddet.orderno7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt7Null()
            Me(Me.tablepaiddet.orderdt7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch7Null()
            Me(Me.tablepaiddet.purch7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales7Null()
            Me(Me.tablepaiddet.sales7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay7Null()
            Me(Me.tablepaiddet.taxpay7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit7Null()
            Me(Me.tablepaiddet.taxcredit7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax7Null()
            Me(Me.tablepaiddet.nettax7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid7Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpaid7Null()
            Me(Me.tablepaiddet.taxpaid7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessno8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessno8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessno8Null()
            Me(Me.tablepaiddet.assessno8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessdate8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.assessdate8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessdate8Null()
            Me(Me.tablepaiddet.assessdate8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issubmitedby8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.submitedby8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsubmitedby8Null()
            Me(Me.tablepaiddet.submitedby8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduedate8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.duedate8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduedate8Null()
            Me(Me.tablepaiddet.duedate8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjuridiction8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.juridiction8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjuridiction8Null()
            Me(Me.tablepaiddet.juridiction8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderno8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderno8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderno8Null()
            Me(Me.tablepaiddet.orderno8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorderdt8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.orderdt8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorderdt8Null()
            Me(Me.tablepaiddet.orderdt8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispurch8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.purch8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpurch8Null()
            Me(Me.tablepaiddet.purch8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.sales8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales8Null()
            Me(Me.tablepaiddet.sales8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpay8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpay8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxpay8Null()
            Me(Me.tablepaiddet.taxpay8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxcredit8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxcredit8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxcredit8Null()
            Me(Me.tablepaiddet.taxcredit8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnettax8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.nettax8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnettax8Null()
            Me(Me.tablepaiddet.nettax8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxpaid8Null() As Boolean
            Return Me.IsNull(Me.tablepaiddet.taxpaid8Column)
        End Function
        
    End Class
    
End Class
