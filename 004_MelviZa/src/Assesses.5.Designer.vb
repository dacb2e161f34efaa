Partial Class Assesses
    Inherits System.Windows.Forms.Form

    Friend WithEvents CirSetupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CirSetupTableAdapter As MelviZa.CirSetupDsTableAdapters.CirSetupTableAdapter
    Friend WithEvents FORM205AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VATSTATEMENTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FORMACSTAPPLICATIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORMVBCSTDECLARATIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORMIXBAPPEALUNDERCSTACTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PROFTAXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM5MONTHLYRETURNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FORM5AANNUALRETURNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REPORTSANALYSISToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEALERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CUSTOMERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SUPPLIERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEALERVATPAYABLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEALERToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RETURN201RESTIFIERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEALERFILINGSTATUSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEALERLABELPRINTINGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NATUREOFBUSINESSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FileNo As System.Windows.Forms.Label
    Friend WithEvents ANNEXURESFORRETURNFORM201ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM201AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM201BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM201CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM201A201B201CBLANKFORINONEPAGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANNEXUREFORRETURNFORM202ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM202A202B202CBLANKINONEPAGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents returntype As System.Windows.Forms.Label
    Friend WithEvents stb1 As System.Windows.Forms.StatusBar
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
End Class
