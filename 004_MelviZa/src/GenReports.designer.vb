Partial Class GenReports
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Menu1 = New System.Windows.Forms.MenuStrip
        Me.DEALERREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TINREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CSTREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PTREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURNTYPEREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.REGULARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MOTHLYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QUARTERLYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ALLToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LUMPSUMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MONTHLYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QUARTERLYToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ALLToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ALLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PHONEDIRECTORYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AREADIRECTORYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.STATUSREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ALLToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.SOLEPROPERITERSHIPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PARTNERSHIPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PVTLTDCOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PUBLTDCOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HUBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LOCALAUTHORITYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CORPORATIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.COOPSOCIETIESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ASSOCIATIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OTHERSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NATUREOFBUSINESSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WEBINFOREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.DEALERREGISTERToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DEALERSTATICTISTSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.COMMODITYREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VATSUMMARYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURNSUMMARYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TURNOVERDETAILSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.REGULARToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SALESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.SALESToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PURCHASEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QUARTERSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ALLToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.SALESToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PURCHASEToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator
        Me.TAXPAYABLEREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURNFILEDREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURNFILEINFORMATIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURNGRIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MONTHLYToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.FIRSTHALFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SECONDHALFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QUARTERLYToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.RETURNDUEDETAILToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LATEFILEDDETAILToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tool1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DEFAULToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MONTHLYToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.QUARTERLYToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.StoreRepBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoreRepDs = New MelviZa.StoreRepDs
        Me.Button9 = New System.Windows.Forms.Button
        Me.StoreRepTableAdapter = New MelviZa.StoreRepDsTableAdapters.StoreRepTableAdapter
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.dealer = New System.Windows.Forms.Label
        Me.Fyear = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UserControl11 = New EscapeSeq.UserControl1
        Me.Menu1.SuspendLayout()
        CType(Me.StoreRepBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoreRepDs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Menu1
        '
        Me.Menu1.AutoSize = False
        Me.Menu1.BackColor = System.Drawing.Color.White
        Me.Menu1.Dock = System.Windows.Forms.DockStyle.None
        Me.Menu1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DEALERREGISTERToolStripMenuItem, Me.VATSUMMARYToolStripMenuItem, Me.RETURNFILEDREGISTERToolStripMenuItem, Me.Tool1})
        Me.Menu1.Location = New System.Drawing.Point(0, 55)
        Me.Menu1.Name = "Menu1"
        Me.Menu1.Size = New System.Drawing.Size(805, 31)
        Me.Menu1.TabIndex = 55
        Me.Menu1.Text = "MenuStrip1"
        '
        'DEALERREGISTERToolStripMenuItem
        '
        Me.DEALERREGISTERToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TINREGISTERToolStripMenuItem, Me.CSTREGISTERToolStripMenuItem, Me.PTREGISTERToolStripMenuItem, Me.RETURNTYPEREGISTERToolStripMenuItem, Me.ToolStripMenuItem2, Me.PHONEDIRECTORYToolStripMenuItem, Me.AREADIRECTORYToolStripMenuItem, Me.STATUSREGISTERToolStripMenuItem, Me.NATUREOFBUSINESSToolStripMenuItem, Me.WEBINFOREGISTERToolStripMenuItem, Me.ToolStripMenuItem1, Me.DEALERREGISTERToolStripMenuItem1, Me.DEALERSTATICTISTSToolStripMenuItem, Me.COMMODITYREGISTERToolStripMenuItem})
        Me.DEALERREGISTERToolStripMenuItem.ForeColor = System.Drawing.Color.DarkRed
        Me.DEALERREGISTERToolStripMenuItem.Name = "DEALERREGISTERToolStripMenuItem"
        Me.DEALERREGISTERToolStripMenuItem.Size = New System.Drawing.Size(81, 27)
        Me.DEALERREGISTERToolStripMenuItem.Text = "DEALERS  "
        '
        'TINREGISTERToolStripMenuItem
        '
        Me.TINREGISTERToolStripMenuItem.Name = "TINREGISTERToolStripMenuItem"
        Me.TINREGISTERToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.TINREGISTERToolStripMenuItem.Text = "TIN REGISTER"
        '
        'CSTREGISTERToolStripMenuItem
        '
        Me.CSTREGISTERToolStripMenuItem.Name = "CSTREGISTERToolStripMenuItem"
        Me.CSTREGISTERToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.CSTREGISTERToolStripMenuItem.Text = "CST REGISTER"
        '
        'PTREGISTERToolStripMenuItem
        '
        Me.PTREGISTERToolStripMenuItem.Name = "PTREGISTERToolStripMenuItem"
        Me.PTREGISTERToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.PTREGISTERToolStripMenuItem.Text = "PT REGISTER"
        '
        'RETURNTYPEREGISTERToolStripMenuItem
        '
        Me.RETURNTYPEREGISTERToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.REGULARToolStripMenuItem, Me.LUMPSUMToolStripMenuItem, Me.ALLToolStripMenuItem})
        Me.RETURNTYPEREGISTERToolStripMenuItem.Name = "RETURNTYPEREGISTERToolStripMenuItem"
        Me.RETURNTYPEREGISTERToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.RETURNTYPEREGISTERToolStripMenuItem.Text = "RETURN TYPE REGISTER"
        '
        'REGULARToolStripMenuItem
        '
        Me.REGULARToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MOTHLYToolStripMenuItem, Me.QUARTERLYToolStripMenuItem, Me.ALLToolStripMenuItem1})
        Me.REGULARToolStripMenuItem.Name = "REGULARToolStripMenuItem"
        Me.REGULARToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.REGULARToolStripMenuItem.Text = " REGULAR"
        '
        'MOTHLYToolStripMenuItem
        '
        Me.MOTHLYToolStripMenuItem.Name = "MOTHLYToolStripMenuItem"
        Me.MOTHLYToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.MOTHLYToolStripMenuItem.Text = "MONTHLY "
        '
        'QUARTERLYToolStripMenuItem
        '
        Me.QUARTERLYToolStripMenuItem.Name = "QUARTERLYToolStripMenuItem"
        Me.QUARTERLYToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.QUARTERLYToolStripMenuItem.Text = "QUARTERLY"
        '
        'ALLToolStripMenuItem1
        '
        Me.ALLToolStripMenuItem1.Name = "ALLToolStripMenuItem1"
        Me.ALLToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.ALLToolStripMenuItem1.Text = "ALL"
        '
        'LUMPSUMToolStripMenuItem
        '
        Me.LUMPSUMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MONTHLYToolStripMenuItem, Me.QUARTERLYToolStripMenuItem1, Me.ALLToolStripMenuItem2})
        Me.LUMPSUMToolStripMenuItem.Name = "LUMPSUMToolStripMenuItem"
        Me.LUMPSUMToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.LUMPSUMToolStripMenuItem.Text = " LUMPSUM"
        '
        'MONTHLYToolStripMenuItem
        '
        Me.MONTHLYToolStripMenuItem.Name = "MONTHLYToolStripMenuItem"
        Me.MONTHLYToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.MONTHLYToolStripMenuItem.Text = "MONTHLY"
        '
        'QUARTERLYToolStripMenuItem1
        '
        Me.QUARTERLYToolStripMenuItem1.Name = "QUARTERLYToolStripMenuItem1"
        Me.QUARTERLYToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.QUARTERLYToolStripMenuItem1.Text = "QUARTERLY"
        '
        'ALLToolStripMenuItem2
        '
        Me.ALLToolStripMenuItem2.Name = "ALLToolStripMenuItem2"
        Me.ALLToolStripMenuItem2.Size = New System.Drawing.Size(155, 22)
        Me.ALLToolStripMenuItem2.Text = "ALL"
        '
        'ALLToolStripMenuItem
        '
        Me.ALLToolStripMenuItem.Name = "ALLToolStripMenuItem"
        Me.ALLToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ALLToolStripMenuItem.Text = " ALL"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(231, 22)
        Me.ToolStripMenuItem2.Text = "JURIDICTION DETAIL "
        '
        'PHONEDIRECTORYToolStripMenuItem
        '
        Me.PHONEDIRECTORYToolStripMenuItem.Name = "PHONEDIRECTORYToolStripMenuItem"
        Me.PHONEDIRECTORYToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.PHONEDIRECTORYToolStripMenuItem.Text = "PHONE DIRECTORY"
        '
        'AREADIRECTORYToolStripMenuItem
        '
        Me.AREADIRECTORYToolStripMenuItem.Name = "AREADIRECTORYToolStripMenuItem"
        Me.AREADIRECTORYToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.AREADIRECTORYToolStripMenuItem.Text = "AREA DIRECTORY"
        '
        'STATUSREGISTERToolStripMenuItem
        '
        Me.STATUSREGISTERToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ALLToolStripMenuItem3, Me.ToolStripMenuItem3, Me.SOLEPROPERITERSHIPToolStripMenuItem, Me.PARTNERSHIPToolStripMenuItem, Me.PVTLTDCOToolStripMenuItem, Me.PUBLTDCOToolStripMenuItem, Me.HUBToolStripMenuItem, Me.LOCALAUTHORITYToolStripMenuItem, Me.CORPORATIONToolStripMenuItem, Me.COOPSOCIETIESToolStripMenuItem, Me.ASSOCIATIONToolStripMenuItem, Me.OTHERSToolStripMenuItem})
        Me.STATUSREGISTERToolStripMenuItem.Name = "STATUSREGISTERToolStripMenuItem"
        Me.STATUSREGISTERToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.STATUSREGISTERToolStripMenuItem.Text = "STATUS REGISTER "
        '
        'ALLToolStripMenuItem3
        '
        Me.ALLToolStripMenuItem3.Name = "ALLToolStripMenuItem3"
        Me.ALLToolStripMenuItem3.Size = New System.Drawing.Size(242, 22)
        Me.ALLToolStripMenuItem3.Text = "ALL"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(239, 6)
        '
        'SOLEPROPERITERSHIPToolStripMenuItem
        '
        Me.SOLEPROPERITERSHIPToolStripMenuItem.Name = "SOLEPROPERITERSHIPToolStripMenuItem"
        Me.SOLEPROPERITERSHIPToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.SOLEPROPERITERSHIPToolStripMenuItem.Text = "SOLE PROPERITERSHIP"
        '
        'PARTNERSHIPToolStripMenuItem
        '
        Me.PARTNERSHIPToolStripMenuItem.Name = "PARTNERSHIPToolStripMenuItem"
        Me.PARTNERSHIPToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.PARTNERSHIPToolStripMenuItem.Text = "PARTNERSHIP"
        '
        'PVTLTDCOToolStripMenuItem
        '
        Me.PVTLTDCOToolStripMenuItem.Name = "PVTLTDCOToolStripMenuItem"
        Me.PVTLTDCOToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.PVTLTDCOToolStripMenuItem.Text = "PRIVATE LIMITED COMPANY"
        '
        'PUBLTDCOToolStripMenuItem
        '
        Me.PUBLTDCOToolStripMenuItem.Name = "PUBLTDCOToolStripMenuItem"
        Me.PUBLTDCOToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.PUBLTDCOToolStripMenuItem.Text = "PUBLIC LIMITED COMPANY"
        '
        'HUBToolStripMenuItem
        '
        Me.HUBToolStripMenuItem.Name = "HUBToolStripMenuItem"
        Me.HUBToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.HUBToolStripMenuItem.Text = "HUF"
        '
        'LOCALAUTHORITYToolStripMenuItem
        '
        Me.LOCALAUTHORITYToolStripMenuItem.Name = "LOCALAUTHORITYToolStripMenuItem"
        Me.LOCALAUTHORITYToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.LOCALAUTHORITYToolStripMenuItem.Text = "LOCAL AUTHORITY"
        '
        'CORPORATIONToolStripMenuItem
        '
        Me.CORPORATIONToolStripMenuItem.Name = "CORPORATIONToolStripMenuItem"
        Me.CORPORATIONToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.CORPORATIONToolStripMenuItem.Text = "CORPORATION"
        '
        'COOPSOCIETIESToolStripMenuItem
        '
        Me.COOPSOCIETIESToolStripMenuItem.Name = "COOPSOCIETIESToolStripMenuItem"
        Me.COOPSOCIETIESToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.COOPSOCIETIESToolStripMenuItem.Text = " CO-OP. SOCIETIES"
        '
        'ASSOCIATIONToolStripMenuItem
        '
        Me.ASSOCIATIONToolStripMenuItem.Name = "ASSOCIATIONToolStripMenuItem"
        Me.ASSOCIATIONToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.ASSOCIATIONToolStripMenuItem.Text = "ASSOCIATION"
        '
        'OTHERSToolStripMenuItem
        '
        Me.OTHERSToolStripMenuItem.Name = "OTHERSToolStripMenuItem"
        Me.OTHERSToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.OTHERSToolStripMenuItem.Text = "OTHERS"
        '
        'NATUREOFBUSINESSToolStripMenuItem
        '
        Me.NATUREOFBUSINESSToolStripMenuItem.Name = "NATUREOFBUSINESSToolStripMenuItem"
        Me.NATUREOFBUSINESSToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.NATUREOFBUSINESSToolStripMenuItem.Text = "NATURE OF BUSINESS"
        '
        'WEBINFOREGISTERToolStripMenuItem
        '
        Me.WEBINFOREGISTERToolStripMenuItem.Name = "WEBINFOREGISTERToolStripMenuItem"
        Me.WEBINFOREGISTERToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.WEBINFOREGISTERToolStripMenuItem.Text = "WEB INFO REGISTER"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(228, 6)
        '
        'DEALERREGISTERToolStripMenuItem1
        '
        Me.DEALERREGISTERToolStripMenuItem1.Name = "DEALERREGISTERToolStripMenuItem1"
        Me.DEALERREGISTERToolStripMenuItem1.Size = New System.Drawing.Size(231, 22)
        Me.DEALERREGISTERToolStripMenuItem1.Text = "DEALER REGISTER"
        '
        'DEALERSTATICTISTSToolStripMenuItem
        '
        Me.DEALERSTATICTISTSToolStripMenuItem.Name = "DEALERSTATICTISTSToolStripMenuItem"
        Me.DEALERSTATICTISTSToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.DEALERSTATICTISTSToolStripMenuItem.Text = "DEALER STATICTISTS"
        '
        'COMMODITYREGISTERToolStripMenuItem
        '
        Me.COMMODITYREGISTERToolStripMenuItem.Name = "COMMODITYREGISTERToolStripMenuItem"
        Me.COMMODITYREGISTERToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.COMMODITYREGISTERToolStripMenuItem.Text = "COMMODITY REGISTER"
        '
        'VATSUMMARYToolStripMenuItem
        '
        Me.VATSUMMARYToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RETURNSUMMARYToolStripMenuItem, Me.TURNOVERDETAILSToolStripMenuItem, Me.ToolStripMenuItem9, Me.TAXPAYABLEREGISTERToolStripMenuItem})
        Me.VATSUMMARYToolStripMenuItem.ForeColor = System.Drawing.Color.DarkRed
        Me.VATSUMMARYToolStripMenuItem.Name = "VATSUMMARYToolStripMenuItem"
        Me.VATSUMMARYToolStripMenuItem.Size = New System.Drawing.Size(107, 27)
        Me.VATSUMMARYToolStripMenuItem.Text = "VAT SUMMARY  "
        '
        'RETURNSUMMARYToolStripMenuItem
        '
        Me.RETURNSUMMARYToolStripMenuItem.Name = "RETURNSUMMARYToolStripMenuItem"
        Me.RETURNSUMMARYToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.RETURNSUMMARYToolStripMenuItem.Text = "RETURN SUMMARY"
        '
        'TURNOVERDETAILSToolStripMenuItem
        '
        Me.TURNOVERDETAILSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.REGULARToolStripMenuItem1, Me.QUARTERSToolStripMenuItem, Me.ToolStripMenuItem6})
        Me.TURNOVERDETAILSToolStripMenuItem.Name = "TURNOVERDETAILSToolStripMenuItem"
        Me.TURNOVERDETAILSToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.TURNOVERDETAILSToolStripMenuItem.Text = "TURNOVER DETAILS"
        '
        'REGULARToolStripMenuItem1
        '
        Me.REGULARToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SALESToolStripMenuItem, Me.ToolStripMenuItem4, Me.SALESToolStripMenuItem1, Me.PURCHASEToolStripMenuItem})
        Me.REGULARToolStripMenuItem1.Name = "REGULARToolStripMenuItem1"
        Me.REGULARToolStripMenuItem1.Size = New System.Drawing.Size(149, 22)
        Me.REGULARToolStripMenuItem1.Text = "REGULAR"
        '
        'SALESToolStripMenuItem
        '
        Me.SALESToolStripMenuItem.Name = "SALESToolStripMenuItem"
        Me.SALESToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.SALESToolStripMenuItem.Text = "ALL"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(147, 6)
        '
        'SALESToolStripMenuItem1
        '
        Me.SALESToolStripMenuItem1.Name = "SALESToolStripMenuItem1"
        Me.SALESToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.SALESToolStripMenuItem1.Text = "SALES"
        '
        'PURCHASEToolStripMenuItem
        '
        Me.PURCHASEToolStripMenuItem.Name = "PURCHASEToolStripMenuItem"
        Me.PURCHASEToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.PURCHASEToolStripMenuItem.Text = "PURCHASE"
        '
        'QUARTERSToolStripMenuItem
        '
        Me.QUARTERSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ALLToolStripMenuItem5, Me.ToolStripMenuItem5, Me.SALESToolStripMenuItem2, Me.PURCHASEToolStripMenuItem1})
        Me.QUARTERSToolStripMenuItem.Name = "QUARTERSToolStripMenuItem"
        Me.QUARTERSToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.QUARTERSToolStripMenuItem.Text = "QUARTERS"
        '
        'ALLToolStripMenuItem5
        '
        Me.ALLToolStripMenuItem5.Name = "ALLToolStripMenuItem5"
        Me.ALLToolStripMenuItem5.Size = New System.Drawing.Size(150, 22)
        Me.ALLToolStripMenuItem5.Text = "ALL"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(147, 6)
        '
        'SALESToolStripMenuItem2
        '
        Me.SALESToolStripMenuItem2.Name = "SALESToolStripMenuItem2"
        Me.SALESToolStripMenuItem2.Size = New System.Drawing.Size(150, 22)
        Me.SALESToolStripMenuItem2.Text = "SALES"
        '
        'PURCHASEToolStripMenuItem1
        '
        Me.PURCHASEToolStripMenuItem1.Name = "PURCHASEToolStripMenuItem1"
        Me.PURCHASEToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.PURCHASEToolStripMenuItem1.Text = "PURCHASE"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(146, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(199, 6)
        '
        'TAXPAYABLEREGISTERToolStripMenuItem
        '
        Me.TAXPAYABLEREGISTERToolStripMenuItem.Name = "TAXPAYABLEREGISTERToolStripMenuItem"
        Me.TAXPAYABLEREGISTERToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.TAXPAYABLEREGISTERToolStripMenuItem.Text = "TAX REGISTER"
        '
        'RETURNFILEDREGISTERToolStripMenuItem
        '
        Me.RETURNFILEDREGISTERToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RETURNFILEINFORMATIONToolStripMenuItem, Me.RETURNGRIDToolStripMenuItem, Me.RETURNDUEDETAILToolStripMenuItem, Me.LATEFILEDDETAILToolStripMenuItem})
        Me.RETURNFILEDREGISTERToolStripMenuItem.ForeColor = System.Drawing.Color.DarkRed
        Me.RETURNFILEDREGISTERToolStripMenuItem.Name = "RETURNFILEDREGISTERToolStripMenuItem"
        Me.RETURNFILEDREGISTERToolStripMenuItem.Size = New System.Drawing.Size(140, 27)
        Me.RETURNFILEDREGISTERToolStripMenuItem.Text = "RETURN REGISTER  "
        '
        'RETURNFILEINFORMATIONToolStripMenuItem
        '
        Me.RETURNFILEINFORMATIONToolStripMenuItem.Name = "RETURNFILEINFORMATIONToolStripMenuItem"
        Me.RETURNFILEINFORMATIONToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.RETURNFILEINFORMATIONToolStripMenuItem.Text = "RETURN FILE INFORMATION"
        '
        'RETURNGRIDToolStripMenuItem
        '
        Me.RETURNGRIDToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MONTHLYToolStripMenuItem4, Me.QUARTERLYToolStripMenuItem5})
        Me.RETURNGRIDToolStripMenuItem.Name = "RETURNGRIDToolStripMenuItem"
        Me.RETURNGRIDToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.RETURNGRIDToolStripMenuItem.Text = "RETURN DATE GRID "
        '
        'MONTHLYToolStripMenuItem4
        '
        Me.MONTHLYToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FIRSTHALFToolStripMenuItem, Me.SECONDHALFToolStripMenuItem})
        Me.MONTHLYToolStripMenuItem4.Name = "MONTHLYToolStripMenuItem4"
        Me.MONTHLYToolStripMenuItem4.Size = New System.Drawing.Size(155, 22)
        Me.MONTHLYToolStripMenuItem4.Text = "MONTHLY"
        '
        'FIRSTHALFToolStripMenuItem
        '
        Me.FIRSTHALFToolStripMenuItem.Name = "FIRSTHALFToolStripMenuItem"
        Me.FIRSTHALFToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.FIRSTHALFToolStripMenuItem.Text = "FIRST HALF"
        '
        'SECONDHALFToolStripMenuItem
        '
        Me.SECONDHALFToolStripMenuItem.Name = "SECONDHALFToolStripMenuItem"
        Me.SECONDHALFToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SECONDHALFToolStripMenuItem.Text = "SECOND HALF"
        '
        'QUARTERLYToolStripMenuItem5
        '
        Me.QUARTERLYToolStripMenuItem5.Name = "QUARTERLYToolStripMenuItem5"
        Me.QUARTERLYToolStripMenuItem5.Size = New System.Drawing.Size(155, 22)
        Me.QUARTERLYToolStripMenuItem5.Text = "QUARTERLY"
        '
        'RETURNDUEDETAILToolStripMenuItem
        '
        Me.RETURNDUEDETAILToolStripMenuItem.Name = "RETURNDUEDETAILToolStripMenuItem"
        Me.RETURNDUEDETAILToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.RETURNDUEDETAILToolStripMenuItem.Text = "RETURN DUE DETAIL"
        '
        'LATEFILEDDETAILToolStripMenuItem
        '
        Me.LATEFILEDDETAILToolStripMenuItem.Name = "LATEFILEDDETAILToolStripMenuItem"
        Me.LATEFILEDDETAILToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.LATEFILEDDETAILToolStripMenuItem.Text = " LATE FILED DETAIL"
        '
        'Tool1
        '
        Me.Tool1.Checked = True
        Me.Tool1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Tool1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DEFAULToolStripMenuItem})
        Me.Tool1.ForeColor = System.Drawing.Color.DarkRed
        Me.Tool1.Name = "Tool1"
        Me.Tool1.Size = New System.Drawing.Size(170, 27)
        Me.Tool1.Text = "USER DEFINED REPORTS"
        '
        'DEFAULToolStripMenuItem
        '
        Me.DEFAULToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MONTHLYToolStripMenuItem3, Me.QUARTERLYToolStripMenuItem4})
        Me.DEFAULToolStripMenuItem.Name = "DEFAULToolStripMenuItem"
        Me.DEFAULToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DEFAULToolStripMenuItem.Text = "DEFAULT GRID"
        '
        'MONTHLYToolStripMenuItem3
        '
        Me.MONTHLYToolStripMenuItem3.Name = "MONTHLYToolStripMenuItem3"
        Me.MONTHLYToolStripMenuItem3.Size = New System.Drawing.Size(155, 22)
        Me.MONTHLYToolStripMenuItem3.Text = "MONTHLY"
        '
        'QUARTERLYToolStripMenuItem4
        '
        Me.QUARTERLYToolStripMenuItem4.Name = "QUARTERLYToolStripMenuItem4"
        Me.QUARTERLYToolStripMenuItem4.Size = New System.Drawing.Size(155, 22)
        Me.QUARTERLYToolStripMenuItem4.Text = "QUARTERLY"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoreRepBindingSource, "Repid", True))
        Me.TextBox1.Location = New System.Drawing.Point(746, 95)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(48, 20)
        Me.TextBox1.TabIndex = 56
        Me.TextBox1.Visible = False
        '
        'StoreRepBindingSource
        '
        Me.StoreRepBindingSource.DataMember = "StoreRep"
        Me.StoreRepBindingSource.DataSource = Me.StoreRepDs
        '
        'StoreRepDs
        '
        Me.StoreRepDs.DataSetName = "StoreRepDs"
        Me.StoreRepDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.DarkGray
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(741, 59)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(58, 23)
        Me.Button9.TabIndex = 57
        Me.Button9.Text = "BACK"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'StoreRepTableAdapter
        '
        Me.StoreRepTableAdapter.ClearBeforeFill = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(14, 5)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 13)
        Me.Label32.TabIndex = 98
        Me.Label32.Text = "F.Y."
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.BlueViolet
        Me.Label26.Font = New System.Drawing.Font("Maiandra GD", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(631, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(175, 32)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "MELVIZA"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dealer
        '
        Me.dealer.BackColor = System.Drawing.Color.RoyalBlue
        Me.dealer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dealer.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dealer.ForeColor = System.Drawing.Color.White
        Me.dealer.Location = New System.Drawing.Point(176, 0)
        Me.dealer.Name = "dealer"
        Me.dealer.Size = New System.Drawing.Size(454, 55)
        Me.dealer.TabIndex = 6
        Me.dealer.Text = "VAT REPORTS && ANALYSIS"
        Me.dealer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fyear
        '
        Me.Fyear.AutoSize = True
        Me.Fyear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fyear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Fyear.Location = New System.Drawing.Point(58, 5)
        Me.Fyear.Name = "Fyear"
        Me.Fyear.Size = New System.Drawing.Size(52, 13)
        Me.Fyear.TabIndex = 99
        Me.Fyear.Text = "Label33"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Red
        Me.Label31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(175, 32)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "MELLAVEL"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Controls.Add(Me.Label34)
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Location = New System.Drawing.Point(631, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(175, 22)
        Me.Panel4.TabIndex = 98
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(91, 5)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(45, 13)
        Me.Label34.TabIndex = 97
        Me.Label34.Text = "Label2"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(7, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 13)
        Me.Label33.TabIndex = 96
        Me.Label33.Text = "Label3"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.Fyear)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Location = New System.Drawing.Point(0, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(175, 22)
        Me.Panel2.TabIndex = 97
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'UserControl11
        '
        Me.UserControl11.Location = New System.Drawing.Point(751, 71)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(14, 16)
        Me.UserControl11.TabIndex = 101
        '
        'GenReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(806, 606)
        Me.ControlBox = False
        Me.Controls.Add(Me.dealer)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Menu1)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.UserControl11)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.Menu1
        Me.Name = "GenReports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Menu1.ResumeLayout(False)
        Me.Menu1.PerformLayout()
        CType(Me.StoreRepBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoreRepDs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
