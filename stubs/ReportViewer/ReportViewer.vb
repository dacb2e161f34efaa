' Stand-in for Microsoft.Reporting.WinForms (the WinForms ReportViewer, a renderer that is not
' rebuilt here). Only the members WindowsApplication1 calls. A report definition (.rdlc, from a
' file or an embedded resource) is read for the names of its DataSets and its fixed texts; the
' viewer shows the rows of the data sources bound to those names as text, and
' LocalReport.Render("PDF") writes the same lines as a plain PDF.
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Xml

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal = 0
        PrintLayout = 1
    End Enum

    Public NotInheritable Class Warning
        Public Property Message As String
    End Class

    Public Class LocalProcessingException
        Inherits Exception
        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub
    End Class

    Public Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ReportDataSource
            Get
                For Each d As ReportDataSource In Me
                    If String.Equals(d.Name, name, StringComparison.OrdinalIgnoreCase) Then Return d
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class LocalReport
        Public Property ReportPath As String = ""
        Public Property ReportEmbeddedResource As String = ""
        Public Property EnableHyperlinks As Boolean
        Public ReadOnly Property DataSources As New ReportDataSourceCollection

        ' The report definition as XML: from ReportPath when set, else from the embedded resource
        ' of that name in the program's assemblies.
        Private Function LoadDefinition() As XmlDocument
            Dim doc As New XmlDocument
            If Not String.IsNullOrEmpty(ReportPath) Then
                doc.Load(ReportPath)
                Return doc
            End If
            If Not String.IsNullOrEmpty(ReportEmbeddedResource) Then
                Dim asms As New List(Of System.Reflection.Assembly)
                If System.Reflection.Assembly.GetEntryAssembly() IsNot Nothing Then asms.Add(System.Reflection.Assembly.GetEntryAssembly())
                asms.AddRange(AppDomain.CurrentDomain.GetAssemblies())
                For Each a As System.Reflection.Assembly In asms
                    If a.IsDynamic Then Continue For
                    Dim s As Stream = a.GetManifestResourceStream(ReportEmbeddedResource)
                    If s IsNot Nothing Then
                        Using s
                            doc.Load(s)
                        End Using
                        Return doc
                    End If
                Next
            End If
            Throw New FileNotFoundException("The report definition for report '" & ReportEmbeddedResource & "' has not been specified.")
        End Function

        ' The report as text lines: its fixed texts, then the rows of the data source of each data
        ' region (an item with a DataSetName) in the body, or of each DataSet when it has none.
        ' Every DataSet the report declares must have a data source, as the real engine demands.
        Public Function GetLines() As List(Of String)
            Dim doc As XmlDocument
            Try
                doc = LoadDefinition()
            Catch ex As Exception
                Throw New LocalProcessingException("An error occurred during local report processing. " & ex.Message, ex)
            End Try
            Dim lines As New List(Of String)
            For Each v As XmlNode In doc.SelectNodes("//*[local-name()='Textbox']/*[local-name()='Value']")
                ' Values that start with "=" are expressions. This stub drops them, while the real
                ' engine evaluates them, so computed texts such as totals never appear here.
                If Not v.InnerText.StartsWith("=") AndAlso v.InnerText.Trim <> "" Then lines.AddRange(v.InnerText.Trim.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None))
            Next
            Dim names As New List(Of String)
            For Each ds As XmlNode In doc.SelectNodes("//*[local-name()='DataSets']/*[local-name()='DataSet']")
                names.Add(ds.Attributes("Name").Value)
                If DataSources(names(names.Count - 1)) Is Nothing Then
                    Throw New LocalProcessingException("A data source instance has not been supplied for the data source '" & names(names.Count - 1) & "'.", Nothing)
                End If
            Next
            Dim regions As XmlNodeList = doc.SelectNodes("//*[local-name()='Body']//*[local-name()='DataSetName']")
            If regions.Count > 0 Then
                names.Clear()
                For Each r As XmlNode In regions
                    If Not names.Contains(r.InnerText.Trim) Then names.Add(r.InnerText.Trim)
                Next
            End If
            For Each name As String In names
                Dim src As ReportDataSource = DataSources(name)
                If src IsNot Nothing Then AddRows(lines, name, src.Value)
            Next
            Return lines
        End Function

        Private Shared Sub AddRows(ByVal lines As List(Of String), ByVal name As String, ByVal value As Object)
            Dim list As IList = Nothing
            If TypeOf value Is IListSource Then
                list = CType(value, IListSource).GetList()
            ElseIf TypeOf value Is IList Then
                list = CType(value, IList)
            End If
            Dim n As Integer = If(list Is Nothing, 0, list.Count)
            lines.Add("")
            lines.Add("[" & name & "] " & n & " row(s)")
            If list Is Nothing Then Return
            Dim r As Integer = 0
            For Each item As Object In list
                r += 1
                Dim line As New StringBuilder("  " & r & ".")
                For Each p As PropertyDescriptor In TypeDescriptor.GetProperties(item)
                    Dim v As Object = Nothing
                    Try
                        v = p.GetValue(item)
                    Catch
                    End Try
                    If v Is Nothing OrElse TypeOf v Is DBNull OrElse v.ToString = "" Then Continue For
                    Dim cell As String = " " & p.Name & ": " & v.ToString & ";"
                    If line.Length + cell.Length > 96 Then
                        lines.AddRange(line.ToString.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None))
                        line = New StringBuilder("    ")
                    End If
                    line.Append(cell)
                Next
                ' A value with line breaks (an address) goes on as many lines.
                lines.AddRange(line.ToString.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None))
            Next
        End Sub

        ' Renders the report. Only "PDF" is served: a plain PDF of GetLines.
        Public Function Render(ByVal format As String, ByVal deviceInfo As String, ByRef mimeType As String, ByRef encoding As String, ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            ' Only PDF is accepted here, while the real LocalReport also renders formats such as
            ' Excel, Word and Image. The real one reads deviceInfo for page size and margins,
            ' which this stub ignores.
            If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("Rendering extension " & format & " is not served.")
            End If
            mimeType = "application/pdf"
            encoding = Nothing
            fileNameExtension = "pdf"
            streams = New String() {}
            warnings = New Warning() {}
            ' The PDF holds only the text lines from GetLines in a fixed-width font, not the
            ' report's layout, fonts or images as the real renderer draws them.
            Return PlainPdf.Write(GetLines())
        End Function
    End Class

    ' A minimal PDF: A4 pages of 64 lines of 9 pt Courier text.
    Friend NotInheritable Class PlainPdf
        Public Shared Function Write(ByVal lines As List(Of String)) As Byte()
            Const PerPage As Integer = 64
            Dim pages As Integer = Math.Max(1, CInt(Math.Ceiling(lines.Count / PerPage)))
            Dim objs As New List(Of String)
            objs.Add("<< /Type /Catalog /Pages 2 0 R >>")
            Dim kids As New StringBuilder
            For p As Integer = 0 To pages - 1
                kids.Append(4 + 2 * p & " 0 R ")
            Next
            objs.Add("<< /Type /Pages /Kids [" & kids.ToString.Trim & "] /Count " & pages & " >>")
            objs.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier >>")
            For p As Integer = 0 To pages - 1
                Dim content As New StringBuilder("BT /F1 9 Tf 11 TL 36 806 Td" & vbLf)
                For i As Integer = p * PerPage To Math.Min(lines.Count, (p + 1) * PerPage) - 1
                    content.Append("(" & Escape(lines(i)) & ") Tj T*" & vbLf)
                Next
                content.Append("ET")
                objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & 5 + 2 * p & " 0 R >>")
                objs.Add("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content.ToString & vbLf & "endstream")
            Next
            Dim sb As New StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i As Integer = 0 To objs.Count - 1
                offsets.Add(sb.Length)
                sb.Append(i + 1 & " 0 obj" & vbLf & objs(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Integer = sb.Length
            sb.Append("xref" & vbLf & "0 " & objs.Count + 1 & vbLf & "0000000000 65535 f " & vbLf)
            For Each o As Integer In offsets
                sb.Append(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            sb.Append("trailer" & vbLf & "<< /Size " & objs.Count + 1 & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return System.Text.Encoding.ASCII.GetBytes(sb.ToString)
        End Function

        Private Shared Function Escape(ByVal s As String) As String
            Dim sb As New StringBuilder
            For Each c As Char In s
                If c = "\"c OrElse c = "("c OrElse c = ")"c Then
                    sb.Append("\"c).Append(c)
                ElseIf AscW(c) < 32 OrElse AscW(c) > 126 Then
                    sb.Append("?"c)
                Else
                    sb.Append(c)
                End If
            Next
            Return sb.ToString
        End Function
    End Class

    ' The viewer: the report's lines in a list, or the processing error.
    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _text As New ListBox
        Public ReadOnly Property LocalReport As New LocalReport
        ''' <summary>
        ''' These flags and ZoomPercent are stored but nothing here reads them; in the real viewer
        ''' they show or hide toolbar buttons and set the zoom.
        ''' </summary>
        Public Property ShowExportButton As Boolean = True
        Public Property ShowPrintButton As Boolean = True
        Public Property ShowFindControls As Boolean = True
        Public Property ZoomPercent As Integer = 100
        Private _mode As DisplayMode = DisplayMode.Normal

        Public Sub New()
            _text.HorizontalScrollbar = True
            _text.IntegralHeight = False
            _text.Dock = DockStyle.Fill
            _text.Font = New Font(FontFamily.GenericMonospace, 9)
            _text.BackColor = Color.White
            _text.ForeColor = Color.Black
            Controls.Add(_text)
        End Sub

        ''' <summary>
        ''' Only stores the mode, and the list stays the same; the real viewer switches to a
        ''' page-by-page print preview.
        ''' </summary>
        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
            _mode = mode
        End Sub

        Public Sub RefreshReport()
            Try
                _text.Items.Clear()
                ' The list is filled at once, and any error replaces the lines with its message;
                ' the real viewer draws the formatted report instead.
                _text.Items.AddRange(LocalReport.GetLines().ToArray())
            Catch ex As Exception
                _text.Items.Add(ex.Message)
            End Try
        End Sub
    End Class
End Namespace
