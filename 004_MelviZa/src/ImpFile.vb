#Region "Imports"
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Management
#End Region

Partial Public Class ImpFile
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Saved import options are read from SETUP.mdb through Cn1 and filtered by the current FileFlg
    ''' value.
    ''' </summary>
    Friend WithEvents ImpOptDs As MelviZa.ImpOptDs
    Friend WithEvents ImpOptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImpOptTableAdapter As MelviZa.ImpOptDsTableAdapters.ImpOptTableAdapter
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button

#Region "Common Dataset Trasfer Procedures"

#Region "TablelAdapter Form Closing"
    ''' <summary>
    ''' Only Cn is closed here and Cn1 stays open. The next Load closes Cn1 before changing its
    ''' connection string.
    ''' </summary>
    Private Sub ImpFile_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Cmd.Dispose()
        Cn.Close()
        Assesses.Enabled = True
        Assesses.DATAIMPORTToolStripMenuItem.ShowDropDown()
        ' FileFlg 3, 2 and 1 select the DBF, comma-text and SDF items. Any other value leaves the
        ' drop-down open with nothing selected.
        If FileFlg = 3 Then
            Assesses.DBFFORMATToolStripMenuItem.Select()
        ElseIf FileFlg = 2 Then
            Assesses.TEXTFORMATCOMMAToolStripMenuItem.Select()
        ElseIf FileFlg = 1 Then
            Assesses.SDFFORMATToolStripMenuItem.Select()
        End If
    End Sub
#End Region

#Region "TablelAdapter Filling"
    Private Sub ImpFile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failing step, such as a missing database file, is skipped and loading continues, so a
        ' table that could not be filled simply stays empty.
        On Error Resume Next
        ' An OleDbConnection's ConnectionString cannot be changed while it is open, so each
        ' connection is closed before it is repointed.
        Cn1.Close()
        Cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StartFrm.StrDataDir + "\Data\SETUP.mdb"
        Cn1.Open()
        Cn.Close()
        ' The year and assessee id name nested folders. For example, yr 2010 and id 7 give
        ' StrDataDir\Data\2010\7\Assesses_master.mdb.
        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & CStr(StartFrm.yr) & "\" & Assessessel.id & "\Assesses_master.mdb"
        Cn.Open()
        Sales_commTableAdapter.Connection = Cn
        Sales_commTableAdapter.Fill(Me.SalecomDs.sales_comm)
        SalesTableAdapter.Connection = Cn
        SalesTableAdapter.Fill(Me.SaleDs.sales)
        Purchase_commTableAdapter.Connection = Cn
        Purchase_commTableAdapter.Fill(PurchcomDs.purchase_comm)
        PurchaseTableAdapter.Connection = Cn
        PurchaseTableAdapter.Fill(Me.PurchaseDs.purchase)
        SupplierTableAdapter.Connection = Cn
        SupplierTableAdapter.Fill(Me.SupplierDS.supplier)
        CustomerTableAdapter.Connection = Cn
        CustomerTableAdapter.Fill(Me.CustomerDS.customer)
        CommoditiesTableAdapter.Connection = Cn
        CommoditiesTableAdapter.Fill(Me.CommDs.commodities)
        ImpOptTableAdapter.Connection = Cn1
        ' FileFlg is passed as a string parameter so that only options for the chosen format load.
        ' If any row is found, rstotext copies it into the controls.
        ImpOptTableAdapter.Fill(Me.ImpOptDs.ImpOpt, FileFlg.ToString())
        If ImpOptBindingSource.Count > 0 Then
            rstotext()
        End If
        ' For rettype 2 the period list becomes four quarters in April-to-March order. For any
        ' other rettype, the items already in ComboBox1 stay.
        If Assessessel.rettype = 2 Then
            ComboBox1.Items.Clear()
            Label3.Text = "QUARTER"
            ComboBox1.Items.Add("Apr-Jun")
            ComboBox1.Items.Add("Jul-Sep")
            ComboBox1.Items.Add("Oct-Dec")
            ComboBox1.Items.Add("Jan-Mar")
        End If
        ' Resizing and centering run last, after the file selection, panel hiding and ComDefault
        ' have set up the controls.
        SelFile()
        Panel2.Visible = False
        Panel4.Visible = False
        ComDefault()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        CenterToScreen()
    End Sub
#End Region

#End Region

End Class
