' Menu handlers of the dealer workspace, each of which opens another screen or starts a print for
' the selected dealer. Master items open a MasterGrid on one table of the dealer's own
' Assesses_master.mdb. Import items set ImpFile.FileFlg to the file kind and then show ImpFile, or
' show one of the two Excel importers. Print items run cl.setdata, disable this form and show
' Printf with a FlagRep code naming the form. Register and audit items instead set DFlg, FlStFlg
' or AuditForm.AUDITFLG before showing MonthSel or AuditForm. In every handler the flag is
' assigned before Show, so it is already in place when the opened screen starts.
Partial Public Class Assesses
    Inherits System.Windows.Forms.Form

    ' MASTER: the dealer's owners/partners, his branches and godowns, his commodities, customers,
    ' suppliers and bank accounts.
    Private Sub PARTNERSPROPRIETORDIRECTORSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PARTNERSPROPRIETORDIRECTORSToolStripMenuItem.Click
        ' owners and branchhelp are shown as they are, with no flag and no database path passed
        ' from here.
        owners.Show()
    End Sub

    Private Sub BRANCHESGODOWNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BRANCHESGODOWNToolStripMenuItem.Click
        branchhelp.Show()
    End Sub

    ''' <summary>The dealer's own master tables in his Assesses_master.mdb.</summary>
    Private Function DealerMdb() As String
        ' The path is built from StartFrm.yr and Assessessel.id each time it is called, so it
        ' always points at the dealer selected when the menu is clicked. For dealer id 7 it ends
        ' in \Data\<yr>\7\Assesses_master.mdb, the same path that AppTable.MastDb builds.
        Return StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
    End Function

    Private Sub COMMODITYFORDEALERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMMODITYFORDEALERToolStripMenuItem.Click
        ' Each MasterGrid gets a heading, this dealer's database, a table name and a column name,
        ' and is shown without waiting, so several grids can be open at once.
        Call New MasterGrid("COMMODITIES FOR DEALER", DealerMdb(), "commodities", "id").Show()
    End Sub

    Private Sub CUSTOMERSToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CUSTOMERSToolStripMenuItem1.Click
        Call New MasterGrid("CUSTOMERS", DealerMdb(), "customer", "custid").Show()
    End Sub

    Private Sub SUPPLIERSToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SUPPLIERSToolStripMenuItem1.Click
        Call New MasterGrid("SUPPLIERS", DealerMdb(), "supplier", "suplid").Show()
    End Sub

    Private Sub BANKACCOUNTSToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BANKACCOUNTSToolStripMenuItem1.Click
        Call New MasterGrid("BANK ACCOUNTS", DealerMdb(), "BankAccts", "BnkId").Show()
    End Sub

    ' IMPORT: the dealer's sales and purchases from a fixed-width (SDF), comma text or dBASE file,
    ' or from an Excel sheet.
    Private Sub SDFFORMATToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SDFFORMATToolStripMenuItem.Click
        ' FileFlg tells ImpFile which file kind to read: 1 fixed-width (SDF), 2 comma text, 3
        ' dBASE. All three handlers then show the same ImpFile screen.
        ImpFile.FileFlg = 1
        ImpFile.Show()
    End Sub

    Private Sub TEXTFORMATCOMMAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXTFORMATCOMMAToolStripMenuItem.Click
        ImpFile.FileFlg = 2
        ImpFile.Show()
    End Sub

    Private Sub DBFFORMATToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBFFORMATToolStripMenuItem.Click
        ImpFile.FileFlg = 3
        ImpFile.Show()
    End Sub

    Private Sub EXCELSHEETGOVTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXCELSHEETGOVTToolStripMenuItem.Click
        ' The two Excel importers are separate screens and take no flag from here.
        EXLIMPORT.Show()
    End Sub

    Private Sub EXCELSHEETMELVIZAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXCELSHEETMELVIZAToolStripMenuItem.Click
        ExcelImp.Show()
    End Sub

    ' Registers and the dealers' filing reports (the period picker MonthSel, as on StartFrm).
    Private Sub DEALERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEALERToolStripMenuItem.Click
        ' Unlike the return forms, the dealer register sets FlagRep without calling cl.setdata
        ' first, because it is not a single-dealer form.
        Me.Enabled = False
        Printf.FlagRep = "DEALREG"
        Printf.Show()
    End Sub

    Private Sub DEALERLABELPRINTINGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEALERLABELPRINTINGToolStripMenuItem.Click
        AddPrnt.Show()
    End Sub

    Private Sub DEALERToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEALERToolStripMenuItem1.Click
        ' DFlg picks the report that MonthSel produces once a period is chosen: 2 for this item, 3
        ' for VAT payable, 4 for filing status.
        DFlg = 2
        MonthSel.Show()
    End Sub

    Private Sub DEALERVATPAYABLEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEALERVATPAYABLEToolStripMenuItem.Click
        DFlg = 3
        MonthSel.Show()
    End Sub

    Private Sub DEALERFILINGSTATUSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEALERFILINGSTATUSToolStripMenuItem.Click
        DFlg = 4
        ' Filing status sets FlStFlg to 4 as well as DFlg to 4; the other MonthSel items leave
        ' FlStFlg as it was.
        FlStFlg = 4
        MonthSel.Show()
    End Sub

    Private Sub RETURN201RESTIFIERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RETURN201RESTIFIERToolStripMenuItem.Click
        RecDispMod()
    End Sub

    ' VAT RETURN and the return's lists: each prints its form through Printf, as FORM 201 does.
    Private Sub FORM201AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM201AToolStripMenuItem.Click
        ' cl.setdata runs before the form is disabled and Printf is shown, so the print engine
        ' reads the data of the dealer selected now. The handlers below repeat this pattern with
        ' only the FlagRep changed.
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form201A"
        Printf.Show()
    End Sub

    Private Sub FORM201BToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM201BToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form201B"
        Printf.Show()
    End Sub

    Private Sub FORM201CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM201CToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form201C"
        Printf.Show()
    End Sub

    Private Sub FORM201A201B201CBLANKFORINONEPAGEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM201A201B201CBLANKFORINONEPAGEToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form201ABC"
        Printf.Show()
    End Sub

    ''' <summary>
    ''' This menu item is identified only by the code it sends: Form202A. The two items after it
    ''' send Form202B and Form202C.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form202A"
        Printf.Show()
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form202B"
        Printf.Show()
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form202C"
        Printf.Show()
    End Sub

    Private Sub FORM202A202B202CBLANKINONEPAGEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM202A202B202CBLANKINONEPAGEToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form202ABC"
        Printf.Show()
    End Sub

    Private Sub FORM205ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM205ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form205"
        Printf.Show()
    End Sub

    Private Sub FORM205AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM205AToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form205A"
        Printf.Show()
    End Sub

    Private Sub FORM210CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM210CToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form210C"
        Printf.Show()
    End Sub

    Private Sub VATSTATEMENTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VATSTATEMENTToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "VATSTATEMENT"
        Printf.Show()
    End Sub

    Private Sub GLOBALRETURNSUMMARYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GLOBALRETURNSUMMARYToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Summ201"
        Printf.Show()
    End Sub

    ''' <summary>
    ''' Ret201 and Summ201 (above) go through the same setdata, disable and show steps as the
    ''' numbered forms.
    ''' </summary>
    Private Sub RETURNToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RETURNToolStripMenuItem1.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Ret201"
        Printf.Show()
    End Sub

    ' MASTER: the dealer's nature of business (nature, read by Form 101), his opening stock for VAT
    ' (stock, read by Form 108) and his capacity and production (production_master and
    ' production_capacity, read by Form 101E).
    Private Sub NATUREOFBUSINESSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NATUREOFBUSINESSToolStripMenuItem.Click
        ' The nature table is opened with assessesid as its column, the same column that the
        ' production grid below uses.
        Call New MasterGrid("NATURE OF BUSINESS", DealerMdb(), "nature", "assessesid").Show()
    End Sub

    Private Sub OPENINGSTOCKFORVATToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPENINGSTOCKFORVATToolStripMenuItem1.Click
        ' The stock grid is the only master grid given "1" rather than a column name.
        Call New MasterGrid("OPENING STOCK FOR VAT", DealerMdb(), "stock", "1").Show()
    End Sub

    Private Sub CAPACITYANDPRODUCTIONToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAPACITYANDPRODUCTIONToolStripMenuItem1.Click
        ' Capacity and production open as two independent windows, capacity first, each on its own
        ' table of the same database.
        Call New MasterGrid("CAPACITY", DealerMdb(), "production_capacity", "comdesc").Show()
        Call New MasterGrid("PRODUCTION", DealerMdb(), "production_master", "assessesid").Show()
    End Sub

    ' REPORTS: the dealer's customer and supplier registers (the engine's reportcust reads FlagRep).
    Private Sub CUSTOMERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CUSTOMERToolStripMenuItem.Click
        ' The customer and supplier registers go through PrintForm, so they also get cl.setdata
        ' before printing.
        PrintForm("CUSTOMER")
    End Sub

    Private Sub SUPPLIERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SUPPLIERToolStripMenuItem.Click
        PrintForm("SUPPLIER")
    End Sub

    ' AUDIT: parts A and B of the audit report, as DEALERS OTHER THAN ABOVE opens part C.
    Private Sub TRADERSLOCALSALESPURCHASEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TRADERSLOCALSALESPURCHASEToolStripMenuItem.Click
        ' AUDITFLG 1 selects part A and 2 selects part B. No setdata is done here, and the
        ' workspace is disabled before AuditForm opens.
        Me.Enabled = False
        AuditForm.AUDITFLG = 1
        AuditForm.Show()
    End Sub

    Private Sub TRADERSVATCSTREGISTRATEREDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TRADERSVATCSTREGISTRATEREDToolStripMenuItem.Click
        Me.Enabled = False
        AuditForm.AUDITFLG = 2
        AuditForm.Show()
    End Sub

    ' A print item: the dealer's data copied for the reports (Class1.setdata), then the print screen for
    ' FlagRep. PT (Forms 1, 3, 5, 5A) and CST (Forms A, V(B), IX(B)) are the engine's forms of the same names.
    Private Sub PrintForm(ByVal FlagRep As String)
        ' The order of steps matters: the dealer's data is copied before Printf is shown, and
        ' FlagRep is set before Show, so the engine finds both when it starts.
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = FlagRep
        Printf.Show()
    End Sub

    Private Sub FORM1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM1ToolStripMenuItem.Click
        ' The PT items send FormI, FormIII, FormV and FormVA in menu order. This item sends FormI.
        PrintForm("FormI")
    End Sub

    Private Sub FORM5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM5ToolStripMenuItem.Click
        ' This item sends FormIII, while the monthly return item below sends FormV.
        PrintForm("FormIII")
    End Sub

    Private Sub FORM5MONTHLYRETURNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM5MONTHLYRETURNToolStripMenuItem.Click
        PrintForm("FormV")
    End Sub

    Private Sub FORM5AANNUALRETURNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM5AANNUALRETURNToolStripMenuItem.Click
        PrintForm("FormVA")
    End Sub

    Private Sub FORMACSTAPPLICATIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORMACSTAPPLICATIONToolStripMenuItem.Click
        ' The CST items send FormA, FormVB and FormIXB through the same PrintForm path.
        PrintForm("FormA")
    End Sub

    Private Sub FORMVBCSTDECLARATIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORMVBCSTDECLARATIONToolStripMenuItem.Click
        PrintForm("FormVB")
    End Sub

    Private Sub FORMIXBAPPEALUNDERCSTACTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORMIXBAPPEALUNDERCSTACTToolStripMenuItem.Click
        PrintForm("FormIXB")
    End Sub
End Class
