' Stand-in for Crystal Reports (CrystalDecisions.*, a report renderer that is not rebuilt here).
' Only the members MelviZa calls. A report class (ReportClass) loads the tables it reports on
' itself (LoadData) when a viewer first shows it; the viewer (CrystalReportViewer) shows those rows
' in a grid, one tab per table.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace CrystalDecisions.Shared
    ' Named by MelviZa's Imports lines only.
    Friend Module SharedNamespace
    End Module
End Namespace

Namespace CrystalDecisions.ReportSource
    ' Named by MelviZa's Imports lines only.
    Friend Module ReportSourceNamespace
    End Module
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private _data As DataSet
        Private _initialized As Boolean

        ' Raised once, before the report's data is first read for showing.
        Public Event InitReport As EventHandler

        Public Overridable Property ResourceName As String = ""

        ' The report's own data, for a report class that reads it itself.
        Protected Overridable Function LoadData() As DataSet
            Return Nothing
        End Function

        ' The tables to show: InitReport is raised once, then LoadData reads them.
        Public Function GetTables() As DataTableCollection
            If Not _initialized Then
                _initialized = True
                RaiseEvent InitReport(Me, EventArgs.Empty)
                _data = LoadData()
            End If
            If _data Is Nothing Then _data = New DataSet()
            Return _data.Tables
        End Function

        Public Sub Close()
            If _data IsNot Nothing Then _data.Dispose()
            _data = Nothing
            _initialized = False
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly _tabs As New TabControl()
        Private _source As Object

        Public Sub New()
            _tabs.Dock = DockStyle.Fill
            Me.Controls.Add(_tabs)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property ShowGroupTreeButton As Boolean

        Public Property ReportSource As Object
            Get
                Return _source
            End Get
            Set(ByVal value As Object)
                _source = value
                If Me.IsHandleCreated Then ShowReport()
            End Set
        End Property

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            ShowReport()
        End Sub

        ' One read-only grid per table of the report.
        Private Sub ShowReport()
            _tabs.TabPages.Clear()
            Dim doc As CrystalReports.Engine.ReportDocument = TryCast(_source, CrystalReports.Engine.ReportDocument)
            If doc Is Nothing Then Return
            For Each t As DataTable In doc.GetTables()
                Dim page As New TabPage(t.TableName)
                Dim grid As New DataGridView()
                grid.Dock = DockStyle.Fill
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.DataSource = t
                page.Controls.Add(grid)
                _tabs.TabPages.Add(page)
            Next
        End Sub
    End Class

End Namespace
