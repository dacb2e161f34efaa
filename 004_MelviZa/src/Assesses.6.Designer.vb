Partial Class Assesses
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MASTERREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ERETURNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RETURN201REGULARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANNEXTURE201ASALESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EFORM201BPURCHASEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EFORM201CSTOCKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EFORM203ExemptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EFORM204DefermentOfTaxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EFORM205ANNUALRETURNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FORM205AANNEXURETO205ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DATAIMPORTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TEXTFORMATCOMMAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SDFFORMATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EXCELSHEETGOVTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EXCELSHEETMELVIZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DBFFORMATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TRADERSLOCALSALESPURCHASEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TRADERSVATCSTREGISTRATEREDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEALERSOTHERTHANABOVESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CLEARAUDITREPROTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GENERALFORMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REGISTRATIONFORMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DECLARATIONFORMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM105ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM107ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM108ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
