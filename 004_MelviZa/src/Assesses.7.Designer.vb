Partial Class Assesses
    Inherits System.Windows.Forms.Form

    Friend WithEvents Form207ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents APPLICATIONFORMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM103ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM206ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM209ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM210ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM210AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM210BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM210CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM306ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM306ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MOVEMENTOFGOALSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM402ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM403ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM404ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents APEALToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM501ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM502ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WORKCONTRACTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM701ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM702ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM703ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM704ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OTHERSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM601ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM603ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM604ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MELVIZAEXCELSHEETToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SALESSHEETToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PURCHASESHEETToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AUTODATAFROMANNUALRETURNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GOVTEXCELSHEETSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RETURN201ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INVOICEUPTO500ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INVOICEUPTO1000ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
