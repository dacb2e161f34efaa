Namespace Tools
Partial Class MyDate
    Inherits System.Windows.Forms.MaskedTextBox
    Public WithEvents mymtextbox As New System.Windows.Forms.MaskedTextBox
    Public WithEvents cal As New System.Windows.Forms.MonthCalendar
    Dim Mytooltip As New System.Windows.Forms.ToolTip()
    Public WithEvents BtnShowCal As System.Windows.Forms.Button = New System.Windows.Forms.Button
    Public WithEvents frm As Form
End Class
End Namespace
