Partial Class GenReports
    Inherits System.Windows.Forms.Form

    Friend WithEvents DEALERREGISTERToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEALERSTATICTISTSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RETURNSUMMARYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TURNOVERDETAILSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAXPAYABLEREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RETURNFILEINFORMATIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RETURNGRIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RETURNDUEDETAILToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LATEFILEDDETAILToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEFAULToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REGULARToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SALESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SALESToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PURCHASEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QUARTERSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALLToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SALESToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PURCHASEToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents dealer As System.Windows.Forms.Label
    Friend WithEvents Fyear As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MONTHLYToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QUARTERLYToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MONTHLYToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QUARTERLYToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COMMODITYREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserControl11 As EscapeSeq.UserControl1
    Friend WithEvents FIRSTHALFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SECONDHALFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
