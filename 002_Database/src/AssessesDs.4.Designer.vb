Option Strict Off
Option Explicit On

Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paiddetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddpaiddetRow( _
                    ByVal id As String,  _
                    ByVal dealer As String,  _
                    ByVal type As String,  _
                    ByVal tinno As String,  _
                    ByVal assessno1 As String,  _
                    ByVal assessdate1 As Date,  _
                    ByVal submitedby1 As String,  _
                    ByVal duedate1 As Date,  _
                    ByVal juridiction1 As String,  _
                    ByVal orderno1 As String,  _
                    ByVal orderdt1 As Date,  _
                    ByVal purch1 As Double,  _
                    ByVal sales1 As Double,  _
                    ByVal taxpay1 As Double,  _
                    ByVal taxcredit1 As Double,  _
                    ByVal nettax1 As Double,  _
                    ByVal taxpaid1 As Double,  _
                    ByVal assessno2 As String,  _
                    ByVal assessdate2 As Date,  _
                    ByVal submitedby2 As String,  _
                    ByVal duedate2 As Date,  _
                    ByVal juridiction2 As String,  _
                    ByVal orderno2 As String,  _
                    ByVal orderdt2 As Date,  _
                    ByVal purch2 As Double,  _
                    ByVal sales2 As Double,  _
                    ByVal taxpay2 As Double,  _
                    ByVal taxcredit2 As Double,  _
                    ByVal nettax2 As Double,  _
                    ByVal taxpaid2 As Double,  _
                    ByVal assessno3 As String,  _
                    ByVal assessdate3 As Date,  _
                    ByVal submitedby3 As String,  _
                    ByVal duedate3 As Date,  _
                    ByVal juridiction3 As String,  _
                    ByVal orderno3 As String,  _
                    ByVal orderdt3 As Date,  _
                    ByVal purch3 As Double,  _
                    ByVal sales3 As Double,  _
                    ByVal taxpay3 As Double,  _
                    ByVal taxcredit3 As Double,  _
                    ByVal nettax3 As Double,  _
                    ByVal taxpaid3 As Double,  _
                    ByVal assessno4 As String,  _
                    ByVal assessdate4 As Date,  _
                    ByVal submitedby4 As String,  _
                    ByVal duedate4 As Date,  _
                    ByVal juridiction4 As String,  _
                    ByVal orderno4 As String,  _
                    ByVal orderdt4 As Date,  _
                    ByVal purch4 As Double,  _
                    ByVal sales4 As Double,  _
                    ByVal taxpay4 As Double,  _
                    ByVal taxcredit4 As Double,  _
                    ByVal nettax4 As Double,  _
                    ByVal taxpaid4 As Double,  _
                    ByVal assessno5 As String,  _
                    ByVal assessdate5 As Date,  _
                    ByVal submitedby5 As String,  _
                    ByVal duedate5 As Date,  _
                    ByVal juridiction5 As String,  _
                    ByVal orderno5 As String,  _
                    ByVal orderdt5 As Date,  _
                    ByVal purch5 As Double,  _
                    ByVal sales5 As Double,  _
                    ByVal taxpay5 As Double,  _
                    ByVal taxcredit5 As Double,  _
                    ByVal nettax5 As Double,  _
                    ByVal taxpaid5 As Double,  _
                    ByVal assessno6 As String,  _
                    ByVal assessdate6 As Date,  _
                    ByVal submitedby6 As String,  _
                    ByVal duedate6 As Date,  _
                    ByVal juridiction6 As String,  _
                    ByVal orderno6 As String,  _
                    ByVal orderdt6 As Date,  _
                    ByVal purch6 As Double,  _
                    ByVal sales6 As Double,  _
                    ByVal taxpay6 As Double,  _
                    ByVal taxcredit6 As Double,  _
                    ByVal nettax6 As Double,  _
                    ByVal taxpaid6 As Double,  _
                    ByVal assessno7 As String,  _
                    ByVal assessdate7 As Date,  _
                    ByVal submitedby7 As String,  _
                    ByVal duedate7 As Date,  _
                    ByVal juridiction7 As String,  _
                    ByVal orderno7 As String,  _
                    ByVal orderdt7 As Date,  _
                    ByVal purch7 As Double,  _
                    ByVal sales7 As Double,  _
                    ByVal taxpay7 As Double,  _
                    ByVal taxcredit7 As Double,  _
                    ByVal nettax7 As Double,  _
                    ByVal taxpaid7 As Double,  _
                    ByVal assessno8 As String,  _
                    ByVal assessdate8 As Date,  _
                    ByVal submitedby8 As String,  _
                    ByVal duedate8 As Date,  _
                    ByVal juridiction8 As String,  _
                    ByVal orderno8 As String,  _
                    ByVal orderdt8 As Date,  _
                    ByVal purch8 As Double,  _
                    ByVal sales8 As Double,  _
                    ByVal taxpay8 As Double,  _
                    ByVal taxcredit8 As Double,  _
                    ByVal nettax8 As Double,  _
                    ByVal taxpaid8 As Double,  _
                    ByVal assessno9 As String,  _
                    ByVal assessdate9 As Date,  _
                    ByVal submitedby9 As String,  _
                    ByVal duedate9 As Date,  _
                    ByVal juridiction9 As String,  _
                    ByVal orderno9 As String,  _
                    ByVal orderdt9 As Date,  _
                    ByVal purch9 As Double,  _
                    ByVal sales9 As Double,  _
                    ByVal taxpay9 As Double,  _
                    ByVal taxcredit9 As Double,  _
                    ByVal nettax9 As Double,  _
                    ByVal taxpaid9 As Double,  _
                    ByVal assessno10 As String,  _
                    ByVal assessdate10 As Date,  _
                    ByVal submitedby10 As String,  _
                    ByVal duedate10 As Date,  _
                    ByVal juridiction10 As String,  _
                    ByVal orderno10 As String,  _
                    ByVal orderdt10 As Date,  _
                    ByVal purch10 As Double,  _
                    ByVal sales10 As Double,  _
                    ByVal taxpay10 As Double,  _
                    ByVal taxcredit10 As Double,  _
                    ByVal nettax10 As Double,  _
                    ByVal taxpaid10 As Double,  _
                    ByVal assessno11 As String,  _
                    ByVal assessdate11 As Date,  _
                    ByVal submitedby11 As String,  _
                    ByVal duedate11 As Date,  _
                    ByVal juridiction11 As String,  _
                    ByVal orderno11 As String,  _
                    ByVal orderdt11 As Date,  _
                    ByVal purch11 As Double,  _
                    ByVal sales11 As Double,  _
                    ByVal taxpay11 As Double,  _
                    ByVal taxcredit11 As Double,  _
                    ByVal nettax11 As Double,  _
                    ByVal taxpaid11 As Double,  _
                    ByVal assessno12 As String,  _
                    ByVal assessdate12 As Date,  _
                    ByVal submitedby12 As String,  _
                    ByVal duedate12 As Date,  _
                    ByVal juridiction12 As String,  _
                    ByVal orderno12 As String,  _
                    ByVal orderdt12 As Date,  _
                    ByVal purch12 As Double,  _
                    ByVal sales12 As Double,  _
                    ByVal taxpay12 As Double,  _
                    ByVal taxcredit12 As Double,  _
                    ByVal nettax12 As Double,  _
                    ByVal taxpaid12 As Double,  _
                    ByVal IsLumpsum As Integer,  _
                    ByVal Stover1 As Integer,  _
                    ByVal Stover2 As Integer,  _
                    ByVal Stover3 As Integer,  _
                    ByVal Stover4 As Integer,  _
                    ByVal Stover5 As Integer,  _
                    ByVal Stover6 As Integer,  _
                    ByVal Stover7 As Integer,  _
                    ByVal Stover8 As Integer,  _
                    ByVal Stover9 As Integer,  _
                    ByVal Stover10 As Integer,  _
                    ByVal Stover11 As Integer,  _
                    ByVal Stover12 As Integer,  _
                    ByVal Ptover1 As Integer,  _
                    ByVal Ptover2 As Integer,  _
                    ByVal Ptover3 As Integer,  _
                    ByVal Ptover4 As Integer,  _
                    ByVal Ptover5 As Integer,  _
                    ByVal Ptover6 As Integer,  _
                    ByVal Ptover7 As Integer,  _
                    ByVal Ptover8 As Integer,  _
                    ByVal Ptover9 As Integer,  _
                    ByVal Ptover10 As Integer,  _
                    ByVal Ptover11 As Integer,  _
                    ByVal Ptover12 As Integer,  _
                    ByVal CSTtover1 As Integer,  _
                    ByVal CSTtover2 As Integer,  _
                    ByVal CSTtover3 As Integer,  _
                    ByVal CSTtover4 As Integer,  _
                    ByVal CSTtover5 As Integer,  _
                    ByVal CSTtover6 As Integer,  _
                    ByVal CSTtover7 As Integer,  _
                    ByVal CSTtover8 As Integer,  _
                    ByVal CSTtover9 As Integer,  _
                    ByVal CSTtover10 As Integer,  _
                    ByVal CSTtover11 As Integer,  _
                    ByVal CSTtover12 As Integer,  _
                    ByVal CSTPay1 As Integer,  _
                    ByVal CSTPay2 As Integer,  _
                    ByVal CSTPay3 As Integer,  _
                    ByVal CSTPay4 As Integer,  _
                    ByVal CSTPay5 As Integer,  _
                    ByVal CSTPay6 As Integer,  _
                    ByVal CSTPay7 As Integer,  _
                    ByVal CSTPay8 As Integer,  _
                    ByVal CSTPay9 As Integer,  _
                    ByVal CSTPay10 As Integer,  _
                    ByVal CSTPay11 As Integer,  _
                    ByVal CSTPay12 As Integer,  _
                    ByVal Lumpsum As String,  _
                    ByVal assessno13 As String,  _
                    ByVal assessdate13 As Date,  _
                    ByVal submitedby13 As String,  _
                    ByVal duedate13 As Date,  _
                    ByVal juridiction13 As String,  _
                    ByVal orderno13 As String,  _
                    ByVal orderdt13 As Date,  _
                    ByVal purch13 As Double,  _
                    ByVal sales13 As Double,  _
                    ByVal taxpay13 As Double,  _
                    ByVal taxcredit13 As Double,  _
                    ByVal nettax13 As Double,  _
                    ByVal taxpaid13 As Double,  _
                    ByVal Stover13 As Integer,  _
                    ByVal Ptover13 As Integer,  _
                    ByVal CSTtover13 As Integer,  _
                    ByVal CSTPay13 As Integer,  _
                    ByVal RetTyConv As String,  _
                    ByVal ConvMon As String,  _
                    ByVal GRPNM As String) As paiddetRow
            Dim rowpaiddetRow As paiddetRow = CType(Me.NewRow,paiddetRow)
            Dim columnValuesArray() As Object = New Object() {id, dealer, type, tinno, assessno1, assessdate1, submitedby1, duedate1, juridiction1, orderno1, orderdt1, purch1, sales1, taxpay1, taxcredit1, nettax1, taxpaid1, assessno2, assessdate2, submitedby2, duedate2, juridiction2, orderno2, orderdt2, purch2, sales2, taxpay2, taxcredit2, nettax2, taxpaid2, assessno3, assessdate3, submitedby3, duedate3, juridiction3, orderno3, orderdt3, purch3, sales3, taxpay3, taxcredit3, nettax3, taxpaid3, assessno4, assessdate4, submitedby4, duedate4, juridiction4, orderno4, orderdt4, purch4, sales4, taxpay4, taxcredit4, nettax4, taxpaid4, assessno5, assessdate5, submitedby5, duedate5, juridiction5, orderno5, orderdt5, purch5, sales5, taxpay5, taxcredit5, nettax5, taxpaid5, assessno6, assessdate6, submitedby6, duedate6, juridiction6, orderno6, orderdt6, purch6, sales6, taxpay6, taxcredit6, nettax6, taxpaid6, assessno7, assessdate7, submitedby7, duedate7, juridiction7, orderno7, orderdt7, purch7, sales7, taxpay7, taxcredit7, nettax7, taxpaid7, assessno8, assessdate8, submitedby8, duedate8, juridiction8, orderno8, orderdt8, purch8, sales8, taxpay8, taxcredit8, nettax8, taxpaid8, assessno9, assessdate9, submitedby9, duedate9, juridiction9, orderno9, orderdt9, purch9, sales9, taxpay9, taxcredit9, nettax9, taxpaid9, assessno10, assessdate10, submitedby10, duedate10, juridiction10, orderno10, orderdt10, purch10, sales10, taxpay10, taxcredit10, nettax10, taxpaid10, assessno11, assessdate11, submitedby11, duedate11, juridiction11, orderno11, orderdt11, purch11, sales11, taxpay11, taxcredit11, nettax11, taxpaid11, assessno12, assessdate12, submitedby12, duedate12, juridiction12, orderno12, orderdt12, purch12, sales12, taxpay12, taxcredit12, nettax12, taxpaid12, IsLumpsum, Stover1, Stover2, Stover3, Stover4, Stover5, Stover6, Stover7, Stover8, Stover9, Stover10, Stover11, Stover12, Ptover1, Ptover2, Ptover3, Ptover4, Ptover5, Ptover6, Ptover7, Ptover8, Ptover9, Ptover10, Ptover11, Ptover12, CSTtover1, CSTtover2, CSTtover3, CSTtover4, CSTtover5, CSTtover6, CSTtover7, CSTtover8, CSTtover9, CSTtover10, CSTtover11, CSTtover12, CSTPay1, CSTPay2, CSTPay3, CSTPay4, CSTPay5, CSTPay6, CSTPay7, CSTPay8, CSTPay9, CSTPay10, CSTPay11, CSTPay12, Lumpsum, assessno13, assessdate13, submitedby13, duedate13, juridiction13, orderno13, orderdt13, purch13, sales13, taxpay13, taxcredit13, nettax13, taxpaid13, Stover13, Ptover13, CSTtover13, CSTPay13, RetTyConv, ConvMon, GRPNM}
            rowpaiddetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaiddetRow)
            Return rowpaiddetRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As paiddetDataTable = CType(MyBase.Clone,paiddetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paiddetDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columndealer = MyBase.Columns("dealer")
            Me.columntype = MyBase.Columns("type")
            Me.columntinno = MyBase.Columns("tinno")
            Me.columnassessno1 = MyBase.Columns("assessno1")
            Me.columnassessdate1 = MyBase.Columns("assessdate1")
            Me.columnsubmitedby1 = MyBase.Columns("submitedby1")
            Me.columnduedate1 = MyBase.Columns("duedate1")
            Me.columnjuridiction1 = MyBase.Columns("juridiction1")
            Me.columnorderno1 = MyBase.Columns("orderno1")
            Me.columnorderdt1 = MyBase.Columns("orderdt1")
            Me.columnpurch1 = MyBase.Columns("purch1")
            Me.columnsales1 = MyBase.Columns("sales1")
            Me.columntaxpay1 = MyBase.Columns("taxpay1")
            Me.columntaxcredit1 = MyBase.Columns("taxcredit1")
            Me.columnnettax1 = MyBase.Columns("nettax1")
            Me.columntaxpaid1 = MyBase.Columns("taxpaid1")
            Me.columnassessno2 = MyBase.Columns("assessno2")
            Me.columnassessdate2 = MyBase.Columns("assessdate2")
            Me.columnsubmitedby2 = MyBase.Columns("submitedby2")
            Me.columnduedate2 = MyBase.Columns("duedate2")
            Me.columnjuridiction2 = MyBase.Columns("juridiction2")
            Me.columnorderno2 = MyBase.Columns("orderno2")
            Me.columnorderdt2 = MyBase.Columns("orderdt2")
            Me.columnpurch2 = MyBase.Columns("purch2")
            Me.columnsales2 = MyBase.Columns("sales2")
            Me.columntaxpay2 = MyBase.Columns("taxpay2")
            Me.columntaxcredit2 = MyBase.Columns("taxcredit2")
            Me.columnnettax2 = MyBase.Columns("nettax2")
            Me.columntaxpaid2 = MyBase.Columns("taxpaid2")
            Me.columnassessno3 = MyBase.Columns("assessno3")
            Me.columnassessdate3 = MyBase.Columns("assessdate3")
            Me.columnsubmitedby3 = MyBase.Columns("submitedby3")
            Me.columnduedate3 = MyBase.Columns("duedate3")
            Me.columnjuridiction3 = MyBase.Columns("juridiction3")
            Me.columnorderno3 = MyBase.Columns("orderno3")
            Me.columnorderdt3 = MyBase.Columns("orderdt3")
            Me.columnpurch3 = MyBase.Columns("purch3")
            Me.columnsales3 = MyBase.Columns("sales3")
            Me.columntaxpay3 = MyBase.Columns("taxpay3")
            Me.columntaxcredit3 = MyBase.Columns("taxcredit3")
            Me.columnnettax3 = MyBase.Columns("nettax3")
            Me.columntaxpaid3 = MyBase.Columns("taxpaid3")
            Me.columnassessno4 = MyBase.Columns("assessno4")
            Me.columnassessdate4 = MyBase.Columns("assessdate4")
            Me.columnsubmitedby4 = MyBase.Columns("submitedby4")
            Me.columnduedate4 = MyBase.Columns("duedate4")
            Me.columnjuridiction4 = MyBase.Columns("juridiction4")
            Me.columnorderno4 = MyBase.Columns("orderno4")
            Me.columnorderdt4 = MyBase.Columns("orderdt4")
            Me.columnpurch4 = MyBase.Columns("purch4")
            Me.columnsales4 = MyBase.Columns("sales4")
            Me.columntaxpay4 = MyBase.Columns("taxpay4")
            Me.columntaxcredit4 = MyBase.Columns("taxcredit4")
            Me.columnnettax4 = MyBase.Columns("nettax4")
            Me.columntaxpaid4 = MyBase.Columns("taxpaid4")
            Me.columnassessno5 = MyBase.Columns("assessno5")
            Me.columnassessdate5 = MyBase.Columns("assessdate5")
            Me.columnsubmitedby5 = MyBase.Columns("submitedby5")
            Me.columnduedate5 = MyBase.Columns("duedate5")
            Me.columnjuridiction5 = MyBase.Columns("juridiction5")
            Me.columnorderno5 = MyBase.Columns("orderno5")
            Me.columnorderdt5 = MyBase.Columns("orderdt5")
            Me.columnpurch5 = MyBase.Columns("purch5")
            Me.columnsales5 = MyBase.Columns("sales5")
            Me.columntaxpay5 = MyBase.Columns("taxpay5")
            Me.columntaxcredit5 = MyBase.Columns("taxcredit5")
            Me.columnnettax5 = MyBase.Columns("nettax5")
            Me.columntaxpaid5 = MyBase.Columns("taxpaid5")
            Me.columnassessno6 = MyBase.Columns("assessno6")
            Me.columnassessdate6 = MyBase.Columns("assessdate6")
            Me.columnsubmitedby6 = MyBase.Columns("submitedby6")
            Me.columnduedate6 = MyBase.Columns("duedate6")
            Me.columnjuridiction6 = MyBase.Columns("juridiction6")
            Me.columnorderno6 = MyBase.Columns("orderno6")
            Me.columnorderdt6 = MyBase.Columns("orderdt6")
            Me.columnpurch6 = MyBase.Columns("purch6")
            Me.columnsales6 = MyBase.Columns("sales6")
            Me.columntaxpay6 = MyBase.Columns("taxpay6")
            Me.columntaxcredit6 = MyBase.Columns("taxcredit6")
            Me.columnnettax6 = MyBase.Columns("nettax6")
            Me.columntaxpaid6 = MyBase.Columns("taxpaid6")
            Me.columnassessno7 = MyBase.Columns("assessno7")
            Me.columnassessdate7 = MyBase.Columns("assessdate7")
            Me.columnsubmitedby7 = MyBase.Columns("submitedby7")
            Me.columnduedate7 = MyBase.Columns("duedate7")
            Me.columnjuridiction7 = MyBase.Columns("juridiction7")
            Me.columnorderno7 = MyBase.Columns("orderno7")
            Me.columnorderdt7 = MyBase.Columns("orderdt7")
            Me.columnpurch7 = MyBase.Columns("purch7")
            Me.columnsales7 = MyBase.Columns("sales7")
            Me.columntaxpay7 = MyBase.Columns("taxpay7")
            Me.columntaxcredit7 = MyBase.Columns("taxcredit7")
            Me.columnnettax7 = MyBase.Columns("nettax7")
            Me.columntaxpaid7 = MyBase.Columns("taxpaid7")
            Me.columnassessno8 = MyBase.Columns("assessno8")
            Me.columnassessdate8 = MyBase.Columns("assessdate8")
            Me.columnsubmitedby8 = MyBase.Columns("submitedby8")
            Me.columnduedate8 = MyBase.Columns("duedate8")
            Me.columnjuridiction8 = MyBase.Columns("juridiction8")
            Me.columnorderno8 = MyBase.Columns("orderno8")
            Me.columnorderdt8 = MyBase.Columns("orderdt8")
            Me.columnpurch8 = MyBase.Columns("purch8")
            Me.columnsales8 = MyBase.Columns("sales8")
            Me.columntaxpay8 = MyBase.Columns("taxpay8")
            Me.columntaxcredit8 = MyBase.Columns("taxcredit8")
            Me.columnnettax8 = MyBase.Columns("nettax8")
            Me.columntaxpaid8 = MyBase.Columns("taxpaid8")
            Me.columnassessno9 = MyBase.Columns("assessno9")
            Me.columnassessdate9 = MyBase.Columns("assessdate9")
            Me.columnsubmitedby9 = MyBase.Columns("submitedby9")
            Me.columnduedate9 = MyBase.Columns("duedate9")
            Me.columnjuridiction9 = MyBase.Columns("juridiction9")
            Me.columnorderno9 = MyBase.Columns("orderno9")
            Me.columnorderdt9 = MyBase.Columns("orderdt9")
            Me.columnpurch9 = MyBase.Columns("purch9")
            Me.columnsales9 = MyBase.Columns("sales9")
            Me.columntaxpay9 = MyBase.Columns("taxpay9")
            Me.columntaxcredit9 = MyBase.Columns("taxcredit9")
            Me.columnnettax9 = MyBase.Columns("nettax9")
            Me.columntaxpaid9 = MyBase.Columns("taxpaid9")
            Me.columnassessno10 = MyBase.Columns("assessno10")
            Me.columnassessdate10 = MyBase.Columns("assessdate10")
            Me.columnsubmitedby10 = MyBase.Columns("submitedby10")
            Me.columnduedate10 = MyBase.Columns("duedate10")
            Me.columnjuridiction10 = MyBase.Columns("juridiction10")
            Me.columnorderno10 = MyBase.Columns("orderno10")
            Me.columnorderdt10 = MyBase.Columns("orderdt10")
            Me.columnpurch10 = MyBase.Columns("purch10")
            Me.columnsales10 = MyBase.Columns("sales10")
            Me.columntaxpay10 = MyBase.Columns("taxpay10")
            Me.columntaxcredit10 = MyBase.Columns("taxcredit10")
            Me.columnnettax10 = MyBase.Columns("nettax10")
            Me.columntaxpaid10 = MyBase.Columns("taxpaid10")
            Me.columnassessno11 = MyBase.Columns("assessno11")
            Me.columnassessdate11 = MyBase.Columns("assessdate11")
            Me.columnsubmitedby11 = MyBase.Columns("submitedby11")
            Me.columnduedate11 = MyBase.Columns("duedate11")
            Me.columnjuridiction11 = MyBase.Columns("juridiction11")
            Me.columnorderno11 = MyBase.Columns("orderno11")
            Me.columnorderdt11 = MyBase.Columns("orderdt11")
            Me.columnpurch11 = MyBase.Columns("purch11")
            Me.columnsales11 = MyBase.Columns("sales11")
            Me.columntaxpay11 = MyBase.Columns("taxpay11")
            Me.columntaxcredit11 = MyBase.Columns("taxcredit11")
            Me.columnnettax11 = MyBase.Columns("nettax11")
            Me.columntaxpaid11 = MyBase.Columns("taxpaid11")
            Me.columnassessno12 = MyBase.Columns("assessno12")
            Me.columnassessdate12 = MyBase.Columns("assessdate12")
            Me.columnsubmitedby12 = MyBase.Columns("submitedby12")
            Me.columnduedate12 = MyBase.Columns("duedate12")
            Me.columnjuridiction12 = MyBase.Columns("juridiction12")
            Me.columnorderno12 = MyBase.Columns("orderno12")
            Me.columnorderdt12 = MyBase.Columns("orderdt12")
            Me.columnpurch12 = MyBase.Columns("purch12")
            Me.columnsales12 = MyBase.Columns("sales12")
            Me.columntaxpay12 = MyBase.Columns("taxpay12")
            Me.columntaxcredit12 = MyBase.Columns("taxcredit12")
            Me.columnnettax12 = MyBase.Columns("nettax12")
            Me.columntaxpaid12 = MyBase.Columns("taxpaid12")
            Me.columnIsLumpsum = MyBase.Columns("IsLumpsum")
            Me.columnStover1 = MyBase.Columns("Stover1")
            Me.columnStover2 = MyBase.Columns("Stover2")
            Me.columnStover3 = MyBase.Columns("Stover3")
            Me.columnStover4 = MyBase.Columns("Stover4")
            Me.columnStover5 = MyBase.Columns("Stover5")
            Me.columnStover6 = MyBase.Columns("Stover6")
            Me.columnStover7 = MyBase.Columns("Stover7")
            Me.columnStover8 = MyBase.Columns("Stover8")
            Me.columnStover9 = MyBase.Columns("Stover9")
            Me.columnStover10 = MyBase.Columns("Stover10")
            Me.columnStover11 = MyBase.Columns("Stover11")
            Me.columnStover12 = MyBase.Columns("Stover12")
            Me.columnPtover1 = MyBase.Columns("Ptover1")
            Me.columnPtover2 = MyBase.Columns("Ptover2")
            Me.columnPtover3 = MyBase.Columns("Ptover3")
            Me.columnPtover4 = MyBase.Columns("Ptover4")
            Me.columnPtover5 = MyBase.Columns("Ptover5")
            Me.columnPtover6 = MyBase.Columns("Ptover6")
            Me.columnPtover7 = MyBase.Columns("Ptover7")
            Me.columnPtover8 = MyBase.Columns("Ptover8")
            Me.columnPtover9 = MyBase.Columns("Ptover9")
            Me.columnPtover10 = MyBase.Columns("Ptover10")
            Me.columnPtover11 = MyBase.Columns("Ptover11")
            Me.columnPtover12 = MyBase.Columns("Ptover12")
            Me.columnCSTtover1 = MyBase.Columns("CSTtover1")
            Me.columnCSTtover2 = MyBase.Columns("CSTtover2")
            Me.columnCSTtover3 = MyBase.Columns("CSTtover3")
            Me.columnCSTtover4 = MyBase.Columns("CSTtover4")
            Me.columnCSTtover5 = MyBase.Columns("CSTtover5")
            Me.columnCSTtover6 = MyBase.Columns("CSTtover6")
            Me.columnCSTtover7 = MyBase.Columns("CSTtover7")
            Me.columnCSTtover8 = MyBase.Columns("CSTtover8")
            Me.columnCSTtover9 = MyBase.Columns("CSTtover9")
            Me.columnCSTtover10 = MyBase.Columns("CSTtover10")
            Me.columnCSTtover11 = MyBase.Columns("CSTtover11")
            Me.columnCSTtover12 = MyBase.Columns("CSTtover12")
            Me.columnCSTPay1 = MyBase.Columns("CSTPay1")
            Me.columnCSTPay2 = MyBase.Columns("CSTPay2")
            Me.columnCSTPay3 = MyBase.Columns("CSTPay3")
            Me.columnCSTPay4 = MyBase.Columns("CSTPay4")
            Me.columnCSTPay5 = MyBase.Columns("CSTPay5")
            Me.columnCSTPay6 = MyBase.Columns("CSTPay6")
            Me.columnCSTPay7 = MyBase.Columns("CSTPay7")
            Me.columnCSTPay8 = MyBase.Columns("CSTPay8")
            Me.columnCSTPay9 = MyBase.Columns("CSTPay9")
            Me.columnCSTPay10 = MyBase.Columns("CSTPay10")
            Me.columnCSTPay11 = MyBase.Columns("CSTPay11")
            Me.columnCSTPay12 = MyBase.Columns("CSTPay12")
            Me.columnLumpsum = MyBase.Columns("Lumpsum")
            Me.columnassessno13 = MyBase.Columns("assessno13")
            Me.columnassessdate13 = MyBase.Columns("assessdate13")
            Me.columnsubmitedby13 = MyBase.Columns("submitedby13")
            Me.columnduedate13 = MyBase.Columns("duedate13")
            Me.columnjuridiction13 = MyBase.Columns("juridiction13")
            Me.columnorderno13 = MyBase.Columns("orderno13")
            Me.columnorderdt13 = MyBase.Columns("orderdt13")
            Me.columnpurch13 = MyBase.Columns("purch13")
            Me.columnsales13 = MyBase.Columns("sales13")
            Me.columntaxpay13 = MyBase.Columns("taxpay13")
            Me.columntaxcredit13 = MyBase.Columns("taxcredit13")
            Me.columnnettax13 = MyBase.Columns("nettax13")
            Me.columntaxpaid13 = MyBase.Columns("taxpaid13")
            Me.columnStover13 = MyBase.Columns("Stover13")
            Me.columnPtover13 = MyBase.Columns("Ptover13")
            Me.columnCSTtover13 = MyBase.Columns("CSTtover13")
            Me.columnCSTPay13 = MyBase.Columns("CSTPay13")
            Me.columnRetTyConv = MyBase.Columns("RetTyConv")
            Me.columnConvMon = MyBase.Columns("ConvMon")
            Me.columnGRPNM = MyBase.Columns("GRPNM")
        End Sub
        
    End Class
    
End Class
