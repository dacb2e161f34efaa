' Saves tax and payment figures typed on this form into the paiddet record of the currently
' selected assessee, then reloads that record into the shared payment dataset. The figures are
' read from text boxes and passed to numbered update queries on Assesses.PaiddetTableAdapter, each
' keyed by Assessessel.id. Assessessel.rettype and title.mon together choose which set of queries
' runs. If rettype is 1, periods 1 to 12 use their own numbered queries and period 13 uses the
' "13" queries; otherwise periods 21 to 25 reuse the queries for 4 to 7 and 13. Any other period
' writes nothing, but the reload at the end still runs.
Partial Public Class Frm202
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Supplies the APID text that insert202paiddet stores with the paid details.
    ''' </summary>
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Supplies the vca amount that insert202paiddet passes to the Updatepaid queries.
    ''' </summary>
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox

    Public Sub insert202paiddet()
        ' Any error skips only the statement that raised it. If a text box holds empty or
        ' non-numeric text, its Double stays 0. A failing update call is passed over, and the
        ' remaining updates and the final FillById still run.
        On Error Resume Next
        ' The text converts to Double implicitly. For example, "1500.50" becomes 1500.5, while ""
        ' raises an error that the handler above skips, leaving tp at 0.
        Dim tp As Double = Me.TextBox1.Text ' Sales Income Net of VAT
        Dim tp1 As Double = Me.TextBox11.Text ' new purchase
        Dim tcp, npp, vca, tax As Double
        ' tcp and tax are both read from TextBox28, so the same figure is written as tax payable
        ' and as tax credit.
        tcp = Me.TextBox28.Text 'taxpayable
        ' This value is fixed, so the new purchase payable column is always written as zero,
        ' whatever the form shows.
        npp = 0 'new purchase payable
        tax = Me.TextBox28.Text ' tax credit
        vca = Me.TextBox41.Text 'vca
        Dim APID As String = Me.TextBox29.Text 'APID
        Dim danote As Date
        ' A blank box, or an empty date mask such as "  /  /    " that RTrim reduces to "  /  /",
        ' counts as no date. Nothing for a Date is the default DateTime value, and that value is
        ' what gets written.
        If Me.TextBox24.Text = "" Or RTrim(Me.TextBox24.Text) = "  /  /" Then
            danote = Nothing
        Else
            ' The helper's result becomes the stored date. If it throws, danote keeps its default
            ' value because of the error handler.
            danote = Class1.cls2.retmdy(Me.TextBox24.Text) 'Date APID
        End If
        ' Return type 1 uses period codes 1 to 13. Every other return type is handled in the Else
        ' branch with codes 21 to 25.
        If Assessessel.rettype = 1 Then
            ' Each case makes the same four calls in the same order: tax payable, purchases, tax
            ' credit, then paid details. The number in each query name matches the period.
            Select Case title.mon
                Case 1
                    Assesses.PaiddetTableAdapter.Updatetaxpay1(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch1(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit1(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid1(vca, danote, APID, Assessessel.id)
                Case 2
                    Assesses.PaiddetTableAdapter.Updatetaxpay2(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch2(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit2(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid2(vca, danote, APID, Assessessel.id)
                Case 3
                    Assesses.PaiddetTableAdapter.Updatetaxpay3(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch3(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit3(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid3(vca, danote, APID, Assessessel.id)
                Case 4
                    Assesses.PaiddetTableAdapter.Updatetaxpay4(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch4(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit4(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid4(vca, danote, APID, Assessessel.id)
                Case 5
                    Assesses.PaiddetTableAdapter.Updatetaxpay5(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch5(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit5(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid5(vca, danote, APID, Assessessel.id)
                Case 6
                    Assesses.PaiddetTableAdapter.Updatetaxpay6(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch6(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit6(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid6(vca, danote, APID, Assessessel.id)
                Case 7
                    Assesses.PaiddetTableAdapter.Updatetaxpay7(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch7(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit7(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid7(vca, danote, APID, Assessessel.id)
                Case 8
                    Assesses.PaiddetTableAdapter.Updatetaxpay8(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch8(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit8(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid8(vca, danote, APID, Assessessel.id)
                Case 9
                    Assesses.PaiddetTableAdapter.Updatetaxpay9(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch9(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit9(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid9(vca, danote, APID, Assessessel.id)
                Case 10
                    Assesses.PaiddetTableAdapter.Updatetaxpay10(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch10(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit10(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid10(vca, danote, APID, Assessessel.id)
                Case 11
                    Assesses.PaiddetTableAdapter.Updatetaxpay11(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch11(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit11(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid11(vca, danote, APID, Assessessel.id)
                Case 12
                    Assesses.PaiddetTableAdapter.Updatetaxpay12(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch12(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit12(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid12(vca, danote, APID, Assessessel.id)
                Case 13
                    ' Period 13 uses differently named queries. These take extra arguments, which
                    ' are always passed as 0 here.
                    Assesses.PaiddetTableAdapter.UpdateCST13(tcp, 0, 0, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdateNewPurch13(tp1, tp, 0, 0, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdateTaxCredit13(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePaid13(vca, danote, APID, Assessessel.id)
            End Select
        Else
            ' Codes 21 to 24 write into the period 4 to 7 columns, an offset of 17. For example,
            ' 22 minus 17 gives 5, so the queries ending in 5 run.
            Select Case title.mon
                Case 21
                    Assesses.PaiddetTableAdapter.Updatetaxpay4(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch4(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit4(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid4(vca, danote, APID, Assessessel.id)
                Case 22
                    Assesses.PaiddetTableAdapter.Updatetaxpay5(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch5(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit5(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid5(vca, danote, APID, Assessessel.id)
                Case 23
                    Assesses.PaiddetTableAdapter.Updatetaxpay6(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch6(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit6(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid6(vca, danote, APID, Assessessel.id)
                Case 24
                    Assesses.PaiddetTableAdapter.Updatetaxpay7(tcp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePurch7(tp1, tp, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatetaxcredit7(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.Updatepaid7(vca, danote, APID, Assessessel.id)
                Case 25
                    ' Code 25 writes the same columns as period 13 in the return type 1 branch.
                    Assesses.PaiddetTableAdapter.UpdateCST13(tcp, 0, 0, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdateNewPurch13(tp1, tp, 0, 0, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdateTaxCredit13(npp, tax, Assessessel.id)
                    Assesses.PaiddetTableAdapter.UpdatePaid13(vca, danote, APID, Assessessel.id)
            End Select
        End If
        ' Reloads the selected assessee's paiddet rows into Assesses.Paymentds. This lets bound
        ' controls show what was stored, including rows left unchanged when no case matched.
        Assesses.PaiddetTableAdapter.FillById(Assesses.Paymentds.paiddet, Assessessel.id)
    End Sub
End Class
