Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Statement of particulars C, for dealers not covered by statements A and B. AuditMain calls it
    ''' for PFlagRep "AUDITC". The lines are those of TaxFormReport.AuditRep, which reads the Audit
    ''' rows by the Flg column (Audit217 uses the same column for AUDITC); StatementC hands each line
    ''' and page break to this engine. AdtOptFlag picks the parts as in AuditA and AuditB: 0 prints
    ''' all, 1 the statement and notes, 2 only the signature block.
    ''' </summary>
    Sub AuditC()
        Dim C As New StatementC(Me)
        C.StrDataDir = StrDataDir
        C.FinancialYear = FinancialYear
        C.DealerID = DealerID
        C.PFlagRep = PFlagRep
        C.Printft1t = Printft1t
        C.Printft2t = Printft2t
        C.Printft3t = Printft3t
        C.Printft4t = Printft4t
        ' Form 217 and the annexures are AuditMain's own parts; WTHTANNX leaves the annexures out.
        C.PrnType = "WTHTANNX"
        C.AuditRep()
        C.closeconnection()
    End Sub

    ''' <summary>
    ''' TaxFormReport's audit report written into a ReturnPrinter: its lines and page breaks go to
    ''' the printer's addline and putpagebreak (with the audit page header), so they are counted,
    ''' paged and footed there, and countline here follows the printer's for the statement's own
    ''' page-break checks.
    ''' </summary>
    Private Class StatementC
        Inherits TaxFormReport

        Private ReadOnly P As ReturnPrinter
        Private ReadOnly hd As String
        ' 0 Form 217's head (AuditMain prints its own), 1 the statement and its notes, 2 the
        ' signatures and the letter to the Assessing Officer, 3 the notes of AdtNotes2.txt.
        Private Part As Integer

        Public Sub New(ByVal Printer As ReturnPrinter)
            P = Printer
            hd = Trim(P.GetHeaderVal(12, P._connection))
        End Sub

        Private Function Prints() As Boolean
            Return P.AdtOptFlag = 0 Or P.AdtOptFlag = If(Part = 2, 2, 1)
        End Function

        Public Overrides Sub HeadAudit(ByVal ansrep As Array)
            ' The printer's codes, for those that InitializeReport read.
            BoldOn = P.BoldOn
            BoldOff = P.BoldOff
            UnderlineOn = P.UnderlineOn
            UnderlineOff = P.UnderlineOff
            DoubleWidthOn = P.DoubleWidthOn
            DoubleWidthOff = P.DoubleWidthOff
            countline = P.countline
        End Sub

        Public Overrides Sub addline(ByVal instr As String)
            If Part = 2 And instr = "".PadRight(78, "-"c) Then
                ' The auditor's footer stops before the covering letter to the Assessing Officer.
                P.AuditFooterEnabled = False
                P.AdtFtrStr = ""
            End If
            If Part > 0 And Prints() Then P.addline(instr)
            bnameclear()
            If Part = 1 And instr = "  payment of tax (if any)" Then
                Part = 2
                If P.AdtOptFlag = 2 Then
                    P.addline(" ")
                    P.addline(" ")
                    P.addline(" ")
                End If
            End If
            countline = P.countline
        End Sub

        Public Overrides Sub putpagebreak()
            If Part = 0 Then
                ' The break after Form 217's head.
                Part = 1
                Return
            ElseIf Part = 2 Then
                Part = 3
                P.AuditFooterEnabled = False
                P.AdtFtrStr = ""
            End If
            If Prints() Then P.putpagebreak(hd)
            countline = P.countline
        End Sub
    End Class

End Class
