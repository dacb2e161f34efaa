Partial Public Class AuditForm
    Inherits System.Windows.Forms.Form

    ''' <summary>The part of the audit report Printf prints ("" for the whole report).</summary>
    Public PrnType As String
    ''' <summary>Which notes FrmNotes opens: 1 AdtNotes1, 2 AdtNotes2, else AdtNotes3.</summary>
    Public NtsFlg As Integer
    ' The type code (TxtNum) of the current particulars row, and the row/statement flags.
    Dim ChkTxt As String
    Dim FntFlg, RwFlg, StFlg As Integer
    Dim CurUp, CurDwn As Boolean
    ' The grid's normal and enlarged row heights and its font size.
    Dim HtNor, HtBig As Integer
    Dim FtSiz As Single
    ' The scale of grid column widths to this screen (the form is laid out for 800 x 600).
    Dim DGCELLWIDTHTRATIO As Double = 1
End Class
