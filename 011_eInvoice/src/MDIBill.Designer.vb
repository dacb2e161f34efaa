<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIBill
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label11 = New System.Windows.Forms.Label
        Me.LblAssessee = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label8 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tStrMast = New System.Windows.Forms.ToolStripDropDownButton
        Me.COMPANYMASTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.tStrPert = New System.Windows.Forms.ToolStripMenuItem
        Me.tStrMaint = New System.Windows.Forms.ToolStripDropDownButton
        Me.tStrAssInv = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.OUTSTANDINGREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.SERVICETAXREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.RECToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.PARTICULARREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.INVOICEANANLYSISToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.GSTREGISTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnExit = New System.Windows.Forms.ToolStripButton
        Me.btnMin = New System.Windows.Forms.ToolStripButton
        Me.ToolMenu = New System.Windows.Forms.ToolStripDropDownButton
        Me.COMPANYSELECTIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.COMPANYMASTERToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblSoftHead = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Salmon
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(177, 25)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "BRIGHTLEDGER"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAssessee
        '
        Me.LblAssessee.BackColor = System.Drawing.Color.Lavender
        Me.LblAssessee.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAssessee.ForeColor = System.Drawing.Color.DarkGreen
        Me.LblAssessee.Location = New System.Drawing.Point(1, 0)
        Me.LblAssessee.Name = "LblAssessee"
        Me.LblAssessee.Size = New System.Drawing.Size(797, 25)
        Me.LblAssessee.TabIndex = 22
        Me.LblAssessee.Text = "BRIGHTLEDGER SYSTEMS"
        Me.LblAssessee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label8.Location = New System.Drawing.Point(594, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 21)
        Me.Label8.TabIndex = 151
        Me.Label8.Text = "01/01/2009  12:00:00 AM"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowMerge = False
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.CanOverflow = False
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tStrMast, Me.tStrMaint, Me.btnExit, Me.btnMin, Me.ToolMenu})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(10, 0, 1, 0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(798, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.TabStop = True
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tStrMast
        '
        Me.tStrMast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tStrMast.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMPANYMASTERToolStripMenuItem, Me.ToolStripMenuItem3, Me.tStrPert})
        Me.tStrMast.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tStrMast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tStrMast.Margin = New System.Windows.Forms.Padding(1, 1, 0, 2)
        Me.tStrMast.Name = "tStrMast"
        Me.tStrMast.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tStrMast.ShowDropDownArrow = False
        Me.tStrMast.Size = New System.Drawing.Size(72, 22)
        Me.tStrMast.Text = "&MASTERS"
        '
        'COMPANYMASTERToolStripMenuItem
        '
        Me.COMPANYMASTERToolStripMenuItem.Name = "COMPANYMASTERToolStripMenuItem"
        Me.COMPANYMASTERToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.COMPANYMASTERToolStripMenuItem.Text = "COMPANY &INFORMATION"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(209, 6)
        '
        'tStrPert
        '
        Me.tStrPert.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tStrPert.Name = "tStrPert"
        Me.tStrPert.Size = New System.Drawing.Size(212, 22)
        Me.tStrPert.Text = "INVOICE &PARTICULARS"
        '
        'tStrMaint
        '
        Me.tStrMaint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tStrMaint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tStrAssInv, Me.ToolStripMenuItem1, Me.OUTSTANDINGREGISTERToolStripMenuItem, Me.ToolStripMenuItem2, Me.SERVICETAXREGISTERToolStripMenuItem, Me.ToolStripMenuItem4, Me.RECToolStripMenuItem, Me.ToolStripMenuItem5, Me.PARTICULARREGISTERToolStripMenuItem, Me.ToolStripMenuItem6, Me.INVOICEANANLYSISToolStripMenuItem, Me.ToolStripSeparator2, Me.GSTREGISTERToolStripMenuItem})
        Me.tStrMaint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tStrMaint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tStrMaint.Margin = New System.Windows.Forms.Padding(1, 1, 0, 2)
        Me.tStrMaint.Name = "tStrMaint"
        Me.tStrMaint.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.tStrMaint.ShowDropDownArrow = False
        Me.tStrMaint.Size = New System.Drawing.Size(77, 22)
        Me.tStrMaint.Text = "&INVOICE"
        '
        'tStrAssInv
        '
        Me.tStrAssInv.Name = "tStrAssInv"
        Me.tStrAssInv.Size = New System.Drawing.Size(214, 22)
        Me.tStrAssInv.Text = "ASSESSEE &INVOICE"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(211, 6)
        '
        'OUTSTANDINGREGISTERToolStripMenuItem
        '
        Me.OUTSTANDINGREGISTERToolStripMenuItem.Name = "OUTSTANDINGREGISTERToolStripMenuItem"
        Me.OUTSTANDINGREGISTERToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.OUTSTANDINGREGISTERToolStripMenuItem.Text = "&OUTSTANDING REGISTER"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(211, 6)
        '
        'SERVICETAXREGISTERToolStripMenuItem
        '
        Me.SERVICETAXREGISTERToolStripMenuItem.Name = "SERVICETAXREGISTERToolStripMenuItem"
        Me.SERVICETAXREGISTERToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.SERVICETAXREGISTERToolStripMenuItem.Text = "&SERVICE TAX REGISTER"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(211, 6)
        '
        'RECToolStripMenuItem
        '
        Me.RECToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.RECToolStripMenuItem.Name = "RECToolStripMenuItem"
        Me.RECToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.RECToolStripMenuItem.Text = "&RECEIPT REGISTER"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(211, 6)
        '
        'PARTICULARREGISTERToolStripMenuItem
        '
        Me.PARTICULARREGISTERToolStripMenuItem.Name = "PARTICULARREGISTERToolStripMenuItem"
        Me.PARTICULARREGISTERToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.PARTICULARREGISTERToolStripMenuItem.Text = "&PARTICULAR REGISTER"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(211, 6)
        '
        'INVOICEANANLYSISToolStripMenuItem
        '
        Me.INVOICEANANLYSISToolStripMenuItem.Name = "INVOICEANANLYSISToolStripMenuItem"
        Me.INVOICEANANLYSISToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.INVOICEANANLYSISToolStripMenuItem.Text = "INVOICE ANANLYSIS"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(211, 6)
        '
        'GSTREGISTERToolStripMenuItem
        '
        Me.GSTREGISTERToolStripMenuItem.Name = "GSTREGISTERToolStripMenuItem"
        Me.GSTREGISTERToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.GSTREGISTERToolStripMenuItem.Text = "GST REGISTER"
        '
        'btnExit
        '
        Me.btnExit.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnExit.BackColor = System.Drawing.Color.White
        Me.btnExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnExit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Red
        Me.btnExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(23, 22)
        Me.btnExit.Text = "X"
        Me.btnExit.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnExit.ToolTipText = "Exit Assessee"
        '
        'btnMin
        '
        Me.btnMin.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnMin.BackColor = System.Drawing.Color.White
        Me.btnMin.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnMin.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMin.ForeColor = System.Drawing.Color.Black
        Me.btnMin.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Size = New System.Drawing.Size(23, 22)
        Me.btnMin.Text = "--"
        Me.btnMin.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnMin.ToolTipText = "Minimize Screen"
        '
        'ToolMenu
        '
        Me.ToolMenu.BackColor = System.Drawing.Color.White
        Me.ToolMenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMPANYSELECTIONToolStripMenuItem, Me.ToolStripSeparator1, Me.COMPANYMASTERToolStripMenuItem1})
        Me.ToolMenu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolMenu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolMenu.Margin = New System.Windows.Forms.Padding(1, 1, 0, 2)
        Me.ToolMenu.Name = "ToolMenu"
        Me.ToolMenu.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ToolMenu.ShowDropDownArrow = False
        Me.ToolMenu.Size = New System.Drawing.Size(71, 22)
        Me.ToolMenu.Text = "&TOOLS"
        Me.ToolMenu.Visible = False
        '
        'COMPANYSELECTIONToolStripMenuItem
        '
        Me.COMPANYSELECTIONToolStripMenuItem.Name = "COMPANYSELECTIONToolStripMenuItem"
        Me.COMPANYSELECTIONToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.COMPANYSELECTIONToolStripMenuItem.Text = "&CHANGE COMPANY"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(179, 6)
        '
        'COMPANYMASTERToolStripMenuItem1
        '
        Me.COMPANYMASTERToolStripMenuItem1.Name = "COMPANYMASTERToolStripMenuItem1"
        Me.COMPANYMASTERToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.COMPANYMASTERToolStripMenuItem1.Text = "COMPANY &MASTER"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Snow
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(0, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(798, 551)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "M Y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I N V O I C E"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSoftHead
        '
        Me.LblSoftHead.BackColor = System.Drawing.Color.MediumSlateBlue
        Me.LblSoftHead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSoftHead.ForeColor = System.Drawing.Color.White
        Me.LblSoftHead.Location = New System.Drawing.Point(594, 2)
        Me.LblSoftHead.Margin = New System.Windows.Forms.Padding(0)
        Me.LblSoftHead.Name = "LblSoftHead"
        Me.LblSoftHead.Size = New System.Drawing.Size(204, 23)
        Me.LblSoftHead.TabIndex = 153
        Me.LblSoftHead.Text = "EASY OFFICE"
        Me.LblSoftHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(763, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 16)
        Me.Label2.TabIndex = 155
        Me.Label2.Text = " "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.White
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblVersion.Location = New System.Drawing.Point(528, 25)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(61, 21)
        Me.lblVersion.TabIndex = 157
        Me.lblVersion.Text = "V 24.01"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MDIBill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblSoftHead)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LblAssessee)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Name = "MDIBill"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "e-INVOICE"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LblAssessee As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tStrMast As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tStrPert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tStrMaint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tStrAssInv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnMin As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents COMPANYMASTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OUTSTANDINGREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SERVICETAXREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LblSoftHead As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RECToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents COMPANYSELECTIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents COMPANYMASTERToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PARTICULARREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents INVOICEANANLYSISToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GSTREGISTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
End Class
