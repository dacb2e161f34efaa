Partial Class Assesses
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MASTERToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NATUREOFBUSINESSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BANKACCOUNTSToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.COMMODITYFORDEALERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BRANCHESGODOWNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PARTNERSPROPRIETORDIRECTORSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SUPPLIERSToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CUSTOMERSToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.OPENINGSTOCKFORVATToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CAPACITYANDPRODUCTIONToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM201ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TURNOVERANDTAXESLUMPSUMTAXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.PURCHASEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SALESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CLOSINGSTOCKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.AVAILMENTOFEXEMPTIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AVAILMENTOFDIFFERMENTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CHALLANDETAILSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VATRETURNSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PRINTRETURNSETToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.VATSTATEMENTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM201ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURNToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GLOBALRETURNSUMMARYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ANNEXURESFORRETURNFORM201ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM201AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM201BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM201CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM201A201B201CBLANKFORINONEPAGEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.FORM203ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM204ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.LUMPSUMSTATEMENTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM202ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ANNEXUREFORRETURNFORM202ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM202A202B202CBLANKINONEPAGEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ANNEXURE = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM212ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM213ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM216ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM205ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM205AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ERETURNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURN201REGULARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripSeparator
        Me.ANNEXTURE201ASALESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EFORM201BPURCHASEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EFORM201CSTOCKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripSeparator
        Me.EFORM203ExemptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EFORM204DefermentOfTaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripSeparator
        Me.EFORM205ANNUALRETURNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM205AANNEXURETO205ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AuditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TRADERSLOCALSALESPURCHASEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TRADERSVATCSTREGISTRATEREDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DEALERSOTHERTHANABOVESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripSeparator
        Me.AUTODATAFROMANNUALRETURNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripSeparator
        Me.CLEARAUDITREPROTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DATAIMPORTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TEXTFORMATCOMMAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.SDFFORMATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.EXCELSHEETGOVTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.EXCELSHEETMELVIZAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.DBFFORMATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MELVIZAEXCELSHEETToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SALESSHEETToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PURCHASESHEETToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GOVTEXCELSHEETSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.INVOICEUPTO500ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.INVOICEUPTO1000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.INVOICEUPTO5000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.INVOICEUPTO20000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.INVOICEUPTO40000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ANNEXURE201BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.ANNEXURE201CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURN201ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURN204ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURN203ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURN205ANNUALToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ANNEXYRE205AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GENERALFORMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.REGISTRATIONFORMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM101APPLICATIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM101APPLICATIONToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM101APPLICATIONToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM101APPLICATIONToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM101APPLICATIONToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM101APPLICATIONToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.DECLARATIONFORMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM105ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM107ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM108ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Form207ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.APPLICATIONFORMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM103ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM206ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM209ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM210ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM210AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM210BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM210CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM306ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM306ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.MOVEMENTOFGOALSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM402ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM403ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM404ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.APEALToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM501ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM502ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.WORKCONTRACTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM701ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM702ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM703ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM704ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.OTHERSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM601ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM603ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM604ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.CSTINFORMATIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.TURNOVERANDTAXESREPORTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.CSTSTATEMENTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.FORMACSTAPPLICATIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORMVBCSTDECLARATIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORMIXBAPPEALUNDERCSTACTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PROFTAXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FORM5MONTHLYRETURNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator
        Me.FORM5AANNUALRETURNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.REGISTER = New System.Windows.Forms.ToolStripMenuItem
        Me.REPORTSANALYSISToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.DEALERFILINGSTATUSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.DEALERToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.DEALERVATPAYABLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MASTERREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DEALERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.CUSTOMERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.SUPPLIERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.DEALERLABELPRINTINGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.GLOBALSUMMARY201ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.internet = New System.Windows.Forms.ToolStripMenuItem
        Me.EMAILToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.FILEMANAGERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.LETTERWRITERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.STANDARDLETTERSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DEFINEMACROSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripSeparator
        Me.PRINTERSETUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CALCULATORToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NOTEPAdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURN201RESTIFIERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURNCORRECTIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.returntype = New System.Windows.Forms.Label
        Me.FileNo = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.contactno = New System.Windows.Forms.Label
        Me.tinno1 = New System.Windows.Forms.Label
        Me.dealer = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Fyear = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.SetPathBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SetPathDs = New MelviZa.SetPathDs
        Me.SetPathTableAdapter = New MelviZa.SetPathDsTableAdapters.SetpathTableAdapter
        Me.pnlsumm = New System.Windows.Forms.Panel
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PaiddetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Paymentds = New MelviZa.Paymentds
        Me.PaiddetTableAdapter = New MelviZa.PaymentdsTableAdapters.paiddetTableAdapter
        Me.UserControl11 = New EscapeSeq.UserControl1
        Me.c1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MODIFYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.REMOVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CirSetupDs = New MelviZa.CirSetupDs
        Me.CirSetupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CirSetupTableAdapter = New MelviZa.CirSetupDsTableAdapters.CirSetupTableAdapter
        Me.stb1 = New System.Windows.Forms.StatusBar
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.FORM3BCSTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.SetPathBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetPathDs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlsumm.SuspendLayout()
        CType(Me.PaiddetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paymentds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.c1.SuspendLayout()
        CType(Me.CirSetupDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CirSetupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 0
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MASTERToolStripMenuItem1, Me.TRToolStripMenuItem, Me.VATRETURNSToolStripMenuItem, Me.ERETURNToolStripMenuItem, Me.AuditToolStripMenuItem, Me.DATAIMPORTToolStripMenuItem, Me.GENERALFORMSToolStripMenuItem, Me.ToolStripMenuItem4, Me.PROFTAXToolStripMenuItem, Me.ToolsToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 57)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 35
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MASTERToolStripMenuItem1
        '
        Me.MASTERToolStripMenuItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MASTERToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NATUREOFBUSINESSToolStripMenuItem, Me.BANKACCOUNTSToolStripMenuItem1, Me.COMMODITYFORDEALERToolStripMenuItem, Me.BRANCHESGODOWNToolStripMenuItem, Me.PARTNERSPROPRIETORDIRECTORSToolStripMenuItem, Me.SUPPLIERSToolStripMenuItem1, Me.CUSTOMERSToolStripMenuItem1, Me.ToolStripMenuItem7, Me.OPENINGSTOCKFORVATToolStripMenuItem1, Me.CAPACITYANDPRODUCTIONToolStripMenuItem1})
        Me.MASTERToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.MASTERToolStripMenuItem1.Name = "MASTERToolStripMenuItem1"
        Me.MASTERToolStripMenuItem1.Size = New System.Drawing.Size(70, 20)
        Me.MASTERToolStripMenuItem1.Text = "&MASTER"
        '
        'NATUREOFBUSINESSToolStripMenuItem
        '
        Me.NATUREOFBUSINESSToolStripMenuItem.Name = "NATUREOFBUSINESSToolStripMenuItem"
        Me.NATUREOFBUSINESSToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.NATUREOFBUSINESSToolStripMenuItem.Text = "&NATURE OF BUSINESS"
        '
        'BANKACCOUNTSToolStripMenuItem1
        '
        Me.BANKACCOUNTSToolStripMenuItem1.Name = "BANKACCOUNTSToolStripMenuItem1"
        Me.BANKACCOUNTSToolStripMenuItem1.Size = New System.Drawing.Size(267, 22)
        Me.BANKACCOUNTSToolStripMenuItem1.Text = "BANK &ACCOUNTS"
        '
        'COMMODITYFORDEALERToolStripMenuItem
        '
        Me.COMMODITYFORDEALERToolStripMenuItem.Name = "COMMODITYFORDEALERToolStripMenuItem"
        Me.COMMODITYFORDEALERToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.COMMODITYFORDEALERToolStripMenuItem.Text = "&COMMODITY FOR DEALER"
        '
        'BRANCHESGODOWNToolStripMenuItem
        '
        Me.BRANCHESGODOWNToolStripMenuItem.Name = "BRANCHESGODOWNToolStripMenuItem"
        Me.BRANCHESGODOWNToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.BRANCHESGODOWNToolStripMenuItem.Text = "&BRANCHES && GODOWN"
        '
        'PARTNERSPROPRIETORDIRECTORSToolStripMenuItem
        '
        Me.PARTNERSPROPRIETORDIRECTORSToolStripMenuItem.Name = "PARTNERSPROPRIETORDIRECTORSToolStripMenuItem"
        Me.PARTNERSPROPRIETORDIRECTORSToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.PARTNERSPROPRIETORDIRECTORSToolStripMenuItem.Text = "&PARTNERS/DIRECTORS...."
        '
        'SUPPLIERSToolStripMenuItem1
        '
        Me.SUPPLIERSToolStripMenuItem1.Name = "SUPPLIERSToolStripMenuItem1"
        Me.SUPPLIERSToolStripMenuItem1.Size = New System.Drawing.Size(267, 22)
        Me.SUPPLIERSToolStripMenuItem1.Text = "S&UPPLIERS"
        '
        'CUSTOMERSToolStripMenuItem1
        '
        Me.CUSTOMERSToolStripMenuItem1.Name = "CUSTOMERSToolStripMenuItem1"
        Me.CUSTOMERSToolStripMenuItem1.Size = New System.Drawing.Size(267, 22)
        Me.CUSTOMERSToolStripMenuItem1.Text = "CUS&TOMERS"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(264, 6)
        '
        'OPENINGSTOCKFORVATToolStripMenuItem1
        '
        Me.OPENINGSTOCKFORVATToolStripMenuItem1.Name = "OPENINGSTOCKFORVATToolStripMenuItem1"
        Me.OPENINGSTOCKFORVATToolStripMenuItem1.Size = New System.Drawing.Size(267, 22)
        Me.OPENINGSTOCKFORVATToolStripMenuItem1.Text = "&OPENING STOCK FOR VAT"
        '
        'CAPACITYANDPRODUCTIONToolStripMenuItem1
        '
        Me.CAPACITYANDPRODUCTIONToolStripMenuItem1.Name = "CAPACITYANDPRODUCTIONToolStripMenuItem1"
        Me.CAPACITYANDPRODUCTIONToolStripMenuItem1.Size = New System.Drawing.Size(267, 22)
        Me.CAPACITYANDPRODUCTIONToolStripMenuItem1.Text = "CAPACITY AND PRO&DUCTION"
        '
        'TRToolStripMenuItem
        '
        Me.TRToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TRToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.FORM201ToolStripMenuItem, Me.TURNOVERANDTAXESLUMPSUMTAXToolStripMenuItem, Me.ToolStripMenuItem2, Me.PURCHASEToolStripMenuItem, Me.SALESToolStripMenuItem, Me.CLOSINGSTOCKToolStripMenuItem, Me.ToolStripMenuItem3, Me.AVAILMENTOFEXEMPTIONToolStripMenuItem, Me.AVAILMENTOFDIFFERMENTToolStripMenuItem, Me.ToolStripSeparator1, Me.CHALLANDETAILSToolStripMenuItem})
        Me.TRToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.TRToolStripMenuItem.Name = "TRToolStripMenuItem"
        Me.TRToolStripMenuItem.Size = New System.Drawing.Size(110, 20)
        Me.TRToolStripMenuItem.Text = "&TRANSACTION"
        Me.TRToolStripMenuItem.ToolTipText = "VAT TRANSACTION ENTRY"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(305, 22)
        Me.ToolStripMenuItem1.Text = "VAT CALCULATION"
        '
        'FORM201ToolStripMenuItem
        '
        Me.FORM201ToolStripMenuItem.Name = "FORM201ToolStripMenuItem"
        Me.FORM201ToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.FORM201ToolStripMenuItem.Text = "TURNOVER AND TAXES"
        '
        'TURNOVERANDTAXESLUMPSUMTAXToolStripMenuItem
        '
        Me.TURNOVERANDTAXESLUMPSUMTAXToolStripMenuItem.Name = "TURNOVERANDTAXESLUMPSUMTAXToolStripMenuItem"
        Me.TURNOVERANDTAXESLUMPSUMTAXToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.TURNOVERANDTAXESLUMPSUMTAXToolStripMenuItem.Text = "TURNOVER AND TAXES (&LUMPSUM)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(302, 6)
        '
        'PURCHASEToolStripMenuItem
        '
        Me.PURCHASEToolStripMenuItem.Name = "PURCHASEToolStripMenuItem"
        Me.PURCHASEToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.PURCHASEToolStripMenuItem.Text = "&PURCHASE"
        '
        'SALESToolStripMenuItem
        '
        Me.SALESToolStripMenuItem.Name = "SALESToolStripMenuItem"
        Me.SALESToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.SALESToolStripMenuItem.Text = "&SALES"
        Me.SALESToolStripMenuItem.ToolTipText = "Tax Invoice Entry of Sales with Commodity Details"
        '
        'CLOSINGSTOCKToolStripMenuItem
        '
        Me.CLOSINGSTOCKToolStripMenuItem.Name = "CLOSINGSTOCKToolStripMenuItem"
        Me.CLOSINGSTOCKToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.CLOSINGSTOCKToolStripMenuItem.Text = "CLOSING STOC&K"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(302, 6)
        '
        'AVAILMENTOFEXEMPTIONToolStripMenuItem
        '
        Me.AVAILMENTOFEXEMPTIONToolStripMenuItem.Name = "AVAILMENTOFEXEMPTIONToolStripMenuItem"
        Me.AVAILMENTOFEXEMPTIONToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.AVAILMENTOFEXEMPTIONToolStripMenuItem.Text = "AVAILMENT OF &EXEMPTION"
        '
        'AVAILMENTOFDIFFERMENTToolStripMenuItem
        '
        Me.AVAILMENTOFDIFFERMENTToolStripMenuItem.Name = "AVAILMENTOFDIFFERMENTToolStripMenuItem"
        Me.AVAILMENTOFDIFFERMENTToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.AVAILMENTOFDIFFERMENTToolStripMenuItem.Text = "AVAILMENT OF DI&FFERMENT"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(302, 6)
        '
        'CHALLANDETAILSToolStripMenuItem
        '
        Me.CHALLANDETAILSToolStripMenuItem.Name = "CHALLANDETAILSToolStripMenuItem"
        Me.CHALLANDETAILSToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.CHALLANDETAILSToolStripMenuItem.Text = "&CHALLAN DETAILS"
        '
        'VATRETURNSToolStripMenuItem
        '
        Me.VATRETURNSToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.VATRETURNSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PRINTRETURNSETToolStripMenuItem, Me.ToolStripMenuItem18, Me.VATSTATEMENTToolStripMenuItem, Me.FORM201ToolStripMenuItem1, Me.ANNEXURESFORRETURNFORM201ToolStripMenuItem, Me.ToolStripSeparator3, Me.FORM203ToolStripMenuItem, Me.FORM204ToolStripMenuItem, Me.ToolStripMenuItem17, Me.LUMPSUMSTATEMENTToolStripMenuItem, Me.FORM202ToolStripMenuItem, Me.ANNEXUREFORRETURNFORM202ToolStripMenuItem, Me.ANNEXURE, Me.FORM212ToolStripMenuItem, Me.FORM213ToolStripMenuItem, Me.FORM216ToolStripMenuItem, Me.ToolStripMenuItem16, Me.FORM205ToolStripMenuItem, Me.FORM205AToolStripMenuItem})
        Me.VATRETURNSToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.VATRETURNSToolStripMenuItem.Name = "VATRETURNSToolStripMenuItem"
        Me.VATRETURNSToolStripMenuItem.Size = New System.Drawing.Size(98, 20)
        Me.VATRETURNSToolStripMenuItem.Text = "VAT &RETURN"
        Me.VATRETURNSToolStripMenuItem.ToolTipText = "PRINTER RETURN AND ANNEXURES"
        '
        'PRINTRETURNSETToolStripMenuItem
        '
        Me.PRINTRETURNSETToolStripMenuItem.Name = "PRINTRETURNSETToolStripMenuItem"
        Me.PRINTRETURNSETToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.PRINTRETURNSETToolStripMenuItem.Text = "PRINT RET&URN SET "
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ToolStripMenuItem18.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolStripMenuItem18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem18.Enabled = False
        Me.ToolStripMenuItem18.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.ShowShortcutKeys = False
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(324, 22)
        Me.ToolStripMenuItem18.Text = "       RETURN FOR REGULAR TAX PAYERS"
        '
        'VATSTATEMENTToolStripMenuItem
        '
        Me.VATSTATEMENTToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.VATSTATEMENTToolStripMenuItem.Name = "VATSTATEMENTToolStripMenuItem"
        Me.VATSTATEMENTToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.VATSTATEMENTToolStripMenuItem.Text = "VAT &STATEMENT"
        '
        'FORM201ToolStripMenuItem1
        '
        Me.FORM201ToolStripMenuItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM201ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RETURNToolStripMenuItem, Me.RETURNToolStripMenuItem1, Me.GLOBALRETURNSUMMARYToolStripMenuItem})
        Me.FORM201ToolStripMenuItem1.Name = "FORM201ToolStripMenuItem1"
        Me.FORM201ToolStripMenuItem1.ShowShortcutKeys = False
        Me.FORM201ToolStripMenuItem1.Size = New System.Drawing.Size(324, 22)
        Me.FORM201ToolStripMenuItem1.Text = "FORM 201   - MONTHLY/QUARTERLY"
        '
        'RETURNToolStripMenuItem
        '
        Me.RETURNToolStripMenuItem.Name = "RETURNToolStripMenuItem"
        Me.RETURNToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.RETURNToolStripMenuItem.Text = "RETURN - FORM 201"
        '
        'RETURNToolStripMenuItem1
        '
        Me.RETURNToolStripMenuItem1.Name = "RETURNToolStripMenuItem1"
        Me.RETURNToolStripMenuItem1.Size = New System.Drawing.Size(212, 22)
        Me.RETURNToolStripMenuItem1.Text = "RETURN SUMMARY"
        '
        'GLOBALRETURNSUMMARYToolStripMenuItem
        '
        Me.GLOBALRETURNSUMMARYToolStripMenuItem.Name = "GLOBALRETURNSUMMARYToolStripMenuItem"
        Me.GLOBALRETURNSUMMARYToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.GLOBALRETURNSUMMARYToolStripMenuItem.Text = "GLOBAL SUMMARY"
        '
        'ANNEXURESFORRETURNFORM201ToolStripMenuItem
        '
        Me.ANNEXURESFORRETURNFORM201ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FORM201AToolStripMenuItem, Me.FORM201BToolStripMenuItem, Me.FORM201CToolStripMenuItem, Me.FORM201A201B201CBLANKFORINONEPAGEToolStripMenuItem})
        Me.ANNEXURESFORRETURNFORM201ToolStripMenuItem.Name = "ANNEXURESFORRETURNFORM201ToolStripMenuItem"
        Me.ANNEXURESFORRETURNFORM201ToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.ANNEXURESFORRETURNFORM201ToolStripMenuItem.Text = "ANNEXURES FOR RETURN FORM 201"
        '
        'FORM201AToolStripMenuItem
        '
        Me.FORM201AToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM201AToolStripMenuItem.Name = "FORM201AToolStripMenuItem"
        Me.FORM201AToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM201AToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.FORM201AToolStripMenuItem.Text = "FORM 201A - SALES LIST"
        '
        'FORM201BToolStripMenuItem
        '
        Me.FORM201BToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM201BToolStripMenuItem.Name = "FORM201BToolStripMenuItem"
        Me.FORM201BToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM201BToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.FORM201BToolStripMenuItem.Text = "FORM 201B - PURCHASE LIST"
        '
        'FORM201CToolStripMenuItem
        '
        Me.FORM201CToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM201CToolStripMenuItem.Name = "FORM201CToolStripMenuItem"
        Me.FORM201CToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM201CToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.FORM201CToolStripMenuItem.Text = "FORM 201C - CLOSING STOCK"
        '
        'FORM201A201B201CBLANKFORINONEPAGEToolStripMenuItem
        '
        Me.FORM201A201B201CBLANKFORINONEPAGEToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM201A201B201CBLANKFORINONEPAGEToolStripMenuItem.Name = "FORM201A201B201CBLANKFORINONEPAGEToolStripMenuItem"
        Me.FORM201A201B201CBLANKFORINONEPAGEToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.FORM201A201B201CBLANKFORINONEPAGEToolStripMenuItem.Text = "FORM 201A/201B/201C - ONE PAGE"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(321, 6)
        '
        'FORM203ToolStripMenuItem
        '
        Me.FORM203ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM203ToolStripMenuItem.Name = "FORM203ToolStripMenuItem"
        Me.FORM203ToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM203ToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.FORM203ToolStripMenuItem.Text = "FORM 203   - INCENTIVES"
        '
        'FORM204ToolStripMenuItem
        '
        Me.FORM204ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM204ToolStripMenuItem.Name = "FORM204ToolStripMenuItem"
        Me.FORM204ToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM204ToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.FORM204ToolStripMenuItem.Text = "FORM 204   - DEFERMENT OF TAX"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ToolStripMenuItem17.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolStripMenuItem17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem17.Enabled = False
        Me.ToolStripMenuItem17.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.ShowShortcutKeys = False
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(324, 22)
        Me.ToolStripMenuItem17.Text = "       RETURN FOR LUMPSUM TAX PAYERS"
        '
        'LUMPSUMSTATEMENTToolStripMenuItem
        '
        Me.LUMPSUMSTATEMENTToolStripMenuItem.Name = "LUMPSUMSTATEMENTToolStripMenuItem"
        Me.LUMPSUMSTATEMENTToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.LUMPSUMSTATEMENTToolStripMenuItem.Text = "LU&MPSUM STATEMENT"
        '
        'FORM202ToolStripMenuItem
        '
        Me.FORM202ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM202ToolStripMenuItem.Name = "FORM202ToolStripMenuItem"
        Me.FORM202ToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM202ToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.FORM202ToolStripMenuItem.Text = "FORM 202   - LUMPSUM TAX"
        '
        'ANNEXUREFORRETURNFORM202ToolStripMenuItem
        '
        Me.ANNEXUREFORRETURNFORM202ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem13, Me.FORM202A202B202CBLANKINONEPAGEToolStripMenuItem})
        Me.ANNEXUREFORRETURNFORM202ToolStripMenuItem.Name = "ANNEXUREFORRETURNFORM202ToolStripMenuItem"
        Me.ANNEXUREFORRETURNFORM202ToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.ANNEXUREFORRETURNFORM202ToolStripMenuItem.Text = "ANNEXURE FOR RETURN FORM 202 "
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(315, 22)
        Me.ToolStripMenuItem9.Text = "FORM 202A - PURCHASE LIST "
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(315, 22)
        Me.ToolStripMenuItem10.Text = "FORM 202B - SALES LIST"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(315, 22)
        Me.ToolStripMenuItem13.Text = "FORM 202C - PURCHASE LIST"
        '
        'FORM202A202B202CBLANKINONEPAGEToolStripMenuItem
        '
        Me.FORM202A202B202CBLANKINONEPAGEToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM202A202B202CBLANKINONEPAGEToolStripMenuItem.Name = "FORM202A202B202CBLANKINONEPAGEToolStripMenuItem"
        Me.FORM202A202B202CBLANKINONEPAGEToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.FORM202A202B202CBLANKINONEPAGEToolStripMenuItem.Text = "FORM 202A/202B/202C - ONE PAGE"
        '
        'ANNEXURE
        '
        Me.ANNEXURE.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ANNEXURE.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ANNEXURE.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ANNEXURE.Enabled = False
        Me.ANNEXURE.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.ANNEXURE.Name = "ANNEXURE"
        Me.ANNEXURE.ShowShortcutKeys = False
        Me.ANNEXURE.Size = New System.Drawing.Size(324, 22)
        Me.ANNEXURE.Text = "                   ANNEXURES"
        '
        'FORM212ToolStripMenuItem
        '
        Me.FORM212ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM212ToolStripMenuItem.Name = "FORM212ToolStripMenuItem"
        Me.FORM212ToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM212ToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.FORM212ToolStripMenuItem.Text = "FORM 212   - COMMODITIES IN SCH 3"
        '
        'FORM213ToolStripMenuItem
        '
        Me.FORM213ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM213ToolStripMenuItem.Name = "FORM213ToolStripMenuItem"
        Me.FORM213ToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM213ToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.FORM213ToolStripMenuItem.Text = "FORM 213   - DAILY ACCOUNT IN SCH3"
        '
        'FORM216ToolStripMenuItem
        '
        Me.FORM216ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM216ToolStripMenuItem.Name = "FORM216ToolStripMenuItem"
        Me.FORM216ToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM216ToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.FORM216ToolStripMenuItem.Text = "FORM 216   - COMPOSITION"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ToolStripMenuItem16.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolStripMenuItem16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem16.Enabled = False
        Me.ToolStripMenuItem16.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.ShowShortcutKeys = False
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(324, 22)
        Me.ToolStripMenuItem16.Text = "              ANNUAL VAT RETURN"
        '
        'FORM205ToolStripMenuItem
        '
        Me.FORM205ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM205ToolStripMenuItem.Name = "FORM205ToolStripMenuItem"
        Me.FORM205ToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM205ToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.FORM205ToolStripMenuItem.Text = "FORM 20&5   - ANNUAL RETURN"
        '
        'FORM205AToolStripMenuItem
        '
        Me.FORM205AToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM205AToolStripMenuItem.Name = "FORM205AToolStripMenuItem"
        Me.FORM205AToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.FORM205AToolStripMenuItem.Text = "FORM 205A - &APPENDIX TO FORM 205"
        '
        'ERETURNToolStripMenuItem
        '
        Me.ERETURNToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ERETURNToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RETURN201REGULARToolStripMenuItem, Me.ToolStripMenuItem26, Me.ANNEXTURE201ASALESToolStripMenuItem, Me.EFORM201BPURCHASEToolStripMenuItem, Me.EFORM201CSTOCKToolStripMenuItem, Me.ToolStripMenuItem27, Me.EFORM203ExemptionToolStripMenuItem, Me.EFORM204DefermentOfTaxToolStripMenuItem, Me.ToolStripMenuItem28, Me.EFORM205ANNUALRETURNToolStripMenuItem, Me.FORM205AANNEXURETO205ToolStripMenuItem, Me.FORM3BCSTToolStripMenuItem})
        Me.ERETURNToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ERETURNToolStripMenuItem.Name = "ERETURNToolStripMenuItem"
        Me.ERETURNToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.ERETURNToolStripMenuItem.Text = "&e-RETURN"
        Me.ERETURNToolStripMenuItem.ToolTipText = "ELECTRONIC RETURN & ANNEXURES"
        '
        'RETURN201REGULARToolStripMenuItem
        '
        Me.RETURN201REGULARToolStripMenuItem.Name = "RETURN201REGULARToolStripMenuItem"
        Me.RETURN201REGULARToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.RETURN201REGULARToolStripMenuItem.Text = "FORM 20&1   - RETURN"
        Me.RETURN201REGULARToolStripMenuItem.ToolTipText = "GENERATE ELECTRONIC FILE FOR REGULAR RETURN 201"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(276, 6)
        '
        'ANNEXTURE201ASALESToolStripMenuItem
        '
        Me.ANNEXTURE201ASALESToolStripMenuItem.Name = "ANNEXTURE201ASALESToolStripMenuItem"
        Me.ANNEXTURE201ASALESToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.ANNEXTURE201ASALESToolStripMenuItem.Text = "FORM 201&A - SALES "
        Me.ANNEXTURE201ASALESToolStripMenuItem.ToolTipText = "GENERATE ELECTRONIC FILE FOR SALE LIST (FORM 201A)"
        '
        'EFORM201BPURCHASEToolStripMenuItem
        '
        Me.EFORM201BPURCHASEToolStripMenuItem.Name = "EFORM201BPURCHASEToolStripMenuItem"
        Me.EFORM201BPURCHASEToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.EFORM201BPURCHASEToolStripMenuItem.Text = "FORM 201&B - PURCHASE"
        Me.EFORM201BPURCHASEToolStripMenuItem.ToolTipText = "GENERATE ELECTRONIC FILE FOR PURCHASE LIST (FORM 201B)"
        '
        'EFORM201CSTOCKToolStripMenuItem
        '
        Me.EFORM201CSTOCKToolStripMenuItem.Name = "EFORM201CSTOCKToolStripMenuItem"
        Me.EFORM201CSTOCKToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.EFORM201CSTOCKToolStripMenuItem.Text = "FORM 201&C - STOCK"
        Me.EFORM201CSTOCKToolStripMenuItem.ToolTipText = "GENERATE ELECTRONIC RETURN FOR STOCK (FORM 201C)"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(276, 6)
        '
        'EFORM203ExemptionToolStripMenuItem
        '
        Me.EFORM203ExemptionToolStripMenuItem.Name = "EFORM203ExemptionToolStripMenuItem"
        Me.EFORM203ExemptionToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.EFORM203ExemptionToolStripMenuItem.Text = "FORM 20&3   - EXEMPTION"
        Me.EFORM203ExemptionToolStripMenuItem.ToolTipText = "GENERATE ELECTRONIC RETURN FOR TAX EXEMPTION (FORM 203)"
        '
        'EFORM204DefermentOfTaxToolStripMenuItem
        '
        Me.EFORM204DefermentOfTaxToolStripMenuItem.Name = "EFORM204DefermentOfTaxToolStripMenuItem"
        Me.EFORM204DefermentOfTaxToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.EFORM204DefermentOfTaxToolStripMenuItem.Text = "FORM 20&4   - TAX DEFERMENT"
        Me.EFORM204DefermentOfTaxToolStripMenuItem.ToolTipText = "GENERATE ELECTRONIC RETURN FOR TAX DEFERMENT (FORM 204)"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(276, 6)
        '
        'EFORM205ANNUALRETURNToolStripMenuItem
        '
        Me.EFORM205ANNUALRETURNToolStripMenuItem.Name = "EFORM205ANNUALRETURNToolStripMenuItem"
        Me.EFORM205ANNUALRETURNToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.EFORM205ANNUALRETURNToolStripMenuItem.Text = "FORM 20&5   - ANNUAL RETURN"
        Me.EFORM205ANNUALRETURNToolStripMenuItem.ToolTipText = "GENERATE REGULAR ANNUAL RETURN (FORM 205)"
        '
        'FORM205AANNEXURETO205ToolStripMenuItem
        '
        Me.FORM205AANNEXURETO205ToolStripMenuItem.Name = "FORM205AANNEXURETO205ToolStripMenuItem"
        Me.FORM205AANNEXURETO205ToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.FORM205AANNEXURETO205ToolStripMenuItem.Text = "FORM 205A - ANNEXURE (205)"
        Me.FORM205AANNEXURETO205ToolStripMenuItem.ToolTipText = "ELECTRONIC RETURN FOR ANNEXURE ATTACHED TO ANNUAL RETURN 205 (FORM 205A)"
        '
        'AuditToolStripMenuItem
        '
        Me.AuditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TRADERSLOCALSALESPURCHASEToolStripMenuItem, Me.TRADERSVATCSTREGISTRATEREDToolStripMenuItem, Me.DEALERSOTHERTHANABOVESToolStripMenuItem, Me.ToolStripMenuItem29, Me.AUTODATAFROMANNUALRETURNToolStripMenuItem, Me.ToolStripMenuItem19, Me.CLEARAUDITREPROTToolStripMenuItem})
        Me.AuditToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AuditToolStripMenuItem.Name = "AuditToolStripMenuItem"
        Me.AuditToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.AuditToolStripMenuItem.Text = "&AUDIT"
        Me.AuditToolStripMenuItem.ToolTipText = "VAT AUDIT REPORT"
        '
        'TRADERSLOCALSALESPURCHASEToolStripMenuItem
        '
        Me.TRADERSLOCALSALESPURCHASEToolStripMenuItem.Name = "TRADERSLOCALSALESPURCHASEToolStripMenuItem"
        Me.TRADERSLOCALSALESPURCHASEToolStripMenuItem.Size = New System.Drawing.Size(367, 22)
        Me.TRADERSLOCALSALESPURCHASEToolStripMenuItem.Text = "(A)   &TRADERS (LOCAL SALES && PURCHASE)"
        '
        'TRADERSVATCSTREGISTRATEREDToolStripMenuItem
        '
        Me.TRADERSVATCSTREGISTRATEREDToolStripMenuItem.Name = "TRADERSVATCSTREGISTRATEREDToolStripMenuItem"
        Me.TRADERSVATCSTREGISTRATEREDToolStripMenuItem.Size = New System.Drawing.Size(367, 22)
        Me.TRADERSVATCSTREGISTRATEREDToolStripMenuItem.Text = "(B)   TRADERS (&VAT && CST REGISTRATERED)"
        '
        'DEALERSOTHERTHANABOVESToolStripMenuItem
        '
        Me.DEALERSOTHERTHANABOVESToolStripMenuItem.Name = "DEALERSOTHERTHANABOVESToolStripMenuItem"
        Me.DEALERSOTHERTHANABOVESToolStripMenuItem.Size = New System.Drawing.Size(367, 22)
        Me.DEALERSOTHERTHANABOVESToolStripMenuItem.Text = "(C)   &DEALERS OTHER THAN ABOVES"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(364, 6)
        '
        'AUTODATAFROMANNUALRETURNToolStripMenuItem
        '
        Me.AUTODATAFROMANNUALRETURNToolStripMenuItem.Name = "AUTODATAFROMANNUALRETURNToolStripMenuItem"
        Me.AUTODATAFROMANNUALRETURNToolStripMenuItem.Size = New System.Drawing.Size(367, 22)
        Me.AUTODATAFROMANNUALRETURNToolStripMenuItem.Text = "&AUTO-DATA FROM ANNUAL RETURN"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(364, 6)
        '
        'CLEARAUDITREPROTToolStripMenuItem
        '
        Me.CLEARAUDITREPROTToolStripMenuItem.Name = "CLEARAUDITREPROTToolStripMenuItem"
        Me.CLEARAUDITREPROTToolStripMenuItem.Size = New System.Drawing.Size(367, 22)
        Me.CLEARAUDITREPROTToolStripMenuItem.Text = "&CLEAR AUDIT REPORT"
        '
        'DATAIMPORTToolStripMenuItem
        '
        Me.DATAIMPORTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TEXTFORMATCOMMAToolStripMenuItem, Me.ToolStripSeparator22, Me.SDFFORMATToolStripMenuItem, Me.ToolStripSeparator23, Me.EXCELSHEETGOVTToolStripMenuItem, Me.ToolStripSeparator24, Me.EXCELSHEETMELVIZAToolStripMenuItem, Me.ToolStripSeparator25, Me.DBFFORMATToolStripMenuItem, Me.MELVIZAEXCELSHEETToolStripMenuItem, Me.SALESSHEETToolStripMenuItem, Me.PURCHASESHEETToolStripMenuItem, Me.GOVTEXCELSHEETSToolStripMenuItem, Me.AToolStripMenuItem, Me.ANNEXURE201BToolStripMenuItem, Me.ANNEXURE201CToolStripMenuItem, Me.RETURN201ToolStripMenuItem, Me.RETURN204ToolStripMenuItem, Me.RETURN203ToolStripMenuItem, Me.RETURN205ANNUALToolStripMenuItem, Me.ANNEXYRE205AToolStripMenuItem})
        Me.DATAIMPORTToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.DATAIMPORTToolStripMenuItem.Name = "DATAIMPORTToolStripMenuItem"
        Me.DATAIMPORTToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.DATAIMPORTToolStripMenuItem.Text = "&IMPORT"
        Me.DATAIMPORTToolStripMenuItem.ToolTipText = "DATA IMPORT FROM TEXT, SDF, DBF, EXCEL etc."
        '
        'TEXTFORMATCOMMAToolStripMenuItem
        '
        Me.TEXTFORMATCOMMAToolStripMenuItem.Name = "TEXTFORMATCOMMAToolStripMenuItem"
        Me.TEXTFORMATCOMMAToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.TEXTFORMATCOMMAToolStripMenuItem.Text = "&TEXT FORMAT (ASCII)"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.AutoSize = False
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(294, 1)
        '
        'SDFFORMATToolStripMenuItem
        '
        Me.SDFFORMATToolStripMenuItem.Name = "SDFFORMATToolStripMenuItem"
        Me.SDFFORMATToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.SDFFORMATToolStripMenuItem.Text = "&SDF FORMAT"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.AutoSize = False
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(294, 1)
        '
        'EXCELSHEETGOVTToolStripMenuItem
        '
        Me.EXCELSHEETGOVTToolStripMenuItem.Name = "EXCELSHEETGOVTToolStripMenuItem"
        Me.EXCELSHEETGOVTToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.EXCELSHEETGOVTToolStripMenuItem.Text = "EXCEL SHEET (&GOVT.)"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.AutoSize = False
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(294, 1)
        '
        'EXCELSHEETMELVIZAToolStripMenuItem
        '
        Me.EXCELSHEETMELVIZAToolStripMenuItem.Name = "EXCELSHEETMELVIZAToolStripMenuItem"
        Me.EXCELSHEETMELVIZAToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.EXCELSHEETMELVIZAToolStripMenuItem.Text = "EXCEL SHEET (&MELVIZA)"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.AutoSize = False
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(294, 1)
        '
        'DBFFORMATToolStripMenuItem
        '
        Me.DBFFORMATToolStripMenuItem.Name = "DBFFORMATToolStripMenuItem"
        Me.DBFFORMATToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.DBFFORMATToolStripMenuItem.Text = "&DBF FORMAT"
        '
        'MELVIZAEXCELSHEETToolStripMenuItem
        '
        Me.MELVIZAEXCELSHEETToolStripMenuItem.BackColor = System.Drawing.Color.Lavender
        Me.MELVIZAEXCELSHEETToolStripMenuItem.Enabled = False
        Me.MELVIZAEXCELSHEETToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MELVIZAEXCELSHEETToolStripMenuItem.Name = "MELVIZAEXCELSHEETToolStripMenuItem"
        Me.MELVIZAEXCELSHEETToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.MELVIZAEXCELSHEETToolStripMenuItem.Text = "MELVIZA EXCEL SHEET (SAMPLE)"
        '
        'SALESSHEETToolStripMenuItem
        '
        Me.SALESSHEETToolStripMenuItem.Name = "SALESSHEETToolStripMenuItem"
        Me.SALESSHEETToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.SALESSHEETToolStripMenuItem.Text = "SALES SHEET"
        '
        'PURCHASESHEETToolStripMenuItem
        '
        Me.PURCHASESHEETToolStripMenuItem.Name = "PURCHASESHEETToolStripMenuItem"
        Me.PURCHASESHEETToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.PURCHASESHEETToolStripMenuItem.Text = "PURCHASE SHEET"
        '
        'GOVTEXCELSHEETSToolStripMenuItem
        '
        Me.GOVTEXCELSHEETSToolStripMenuItem.BackColor = System.Drawing.Color.Lavender
        Me.GOVTEXCELSHEETSToolStripMenuItem.Enabled = False
        Me.GOVTEXCELSHEETSToolStripMenuItem.Name = "GOVTEXCELSHEETSToolStripMenuItem"
        Me.GOVTEXCELSHEETSToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.GOVTEXCELSHEETSToolStripMenuItem.Text = "GOVT. EXCEL SHEET (SAMPLE)"
        '
        'AToolStripMenuItem
        '
        Me.AToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.INVOICEUPTO500ToolStripMenuItem, Me.INVOICEUPTO1000ToolStripMenuItem, Me.INVOICEUPTO5000ToolStripMenuItem, Me.INVOICEUPTO20000ToolStripMenuItem, Me.INVOICEUPTO40000ToolStripMenuItem})
        Me.AToolStripMenuItem.Name = "AToolStripMenuItem"
        Me.AToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.AToolStripMenuItem.Text = "ANNEXURE 201&A - SALES"
        '
        'INVOICEUPTO500ToolStripMenuItem
        '
        Me.INVOICEUPTO500ToolStripMenuItem.Name = "INVOICEUPTO500ToolStripMenuItem"
        Me.INVOICEUPTO500ToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.INVOICEUPTO500ToolStripMenuItem.Text = "INVOICE UPTO &500"
        '
        'INVOICEUPTO1000ToolStripMenuItem
        '
        Me.INVOICEUPTO1000ToolStripMenuItem.Name = "INVOICEUPTO1000ToolStripMenuItem"
        Me.INVOICEUPTO1000ToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.INVOICEUPTO1000ToolStripMenuItem.Text = "INVOICE UPTO &1000"
        '
        'INVOICEUPTO5000ToolStripMenuItem
        '
        Me.INVOICEUPTO5000ToolStripMenuItem.Name = "INVOICEUPTO5000ToolStripMenuItem"
        Me.INVOICEUPTO5000ToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.INVOICEUPTO5000ToolStripMenuItem.Text = "INVOICE UPTO &5000"
        '
        'INVOICEUPTO20000ToolStripMenuItem
        '
        Me.INVOICEUPTO20000ToolStripMenuItem.Name = "INVOICEUPTO20000ToolStripMenuItem"
        Me.INVOICEUPTO20000ToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.INVOICEUPTO20000ToolStripMenuItem.Text = "INVOICE UPTO &20000"
        '
        'INVOICEUPTO40000ToolStripMenuItem
        '
        Me.INVOICEUPTO40000ToolStripMenuItem.Name = "INVOICEUPTO40000ToolStripMenuItem"
        Me.INVOICEUPTO40000ToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.INVOICEUPTO40000ToolStripMenuItem.Text = "INVOICE UPTO &40000"
        '
        'ANNEXURE201BToolStripMenuItem
        '
        Me.ANNEXURE201BToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.ToolStripMenuItem23, Me.ToolStripMenuItem25, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31})
        Me.ANNEXURE201BToolStripMenuItem.Name = "ANNEXURE201BToolStripMenuItem"
        Me.ANNEXURE201BToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.ANNEXURE201BToolStripMenuItem.Text = "ANNEXURE 201&B - PURCHASE"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem21.Text = "INVOICE UPTO &500"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem23.Text = "INVOICE UPTO &1000"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem25.Text = "INVOICE UPTO &5000"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem30.Text = "INVOICE UPTO &20000"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem31.Text = "INVOICE UPTO &40000"
        '
        'ANNEXURE201CToolStripMenuItem
        '
        Me.ANNEXURE201CToolStripMenuItem.Name = "ANNEXURE201CToolStripMenuItem"
        Me.ANNEXURE201CToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.ANNEXURE201CToolStripMenuItem.Text = "ANNEXURE 201&C"
        Me.ANNEXURE201CToolStripMenuItem.Visible = False
        '
        'RETURN201ToolStripMenuItem
        '
        Me.RETURN201ToolStripMenuItem.Name = "RETURN201ToolStripMenuItem"
        Me.RETURN201ToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.RETURN201ToolStripMenuItem.Text = "RETURN &201 "
        Me.RETURN201ToolStripMenuItem.Visible = False
        '
        'RETURN204ToolStripMenuItem
        '
        Me.RETURN204ToolStripMenuItem.Name = "RETURN204ToolStripMenuItem"
        Me.RETURN204ToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.RETURN204ToolStripMenuItem.Text = "RETURN 20&4"
        Me.RETURN204ToolStripMenuItem.Visible = False
        '
        'RETURN203ToolStripMenuItem
        '
        Me.RETURN203ToolStripMenuItem.Name = "RETURN203ToolStripMenuItem"
        Me.RETURN203ToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.RETURN203ToolStripMenuItem.Text = "RETURN 20&3"
        Me.RETURN203ToolStripMenuItem.Visible = False
        '
        'RETURN205ANNUALToolStripMenuItem
        '
        Me.RETURN205ANNUALToolStripMenuItem.Name = "RETURN205ANNUALToolStripMenuItem"
        Me.RETURN205ANNUALToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.RETURN205ANNUALToolStripMenuItem.Text = "RETURN 20&5 (ANNUAL)"
        Me.RETURN205ANNUALToolStripMenuItem.Visible = False
        '
        'ANNEXYRE205AToolStripMenuItem
        '
        Me.ANNEXYRE205AToolStripMenuItem.Name = "ANNEXYRE205AToolStripMenuItem"
        Me.ANNEXYRE205AToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.ANNEXYRE205AToolStripMenuItem.Text = "ANNE&XURE 205A"
        Me.ANNEXYRE205AToolStripMenuItem.Visible = False
        '
        'GENERALFORMSToolStripMenuItem
        '
        Me.GENERALFORMSToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.GENERALFORMSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.REGISTRATIONFORMSToolStripMenuItem, Me.ToolStripSeparator12, Me.DECLARATIONFORMSToolStripMenuItem, Me.ToolStripSeparator13, Me.APPLICATIONFORMSToolStripMenuItem, Me.ToolStripSeparator14, Me.MOVEMENTOFGOALSToolStripMenuItem, Me.ToolStripSeparator15, Me.APEALToolStripMenuItem, Me.ToolStripSeparator16, Me.WORKCONTRACTToolStripMenuItem, Me.ToolStripSeparator17, Me.OTHERSToolStripMenuItem})
        Me.GENERALFORMSToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.GENERALFORMSToolStripMenuItem.Name = "GENERALFORMSToolStripMenuItem"
        Me.GENERALFORMSToolStripMenuItem.Size = New System.Drawing.Size(124, 20)
        Me.GENERALFORMSToolStripMenuItem.Text = "GENERAL &FORMS"
        '
        'REGISTRATIONFORMSToolStripMenuItem
        '
        Me.REGISTRATIONFORMSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FORM101APPLICATIONToolStripMenuItem, Me.FORM101APPLICATIONToolStripMenuItem1, Me.FORM101APPLICATIONToolStripMenuItem2, Me.FORM101APPLICATIONToolStripMenuItem3, Me.FORM101APPLICATIONToolStripMenuItem4, Me.FORM101APPLICATIONToolStripMenuItem5})
        Me.REGISTRATIONFORMSToolStripMenuItem.Name = "REGISTRATIONFORMSToolStripMenuItem"
        Me.REGISTRATIONFORMSToolStripMenuItem.ShowShortcutKeys = False
        Me.REGISTRATIONFORMSToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.REGISTRATIONFORMSToolStripMenuItem.Text = "&REGISTRATION"
        '
        'FORM101APPLICATIONToolStripMenuItem
        '
        Me.FORM101APPLICATIONToolStripMenuItem.Name = "FORM101APPLICATIONToolStripMenuItem"
        Me.FORM101APPLICATIONToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.FORM101APPLICATIONToolStripMenuItem.Text = "FORM 10&1   - APPLICATION"
        '
        'FORM101APPLICATIONToolStripMenuItem1
        '
        Me.FORM101APPLICATIONToolStripMenuItem1.Name = "FORM101APPLICATIONToolStripMenuItem1"
        Me.FORM101APPLICATIONToolStripMenuItem1.Size = New System.Drawing.Size(290, 22)
        Me.FORM101APPLICATIONToolStripMenuItem1.Text = "FORM 101&A - BRANCH (GUJ)"
        '
        'FORM101APPLICATIONToolStripMenuItem2
        '
        Me.FORM101APPLICATIONToolStripMenuItem2.Name = "FORM101APPLICATIONToolStripMenuItem2"
        Me.FORM101APPLICATIONToolStripMenuItem2.Size = New System.Drawing.Size(290, 22)
        Me.FORM101APPLICATIONToolStripMenuItem2.Text = "FORM 101&B - BRANCH (O/S GUJ)"
        '
        'FORM101APPLICATIONToolStripMenuItem3
        '
        Me.FORM101APPLICATIONToolStripMenuItem3.Name = "FORM101APPLICATIONToolStripMenuItem3"
        Me.FORM101APPLICATIONToolStripMenuItem3.Size = New System.Drawing.Size(290, 22)
        Me.FORM101APPLICATIONToolStripMenuItem3.Text = "FORM 101&C - AUTHORISED"
        '
        'FORM101APPLICATIONToolStripMenuItem4
        '
        Me.FORM101APPLICATIONToolStripMenuItem4.Name = "FORM101APPLICATIONToolStripMenuItem4"
        Me.FORM101APPLICATIONToolStripMenuItem4.Size = New System.Drawing.Size(290, 22)
        Me.FORM101APPLICATIONToolStripMenuItem4.Text = "FORM 101&D - PARTNERS/DIR..."
        '
        'FORM101APPLICATIONToolStripMenuItem5
        '
        Me.FORM101APPLICATIONToolStripMenuItem5.Name = "FORM101APPLICATIONToolStripMenuItem5"
        Me.FORM101APPLICATIONToolStripMenuItem5.Size = New System.Drawing.Size(290, 22)
        Me.FORM101APPLICATIONToolStripMenuItem5.Text = "FORM 101&E - BUSINESS INFO."
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.AutoSize = False
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(182, 1)
        '
        'DECLARATIONFORMSToolStripMenuItem
        '
        Me.DECLARATIONFORMSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FORM105ToolStripMenuItem, Me.ToolStripMenuItem11, Me.FORM107ToolStripMenuItem, Me.FORM108ToolStripMenuItem, Me.Form207ToolStripMenuItem})
        Me.DECLARATIONFORMSToolStripMenuItem.Name = "DECLARATIONFORMSToolStripMenuItem"
        Me.DECLARATIONFORMSToolStripMenuItem.ShowShortcutKeys = False
        Me.DECLARATIONFORMSToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.DECLARATIONFORMSToolStripMenuItem.Text = "&DECLARATION "
        '
        'FORM105ToolStripMenuItem
        '
        Me.FORM105ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM105ToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.FORM105ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FORM105ToolStripMenuItem.Name = "FORM105ToolStripMenuItem"
        Me.FORM105ToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM105ToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.FORM105ToolStripMenuItem.Text = "FORM 105 - SECURITY"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem11.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolStripMenuItem11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.ShowShortcutKeys = False
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(229, 22)
        Me.ToolStripMenuItem11.Text = "FORM 106 - MANAGER"
        '
        'FORM107ToolStripMenuItem
        '
        Me.FORM107ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM107ToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.FORM107ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FORM107ToolStripMenuItem.Name = "FORM107ToolStripMenuItem"
        Me.FORM107ToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM107ToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.FORM107ToolStripMenuItem.Text = "FORM 107 - BANK DETAIL"
        '
        'FORM108ToolStripMenuItem
        '
        Me.FORM108ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FORM108ToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.FORM108ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FORM108ToolStripMenuItem.Name = "FORM108ToolStripMenuItem"
        Me.FORM108ToolStripMenuItem.ShowShortcutKeys = False
        Me.FORM108ToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.FORM108ToolStripMenuItem.Text = "FORM 108 - O/P STOCK"
        '
        'Form207ToolStripMenuItem
        '
        Me.Form207ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Form207ToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Form207ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Form207ToolStripMenuItem.Name = "Form207ToolStripMenuItem"
        Me.Form207ToolStripMenuItem.ShowShortcutKeys = False
        Me.Form207ToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.Form207ToolStripMenuItem.Text = "FORM 207 - CHALLAN"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.AutoSize = False
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(182, 1)
        '
        'APPLICATIONFORMSToolStripMenuItem
        '
        Me.APPLICATIONFORMSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FORM103ToolStripMenuItem, Me.FORM206ToolStripMenuItem, Me.FORM209ToolStripMenuItem, Me.FORM210ToolStripMenuItem, Me.FORM210AToolStripMenuItem, Me.FORM210BToolStripMenuItem, Me.FORM210CToolStripMenuItem, Me.FORM306ToolStripMenuItem, Me.ToolStripMenuItem14, Me.FORM306ToolStripMenuItem1})
        Me.APPLICATIONFORMSToolStripMenuItem.Name = "APPLICATIONFORMSToolStripMenuItem"
        Me.APPLICATIONFORMSToolStripMenuItem.ShowShortcutKeys = False
        Me.APPLICATIONFORMSToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.APPLICATIONFORMSToolStripMenuItem.Text = "A&PPLICATION "
        '
        'FORM103ToolStripMenuItem
        '
        Me.FORM103ToolStripMenuItem.Name = "FORM103ToolStripMenuItem"
        Me.FORM103ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FORM103ToolStripMenuItem.Text = "FORM 1&03"
        '
        'FORM206ToolStripMenuItem
        '
        Me.FORM206ToolStripMenuItem.Name = "FORM206ToolStripMenuItem"
        Me.FORM206ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FORM206ToolStripMenuItem.Text = "FORM 20&6"
        '
        'FORM209ToolStripMenuItem
        '
        Me.FORM209ToolStripMenuItem.Name = "FORM209ToolStripMenuItem"
        Me.FORM209ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FORM209ToolStripMenuItem.Text = "FORM 20&9"
        '
        'FORM210ToolStripMenuItem
        '
        Me.FORM210ToolStripMenuItem.Name = "FORM210ToolStripMenuItem"
        Me.FORM210ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FORM210ToolStripMenuItem.Text = "FORM 2&10"
        '
        'FORM210AToolStripMenuItem
        '
        Me.FORM210AToolStripMenuItem.Name = "FORM210AToolStripMenuItem"
        Me.FORM210AToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FORM210AToolStripMenuItem.Text = "FORM 210&A"
        '
        'FORM210BToolStripMenuItem
        '
        Me.FORM210BToolStripMenuItem.Name = "FORM210BToolStripMenuItem"
        Me.FORM210BToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FORM210BToolStripMenuItem.Text = "FORM 210&B"
        '
        'FORM210CToolStripMenuItem
        '
        Me.FORM210CToolStripMenuItem.Name = "FORM210CToolStripMenuItem"
        Me.FORM210CToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FORM210CToolStripMenuItem.Text = "FORM 210&C"
        '
        'FORM306ToolStripMenuItem
        '
        Me.FORM306ToolStripMenuItem.Name = "FORM306ToolStripMenuItem"
        Me.FORM306ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FORM306ToolStripMenuItem.Text = "FORM 21&4"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem14.Text = "FORM &214A"
        '
        'FORM306ToolStripMenuItem1
        '
        Me.FORM306ToolStripMenuItem1.Name = "FORM306ToolStripMenuItem1"
        Me.FORM306ToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.FORM306ToolStripMenuItem1.Text = "FORM &306"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.AutoSize = False
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(182, 1)
        '
        'MOVEMENTOFGOALSToolStripMenuItem
        '
        Me.MOVEMENTOFGOALSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FORM402ToolStripMenuItem, Me.FORM403ToolStripMenuItem, Me.FORM404ToolStripMenuItem})
        Me.MOVEMENTOFGOALSToolStripMenuItem.Name = "MOVEMENTOFGOALSToolStripMenuItem"
        Me.MOVEMENTOFGOALSToolStripMenuItem.ShowShortcutKeys = False
        Me.MOVEMENTOFGOALSToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.MOVEMENTOFGOALSToolStripMenuItem.Text = "&GOODS MOVEMENT"
        '
        'FORM402ToolStripMenuItem
        '
        Me.FORM402ToolStripMenuItem.Name = "FORM402ToolStripMenuItem"
        Me.FORM402ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FORM402ToolStripMenuItem.Text = "FORM 402"
        '
        'FORM403ToolStripMenuItem
        '
        Me.FORM403ToolStripMenuItem.Name = "FORM403ToolStripMenuItem"
        Me.FORM403ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FORM403ToolStripMenuItem.Text = "FORM 403"
        '
        'FORM404ToolStripMenuItem
        '
        Me.FORM404ToolStripMenuItem.Name = "FORM404ToolStripMenuItem"
        Me.FORM404ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FORM404ToolStripMenuItem.Text = "FORM 404"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.AutoSize = False
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(182, 1)
        '
        'APEALToolStripMenuItem
        '
        Me.APEALToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FORM501ToolStripMenuItem, Me.FORM502ToolStripMenuItem})
        Me.APEALToolStripMenuItem.Name = "APEALToolStripMenuItem"
        Me.APEALToolStripMenuItem.ShowShortcutKeys = False
        Me.APEALToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.APEALToolStripMenuItem.Text = "APPEA&L"
        '
        'FORM501ToolStripMenuItem
        '
        Me.FORM501ToolStripMenuItem.Name = "FORM501ToolStripMenuItem"
        Me.FORM501ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FORM501ToolStripMenuItem.Text = "FORM 501"
        '
        'FORM502ToolStripMenuItem
        '
        Me.FORM502ToolStripMenuItem.Name = "FORM502ToolStripMenuItem"
        Me.FORM502ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FORM502ToolStripMenuItem.Text = "FORM 502"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.AutoSize = False
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(182, 1)
        '
        'WORKCONTRACTToolStripMenuItem
        '
        Me.WORKCONTRACTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FORM701ToolStripMenuItem, Me.FORM702ToolStripMenuItem, Me.FORM703ToolStripMenuItem, Me.FORM704ToolStripMenuItem})
        Me.WORKCONTRACTToolStripMenuItem.Name = "WORKCONTRACTToolStripMenuItem"
        Me.WORKCONTRACTToolStripMenuItem.ShowShortcutKeys = False
        Me.WORKCONTRACTToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.WORKCONTRACTToolStripMenuItem.Text = "&WORK CONTRACT"
        '
        'FORM701ToolStripMenuItem
        '
        Me.FORM701ToolStripMenuItem.Name = "FORM701ToolStripMenuItem"
        Me.FORM701ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FORM701ToolStripMenuItem.Text = "FORM 701"
        '
        'FORM702ToolStripMenuItem
        '
        Me.FORM702ToolStripMenuItem.Name = "FORM702ToolStripMenuItem"
        Me.FORM702ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FORM702ToolStripMenuItem.Text = "FORM 702"
        '
        'FORM703ToolStripMenuItem
        '
        Me.FORM703ToolStripMenuItem.Name = "FORM703ToolStripMenuItem"
        Me.FORM703ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FORM703ToolStripMenuItem.Text = "FORM 703"
        '
        'FORM704ToolStripMenuItem
        '
        Me.FORM704ToolStripMenuItem.Name = "FORM704ToolStripMenuItem"
        Me.FORM704ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FORM704ToolStripMenuItem.Text = "FORM 704"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.AutoSize = False
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(182, 1)
        '
        'OTHERSToolStripMenuItem
        '
        Me.OTHERSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FORM601ToolStripMenuItem, Me.FORM603ToolStripMenuItem, Me.FORM604ToolStripMenuItem})
        Me.OTHERSToolStripMenuItem.Name = "OTHERSToolStripMenuItem"
        Me.OTHERSToolStripMenuItem.ShowShortcutKeys = False
        Me.OTHERSToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.OTHERSToolStripMenuItem.Text = "&OTHERS"
        '
        'FORM601ToolStripMenuItem
        '
        Me.FORM601ToolStripMenuItem.Name = "FORM601ToolStripMenuItem"
        Me.FORM601ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FORM601ToolStripMenuItem.Text = "FORM 601"
        '
        'FORM603ToolStripMenuItem
        '
        Me.FORM603ToolStripMenuItem.Name = "FORM603ToolStripMenuItem"
        Me.FORM603ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FORM603ToolStripMenuItem.Text = "FORM 603"
        '
        'FORM604ToolStripMenuItem
        '
        Me.FORM604ToolStripMenuItem.Name = "FORM604ToolStripMenuItem"
        Me.FORM604ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FORM604ToolStripMenuItem.Text = "FORM 604"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CSTINFORMATIONToolStripMenuItem, Me.ToolStripMenuItem6, Me.TURNOVERANDTAXESREPORTToolStripMenuItem, Me.ToolStripSeparator4, Me.CSTSTATEMENTToolStripMenuItem, Me.ToolStripSeparator10, Me.FORMACSTAPPLICATIONToolStripMenuItem, Me.FORMVBCSTDECLARATIONToolStripMenuItem, Me.FORMIXBAPPEALUNDERCSTACTToolStripMenuItem})
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(43, 20)
        Me.ToolStripMenuItem4.Text = "&CST"
        Me.ToolStripMenuItem4.ToolTipText = "CENTRAL SALES TAX"
        '
        'CSTINFORMATIONToolStripMenuItem
        '
        Me.CSTINFORMATIONToolStripMenuItem.Name = "CSTINFORMATIONToolStripMenuItem"
        Me.CSTINFORMATIONToolStripMenuItem.ShowShortcutKeys = False
        Me.CSTINFORMATIONToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.CSTINFORMATIONToolStripMenuItem.Text = "TURNOVER AND TAXES ( CST) "
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(261, 6)
        '
        'TURNOVERANDTAXESREPORTToolStripMenuItem
        '
        Me.TURNOVERANDTAXESREPORTToolStripMenuItem.Name = "TURNOVERANDTAXESREPORTToolStripMenuItem"
        Me.TURNOVERANDTAXESREPORTToolStripMenuItem.ShowShortcutKeys = False
        Me.TURNOVERANDTAXESREPORTToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.TURNOVERANDTAXESREPORTToolStripMenuItem.Text = "FORM 3B     - RETURN"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(261, 6)
        '
        'CSTSTATEMENTToolStripMenuItem
        '
        Me.CSTSTATEMENTToolStripMenuItem.Name = "CSTSTATEMENTToolStripMenuItem"
        Me.CSTSTATEMENTToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.CSTSTATEMENTToolStripMenuItem.Text = "CST &STATEMENT"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(261, 6)
        '
        'FORMACSTAPPLICATIONToolStripMenuItem
        '
        Me.FORMACSTAPPLICATIONToolStripMenuItem.Name = "FORMACSTAPPLICATIONToolStripMenuItem"
        Me.FORMACSTAPPLICATIONToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.FORMACSTAPPLICATIONToolStripMenuItem.Text = "FORM A       - APPLICATION"
        '
        'FORMVBCSTDECLARATIONToolStripMenuItem
        '
        Me.FORMVBCSTDECLARATIONToolStripMenuItem.Name = "FORMVBCSTDECLARATIONToolStripMenuItem"
        Me.FORMVBCSTDECLARATIONToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.FORMVBCSTDECLARATIONToolStripMenuItem.Text = "FORM V(B)   - DECLARATION"
        '
        'FORMIXBAPPEALUNDERCSTACTToolStripMenuItem
        '
        Me.FORMIXBAPPEALUNDERCSTACTToolStripMenuItem.Name = "FORMIXBAPPEALUNDERCSTACTToolStripMenuItem"
        Me.FORMIXBAPPEALUNDERCSTACTToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.FORMIXBAPPEALUNDERCSTACTToolStripMenuItem.Text = "FORM IX(B)  - APPEAL"
        '
        'PROFTAXToolStripMenuItem
        '
        Me.PROFTAXToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PROFTAXToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FORM1ToolStripMenuItem, Me.FORM5ToolStripMenuItem, Me.FORM5MONTHLYRETURNToolStripMenuItem, Me.ToolStripMenuItem20, Me.FORM5AANNUALRETURNToolStripMenuItem})
        Me.PROFTAXToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.PROFTAXToolStripMenuItem.Name = "PROFTAXToolStripMenuItem"
        Me.PROFTAXToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.PROFTAXToolStripMenuItem.Text = "&PT"
        Me.PROFTAXToolStripMenuItem.ToolTipText = "PROFESSIONAL TAX"
        '
        'FORM1ToolStripMenuItem
        '
        Me.FORM1ToolStripMenuItem.Name = "FORM1ToolStripMenuItem"
        Me.FORM1ToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.FORM1ToolStripMenuItem.Text = "FORM &1 - REGISTRATION"
        '
        'FORM5ToolStripMenuItem
        '
        Me.FORM5ToolStripMenuItem.Name = "FORM5ToolStripMenuItem"
        Me.FORM5ToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.FORM5ToolStripMenuItem.Text = "FORM &3 - ENROLMENT"
        '
        'FORM5MONTHLYRETURNToolStripMenuItem
        '
        Me.FORM5MONTHLYRETURNToolStripMenuItem.Name = "FORM5MONTHLYRETURNToolStripMenuItem"
        Me.FORM5MONTHLYRETURNToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.FORM5MONTHLYRETURNToolStripMenuItem.Text = "FORM 5 - MONTHLY RETURN"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(262, 6)
        '
        'FORM5AANNUALRETURNToolStripMenuItem
        '
        Me.FORM5AANNUALRETURNToolStripMenuItem.Name = "FORM5AANNUALRETURNToolStripMenuItem"
        Me.FORM5AANNUALRETURNToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.FORM5AANNUALRETURNToolStripMenuItem.Text = "FORM 5&A -  ANNUAL RETURN"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.REGISTER, Me.REPORTSANALYSISToolStripMenuItem, Me.ToolStripMenuItem12, Me.GLOBALSUMMARY201ToolStripMenuItem, Me.internet, Me.EMAILToolStripMenuItem, Me.ToolStripMenuItem15, Me.FILEMANAGERToolStripMenuItem, Me.ToolStripMenuItem5, Me.ToolStripMenuItem24, Me.PRINTERSETUPToolStripMenuItem, Me.CALCULATORToolStripMenuItem, Me.NOTEPAdToolStripMenuItem, Me.RETURN201RESTIFIERToolStripMenuItem, Me.RETURNCORRECTIONToolStripMenuItem})
        Me.ToolsToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.ToolsToolStripMenuItem.Text = "T&OOLS"
        Me.ToolsToolStripMenuItem.ToolTipText = "UTILITIES"
        '
        'REGISTER
        '
        Me.REGISTER.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.REGISTER.Enabled = False
        Me.REGISTER.Name = "REGISTER"
        Me.REGISTER.Size = New System.Drawing.Size(248, 22)
        Me.REGISTER.Text = "               ANALYSIS"
        '
        'REPORTSANALYSISToolStripMenuItem
        '
        Me.REPORTSANALYSISToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem22, Me.DEALERFILINGSTATUSToolStripMenuItem, Me.ToolStripSeparator5, Me.DEALERToolStripMenuItem1, Me.ToolStripSeparator6, Me.DEALERVATPAYABLEToolStripMenuItem, Me.MASTERREGISTERToolStripMenuItem, Me.DEALERToolStripMenuItem, Me.ToolStripSeparator7, Me.CUSTOMERToolStripMenuItem, Me.ToolStripSeparator8, Me.SUPPLIERToolStripMenuItem, Me.ToolStripSeparator9, Me.DEALERLABELPRINTINGToolStripMenuItem})
        Me.REPORTSANALYSISToolStripMenuItem.Name = "REPORTSANALYSISToolStripMenuItem"
        Me.REPORTSANALYSISToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.REPORTSANALYSISToolStripMenuItem.Text = "REPORT && ANALYSIS"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripMenuItem22.Enabled = False
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(249, 22)
        Me.ToolStripMenuItem22.Text = "DATA REGISTER"
        '
        'DEALERFILINGSTATUSToolStripMenuItem
        '
        Me.DEALERFILINGSTATUSToolStripMenuItem.Name = "DEALERFILINGSTATUSToolStripMenuItem"
        Me.DEALERFILINGSTATUSToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.DEALERFILINGSTATUSToolStripMenuItem.Text = "DEALER &FILING STATUS"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.AutoSize = False
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(246, 1)
        '
        'DEALERToolStripMenuItem1
        '
        Me.DEALERToolStripMenuItem1.Name = "DEALERToolStripMenuItem1"
        Me.DEALERToolStripMenuItem1.Size = New System.Drawing.Size(249, 22)
        Me.DEALERToolStripMenuItem1.Text = "DEALER &SALES TURNOVER"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.AutoSize = False
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(246, 1)
        '
        'DEALERVATPAYABLEToolStripMenuItem
        '
        Me.DEALERVATPAYABLEToolStripMenuItem.Name = "DEALERVATPAYABLEToolStripMenuItem"
        Me.DEALERVATPAYABLEToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.DEALERVATPAYABLEToolStripMenuItem.Text = "DEALER &VAT PAYABLE"
        '
        'MASTERREGISTERToolStripMenuItem
        '
        Me.MASTERREGISTERToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MASTERREGISTERToolStripMenuItem.Enabled = False
        Me.MASTERREGISTERToolStripMenuItem.Name = "MASTERREGISTERToolStripMenuItem"
        Me.MASTERREGISTERToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.MASTERREGISTERToolStripMenuItem.Text = "MASTER REGISTER"
        '
        'DEALERToolStripMenuItem
        '
        Me.DEALERToolStripMenuItem.Name = "DEALERToolStripMenuItem"
        Me.DEALERToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.DEALERToolStripMenuItem.Text = "DEALER REGISTER"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.AutoSize = False
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(246, 1)
        '
        'CUSTOMERToolStripMenuItem
        '
        Me.CUSTOMERToolStripMenuItem.Name = "CUSTOMERToolStripMenuItem"
        Me.CUSTOMERToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.CUSTOMERToolStripMenuItem.Text = "CUSTOMER REGISTER"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.AutoSize = False
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(246, 1)
        '
        'SUPPLIERToolStripMenuItem
        '
        Me.SUPPLIERToolStripMenuItem.Name = "SUPPLIERToolStripMenuItem"
        Me.SUPPLIERToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.SUPPLIERToolStripMenuItem.Text = "SUPPLIER REGISTER"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.AutoSize = False
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(246, 1)
        '
        'DEALERLABELPRINTINGToolStripMenuItem
        '
        Me.DEALERLABELPRINTINGToolStripMenuItem.Name = "DEALERLABELPRINTINGToolStripMenuItem"
        Me.DEALERLABELPRINTINGToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.DEALERLABELPRINTINGToolStripMenuItem.Text = "DEALER &LABEL PRINTING"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(248, 22)
        Me.ToolStripMenuItem12.Text = "&RETURN SUMMARY"
        '
        'GLOBALSUMMARY201ToolStripMenuItem
        '
        Me.GLOBALSUMMARY201ToolStripMenuItem.Name = "GLOBALSUMMARY201ToolStripMenuItem"
        Me.GLOBALSUMMARY201ToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.GLOBALSUMMARY201ToolStripMenuItem.Text = "&GLOBAL SUMMARY - 201"
        '
        'internet
        '
        Me.internet.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.internet.Enabled = False
        Me.internet.Name = "internet"
        Me.internet.Size = New System.Drawing.Size(248, 22)
        Me.internet.Text = "                INTERNET"
        '
        'EMAILToolStripMenuItem
        '
        Me.EMAILToolStripMenuItem.Name = "EMAILToolStripMenuItem"
        Me.EMAILToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.EMAILToolStripMenuItem.Text = "&E-MAIL"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolStripMenuItem15.Enabled = False
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(248, 22)
        Me.ToolStripMenuItem15.Text = "                  UTILITY"
        '
        'FILEMANAGERToolStripMenuItem
        '
        Me.FILEMANAGERToolStripMenuItem.Name = "FILEMANAGERToolStripMenuItem"
        Me.FILEMANAGERToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.FILEMANAGERToolStripMenuItem.Text = "&FILE MANAGER"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LETTERWRITERToolStripMenuItem, Me.STANDARDLETTERSToolStripMenuItem, Me.DEFINEMACROSToolStripMenuItem})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(248, 22)
        Me.ToolStripMenuItem5.Text = "&LETTER WRITER"
        '
        'LETTERWRITERToolStripMenuItem
        '
        Me.LETTERWRITERToolStripMenuItem.Name = "LETTERWRITERToolStripMenuItem"
        Me.LETTERWRITERToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.LETTERWRITERToolStripMenuItem.Text = "LETTER WRITER"
        '
        'STANDARDLETTERSToolStripMenuItem
        '
        Me.STANDARDLETTERSToolStripMenuItem.Name = "STANDARDLETTERSToolStripMenuItem"
        Me.STANDARDLETTERSToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.STANDARDLETTERSToolStripMenuItem.Text = "STANDARD LETTERS"
        '
        'DEFINEMACROSToolStripMenuItem
        '
        Me.DEFINEMACROSToolStripMenuItem.Enabled = False
        Me.DEFINEMACROSToolStripMenuItem.Name = "DEFINEMACROSToolStripMenuItem"
        Me.DEFINEMACROSToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.DEFINEMACROSToolStripMenuItem.Text = "DEFINE MACROS"
        Me.DEFINEMACROSToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(245, 6)
        '
        'PRINTERSETUPToolStripMenuItem
        '
        Me.PRINTERSETUPToolStripMenuItem.Name = "PRINTERSETUPToolStripMenuItem"
        Me.PRINTERSETUPToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.PRINTERSETUPToolStripMenuItem.Text = "&PRINTER SETUP"
        '
        'CALCULATORToolStripMenuItem
        '
        Me.CALCULATORToolStripMenuItem.Name = "CALCULATORToolStripMenuItem"
        Me.CALCULATORToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.CALCULATORToolStripMenuItem.Text = "&CALCULATOR"
        '
        'NOTEPAdToolStripMenuItem
        '
        Me.NOTEPAdToolStripMenuItem.Name = "NOTEPAdToolStripMenuItem"
        Me.NOTEPAdToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.NOTEPAdToolStripMenuItem.Text = "&NOTEPAD"
        '
        'RETURN201RESTIFIERToolStripMenuItem
        '
        Me.RETURN201RESTIFIERToolStripMenuItem.Name = "RETURN201RESTIFIERToolStripMenuItem"
        Me.RETURN201RESTIFIERToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.RETURN201RESTIFIERToolStripMenuItem.Text = "RETURN RECTI&FIER"
        '
        'RETURNCORRECTIONToolStripMenuItem
        '
        Me.RETURNCORRECTIONToolStripMenuItem.Name = "RETURNCORRECTIONToolStripMenuItem"
        Me.RETURNCORRECTIONToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.RETURNCORRECTIONToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.RETURNCORRECTIONToolStripMenuItem.Text = "DATA C&ORRECTION"
        Me.RETURNCORRECTIONToolStripMenuItem.Visible = False
        '
        'returntype
        '
        Me.returntype.BackColor = System.Drawing.Color.MistyRose
        Me.returntype.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.returntype.ForeColor = System.Drawing.Color.DarkViolet
        Me.returntype.Location = New System.Drawing.Point(264, 34)
        Me.returntype.MinimumSize = New System.Drawing.Size(82, 0)
        Me.returntype.Name = "returntype"
        Me.returntype.Size = New System.Drawing.Size(97, 17)
        Me.returntype.TabIndex = 9
        Me.returntype.Text = "Lumpsum  (M)"
        '
        'FileNo
        '
        Me.FileNo.BackColor = System.Drawing.Color.MistyRose
        Me.FileNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNo.ForeColor = System.Drawing.Color.DarkViolet
        Me.FileNo.Location = New System.Drawing.Point(53, 34)
        Me.FileNo.MinimumSize = New System.Drawing.Size(82, 0)
        Me.FileNo.Name = "FileNo"
        Me.FileNo.Size = New System.Drawing.Size(92, 16)
        Me.FileNo.TabIndex = 8
        Me.FileNo.Text = "123456789012"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(5, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "File No."
        '
        'contactno
        '
        Me.contactno.BackColor = System.Drawing.Color.MistyRose
        Me.contactno.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contactno.ForeColor = System.Drawing.Color.DarkViolet
        Me.contactno.Location = New System.Drawing.Point(386, 34)
        Me.contactno.MinimumSize = New System.Drawing.Size(82, 0)
        Me.contactno.Name = "contactno"
        Me.contactno.Size = New System.Drawing.Size(85, 16)
        Me.contactno.TabIndex = 5
        Me.contactno.Text = "12345678901"
        '
        'tinno1
        '
        Me.tinno1.BackColor = System.Drawing.Color.MistyRose
        Me.tinno1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tinno1.ForeColor = System.Drawing.Color.DarkViolet
        Me.tinno1.Location = New System.Drawing.Point(176, 34)
        Me.tinno1.Name = "tinno1"
        Me.tinno1.Size = New System.Drawing.Size(90, 17)
        Me.tinno1.TabIndex = 3
        Me.tinno1.Text = "12345678901"
        '
        'dealer
        '
        Me.dealer.AutoSize = True
        Me.dealer.BackColor = System.Drawing.Color.White
        Me.dealer.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dealer.ForeColor = System.Drawing.Color.DarkMagenta
        Me.dealer.Location = New System.Drawing.Point(9, 8)
        Me.dealer.MaximumSize = New System.Drawing.Size(583, 115)
        Me.dealer.Name = "dealer"
        Me.dealer.Size = New System.Drawing.Size(459, 19)
        Me.dealer.TabIndex = 6
        Me.dealer.Text = "12345678901234567890123456789012345678901234567890"
        Me.dealer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(361, 34)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(28, 16)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "Ph."
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(146, 34)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(31, 16)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "TIN:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Location = New System.Drawing.Point(0, 30)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(165, 25)
        Me.Panel2.TabIndex = 84
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(82, 6)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(79, 13)
        Me.Label34.TabIndex = 97
        Me.Label34.Text = "12:00:00 PM"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(5, 6)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(75, 13)
        Me.Label33.TabIndex = 96
        Me.Label33.Text = "01/04/2007"
        '
        'Fyear
        '
        Me.Fyear.AutoSize = True
        Me.Fyear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fyear.ForeColor = System.Drawing.Color.Black
        Me.Fyear.Location = New System.Drawing.Point(30, 6)
        Me.Fyear.Name = "Fyear"
        Me.Fyear.Size = New System.Drawing.Size(67, 13)
        Me.Fyear.TabIndex = 99
        Me.Fyear.Text = "2007-2008"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(5, 6)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 13)
        Me.Label32.TabIndex = 98
        Me.Label32.Text = "FY"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.Controls.Add(Me.Button8)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.Fyear)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Location = New System.Drawing.Point(641, 30)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(159, 25)
        Me.Panel4.TabIndex = 86
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Gray
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(101, 1)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(28, 21)
        Me.Button8.TabIndex = 91
        Me.Button8.Text = "--"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(129, 1)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(28, 21)
        Me.Button1.TabIndex = 99
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'TextBox24
        '
        Me.TextBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetPathBindingSource, "Email", True))
        Me.TextBox24.Location = New System.Drawing.Point(852, 348)
        Me.TextBox24.MaxLength = 15
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(58, 21)
        Me.TextBox24.TabIndex = 24
        Me.TextBox24.Visible = False
        '
        'SetPathBindingSource
        '
        Me.SetPathBindingSource.DataMember = "SetPath"
        Me.SetPathBindingSource.DataSource = Me.SetPathDs
        '
        'SetPathDs
        '
        Me.SetPathDs.DataSetName = "SetPathDs"
        Me.SetPathDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SetPathTableAdapter
        '
        Me.SetPathTableAdapter.ClearBeforeFill = True
        '
        'pnlsumm
        '
        Me.pnlsumm.BackColor = System.Drawing.Color.MistyRose
        Me.pnlsumm.Controls.Add(Me.TextBox38)
        Me.pnlsumm.Controls.Add(Me.Label55)
        Me.pnlsumm.Controls.Add(Me.TextBox37)
        Me.pnlsumm.Controls.Add(Me.Label54)
        Me.pnlsumm.Controls.Add(Me.TextBox36)
        Me.pnlsumm.Controls.Add(Me.Label53)
        Me.pnlsumm.Controls.Add(Me.TextBox35)
        Me.pnlsumm.Controls.Add(Me.Label52)
        Me.pnlsumm.Controls.Add(Me.TextBox34)
        Me.pnlsumm.Controls.Add(Me.Label51)
        Me.pnlsumm.Controls.Add(Me.TextBox33)
        Me.pnlsumm.Controls.Add(Me.Label50)
        Me.pnlsumm.Controls.Add(Me.TextBox32)
        Me.pnlsumm.Controls.Add(Me.Label49)
        Me.pnlsumm.Controls.Add(Me.TextBox31)
        Me.pnlsumm.Controls.Add(Me.Label48)
        Me.pnlsumm.Controls.Add(Me.TextBox30)
        Me.pnlsumm.Controls.Add(Me.Label47)
        Me.pnlsumm.Controls.Add(Me.TextBox29)
        Me.pnlsumm.Controls.Add(Me.Label46)
        Me.pnlsumm.Controls.Add(Me.TextBox28)
        Me.pnlsumm.Controls.Add(Me.Label45)
        Me.pnlsumm.Controls.Add(Me.TextBox27)
        Me.pnlsumm.Controls.Add(Me.Label44)
        Me.pnlsumm.ForeColor = System.Drawing.Color.Maroon
        Me.pnlsumm.Location = New System.Drawing.Point(0, 131)
        Me.pnlsumm.Name = "pnlsumm"
        Me.pnlsumm.Size = New System.Drawing.Size(800, 90)
        Me.pnlsumm.TabIndex = 82
        Me.pnlsumm.Visible = False
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.White
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.Enabled = False
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox38.Location = New System.Drawing.Point(673, 64)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(108, 17)
        Me.TextBox38.TabIndex = 23
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label55.Location = New System.Drawing.Point(672, 49)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(113, 12)
        Me.Label55.TabIndex = 22
        Me.Label55.Text = "OUTSTANDING/EXCESS"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.Enabled = False
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox37.Location = New System.Drawing.Point(673, 26)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(108, 17)
        Me.TextBox37.TabIndex = 21
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label54.Location = New System.Drawing.Point(672, 11)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(48, 12)
        Me.Label54.TabIndex = 20
        Me.Label54.Text = "TAX PAID"
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.White
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox36.Enabled = False
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox36.Location = New System.Drawing.Point(548, 64)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(108, 17)
        Me.TextBox36.TabIndex = 19
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label53.Location = New System.Drawing.Point(547, 49)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(78, 12)
        Me.Label53.TabIndex = 18
        Me.Label53.Text = "TAX CREDIT C/F"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.White
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.Enabled = False
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox35.Location = New System.Drawing.Point(548, 26)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(108, 17)
        Me.TextBox35.TabIndex = 17
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label52.Location = New System.Drawing.Point(547, 11)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(80, 12)
        Me.Label52.TabIndex = 16
        Me.Label52.Text = "NET TAX PAYBLE"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.White
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.Enabled = False
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox34.Location = New System.Drawing.Point(422, 64)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(108, 17)
        Me.TextBox34.TabIndex = 15
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label51.Location = New System.Drawing.Point(421, 49)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(91, 12)
        Me.Label51.TabIndex = 14
        Me.Label51.Text = "TOTAL TAX CREDIT"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox33.Enabled = False
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox33.Location = New System.Drawing.Point(422, 26)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(108, 17)
        Me.TextBox33.TabIndex = 13
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label50.Location = New System.Drawing.Point(421, 11)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(98, 12)
        Me.Label50.TabIndex = 12
        Me.Label50.Text = "TOTAL TAX PAYABLE"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.White
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox32.Enabled = False
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox32.Location = New System.Drawing.Point(295, 64)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(108, 17)
        Me.TextBox32.TabIndex = 11
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label49.Location = New System.Drawing.Point(294, 49)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(78, 12)
        Me.Label49.TabIndex = 10
        Me.Label49.Text = "PURCHASE TAX"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.White
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.Enabled = False
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox31.Location = New System.Drawing.Point(296, 26)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(108, 17)
        Me.TextBox31.TabIndex = 9
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label48.Location = New System.Drawing.Point(295, 11)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(25, 12)
        Me.Label48.TabIndex = 8
        Me.Label48.Text = "CST "
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Enabled = False
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox30.Location = New System.Drawing.Point(160, 64)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(108, 17)
        Me.TextBox30.TabIndex = 7
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label47.Location = New System.Drawing.Point(159, 49)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(53, 12)
        Me.Label47.TabIndex = 6
        Me.Label47.Text = "INPUT TAX"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Enabled = False
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox29.Location = New System.Drawing.Point(160, 26)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(108, 17)
        Me.TextBox29.TabIndex = 5
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label46.Location = New System.Drawing.Point(159, 11)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(62, 12)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "OUTPUT TAX"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.White
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Enabled = False
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox28.Location = New System.Drawing.Point(17, 64)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(108, 17)
        Me.TextBox28.TabIndex = 3
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label45.Location = New System.Drawing.Point(16, 49)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(113, 12)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "PURCHASE TURNOVER"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.White
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Enabled = False
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox27.Location = New System.Drawing.Point(17, 26)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(108, 17)
        Me.TextBox27.TabIndex = 1
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label44.Location = New System.Drawing.Point(16, 11)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(90, 12)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "SALES TURNOVER"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.BlueViolet
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(641, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(160, 30)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "MELVIZA"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.MediumOrchid
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(641, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(159, 30)
        Me.Label42.TabIndex = 97
        Me.Label42.Text = "E A S Y V A T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMO COPY"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Red
        Me.Label31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(165, 30)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "MELLAVEL"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaiddetBindingSource, "tinno", True))
        Me.TextBox1.Location = New System.Drawing.Point(584, 495)
        Me.TextBox1.MaxLength = 20
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(136, 21)
        Me.TextBox1.TabIndex = 96
        Me.TextBox1.Visible = False
        '
        'PaiddetBindingSource
        '
        Me.PaiddetBindingSource.DataMember = "paiddet"
        Me.PaiddetBindingSource.DataSource = Me.Paymentds
        '
        'Paymentds
        '
        Me.Paymentds.DataSetName = "Paymentds"
        Me.Paymentds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PaiddetTableAdapter
        '
        Me.PaiddetTableAdapter.ClearBeforeFill = True
        '
        'UserControl11
        '
        Me.UserControl11.Location = New System.Drawing.Point(612, 62)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(14, 16)
        Me.UserControl11.TabIndex = 98
        '
        'c1
        '
        Me.c1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODIFYToolStripMenuItem, Me.REMOVEToolStripMenuItem})
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(127, 48)
        '
        'MODIFYToolStripMenuItem
        '
        Me.MODIFYToolStripMenuItem.Name = "MODIFYToolStripMenuItem"
        Me.MODIFYToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.MODIFYToolStripMenuItem.Text = "MODIFY"
        '
        'REMOVEToolStripMenuItem
        '
        Me.REMOVEToolStripMenuItem.Name = "REMOVEToolStripMenuItem"
        Me.REMOVEToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.REMOVEToolStripMenuItem.Text = "REMOVE"
        '
        'CirSetupDs
        '
        Me.CirSetupDs.DataSetName = "CirSetupDs"
        Me.CirSetupDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CirSetupBindingSource
        '
        Me.CirSetupBindingSource.DataMember = "CirSetup"
        Me.CirSetupBindingSource.DataSource = Me.CirSetupDs
        '
        'CirSetupTableAdapter
        '
        Me.CirSetupTableAdapter.ClearBeforeFill = True
        '
        'stb1
        '
        Me.stb1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stb1.Location = New System.Drawing.Point(0, 572)
        Me.stb1.Name = "stb1"
        Me.stb1.Size = New System.Drawing.Size(800, 22)
        Me.stb1.SizingGrip = False
        Me.stb1.TabIndex = 36
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.dealer)
        Me.Panel1.Controls.Add(Me.tinno1)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.returntype)
        Me.Panel1.Controls.Add(Me.contactno)
        Me.Panel1.Controls.Add(Me.FileNo)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(165, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(476, 56)
        Me.Panel1.TabIndex = 99
        '
        'FORM3BCSTToolStripMenuItem
        '
        Me.FORM3BCSTToolStripMenuItem.Name = "FORM3BCSTToolStripMenuItem"
        Me.FORM3BCSTToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.FORM3BCSTToolStripMenuItem.Text = "FORM 3B     - CST RETURN"
        '
        'Assesses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PeachPuff
        Me.ClientSize = New System.Drawing.Size(800, 594)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.stb1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.pnlsumm)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.UserControl11)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label26)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Assesses"
        Me.RightToLeftLayout = True
        Me.Text = "MELVIZA"
        Me.ToolTip1.SetToolTip(Me, "MELVIZA - VALUE ADDED TAX SOFTWARE")
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.SetPathBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetPathDs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlsumm.ResumeLayout(False)
        Me.pnlsumm.PerformLayout()
        CType(Me.PaiddetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paymentds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.c1.ResumeLayout(False)
        CType(Me.CirSetupDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CirSetupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
