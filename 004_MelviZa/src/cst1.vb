' Windows form for one period's record. On load it turns the from-date shown on the title form
' into a period number and looks that number up in the main binding source. If a row is found, the
' saved row is loaded. If not, a new record gets the next id, and opening amounts are taken from
' two other data sets. Three helper routines recompute totals and balances from text box values
' with Val, so blank or non-numeric boxes count as zero. Closing the form closes the connection
' and hands control back to the title form.
Partial Public Class cst1
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TBAL1 As System.Windows.Forms.TextBox
    Friend WithEvents TBTOT As System.Windows.Forms.TextBox
    Friend WithEvents TBF As System.Windows.Forms.TextBox
    Friend WithEvents TBE As System.Windows.Forms.TextBox
    Friend WithEvents TBD As System.Windows.Forms.TextBox
    Friend WithEvents TBC As System.Windows.Forms.TextBox
    Friend WithEvents TBB As System.Windows.Forms.TextBox
    Friend WithEvents TBA As System.Windows.Forms.TextBox

    ''' <summary>
    ''' ds, ds1 and ds2 pair with bi, bi1 and bi2: a position or Find result from a binding source
    ''' is used directly as a row index into the matching data set's first table.
    ''' </summary>
    Dim ds As DataSet
    Dim ds1 As DataSet
    Dim ds2 As DataSet
    Dim bi As BindingSource
    Dim bi1 As BindingSource
    Dim bi2 As BindingSource
    ''' <summary>
    ''' find holds the latest Find result, where -1 means no match; monid is set by monthid and
    ''' keeps its previous value when no date matches.
    ''' </summary>
    Dim find, monid As Integer
    Dim fdate, tdate As String
    Dim a As Double


    ''' <summary>
    ''' Chains into tbtotal, so one call refreshes both balance steps; e.g. T1 at 1000 and TLA to
    ''' TLF summing 300 give TLTOT 300 and TBAL1 700.
    ''' </summary>
    Private Sub tltotal()
        On Error Resume Next
        TLTOT.Text = Val(TLA.Text) + Val(TLB.Text) + Val(TLC.Text) + Val(TLD.Text) + Val(TLE.Text) + Val(TLF.Text)
        TBAL1.Text = Val(T1.Text) - Val(TLTOT.Text)
        tbtotal()
    End Sub


    ''' <summary>
    ''' Continuing the example, TBA to TBF summing 200 give TextBox12 500, and TextBox13 at 50
    ''' leaves TextBox14 at 450; Val turns empty boxes into 0.
    ''' </summary>
    Private Sub tbtotal()
        On Error Resume Next
        TBTOT.Text = Val(TBA.Text) + Val(TBB.Text) + Val(TBC.Text) + Val(TBD.Text) + Val(TBE.Text) + Val(TBF.Text)
        TextBox12.Text = Val(TBAL1.Text) - Val(TBTOT.Text)
        TextBox14.Text = Val(TextBox12.Text) - Val(TextBox13.Text)
    End Sub


    ''' <summary>
    ''' e.g. 100, 50 and 25 give TextBox50 175; with TextBox51 at 75, TextBox52 becomes 100.
    ''' </summary>
    Private Sub totamtpay()
        On Error Resume Next
        TextBox50.Text = Val(TextBox47.Text) + Val(TextBox48.Text) + Val(TextBox49.Text)
        TextBox52.Text = Val(TextBox50.Text) - Val(TextBox51.Text)
    End Sub


    ''' <summary>
    ''' Maps the from-date text to a period number in a year running from April of StartFrm.yr to
    ''' March of the next year, with the 31 March date as a thirteenth period.
    ''' </summary>
    Private Sub monthid()
        On Error Resume Next
        fdate = title.TextBox26.Text
        If fdate = "01/04/" & StartFrm.yr Then
            monid = 4
        ElseIf fdate = "01/05/" & StartFrm.yr Then
            monid = 5
        ElseIf fdate = "01/06/" & StartFrm.yr Then
            monid = 6
        ElseIf fdate = "01/07/" & StartFrm.yr Then
            monid = 7
        ElseIf fdate = "01/08/" & StartFrm.yr Then
            monid = 8
        ElseIf fdate = "01/09/" & StartFrm.yr Then
            monid = 9
        ElseIf fdate = "01/10/" & StartFrm.yr Then
            monid = 10
        ElseIf fdate = "01/11/" & StartFrm.yr Then
            monid = 11
        ElseIf fdate = "01/12/" & StartFrm.yr Then
            monid = 12
        ElseIf fdate = "01/01/" & StartFrm.yr + 1 Then
            monid = 1
        ElseIf fdate = "01/02/" & StartFrm.yr + 1 Then
            monid = 2
        ElseIf fdate = "01/03/" & StartFrm.yr + 1 Then
            monid = 3
        ElseIf fdate = "31/03/" & StartFrm.yr + 1 Then
            monid = 13
        End If
    End Sub


    Private Sub cst1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        date1.CustomFormat = "dd/MM/yyyy"
        date1.Format = DateTimePickerFormat.Custom
        date1.Value = Nothing
        date2.CustomFormat = "dd/MM/yyyy"
        date2.Format = DateTimePickerFormat.Custom
        date2.Value = Nothing
        date3.CustomFormat = "dd/MM/yyyy"
        date3.Format = DateTimePickerFormat.Custom
        date3.Value = Nothing
        date4.CustomFormat = "dd/MM/yyyy"
        date4.Format = DateTimePickerFormat.Custom
        date4.Value = Nothing
        DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        DateTimePicker1.Value = Nothing

        TextBox69.Text = ""
        checkfordb()
        open_connection()
        ' The binding sources are read right after these calls, so they must be bound by then, and
        ' monid must be set here before the Find below.
        monthid()
        fdate = title.TextBox26.Text
        tdate = title.TextBox27.Text
        If bi.Count > 0 Then
            bi.MoveFirst()
            ' An existing row for this period is loaded for display; otherwise a new record is
            ' prepared.
            find = bi.Find("monthid", monid)
            If Not find = -1 Then
                rstotext()
                GroupBox1.Visible = True
            Else
                bi.MoveLast()
                ' The new id is the last row's 3Bid plus one, e.g. 7 becomes 8.
                TextBox68.Text = Val(ds.Tables(0).Rows(bi.Position).Item("3Bid")) + 1
                ' The year-end date skips the opening-amount lookup and instead offers an
                ' automatic calculation.
                If title.TextBox26.Text = "31/03/" & StartFrm.yr + 1 Then
                    If MsgBox("Would you like to Auto Calculate Values ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        rsto205text()
                    End If
                Else
                    find = bi1.Find("fromdat", title.TextBox26.Text)
                    If Not find = -1 Then
                        T1.Text = ds1.Tables(0).Rows(find).Item("s1")
                        If bi2.Count > 0 Then
                            find = bi2.Find("fromdat", title.TextBox26.Text)
                        End If
                        If Not find = -1 Then
                            TLC.Text = ds2.Tables(0).Rows(find).Item("s2")
                            a = Val(ds2.Tables(0).Rows(find).Item("s5")) - Val(TLC.Text)
                        End If
                        ' e.g. s1 at 1000, s2 at 200 and s5 at 350 give a = 150 and TLA = 1000 -
                        ' 150 - 200 = 650.
                        TLA.Text = (Val(T1.Text) - Val(a)) - Val(TLC.Text)
                    End If
                End If
            End If
        Else
            ' With no saved rows, the first id is 1 and an opening-amount lookup on the same
            ' from-date follows.
            TextBox68.Text = 1
            find = bi1.Find("fromdat", title.TextBox26.Text)
            If Not find = -1 Then
                T1.Text = ds1.Tables(0).Rows(find).Item("s1")
                If bi2.Count > 0 Then
                    find = bi2.Find("fromdat", title.TextBox26.Text)
                End If
                If Not find = -1 Then
                    TLC.Text = ds2.Tables(0).Rows(find).Item("s2")
                    a = Val(ds2.Tables(0).Rows(find).Item("s2")) - Val(TLC.Text)
                End If
                TLA.Text = (Val(T1.Text) + Val(a)) - Val(TLC.Text)
            End If
        End If
        ' Whatever path ran, the form opens on GroupBox1 with the other three groups hidden, and
        ' the screen call comes last.
        GroupBox1.Visible = True
        GroupBox2.Visible = False
        GroupBox3.Visible = False
        GroupBox4.Visible = False
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub


    Private Sub cst1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closes the connection opened on load, then re-enables the title form and runs its
        ' backclick routine.
        close_connection()
        title.Enabled = True
        title.backclick()
    End Sub

End Class
