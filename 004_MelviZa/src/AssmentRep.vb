''' <summary>
''' ASSESSMENT ANALYSIS: the dealers' assessments (table DelAnl of Setup.mdb: dealer, TIN, CST no,
''' year, order no and date, remarks) edited in the grid; PRINT prints them through Printf for the
''' year chosen in AssYr ("ALL" for every year), which the print engine reads as SelectedYear.
''' </summary>
Public Class AssmentRep
    Inherits MasterGrid

    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Public AssYr As String = "ALL"

    Public Sub New()
        MyBase.New()
        Me.Name = "AssmentRep"
        Me.Text = "ASSESSMENT ANALYSIS"
        MdbPath = StartFrm.StrDataDir & "\Data\Setup.mdb"
        TblName = "DelAnl"
        IdCol = "RecId"
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox1.Location = New System.Drawing.Point(10, 422)
        Me.ComboBox1.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.ComboBox1.Name = "ComboBox1"
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button3.Location = New System.Drawing.Point(305, 420)
        Me.Button3.Size = New System.Drawing.Size(85, 25)
        Me.Button3.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "&PRINT"
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button3)
        Dim y As Integer
        Me.ComboBox1.Items.Add("ALL")
        For y = 2006 To Val(StartFrm.yr)
            Me.ComboBox1.Items.Add(CStr(y))
        Next
        Me.ComboBox1.Text = "ALL"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            SaveTable()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        AssYr = IIf(Trim(ComboBox1.Text) = "", "ALL", Trim(ComboBox1.Text))
        Dim cl As New Class1
        cl.setdata()
        Printf.FlagRep = "AssmentRep"
        Printf.Show()
    End Sub
End Class
