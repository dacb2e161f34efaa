Partial Class GenReports
    Inherits System.Windows.Forms.Form

    Friend WithEvents Menu1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents StoreRepDs As MelviZa.StoreRepDs
    Friend WithEvents StoreRepBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StoreRepTableAdapter As MelviZa.StoreRepDsTableAdapters.StoreRepTableAdapter
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents VATSUMMARYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RETURNFILEDREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEALERREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TINREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CSTREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PTREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RETURNTYPEREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REGULARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MOTHLYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QUARTERLYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALLToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LUMPSUMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MONTHLYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QUARTERLYToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALLToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PHONEDIRECTORYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AREADIRECTORYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STATUSREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALLToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SOLEPROPERITERSHIPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PARTNERSHIPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PVTLTDCOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PUBLTDCOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HUBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOCALAUTHORITYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CORPORATIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COOPSOCIETIESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ASSOCIATIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OTHERSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NATUREOFBUSINESSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WEBINFOREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
End Class
