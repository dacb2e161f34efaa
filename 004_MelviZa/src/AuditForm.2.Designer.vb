Partial Class AuditForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.ToolStripMenuItem19.ToolTipText = "Statement of Consignment/Branch Transfer Sales"
        Me.ToolStripMenuItem20.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem20.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(383, 22)
        Me.ToolStripMenuItem20.Text = "3.   STATEMENTS OF TRANSFER GOODS"
        Me.ToolStripMenuItem20.ToolTipText = "Statement of Transfer of Right to Use Goods"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem21.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(383, 22)
        Me.ToolStripMenuItem21.Text = "4.   STATEMENTS OF INPUT TAX CREDIT"
        Me.ToolStripMenuItem21.ToolTipText = "Statement of Input tax credit on capital goods."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(380, 6)
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem22.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(383, 22)
        Me.ToolStripMenuItem22.Text = "5.1 STATEMENTS OF WORK CONTRACT (FOR LUMPSUM)"
        Me.ToolStripMenuItem22.ToolTipText = "Statement of Details of Work Contract for the dealers who have opted for lumpsum " & _
            "u/s. 14(A)"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem23.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(383, 22)
        Me.ToolStripMenuItem23.Text = "5.2 STATEMENTS OF WORK CONTRACT (NOT FOR LUMPSUM)"
        Me.ToolStripMenuItem23.ToolTipText = "Statement of Details of Work Contract for the dealers who have not opted for lump" & _
            "sum"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(380, 6)
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem24.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(383, 22)
        Me.ToolStripMenuItem24.Text = "6.   INFORMATION OF VAT INCENTIVES"
        Me.ToolStripMenuItem24.ToolTipText = "Information about Value Added Tax Incentives (if applicable)"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28})
        Me.ToolStripMenuItem25.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem25.Text = "PART V    -  FINANCIAL RESULTS"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem26.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem26.Text = "1. SUMMARY RESULT OF TAX"
        Me.ToolStripMenuItem26.ToolTipText = "Summary Results of Tax"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem27.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem27.Text = "2. DETAILS OF REFUNDS"
        Me.ToolStripMenuItem27.ToolTipText = "Details of Refunds"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem28.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem28.Text = "3. STATEMENT OF TAXES"
        Me.ToolStripMenuItem28.ToolTipText = "Statement of taxes etc paid/payable/Remitted during the year."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(277, 6)
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem29.Text = "&PRINT"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(277, 6)
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.ForeColor = System.Drawing.Color.DarkViolet
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem30.Text = "E&XIT"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem31.Text = "C"
        Me.ToolStripMenuItem31.Visible = False
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem32.Text = "AUDIT REPORT"
        Me.ToolStripMenuItem32.ToolTipText = "Audit Report"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(277, 6)
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem33.Text = "PART I     -  GENERAL INFORMATION"
        Me.ToolStripMenuItem33.ToolTipText = "General Information"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(277, 6)
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem35, Me.ToolStripMenuItem36})
        Me.ToolStripMenuItem34.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem34.Text = "PART II    -  MANUFACTURING ACTIVITY"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem35.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(229, 22)
        Me.ToolStripMenuItem35.Text = "A.  MANUFACTURING RESULT"
        Me.ToolStripMenuItem35.ToolTipText = "Manufacturing Result"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem36.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(229, 22)
        Me.ToolStripMenuItem36.Text = "B.  TRADING RESULT"
        Me.ToolStripMenuItem36.ToolTipText = "Trading Results of Manufactured Goods"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem38, Me.ToolStripMenuItem39})
        Me.ToolStripMenuItem37.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem37.Text = "PART III   -  TRADING ACTIVITY"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem38.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(138, 22)
        Me.ToolStripMenuItem38.Text = "PURCHASE"
        Me.ToolStripMenuItem38.ToolTipText = "Purchase Details"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem39.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(138, 22)
        Me.ToolStripMenuItem39.Text = "SALES"
        Me.ToolStripMenuItem39.ToolTipText = "Saes Details"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(277, 6)
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem41, Me.ToolStripMenuItem42, Me.ToolStripMenuItem43, Me.ToolStripMenuItem44, Me.ToolStripSeparator11, Me.ToolStripMenuItem45, Me.ToolStripMenuItem46, Me.ToolStripSeparator12, Me.ToolStripMenuItem47})
        Me.ToolStripMenuItem40.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem40.Text = "PART IV   -  OTHER STATEMENTS"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem41.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(383, 22)
        Me.ToolStripMenuItem41.Text = "1.   STATEMENTS OF CAPITAL ASSETS"
        Me.ToolStripMenuItem41.ToolTipText = "Statement of Capital Assets Converted into stock in trade and sale of fixed asset" & _
            "s (if any)"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem42.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(383, 22)
        Me.ToolStripMenuItem42.Text = "2.   STATEMENTS OFCONSIGNMENT/ B.T. SALES"
        Me.ToolStripMenuItem42.ToolTipText = "Statement of Consignment/Branch Transfer Sales"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem43.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(383, 22)
        Me.ToolStripMenuItem43.Text = "3.   STATEMENTS OF TRANSFER GOODS"
        Me.ToolStripMenuItem43.ToolTipText = "Statement of Transfer of Right to Use Goods"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem44.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(383, 22)
        Me.ToolStripMenuItem44.Text = "4.   STATEMENTS OF INPUT TAX CREDIT"
        Me.ToolStripMenuItem44.ToolTipText = "Statement of Input tax credit on capital goods."
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(380, 6)
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem45.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(383, 22)
        Me.ToolStripMenuItem45.Text = "5.1 STATEMENTS OF WORK CONTRACT (FOR LUMPSUM)"
        Me.ToolStripMenuItem45.ToolTipText = "Statement of Details of Work Contract for the dealers who have opted for lumpsum " & _
            "u/s. 14(A)"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem46.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(383, 22)
        Me.ToolStripMenuItem46.Text = "5.2 STATEMENTS OF WORK CONTRACT (NOT FOR LUMPSUM)"
        Me.ToolStripMenuItem46.ToolTipText = "Statement of Details of Work Contract for the dealers who have not opted for lump" & _
            "sum"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(380, 6)
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem47.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(383, 22)
        Me.ToolStripMenuItem47.Text = "6.   INFORMATION OF VAT INCENTIVES"
        Me.ToolStripMenuItem47.ToolTipText = "Information about Value Added Tax Incentives (if applicable)"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem49, Me.ToolStripMenuItem50, Me.ToolStripMenuItem51})
        Me.ToolStripMenuItem48.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem48.Text = "PART V    -  FINANCIAL RESULTS"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem49.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem49.Text = "1. SUMMARY RESULT OF TAX"
        Me.ToolStripMenuItem49.ToolTipText = "Summary Results of Tax"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem50.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem50.Text = "2. DETAILS OF REFUNDS"
        Me.ToolStripMenuItem50.ToolTipText = "Details of Refunds"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem51.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem51.Text = "3. STATEMENT OF TAXES"
        Me.ToolStripMenuItem51.ToolTipText = "Statement of taxes etc paid/payable/Remitted during the year."
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(277, 6)
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem52.Text = "&PRINT"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(277, 6)
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.ForeColor = System.Drawing.Color.DarkViolet
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem53.Text = "E&XIT"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(280, 22)
        Me.ToolStripMenuItem54.Text = "C"
        Me.ToolStripMenuItem54.Visible = False
        '
        'ToolStripMenuItem78
        '
        Me.ToolStripMenuItem78.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem79, Me.ToolStripSeparator22, Me.ToolStripMenuItem80, Me.ToolStripSeparator23, Me.ToolStripMenuItem84, Me.ToolStripSeparator24, Me.ToolStripMenuItem95, Me.ToolStripSeparator27, Me.ToolStripMenuItem82, Me.ToolStripSeparator25, Me.ToolStripMenuItem93, Me.ToolStripSeparator37, Me.ToolStripSeparator38, Me.ToolStripMenuItem75, Me.ToolStripSeparator39, Me.ToolStripSeparator40, Me.ToolStripMenuItem104, Me.ToolStripMenuItem105, Me.ToolStripMenuItem106, Me.ToolStripMenuItem107, Me.ToolStripSeparator28, Me.ToolStripMenuItem100, Me.ToolStripMenuItem101})
        Me.ToolStripMenuItem78.ForeColor = System.Drawing.Color.Sienna
        Me.ToolStripMenuItem78.Margin = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.ToolStripMenuItem78.Name = "ToolStripMenuItem78"
        Me.ToolStripMenuItem78.Size = New System.Drawing.Size(108, 20)
        Me.ToolStripMenuItem78.Text = "Select Menu (B)"
        '
        'ToolStripMenuItem79
        '
        Me.ToolStripMenuItem79.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem79.Name = "ToolStripMenuItem79"
        Me.ToolStripMenuItem79.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem79.Text = "AUDIT REPORT"
        Me.ToolStripMenuItem79.ToolTipText = "Audit Report"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem80
        '
        Me.ToolStripMenuItem80.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem80.Name = "ToolStripMenuItem80"
        Me.ToolStripMenuItem80.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem80.Text = "PART I     -  GENERAL INFORMATION"
        Me.ToolStripMenuItem80.ToolTipText = "General Information"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem84
        '
        Me.ToolStripMenuItem84.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem85, Me.ToolStripMenuItem86})
        Me.ToolStripMenuItem84.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem84.Text = "PART  II   -  TRADING ACTIVITY"
        '
        'ToolStripMenuItem85
        '
        Me.ToolStripMenuItem85.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem85.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItem85.Text = "PURCHASE"
        Me.ToolStripMenuItem85.ToolTipText = "Purchase Details"
        '
        'ToolStripMenuItem86
        '
        Me.ToolStripMenuItem86.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem86.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItem86.Text = "SALES"
        Me.ToolStripMenuItem86.ToolTipText = "Saes Details"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem95
        '
        Me.ToolStripMenuItem95.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem96, Me.ToolStripMenuItem97, Me.ToolStripMenuItem98})
        Me.ToolStripMenuItem95.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem95.Name = "ToolStripMenuItem95"
        Me.ToolStripMenuItem95.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem95.Text = "PART III   -  FINANCIAL RESULTS"
        '
        'ToolStripMenuItem96
        '
        Me.ToolStripMenuItem96.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem96.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem96.Name = "ToolStripMenuItem96"
        Me.ToolStripMenuItem96.Size = New System.Drawing.Size(250, 22)
        Me.ToolStripMenuItem96.Text = "1.  SUMMARY RESULT OF TAX"
        Me.ToolStripMenuItem96.ToolTipText = "Summary Results of Tax"
        '
        'ToolStripMenuItem97
        '
        Me.ToolStripMenuItem97.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem97.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem97.Name = "ToolStripMenuItem97"
        Me.ToolStripMenuItem97.Size = New System.Drawing.Size(250, 22)
        Me.ToolStripMenuItem97.Text = "2.  DETAILS OF REFUNDS"
        Me.ToolStripMenuItem97.ToolTipText = "Details of Refunds"
        '
        'ToolStripMenuItem98
        '
        Me.ToolStripMenuItem98.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem98.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem98.Name = "ToolStripMenuItem98"
        Me.ToolStripMenuItem98.Size = New System.Drawing.Size(250, 22)
        Me.ToolStripMenuItem98.Text = "3.  STATEMENT OF TAXES"
        Me.ToolStripMenuItem98.ToolTipText = "Statement of taxes etc paid/payable/Remitted during the year."
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem82
        '
        Me.ToolStripMenuItem82.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem87, Me.ToolStripMenuItem91, Me.ToolStripMenuItem92})
        Me.ToolStripMenuItem82.ForeColor = System.Drawing.Color.Maroon
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem82.Text = "A N N E X U R E S"
        Me.ToolStripMenuItem82.ToolTipText = "Prepare Annexures to attach with Audit Form"
        '
        'ToolStripMenuItem87
        '
        Me.ToolStripMenuItem87.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem88, Me.ToolStripMenuItem89, Me.ToolStripMenuItem90})
        Me.ToolStripMenuItem87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Size = New System.Drawing.Size(285, 22)
        Me.ToolStripMenuItem87.Text = "STATUTORY FORMS DETAILS"
        '
        'ToolStripMenuItem88
        '
        Me.ToolStripMenuItem88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Size = New System.Drawing.Size(311, 22)
        Me.ToolStripMenuItem88.Text = "OBTAIN FROM COMMERCIAL TAX OFFICE"
        '
        'ToolStripMenuItem89
        '
        Me.ToolStripMenuItem89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Size = New System.Drawing.Size(311, 22)
        Me.ToolStripMenuItem89.Text = "ISSUED BY THE DEALER"
        '
        'ToolStripMenuItem90
        '
        Me.ToolStripMenuItem90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem90.Name = "ToolStripMenuItem90"
        Me.ToolStripMenuItem90.Size = New System.Drawing.Size(311, 22)
        Me.ToolStripMenuItem90.Text = "RECEIVED ON THE SALES OF GOODS"
        '
        'ToolStripMenuItem91
        '
        Me.ToolStripMenuItem91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Size = New System.Drawing.Size(285, 22)
        Me.ToolStripMenuItem91.Text = "LIST OF COMMODITIES (SALES)"
        '
        'ToolStripMenuItem92
        '
        Me.ToolStripMenuItem92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.Size = New System.Drawing.Size(285, 22)
        Me.ToolStripMenuItem92.Text = "LIST OF COMMODITIES (PURCHASE)"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem93
        '
        Me.ToolStripMenuItem93.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem94, Me.ToolStripMenuItem102, Me.ToolStripMenuItem103})
        Me.ToolStripMenuItem93.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripMenuItem93.Name = "ToolStripMenuItem93"
        Me.ToolStripMenuItem93.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem93.Text = "N O T E S"
        Me.ToolStripMenuItem93.ToolTipText = "Write Notes for Audit Form, Statements and Annexures"
        '
        'ToolStripMenuItem94
        '
        Me.ToolStripMenuItem94.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripMenuItem94.Name = "ToolStripMenuItem94"
        Me.ToolStripMenuItem94.Size = New System.Drawing.Size(214, 22)
        Me.ToolStripMenuItem94.Text = "NOTES TO 217"
        '
        'ToolStripMenuItem102
        '
        Me.ToolStripMenuItem102.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripMenuItem102.Name = "ToolStripMenuItem102"
        Me.ToolStripMenuItem102.Size = New System.Drawing.Size(214, 22)
        Me.ToolStripMenuItem102.Text = "&NOTES TO STATEMENT"
        '
        'ToolStripMenuItem103
        '
        Me.ToolStripMenuItem103.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripMenuItem103.Name = "ToolStripMenuItem103"
        Me.ToolStripMenuItem103.Size = New System.Drawing.Size(214, 22)
        Me.ToolStripMenuItem103.Text = "NOTES TO ANNEXURES"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem75
        '
        Me.ToolStripMenuItem75.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem75.Enabled = False
        Me.ToolStripMenuItem75.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem75.Text = "               P R I N T"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem104
        '
        Me.ToolStripMenuItem104.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem104.Name = "ToolStripMenuItem104"
        Me.ToolStripMenuItem104.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem104.Text = "F O R M    2 1 7"
        '
        'ToolStripMenuItem105
        '
        Me.ToolStripMenuItem105.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem105.Name = "ToolStripMenuItem105"
        Me.ToolStripMenuItem105.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem105.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem105.Text = "AUDIT REPORT WITH ANNEXURES"
        '
        'ToolStripMenuItem106
        '
        Me.ToolStripMenuItem106.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem106.Name = "ToolStripMenuItem106"
        Me.ToolStripMenuItem106.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem106.Text = "AUDIT REPORT WITHOUT ANNEXURES"
        '
        'ToolStripMenuItem107
        '
        Me.ToolStripMenuItem107.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem107.Name = "ToolStripMenuItem107"
        Me.ToolStripMenuItem107.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem107.Text = "ANNEXURES ONLY"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem100
        '
        Me.ToolStripMenuItem100.ForeColor = System.Drawing.Color.DarkViolet
        Me.ToolStripMenuItem100.Name = "ToolStripMenuItem100"
        Me.ToolStripMenuItem100.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem100.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem100.Text = "E &X I T"
        '
        'ToolStripMenuItem101
        '
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem101.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem101.Text = "C"
        Me.ToolStripMenuItem101.Visible = False
        '
        'BMenuStrip
        '
        Me.BMenuStrip.BackColor = System.Drawing.Color.Lavender
        Me.BMenuStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.BMenuStrip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem78})
        Me.BMenuStrip.Location = New System.Drawing.Point(2, 1)
        Me.BMenuStrip.Name = "BMenuStrip"
        Me.BMenuStrip.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.BMenuStrip.Size = New System.Drawing.Size(150, 24)
        Me.BMenuStrip.Stretch = False
        Me.BMenuStrip.TabIndex = 41
        Me.BMenuStrip.Text = "MenuStrip1"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem55, Me.ToolStripSeparator15, Me.ToolStripMenuItem56, Me.ToolStripSeparator16, Me.ToolStripMenuItem60, Me.ToolStripSeparator17, Me.ToolStripMenuItem71, Me.ToolStripSeparator20, Me.ToolStripMenuItem109, Me.ToolStripSeparator29, Me.ToolStripMenuItem117, Me.ToolStripSeparator33, Me.ToolStripSeparator34, Me.ToolStripMenuItem58, Me.ToolStripSeparator35, Me.ToolStripSeparator36, Me.ToolStripMenuItem122, Me.ToolStripMenuItem123, Me.ToolStripMenuItem124, Me.ToolStripMenuItem125, Me.ToolStripSeparator21, Me.ToolStripMenuItem76, Me.ToolStripMenuItem77})
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.Sienna
        Me.ToolStripMenuItem7.Margin = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(108, 20)
        Me.ToolStripMenuItem7.Text = "Select Menu (A)"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem55.Text = "AUDIT REPORT"
        Me.ToolStripMenuItem55.ToolTipText = "Audit Report"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem56.Text = "PART I     -  GENERAL INFORMATION"
        Me.ToolStripMenuItem56.ToolTipText = "General Information"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem61, Me.ToolStripMenuItem62})
        Me.ToolStripMenuItem60.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem60.Text = "PART II    -  TRADING ACTIVITY"
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem61.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItem61.Text = "PURCHASE"
        Me.ToolStripMenuItem61.ToolTipText = "Purchase Details"
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem62.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItem62.Text = "SALES"
        Me.ToolStripMenuItem62.ToolTipText = "Saes Details"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem72, Me.ToolStripMenuItem74})
        Me.ToolStripMenuItem71.ForeColor = System.Drawing.Color.OliveDrab
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem71.Text = "PART III   -  FINANCIAL RESULTS"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem72.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(247, 22)
        Me.ToolStripMenuItem72.Text = "1. SUMMARY RESULT OF TAX"
        Me.ToolStripMenuItem72.ToolTipText = "Summary Results of Tax"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem74.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(247, 22)
        Me.ToolStripMenuItem74.Text = "2. STATEMENT OF TAXES"
        Me.ToolStripMenuItem74.ToolTipText = "Statement of taxes etc paid/payable/Remitted during the year."
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem109
        '
        Me.ToolStripMenuItem109.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem111, Me.ToolStripMenuItem115, Me.ToolStripMenuItem116})
        Me.ToolStripMenuItem109.ForeColor = System.Drawing.Color.Maroon
        Me.ToolStripMenuItem109.Name = "ToolStripMenuItem109"
        Me.ToolStripMenuItem109.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem109.Text = "A N N E X U R E S"
        '
        'ToolStripMenuItem111
        '
        Me.ToolStripMenuItem111.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem112, Me.ToolStripMenuItem113, Me.ToolStripMenuItem114})
        Me.ToolStripMenuItem111.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem111.Name = "ToolStripMenuItem111"
        Me.ToolStripMenuItem111.Size = New System.Drawing.Size(247, 22)
        Me.ToolStripMenuItem111.Text = "STATUTORY FORMS DETAILS"
        '
        'ToolStripMenuItem112
        '
        Me.ToolStripMenuItem112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripMenuItem112.Name = "ToolStripMenuItem112"
        Me.ToolStripMenuItem112.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItem112.Text = "OBTAIN FROM COMM. TAX OFFICE"
        '
        'ToolStripMenuItem113
        '
        Me.ToolStripMenuItem113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripMenuItem113.Name = "ToolStripMenuItem113"
        Me.ToolStripMenuItem113.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItem113.Text = "ISSUED BY THE DEALER"
        '
        'ToolStripMenuItem114
        '
        Me.ToolStripMenuItem114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripMenuItem114.Name = "ToolStripMenuItem114"
        Me.ToolStripMenuItem114.Size = New System.Drawing.Size(273, 22)
        Me.ToolStripMenuItem114.Text = "RECEIVED ON THE SALES"
        '
        'ToolStripMenuItem115
        '
        Me.ToolStripMenuItem115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem115.Name = "ToolStripMenuItem115"
        Me.ToolStripMenuItem115.Size = New System.Drawing.Size(247, 22)
        Me.ToolStripMenuItem115.Text = "COMMODITIES (SALES)"
        '
        'ToolStripMenuItem116
        '
        Me.ToolStripMenuItem116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem116.Name = "ToolStripMenuItem116"
        Me.ToolStripMenuItem116.Size = New System.Drawing.Size(247, 22)
        Me.ToolStripMenuItem116.Text = "COMMODITIES (PURCHASE)"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem117
        '
        Me.ToolStripMenuItem117.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem118, Me.ToolStripMenuItem119, Me.ToolStripMenuItem120})
        Me.ToolStripMenuItem117.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripMenuItem117.Name = "ToolStripMenuItem117"
        Me.ToolStripMenuItem117.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem117.Text = "N O T E S"
        '
        'ToolStripMenuItem118
        '
        Me.ToolStripMenuItem118.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripMenuItem118.Name = "ToolStripMenuItem118"
        Me.ToolStripMenuItem118.Size = New System.Drawing.Size(214, 22)
        Me.ToolStripMenuItem118.Text = "NOTES TO 217"
        '
        'ToolStripMenuItem119
        '
        Me.ToolStripMenuItem119.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripMenuItem119.Name = "ToolStripMenuItem119"
        Me.ToolStripMenuItem119.Size = New System.Drawing.Size(214, 22)
        Me.ToolStripMenuItem119.Text = "&NOTES TO STATEMENT"
        '
        'ToolStripMenuItem120
        '
        Me.ToolStripMenuItem120.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripMenuItem120.Name = "ToolStripMenuItem120"
        Me.ToolStripMenuItem120.Size = New System.Drawing.Size(214, 22)
        Me.ToolStripMenuItem120.Text = "NOTES TO ANNEXURES"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem58.Enabled = False
        Me.ToolStripMenuItem58.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem58.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem58.Text = "              P R I N T"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem122
        '
        Me.ToolStripMenuItem122.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem122.Name = "ToolStripMenuItem122"
        Me.ToolStripMenuItem122.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem122.Text = "F O R M   2 1 7"
        '
        'ToolStripMenuItem123
        '
        Me.ToolStripMenuItem123.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem123.Name = "ToolStripMenuItem123"
        Me.ToolStripMenuItem123.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem123.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem123.Text = "AUDIT REPORT WITH ANNEXURES"
        '
        'ToolStripMenuItem124
        '
        Me.ToolStripMenuItem124.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem124.Name = "ToolStripMenuItem124"
        Me.ToolStripMenuItem124.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem124.Text = "AUDIT REPORT WITHOUT ANNEXURES"
        '
        'ToolStripMenuItem125
        '
        Me.ToolStripMenuItem125.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripMenuItem125.Name = "ToolStripMenuItem125"
        Me.ToolStripMenuItem125.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem125.Text = "ANNEXURES ONLY"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(307, 6)
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.ForeColor = System.Drawing.Color.DarkViolet
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem76.Text = "E &X I T"
        '
        'ToolStripMenuItem77
        '
        Me.ToolStripMenuItem77.Name = "ToolStripMenuItem77"
        Me.ToolStripMenuItem77.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem77.Size = New System.Drawing.Size(310, 26)
        Me.ToolStripMenuItem77.Text = "C"
        Me.ToolStripMenuItem77.Visible = False
        '
        'AMenuStrip
        '
        Me.AMenuStrip.BackColor = System.Drawing.Color.Lavender
        Me.AMenuStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.AMenuStrip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7})
        Me.AMenuStrip.Location = New System.Drawing.Point(2, 2)
        Me.AMenuStrip.Name = "AMenuStrip"
        Me.AMenuStrip.Size = New System.Drawing.Size(156, 24)
        Me.AMenuStrip.TabIndex = 40
        Me.AMenuStrip.Text = "MenuStrip2"
        '
        'AuditCommTableAdapter
        '
        Me.AuditCommTableAdapter.ClearBeforeFill = True
        '
        'CMenuStrip111
        '
        Me.CMenuStrip111.BackColor = System.Drawing.Color.Lavender
        Me.CMenuStrip111.Dock = System.Windows.Forms.DockStyle.None
        Me.CMenuStrip111.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMenuStrip111.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AUDITREPORTToolStripMenuItem})
        Me.CMenuStrip111.Location = New System.Drawing.Point(2, 2)
        Me.CMenuStrip111.Name = "CMenuStrip111"
        Me.CMenuStrip111.Size = New System.Drawing.Size(156, 24)
        Me.CMenuStrip111.TabIndex = 42
        Me.CMenuStrip111.Text = "MenuStrip1"
        '
        'AUDITREPORTToolStripMenuItem
        '
        Me.AUDITREPORTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.REPORTToolStripMenuItem, Me.ToolStripMenuItem1, Me.PARTIToolStripMenuItem, Me.ToolStripMenuItem2, Me.PARTIIToolStripMenuItem, Me.PARTIIIToolStripMenuItem, Me.ToolStripMenuItem3, Me.PARTIVToolStripMenuItem, Me.PARTVToolStripMenuItem, Me.ToolStripMenuItem6, Me.ToolStripMenuItem67, Me.ToolStripSeparator18, Me.ToolStripMenuItem73, Me.ToolStripSeparator31, Me.ToolStripSeparator19, Me.ToolStripMenuItem108, Me.ToolStripSeparator32, Me.ToolStripSeparator30, Me.ToolStripMenuItem69, Me.PRINTToolStripMenuItem, Me.ToolStripMenuItem68, Me.ToolStripMenuItem70, Me.ToolStripMenuItem9, Me.EXITToolStripMenuItem, Me.CToolStripMenuItem})
        Me.AUDITREPORTToolStripMenuItem.ForeColor = System.Drawing.Color.Sienna
        Me.AUDITREPORTToolStripMenuItem.Margin = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.AUDITREPORTToolStripMenuItem.Name = "AUDITREPORTToolStripMenuItem"
        Me.AUDITREPORTToolStripMenuItem.Size = New System.Drawing.Size(108, 20)
        Me.AUDITREPORTToolStripMenuItem.Text = "Select Menu (C)"
        '
        'REPORTToolStripMenuItem
        '
        Me.REPORTToolStripMenuItem.ForeColor = System.Drawing.Color.OliveDrab
        Me.REPORTToolStripMenuItem.Name = "REPORTToolStripMenuItem"
        Me.REPORTToolStripMenuItem.Size = New System.Drawing.Size(310, 26)
        Me.REPORTToolStripMenuItem.Text = "AUDIT REPORT"
        Me.REPORTToolStripMenuItem.ToolTipText = "Audit Report"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(307, 6)
        '
        'PARTIToolStripMenuItem
        '
        Me.PARTIToolStripMenuItem.ForeColor = System.Drawing.Color.OliveDrab
        Me.PARTIToolStripMenuItem.Name = "PARTIToolStripMenuItem"
        Me.PARTIToolStripMenuItem.Size = New System.Drawing.Size(310, 26)
        Me.PARTIToolStripMenuItem.Text = "PART I     -  GENERAL INFORMATION"
        Me.PARTIToolStripMenuItem.ToolTipText = "General Information"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(307, 6)
        '
        'PARTIIToolStripMenuItem
        '
        Me.PARTIIToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MANUFACTURINGRESULTToolStripMenuItem, Me.TRADINGRESULTToolStripMenuItem})
        Me.PARTIIToolStripMenuItem.ForeColor = System.Drawing.Color.OliveDrab
        Me.PARTIIToolStripMenuItem.Name = "PARTIIToolStripMenuItem"
        Me.PARTIIToolStripMenuItem.Size = New System.Drawing.Size(310, 26)
        Me.PARTIIToolStripMenuItem.Text = "PART II    -  MANUFACTURING ACTIVITY"
        '
        'MANUFACTURINGRESULTToolStripMenuItem
        '
        Me.MANUFACTURINGRESULTToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.MANUFACTURINGRESULTToolStripMenuItem.ForeColor = System.Drawing.Color.RoyalBlue
        Me.MANUFACTURINGRESULTToolStripMenuItem.Name = "MANUFACTURINGRESULTToolStripMenuItem"
    End Sub 'InitializeComponentPart3

End Class
