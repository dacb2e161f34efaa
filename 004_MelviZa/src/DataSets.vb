' MelviZa's typed DataSets, one table each. The same tables stand in the DataSets of Database, so
' each one is Database's DataSet keeping only its own table: Tables(0) is that table, as the code
' reads it.

Friend Module DataSetJoin
    ' Drops every table of ds but the one named.
    Friend Sub KeepTable(ByVal ds As Global.System.Data.DataSet, ByVal name As String)
        ds.Relations.Clear()
        For i As Integer = ds.Tables.Count - 1 To 0 Step -1
            If ds.Tables(i).TableName <> name Then ds.Tables.RemoveAt(i)
        Next
    End Sub
End Module

'''<summary>Assesses: the dealer list of the year's Assesses.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class Assessesds
    Inherits Global.Database.AssessesDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "Assesses")
    End Sub
End Class

'''<summary>paiddet: the return filing and payment rows of the year's Assesses.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class Paymentds
    Inherits Global.Database.AssessesDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "paiddet")
    End Sub
End Class

'''<summary>StoreRep: the saved reports of the year's Assesses.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class StoreRepDs
    Inherits Global.Database.AssessesDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "StoreRep")
    End Sub
End Class

'''<summary>setquary: the saved query conditions of the year's Assesses.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class queryds
    Inherits Global.Database.AssessesDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "setquary")
    End Sub
End Class

'''<summary>qrybuild: the query field list of the year's Assesses.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class QryDS
    Inherits Global.Database.AssessesDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "qrybuild")
    End Sub
End Class

'''<summary>macros: the letter macros of the year's Assesses.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class MacrosDs
    Inherits Global.Database.AssessesDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "macros")
    End Sub
End Class

'''<summary>Audit: the audit particulars of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class AuditDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "Audit")
    End Sub
End Class

'''<summary>AuditComm: the audit commodity rows of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class AuditCommDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "AuditComm")
    End Sub
End Class

'''<summary>perc201: the Form 201 rate-wise rows of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class Assesses_masterDs201
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "perc201")
    End Sub
End Class

'''<summary>purch213: the Form 213 purchase rows of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class purch213Ds
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "purch213")
    End Sub
End Class

'''<summary>sale213: the Form 213 sale rows of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class Sale213Ds
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "sale213")
    End Sub
End Class

'''<summary>sales_comm: the sale invoice goods of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class SalecomDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "sales_comm")
    End Sub
End Class

'''<summary>purchase_comm: the purchase invoice goods of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class purchcomDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "purchase_comm")
    End Sub
End Class

'''<summary>sales: the sale invoices of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class SaleDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "sales")
    End Sub
End Class

'''<summary>purchase: the purchase invoices of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class PurchaseDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "purchase")
    End Sub
End Class

'''<summary>supplier: the suppliers of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class supplierDS
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "supplier")
    End Sub
End Class

'''<summary>customer: the customers of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class customerDS
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "customer")
    End Sub
End Class

'''<summary>commodities: the commodities of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class commDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "commodities")
    End Sub
End Class

'''<summary>godown: the godowns of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class GodownDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "godown")
    End Sub
End Class

'''<summary>challan: the challans of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class ChallanDS
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "challan")
    End Sub
End Class

'''<summary>sturnover: the works-contract turnover of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class sturnoverDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "sturnover")
    End Sub
End Class

'''<summary>Partners: the partners of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class PartnerDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "Partners")
    End Sub
End Class

'''<summary>Employer: the employer details of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class EmprDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "Employer")
    End Sub
End Class

'''<summary>detsp: the return period details of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class DetspDS
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "detsp")
    End Sub
End Class

'''<summary>CSTAppl: the CST application of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class CSTApplDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "CSTAppl")
    End Sub
End Class

'''<summary>amt204: the Form 204 instalments of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class form204rDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "amt204")
    End Sub
End Class

'''<summary>Branches: the branches of a dealer's Assesses_master.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class BranchDs
    Inherits Global.Database.Assesses_masterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "Branches")
    End Sub
End Class

'''<summary>lumpsum: the lump-sum applications of Application.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class LumpsumDs
    Inherits Global.Database.ApplicationDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "lumpsum")
    End Sub
End Class

'''<summary>sepreturn: the separate-return applications of Application.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class ApplicationDS
    Inherits Global.Database.ApplicationDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "sepreturn")
    End Sub
End Class

'''<summary>DelAnl: the assessment register of setup.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class DelAnlDs
    Inherits Global.Database.SetupDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "DelAnl")
    End Sub
End Class

'''<summary>workdone: the work log of setup.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class workDs
    Inherits Global.Database.SetupDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "workdone")
    End Sub
End Class

'''<summary>mailinfo: the mail templates of setup.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class MailDs
    Inherits Global.Database.SetupDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "mailinfo")
    End Sub
End Class

'''<summary>ImpOpt: the import layouts of setup.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class ImpOptDs
    Inherits Global.Database.SetupDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "ImpOpt")
    End Sub
End Class

'''<summary>CirSetup: the VAT library setup of Notification.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class CirSetupDs
    Inherits Global.Database.NotificationDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "CirSetup")
    End Sub
End Class

'''<summary>FileMaster: the file register of FileMaster.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class FileMasterDS
    Inherits Global.Database.FileMasterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "FileMaster")
    End Sub
End Class

'''<summary>LetterMaster: the letter register of LetterMaster.mdb.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true)> _
Partial Public Class LetterMasterDs
    Inherits Global.Database.LetterMasterDs

    Public Sub New()
        MyBase.New()
        KeepTable(Me, "LetterMaster")
    End Sub
End Class
