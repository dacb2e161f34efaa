Partial Class AuditForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MANUFACTURINGRESULTToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.MANUFACTURINGRESULTToolStripMenuItem.Text = "A.  MANUFACTURING RESULT"
        Me.MANUFACTURINGRESULTToolStripMenuItem.ToolTipText = "Manufacturing Result"
        '
        'TRADINGRESULTToolStripMenuItem
        '
        Me.TRADINGRESULTToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.TRADINGRESULTToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TRADINGRESULTToolStripMenuItem.Name = "TRADINGRESULTToolStripMenuItem"
        Me.TRADINGRESULTToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.TRADINGRESULTToolStripMenuItem.Text = "B.  TRADING RESULT"
        Me.TRADINGRESULTToolStripMenuItem.ToolTipText = "Trading Results of Manufactured Goods"
        '
        'PARTIIIToolStripMenuItem
        '
        Me.PARTIIIToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PURCHASEToolStripMenuItem, Me.SALESToolStripMenuItem})
        Me.PARTIIIToolStripMenuItem.ForeColor = System.Drawing.Color.OliveDrab
        Me.PARTIIIToolStripMenuItem.Name = "PARTIIIToolStripMenuItem"
        Me.PARTIIIToolStripMenuItem.Size = New System.Drawing.Size(310, 26)
        Me.PARTIIIToolStripMenuItem.Text = "PART III   -  TRADING ACTIVITY"
        '
        'PURCHASEToolStripMenuItem
        '
        Me.PURCHASEToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.PURCHASEToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.PURCHASEToolStripMenuItem.Name = "PURCHASEToolStripMenuItem"
        Me.PURCHASEToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PURCHASEToolStripMenuItem.Text = "PURCHASE"
        Me.PURCHASEToolStripMenuItem.ToolTipText = "Purchase Details"
        '
        'SALESToolStripMenuItem
        '
        Me.SALESToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.SALESToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SALESToolStripMenuItem.Name = "SALESToolStripMenuItem"
        Me.SALESToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SALESToolStripMenuItem.Text = "SALES"
        Me.SALESToolStripMenuItem.ToolTipText = "Saes Details"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(307, 6)
        '
        'PARTIVToolStripMenuItem
        '
        Me.PARTIVToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.STATEMENTSOFCAPITALASSETSToolStripMenuItem, Me.STATEMENTSOFCONSIGNMENTBTToolStripMenuItem, Me.STATEMENTSOFTRANSFERGOODSToolStripMenuItem, Me.STATEMENTSOFINPUTTAXCREDITToolStripMenuItem, Me.ToolStripMenuItem4, Me.STATEMENTSOFWORKCONTRACTToolStripMenuItem, Me.STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem, Me.ToolStripMenuItem5, Me.INFORMATIONOFVATINCENTIVESToolStripMenuItem})
        Me.PARTIVToolStripMenuItem.ForeColor = System.Drawing.Color.OliveDrab
        Me.PARTIVToolStripMenuItem.Name = "PARTIVToolStripMenuItem"
        Me.PARTIVToolStripMenuItem.Size = New System.Drawing.Size(310, 26)
        Me.PARTIVToolStripMenuItem.Text = "PART IV   -  OTHER STATEMENTS"
        '
        'STATEMENTSOFCAPITALASSETSToolStripMenuItem
        '
        Me.STATEMENTSOFCAPITALASSETSToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.STATEMENTSOFCAPITALASSETSToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.STATEMENTSOFCAPITALASSETSToolStripMenuItem.Name = "STATEMENTSOFCAPITALASSETSToolStripMenuItem"
        Me.STATEMENTSOFCAPITALASSETSToolStripMenuItem.Size = New System.Drawing.Size(427, 22)
        Me.STATEMENTSOFCAPITALASSETSToolStripMenuItem.Text = "1.   STATEMENTS OF CAPITAL ASSETS"
        Me.STATEMENTSOFCAPITALASSETSToolStripMenuItem.ToolTipText = "Statement of Capital Assets Converted into stock in trade and sale of fixed assets (if any)"
        '
        'STATEMENTSOFCONSIGNMENTBTToolStripMenuItem
        '
        Me.STATEMENTSOFCONSIGNMENTBTToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.STATEMENTSOFCONSIGNMENTBTToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.STATEMENTSOFCONSIGNMENTBTToolStripMenuItem.Name = "STATEMENTSOFCONSIGNMENTBTToolStripMenuItem"
        Me.STATEMENTSOFCONSIGNMENTBTToolStripMenuItem.Size = New System.Drawing.Size(427, 22)
        Me.STATEMENTSOFCONSIGNMENTBTToolStripMenuItem.Text = "2.   STATEMENTS OFCONSIGNMENT/ B.T. SALES"
        Me.STATEMENTSOFCONSIGNMENTBTToolStripMenuItem.ToolTipText = "Statement of Consignment/Branch Transfer Sales"
        '
        'STATEMENTSOFTRANSFERGOODSToolStripMenuItem
        '
        Me.STATEMENTSOFTRANSFERGOODSToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.STATEMENTSOFTRANSFERGOODSToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.STATEMENTSOFTRANSFERGOODSToolStripMenuItem.Name = "STATEMENTSOFTRANSFERGOODSToolStripMenuItem"
        Me.STATEMENTSOFTRANSFERGOODSToolStripMenuItem.Size = New System.Drawing.Size(427, 22)
        Me.STATEMENTSOFTRANSFERGOODSToolStripMenuItem.Text = "3.   STATEMENTS OF TRANSFER GOODS"
        Me.STATEMENTSOFTRANSFERGOODSToolStripMenuItem.ToolTipText = "Statement of Transfer of Right to Use Goods"
        '
        'STATEMENTSOFINPUTTAXCREDITToolStripMenuItem
        '
        Me.STATEMENTSOFINPUTTAXCREDITToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.STATEMENTSOFINPUTTAXCREDITToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.STATEMENTSOFINPUTTAXCREDITToolStripMenuItem.Name = "STATEMENTSOFINPUTTAXCREDITToolStripMenuItem"
        Me.STATEMENTSOFINPUTTAXCREDITToolStripMenuItem.Size = New System.Drawing.Size(427, 22)
        Me.STATEMENTSOFINPUTTAXCREDITToolStripMenuItem.Text = "4.   STATEMENTS OF INPUT TAX CREDIT"
        Me.STATEMENTSOFINPUTTAXCREDITToolStripMenuItem.ToolTipText = "Statement of Input tax credit on capital goods."
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(424, 6)
        '
        'STATEMENTSOFWORKCONTRACTToolStripMenuItem
        '
        Me.STATEMENTSOFWORKCONTRACTToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.STATEMENTSOFWORKCONTRACTToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.STATEMENTSOFWORKCONTRACTToolStripMenuItem.Name = "STATEMENTSOFWORKCONTRACTToolStripMenuItem"
        Me.STATEMENTSOFWORKCONTRACTToolStripMenuItem.Size = New System.Drawing.Size(427, 22)
        Me.STATEMENTSOFWORKCONTRACTToolStripMenuItem.Text = "5.1 STATEMENTS OF WORK CONTRACT (FOR LUMPSUM)"
        Me.STATEMENTSOFWORKCONTRACTToolStripMenuItem.ToolTipText = "Statement of Details of Work Contract for the dealers who have opted for lumpsum u/s. 14(A)"
        '
        'STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem
        '
        Me.STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem.Name = "STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem"
        Me.STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem.Size = New System.Drawing.Size(427, 22)
        Me.STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem.Text = "5.2 STATEMENTS OF WORK CONTRACT (NOT FOR LUMPSUM)"
        Me.STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem.ToolTipText = "Statement of Details of Work Contract for the dealers who have not opted for lumpsum"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(424, 6)
        '
        'INFORMATIONOFVATINCENTIVESToolStripMenuItem
        '
        Me.INFORMATIONOFVATINCENTIVESToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.INFORMATIONOFVATINCENTIVESToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.INFORMATIONOFVATINCENTIVESToolStripMenuItem.Name = "INFORMATIONOFVATINCENTIVESToolStripMenuItem"
        Me.INFORMATIONOFVATINCENTIVESToolStripMenuItem.Size = New System.Drawing.Size(427, 22)
        Me.INFORMATIONOFVATINCENTIVESToolStripMenuItem.Text = "6.   INFORMATION OF VAT INCENTIVES"
        Me.INFORMATIONOFVATINCENTIVESToolStripMenuItem.ToolTipText = "Information about Value Added Tax Incentives (if applicable)"
        '
        'PARTVToolStripMenuItem
        '
        Me.PARTVToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SUMMARYRESULTOFTAXToolStripMenuItem, Me.DETAILSOFREFUNDSToolStripMenuItem, Me.STATEMENTOFTAXESToolStripMenuItem})
        Me.PARTVToolStripMenuItem.ForeColor = System.Drawing.Color.OliveDrab
        Me.PARTVToolStripMenuItem.Name = "PARTVToolStripMenuItem"
        Me.PARTVToolStripMenuItem.Size = New System.Drawing.Size(310, 26)
        Me.PARTVToolStripMenuItem.Text = "PART V    -  FINANCIAL RESULTS"
        '
        'SUMMARYRESULTOFTAXToolStripMenuItem
        '
        Me.SUMMARYRESULTOFTAXToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.SUMMARYRESULTOFTAXToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SUMMARYRESULTOFTAXToolStripMenuItem.Name = "SUMMARYRESULTOFTAXToolStripMenuItem"
        Me.SUMMARYRESULTOFTAXToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SUMMARYRESULTOFTAXToolStripMenuItem.Text = "1.  SUMMARY RESULT OF TAX"
        Me.SUMMARYRESULTOFTAXToolStripMenuItem.ToolTipText = "Summary Results of Tax"
        '
        'DETAILSOFREFUNDSToolStripMenuItem
        '
        Me.DETAILSOFREFUNDSToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.DETAILSOFREFUNDSToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.DETAILSOFREFUNDSToolStripMenuItem.Name = "DETAILSOFREFUNDSToolStripMenuItem"
        Me.DETAILSOFREFUNDSToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.DETAILSOFREFUNDSToolStripMenuItem.Text = "2.  DETAILS OF REFUNDS"
        Me.DETAILSOFREFUNDSToolStripMenuItem.ToolTipText = "Details of Refunds"
        '
        'STATEMENTOFTAXESToolStripMenuItem
        '
        Me.STATEMENTOFTAXESToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.STATEMENTOFTAXESToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.STATEMENTOFTAXESToolStripMenuItem.Name = "STATEMENTOFTAXESToolStripMenuItem"
        Me.STATEMENTOFTAXESToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.STATEMENTOFTAXESToolStripMenuItem.Text = "3.  STATEMENT OF TAXES"
        Me.STATEMENTOFTAXESToolStripMenuItem.ToolTipText = "Statement of taxes etc paid/payable/Remitted during the year."
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem63, Me.ToolStripMenuItem59, Me.ToolStripMenuItem64, Me.LISTOFCOMMODITIESPURCHASEToolStripMenuItem})
        Me.ToolStripMenuItem67.ForeColor = System.Drawing.Color.Maroon
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem67.Text = "A N N E X U R E S"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(247, 22)
        Me.ToolStripMenuItem63.Text = "QUANTITATIVE OF ITEMS"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OBTAINFROMCOMMERCIALTAXOFFICERToolStripMenuItem, Me.ISSUEDBYTHEDEALERToolStripMenuItem, Me.RECEIVEDONTHESALESOFGOODSToolStripMenuItem})
        Me.ToolStripMenuItem59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(247, 22)
        Me.ToolStripMenuItem59.Text = "STATUTORY FORMS DETAILS"
        '
        'OBTAINFROMCOMMERCIALTAXOFFICERToolStripMenuItem
        '
        Me.OBTAINFROMCOMMERCIALTAXOFFICERToolStripMenuItem.ForeColor = System.Drawing.Color.Olive
        Me.OBTAINFROMCOMMERCIALTAXOFFICERToolStripMenuItem.Name = "OBTAINFROMCOMMERCIALTAXOFFICERToolStripMenuItem"
        Me.OBTAINFROMCOMMERCIALTAXOFFICERToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.OBTAINFROMCOMMERCIALTAXOFFICERToolStripMenuItem.Text = "OBTAIN FROM COMM. TAX OFFICE"
        '
        'ISSUEDBYTHEDEALERToolStripMenuItem
        '
        Me.ISSUEDBYTHEDEALERToolStripMenuItem.ForeColor = System.Drawing.Color.Olive
        Me.ISSUEDBYTHEDEALERToolStripMenuItem.Name = "ISSUEDBYTHEDEALERToolStripMenuItem"
        Me.ISSUEDBYTHEDEALERToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.ISSUEDBYTHEDEALERToolStripMenuItem.Text = "ISSUED BY THE DEALER"
        '
        'RECEIVEDONTHESALESOFGOODSToolStripMenuItem
        '
        Me.RECEIVEDONTHESALESOFGOODSToolStripMenuItem.ForeColor = System.Drawing.Color.Olive
        Me.RECEIVEDONTHESALESOFGOODSToolStripMenuItem.Name = "RECEIVEDONTHESALESOFGOODSToolStripMenuItem"
        Me.RECEIVEDONTHESALESOFGOODSToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.RECEIVEDONTHESALESOFGOODSToolStripMenuItem.Text = "RECEIVED ON THE SALES"
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(247, 22)
        Me.ToolStripMenuItem64.Text = "COMMODITIES (SALES)"
        '
        'LISTOFCOMMODITIESPURCHASEToolStripMenuItem
        '
        Me.LISTOFCOMMODITIESPURCHASEToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LISTOFCOMMODITIESPURCHASEToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LISTOFCOMMODITIESPURCHASEToolStripMenuItem.Name = "LISTOFCOMMODITIESPURCHASEToolStripMenuItem"
        Me.LISTOFCOMMODITIESPURCHASEToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.LISTOFCOMMODITIESPURCHASEToolStripMenuItem.Text = "COMMODITIES (PURCHASE)"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem65, Me.ToolStripMenuItem81, Me.ToolStripMenuItem66})
        Me.ToolStripMenuItem73.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem73.Text = "N O T E S"
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(214, 22)
        Me.ToolStripMenuItem65.Text = "NOTES TO 217"
        '
        'ToolStripMenuItem81
        '
        Me.ToolStripMenuItem81.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.Size = New System.Drawing.Size(214, 22)
        Me.ToolStripMenuItem81.Text = "&NOTES TO STATEMENT"
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(214, 22)
        Me.ToolStripMenuItem66.Text = "NOTES TO ANNEXURES"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem108
        '
        Me.ToolStripMenuItem108.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem108.Enabled = False
        Me.ToolStripMenuItem108.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem108.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem108.Name = "ToolStripMenuItem108"
        Me.ToolStripMenuItem108.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem108.Text = "                P R I N T"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem69.Text = "F O R M   2 1 7"
        '
        'PRINTToolStripMenuItem
        '
        Me.PRINTToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGreen
        Me.PRINTToolStripMenuItem.Name = "PRINTToolStripMenuItem"
        Me.PRINTToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PRINTToolStripMenuItem.Size = New System.Drawing.Size(310, 26)
        Me.PRINTToolStripMenuItem.Text = "AUDIT REPORT WITH ANNEXURES"
        '
        'ToolStripMenuItem68
        '
        Me.ToolStripMenuItem68.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem68.Text = "AUDIT REPORT WITHOUT ANNEXURES"
        '
        'ToolStripMenuItem70
        '
        Me.ToolStripMenuItem70.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem70.Text = "ANNEXURES ONLY"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(307, 6)
        '
        'EXITToolStripMenuItem
        '
        Me.EXITToolStripMenuItem.ForeColor = System.Drawing.Color.DarkViolet
        Me.EXITToolStripMenuItem.Name = "EXITToolStripMenuItem"
        Me.EXITToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.EXITToolStripMenuItem.Size = New System.Drawing.Size(310, 26)
        Me.EXITToolStripMenuItem.Text = "E &X I T"
        '
        'CToolStripMenuItem
        '
        Me.CToolStripMenuItem.Name = "CToolStripMenuItem"
        Me.CToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.CToolStripMenuItem.Size = New System.Drawing.Size(310, 26)
        Me.CToolStripMenuItem.Text = "Calculator"
        Me.CToolStripMenuItem.Visible = False
        '
        'AuditTableAdapter
        '
        Me.AuditTableAdapter.ClearBeforeFill = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.NavajoWhite
        Me.Label8.Location = New System.Drawing.Point(0, 57)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(795, 472)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "V A T" & vbCrLf & "AUDIT REPORT"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label43.Location = New System.Drawing.Point(5, 9)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(240, 71)
        Me.Label43.TabIndex = 86
        Me.Label43.Text = "Generating Audit Report " & vbCrLf & "Process may take few seconds" & vbCrLf & vbCrLf & "Please Wait ..." & vbCrLf
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 85)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(237, 23)
        Me.ProgressBar1.TabIndex = 87
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.SeaShell
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label43)
        Me.Panel3.Controls.Add(Me.ProgressBar1)
        Me.Panel3.Location = New System.Drawing.Point(264, 394)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(255, 120)
        Me.Panel3.TabIndex = 88
        Me.Panel3.Visible = False
        '
        'PnlNewEnt
        '
        Me.PnlNewEnt.Controls.Add(Me.CheckBox2)
        Me.PnlNewEnt.Controls.Add(Me.DGrdNewEnt)
        Me.PnlNewEnt.Location = New System.Drawing.Point(0, 56)
        Me.PnlNewEnt.Name = "PnlNewEnt"
        Me.PnlNewEnt.Size = New System.Drawing.Size(796, 472)
        Me.PnlNewEnt.TabIndex = 30
        Me.PnlNewEnt.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(26, 449)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(127, 17)
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = "Auto Calculate Totals"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'DGrdNewEnt
        '
        Me.DGrdNewEnt.AllowUserToAddRows = False
        Me.DGrdNewEnt.AllowUserToDeleteRows = False
        Me.DGrdNewEnt.BackgroundColor = System.Drawing.Color.Linen
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGrdNewEnt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGrdNewEnt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGrdNewEnt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGrdId, Me.DGrdPert, Me.DGrdCntNo, Me.DGrdCntVal, Me.DGrdConVal1, Me.DGrdTotAmt, Me.DGrdDed, Me.DGrdTxTover, Me.DGrdRt, Me.DGrdTxDue, Me.DGrdTxRem, Me.DGrdTxRemt, Me.DGrdTotRem})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGrdNewEnt.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGrdNewEnt.Location = New System.Drawing.Point(25, 11)
        Me.DGrdNewEnt.Name = "DGrdNewEnt"
        Me.DGrdNewEnt.RowHeadersWidth = 15
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGrdNewEnt.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGrdNewEnt.RowTemplate.Height = 80
        Me.DGrdNewEnt.Size = New System.Drawing.Size(749, 429)
        Me.DGrdNewEnt.TabIndex = 1
        '
        'DGrdId
        '
        Me.DGrdId.HeaderText = "ID"
        Me.DGrdId.Name = "DGrdId"
        Me.DGrdId.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGrdId.Visible = False
        Me.DGrdId.Width = 50
        '
        'DGrdPert
        '
        Me.DGrdPert.DataPropertyName = "SINo"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DGrdPert.DefaultCellStyle = DataGridViewCellStyle4
        Me.DGrdPert.HeaderText = "Perticulars"
        Me.DGrdPert.Name = "DGrdPert"
        Me.DGrdPert.Width = 81
        '
        'DGrdCntNo
        '
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DGrdCntNo.DefaultCellStyle = DataGridViewCellStyle5
        Me.DGrdCntNo.HeaderText = "No. of Contract"
        Me.DGrdCntNo.Name = "DGrdCntNo"
        Me.DGrdCntNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGrdCntNo.Width = 50
        '
        'DGrdCntVal
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DGrdCntVal.DefaultCellStyle = DataGridViewCellStyle6
        Me.DGrdCntVal.HeaderText = "Total Amount of Contract value"
        Me.DGrdCntVal.Name = "DGrdCntVal"
        Me.DGrdCntVal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGrdCntVal.Width = 75
        '
        'DGrdConVal1
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DGrdConVal1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DGrdConVal1.HeaderText = "Total contract value received/paid up to 31st March"
        Me.DGrdConVal1.Name = "DGrdConVal1"
        Me.DGrdConVal1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGrdConVal1.Width = 75
        '
        'DGrdTotAmt
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DGrdTotAmt.DefaultCellStyle = DataGridViewCellStyle8
        Me.DGrdTotAmt.HeaderText = "Total amount"
        Me.DGrdTotAmt.Name = "DGrdTotAmt"
        Me.DGrdTotAmt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGrdTotAmt.Width = 75
        '
        'DGrdDed
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DGrdDed.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGrdDed.HeaderText = "Deduction as per the VAT Act."
        Me.DGrdDed.Name = "DGrdDed"
        Me.DGrdDed.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGrdDed.Width = 75
        '
        'DGrdTxTover
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DGrdTxTover.DefaultCellStyle = DataGridViewCellStyle10
        Me.DGrdTxTover.HeaderText = "Taxable T.O."
        Me.DGrdTxTover.Name = "DGrdTxTover"
        Me.DGrdTxTover.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGrdTxTover.Width = 75
        '
        'DGrdRt
        '
        Me.DGrdRt.HeaderText = "Tax Rate"
        Me.DGrdRt.Name = "DGrdRt"
        Me.DGrdRt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGrdRt.Width = 75
        '
        'DGrdTxDue
        '
        Me.DGrdTxDue.HeaderText = "Tax Due"
        Me.DGrdTxDue.Name = "DGrdTxDue"
        Me.DGrdTxDue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGrdTxDue.Width = 75
        '
        'DGrdTxRem
        '
        Me.DGrdTxRem.HeaderText = "Tax Redmittance By TDS"
        Me.DGrdTxRem.Name = "DGrdTxRem"
        Me.DGrdTxRem.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGrdTxRem.Width = 75
        '
        'DGrdTxRemt
        '
        Me.DGrdTxRemt.DataPropertyName = "SINo"
        Me.DGrdTxRemt.HeaderText = "Tax Redmittance  Along with Returns"
        Me.DGrdTxRemt.Name = "DGrdTxRemt"
        Me.DGrdTxRemt.Width = 75
        '
        'DGrdTotRem
        '
        Me.DGrdTotRem.DataPropertyName = "SINo"
        Me.DGrdTotRem.HeaderText = "Tax Redmittance Total"
        Me.DGrdTotRem.Name = "DGrdTotRem"
        Me.DGrdTotRem.Width = 75
        '
        'AuditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.ClientSize = New System.Drawing.Size(798, 533)
        Me.ControlBox = False
        Me.Controls.Add(Me.PnlNewEnt)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CMenuStrip111)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.AMenuStrip)
        Me.Controls.Add(Me.BMenuStrip)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Panel8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "AuditForm"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditDs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditCommBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditCommDs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BMenuStrip.ResumeLayout(False)
        Me.BMenuStrip.PerformLayout()
        Me.AMenuStrip.ResumeLayout(False)
        Me.AMenuStrip.PerformLayout()
        Me.CMenuStrip111.ResumeLayout(False)
        Me.CMenuStrip111.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.PnlNewEnt.ResumeLayout(False)
        Me.PnlNewEnt.PerformLayout()
        CType(Me.DGrdNewEnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
