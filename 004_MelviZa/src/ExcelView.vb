' Shows the result of exporting a VAT or CST return form to an Excel workbook and lets the user
' open that workbook. Callers set FlagType, ExclFile, ERetMenu and the period strings before
' showing the form. Load reads them to fill the period list and set the headings, then either
' brings Panel1 forward or calls MakeFile and reports whether the .xls now exists. The CirSetup
' table filled at load maps file types to program paths, which Button7 uses to launch the
' workbook. resetsale reloads the current assessee's sales and sales_comm tables, and closing the
' form hands control back to the calling screen.
Imports System.Data.OleDb
Partial Public Class ExcelView
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CirSetupDs As MelviZa.CirSetupDs
    Friend WithEvents CirSetupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CirSetupTableAdapter As MelviZa.CirSetupDsTableAdapters.CirSetupTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label

    Dim cl As New Class1

    ''' <summary>
    ''' Both counters are reset to zero only on the load path where EasyPrint is visible.
    ''' </summary>
    Dim CntDealer, CntFile As Integer

    ''' <summary>
    ''' Load compares FlagType case-insensitively but FormClosing compares it exactly, so only
    ''' mixed-case values such as "Form201A" reselect the menu item on close.
    ''' </summary>
    Public FlagType As String
    ''' <summary>
    ''' Path without extension; ".xls" is appended both for Label1 and for the existence check in
    ''' Load.
    ''' </summary>
    Public ExclFile As String
    Public id As String
    Public fdate As String
    ''' <summary>
    ''' For forms 205 and 205A, Load sets RetType to 0 and mon1 and mon2 to 4 and 3, a span from
    ''' April through the following March.
    ''' </summary>
    Public RetType, mon1, mon2 As Integer
    Dim SaleCmd, SaledtCmd As OleDbCommand
    Dim SaleDa, SaledtDa As OleDbDataAdapter
    Private SaleDs, SaledtDs As DataSet
    Dim SaleBi, SaledtBi As BindingSource
    Dim cn As New OleDbConnection

    ''' <summary>
    ''' When True, Load shows Panel1 with the form headings instead of creating the file at once,
    ''' except for forms 205 and 205A.
    ''' </summary>
    Public ERetMenu As Boolean
    ''' <summary>
    ''' Copied into ComboBox1 when ERetMenu is False: MonthSelPrinf when Assessessel.rettype is 1,
    ''' QuarterSelPrinf otherwise.
    ''' </summary>
    Public MonthSelPrinf, QuarterSelPrinf As String


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim l, i As Integer
        Dim DosFile As String
        Dim str1 As String
        ' Label1 holds the name with ".xls", so Mid drops the last four characters before the name
        ' is passed to cl.RetDosName; for example "ret201.xls" becomes "ret201".
        str1 = Mid(Label1.Text, 1, Len(Label1.Text) - 4)
        DosFile = cl.RetDosName(str1)
        ' The index returned by Find is applied to Tables(0).Rows, so it points at the matching
        ' row only while the binding source has no sort or filter.
        i = CirSetupBindingSource.Find("Text", "xls")
        If i = -1 Then CirSetupBindingSource.Find("Text", "XLS")
        If i <> -1 Then
            Try
                ' Column 2 of the CirSetup row names the program to run. Shell starts it with the
                ' file name as its argument and throws if that program can't be started.
                l = Shell(CirSetupDs.Tables(0).Rows(i).Item(2) & " " & DosFile, AppWinStyle.MaximizedFocus)
            Catch ex As Exception
                MsgBox("Excel Not Found ! Check Your Path in Main Screen -> VAT Library -> Library Setup -> File Type")
            End Try
        End If
    End Sub

    Private Sub ExcelView_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With EasyPrint hidden and Assesses showing, Assesses is re-enabled and its e-return menu
        ' is reopened on the item that matches FlagType.
        If EasyPrint.Visible = False And Assesses.Visible = True Then
            Assesses.Enabled = True
            Assesses.ERETURNToolStripMenuItem.ShowDropDown()
            Select Case FlagType
                Case "Form201"
                    Assesses.RETURN201REGULARToolStripMenuItem.Select()
                Case "Form201A"
                    Assesses.ANNEXTURE201ASALESToolStripMenuItem.Select()
                Case "Form201B"
                    Assesses.EFORM201BPURCHASEToolStripMenuItem.Select()
                Case "Form201C"
                    Assesses.EFORM201CSTOCKToolStripMenuItem.Select()
                Case "Form203"
                    Assesses.EFORM203ExemptionToolStripMenuItem.Select()
                Case "Form204"
                    Assesses.EFORM204DefermentOfTaxToolStripMenuItem.Select()
                Case "Form205"
                    Assesses.EFORM205ANNUALRETURNToolStripMenuItem.Select()
                Case "Form205A"
                    Assesses.FORM205AANNEXURETO205ToolStripMenuItem.Select()
                Case "Form3B"
                    Assesses.FORM3BCSTToolStripMenuItem.Select()
            End Select
        Else
            ' Otherwise only EasyPrint is re-enabled, and Assesses is left as it was.
            EasyPrint.Enabled = True
        End If
    End Sub

    Private Sub ExcelView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub ExcelView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form_Skin(Me)
        CenterToScreen()
        cl.SetVarForClsDll()
        ' CirSetup, the file-type table that Button7 reads, lives in the password-protected
        ' notification database and must be filled here before any lookup.
        CirSetupTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\Notification.mdb;Persist Security Info=True;Jet OLEDB:Database Password=" & Notif_Pass
        CirSetupTableAdapter.Connection.Open()
        CirSetupTableAdapter.Fill(CirSetupDs.CirSetup)
        ' resetsale builds its database path from id, so it depends on Load having run first.
        id = Assessessel.id
        If UCase(FlagType) = "FORM205" Or UCase(FlagType) = "FORM205A" Then
            RetType = 0
            ' The + operator binds tighter than &, so the year after StartFrm.yr is appended.
            Me.fdate = "31/03/" & StartFrm.yr + 1
            Me.mon1 = 4
            Me.mon2 = 3
        ElseIf UCase(FlagType) = "FORM201C" Then
            ComboBox1.Items.Clear()
            If Assessessel.rettype = 1 Then
                ComboBox1.Items.Add("April - June")
                ComboBox1.Items.Add("July - September")
                ComboBox1.Items.Add("October - December")
                ComboBox1.Items.Add("January - March")
            Else
                ComboBox1.Items.Add("Half1")
                ComboBox1.Items.Add("Half2")
            End If
        ElseIf Assessessel.rettype = 2 Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("April - June")
            ComboBox1.Items.Add("July - September")
            ComboBox1.Items.Add("October - December")
            ComboBox1.Items.Add("January - March")
        End If
        If EasyPrint.Visible = False Then
            ' Sets the form number and title shown on Panel1; no file is made on this path.
            If ERetMenu = True And UCase(FlagType) <> "FORM205" And UCase(FlagType) <> "FORM205A" Then
                Select Case UCase(FlagType)
                    Case "FORM201"
                        Label7.Text = "FORM 201"
                        Label8.Text = "REGULAR VAT RETURN"
                    Case "FORM201A"
                        Label7.Text = "FORM 201A"
                        Label8.Text = "SALES LIST"
                    Case "FORM201B"
                        Label7.Text = "FORM 201B"
                        Label8.Text = "PURCHASE LIST"
                    Case "FORM201C"
                        Label7.Text = "FORM 201C"
                        Label8.Text = "STOCK REGISTER"
                    Case "FORM203"
                        Label7.Text = "FORM 203"
                        Label8.Text = "RETURN FOR TAX EXEMPTION"
                    Case "FORM204"
                        Label7.Text = "FORM 204"
                        Label8.Text = "RETURN FOR TAX DEFERMENT"
                    Case "FORM3B"
                        Label7.Text = "FORM 3B"
                        Label8.Text = "REGULAR CST RETURN"
                End Select
                Panel1.BringToFront()
            Else
                ' Preselects the period the caller passed in before MakeFile runs.
                If ERetMenu = False Then
                    If Assessessel.rettype = 1 Then
                        ComboBox1.Text = MonthSelPrinf
                    Else
                        ComboBox1.Text = QuarterSelPrinf
                    End If
                End If

                Me.MakeFile()
                Me.Panel5.BringToFront()
                Label2.Visible = False
                Button1.Visible = False
                Label1.Visible = True
                Label1.Text = ExclFile & ".xls"

                ' Success is judged only by whether ExclFile.xls exists after MakeFile returns.
                If My.Computer.FileSystem.FileExists(ExclFile & ".xls") = True Then
                    Label6.Text = "File Created SuccessFully"
                Else
                    Label6.Text = "File Creation Error !"
                End If
            End If
        Else
            Me.Panel5.BringToFront()
            ' Button1's handler is called directly with Nothing for its event arguments, so that
            ' handler must not read e.
            CntDealer = 0
            CntFile = 0
            Label1.Visible = False
            Label2.Visible = False
            Label6.Text = "File Not Created"
            Button1_Click(Button1, Nothing)
        End If
    End Sub

    Public Sub resetsale()
        ' On Error Resume Next skips each Dispose whose field is still Nothing, as on the first
        ' call. It also hides any failure in opening or filling below.
        On Error Resume Next
        cn.Dispose()
        SaleCmd.Dispose()
        SaleDa.Dispose()
        SaleBi.Dispose()
        SaleDs.Dispose()
        SaledtCmd.Dispose()
        SaledtDa.Dispose()
        SaledtBi.Dispose()
        SaledtDs.Dispose()

        cn = New OleDbConnection
        SaleCmd = New OleDbCommand
        SaleDa = New OleDbDataAdapter
        SaleDs = New DataSet
        SaleBi = New BindingSource
        SaledtCmd = New OleDbCommand
        SaledtDa = New OleDbDataAdapter
        SaledtDs = New DataSet
        SaledtBi = New BindingSource

        ' The path is built from the data directory, the working year and id, as
        ' Data\yr\id\Assesses_master.mdb. The connection is left open after the method returns.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & id & "\Assesses_master.mdb"
        cn.Open()

        SaleCmd.Connection = cn
        SaleCmd.CommandText = "select * from sales"
        SaleCmd.ExecuteNonQuery()
        SaleDa.SelectCommand = SaleCmd
        ' Sales rows go into their own dataset under the table name "sales", which SaleBi then
        ' uses as its DataMember.
        SaleDa.Fill(SaleDs, "sales")
        SaleBi.DataSource = SaleDs
        SaleBi.DataMember = "sales"

        SaledtCmd.Connection = cn
        SaledtCmd.CommandText = "select * from sales_comm"
        SaledtCmd.ExecuteNonQuery()
        SaledtDa.SelectCommand = SaledtCmd
        ' sales_comm gets a separate dataset and binding source on the same open connection, so
        ' the two lists can be moved through independently.
        SaledtDa.Fill(SaledtDs, "sales_comm")
        SaledtBi.DataSource = SaledtDs
        SaledtBi.DataMember = "sales_comm"
    End Sub

End Class
