''' <summary>
''' One challan of the dealer, entered from ChallanGrid: a new one (ChallanGrid.flg = 1) for
''' the period ChallanGrid shows, or the grid's current one (flg = 0). It is written through
''' ChallanGrid's ChallanTableAdapter; TextBox11 holds its challanid (the engine prints by it).
''' </summary>
Public Class Challan
    Dim cl As New Class1
    ' The amounts that make up the total.
    Public Function amounts() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox12}
    End Function
    ReadOnly cols() As String = {"taxsec13", "purchtax", "lumptax", "taxdeduc", "interest", "penalty", "deposits", "cost", "composition", "surcharge", "fees"}

    Private Sub Challan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        If ChallanGrid.flg = 1 Then
            TextBox11.Text = NextId("challan", "challanid")
        Else
            Dim row As DataRow = CType(ChallanGrid.ChallanBindingSource.Current, DataRowView).Row
            TextBox11.Text = row("challanid").ToString
            ShowValues(row, cols, amounts)
            TextBox14.Text = row("payment").ToString
            TextBox15.Text = row("date").ToString
            TextBox16.Text = row("challanno").ToString
            TextBox17.Text = row("bankname").ToString
            TextBox18.Text = row("branchname").ToString
        End If
        cal()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>Total = the sum of the amounts.</summary>
    Public Sub cal()
        Dim tot As Double = 0
        For Each box As TextBox In amounts()
            tot += Val(box.Text)
        Next
        TextBox13.Text = cl.valconv(tot)
    End Sub

    ''' <summary>
    ''' Refuses a challan without its number or with a date not written dd/mm/yyyy; else stores it
    ''' (a new row, or the same challanid again) and refreshes the grid. True when stored.
    ''' </summary>
    Public Function save() As Boolean
        cal()
        If Trim(TextBox16.Text) = "" Then
            MsgBox("Please Enter Challan No.")
            TextBox16.Focus()
            Return False
        End If
        Dim dt As Date
        If Not Date.TryParseExact(TextBox15.Text, "dd/MM/yyyy", Nothing, Globalization.DateTimeStyles.None, dt) Then
            MsgBox("Please Enter Valid Challan Date (dd/mm/yyyy)")
            TextBox15.Focus()
            Return False
        End If
        Dim v(10) As Nullable(Of Decimal)
        For i As Integer = 0 To 10
            v(i) = CDec(Val(amounts()(i).Text))
        Next
        With ChallanGrid.ChallanTableAdapter
            .Connection = DealerCn()
            If ChallanGrid.flg = 1 Then
                .InsertQuery(TextBox11.Text, Assessessel.id, ChallanGrid.dt, ChallanGrid.dt1, v(0), v(1), v(2), v(3), v(5), v(4), v(6), v(7), v(8), _
                    CDec(Val(TextBox13.Text)), CDec(Val(TextBox14.Text)), TextBox15.Text, TextBox16.Text, TextBox17.Text, TextBox18.Text, title.mon, v(9), v(10), Nothing, Nothing)
                ' A second save of the same screen changes this challan instead of adding one.
                ChallanGrid.flg = 0
                ChallanGrid.ChallanTableAdapter.orderby(ChallanGrid.ChallanDS.challan, ChallanGrid.dt)
                ChallanGrid.ChallanBindingSource.Position = ChallanGrid.ChallanBindingSource.Find("challanid", TextBox11.Text)
            Else
                Dim row As DataRow = CType(ChallanGrid.ChallanBindingSource.Current, DataRowView).Row
                .UpdateQuery(row("fromdate").ToString, row("todate").ToString, v(0), v(1), v(2), v(3), v(5), v(4), v(6), v(7), v(8), _
                    CDec(Val(TextBox13.Text)), CDec(Val(TextBox14.Text)), TextBox15.Text, TextBox16.Text, TextBox17.Text, TextBox18.Text, title.mon, v(9), v(10), Nothing, Nothing, TextBox11.Text)
            End If
            .Connection.Close()
        End With
        Return True
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If save() Then Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Challan_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        ChallanGrid.Enabled = True
        ChallanGrid.checkfordb()
        ChallanGrid.ChallanTableAdapter.Connection = DealerCn()
        ChallanGrid.ChallanTableAdapter.orderby(ChallanGrid.ChallanDS.challan, ChallanGrid.dt)
    End Sub

    Private Sub Challan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        EntryKeys(Me, e, AddressOf cal, Sub() Button1_Click(sender, e), Sub() Button2_Click(sender, e))
    End Sub
End Class
