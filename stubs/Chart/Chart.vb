' Stand-in for chart.exe, the outside graph program that MelviZa's GRAPHS starts with the year and the
' data folder after writing <data folder>\Chart.mdb (tables chartload and dealername). A renderer, not
' rebuilt: it shows in a window what it was given, the arguments and the rows of both tables.
Imports Mono.Data.Sqlite
Imports System.Windows.Forms

Module Chart

    Sub Main(ByVal args As String())
        Dim lines As New List(Of String)
        lines.Add("Year: " & If(args.Length > 0, args(0), ""))
        Dim folder As String = If(args.Length > 1, String.Join(" ", args, 1, args.Length - 1), "")
        lines.Add("Data folder: " & folder)
        Try
            Using cn As New SqliteConnection("Data Source=" & folder.Replace("\"c, "/"c) & "/Chart.mdb;FailIfMissing=True")
                cn.Open()
                For Each table As String In New String() {"chartload", "dealername"}
                    Dim rows As New DataTable
                    Call New SqliteDataAdapter("select * from " & table, cn).Fill(rows)
                    lines.Add(table & ": " & rows.Rows.Count & " row(s)")
                    For Each row As DataRow In rows.Rows
                        lines.Add("    " & String.Join(" | ", row.ItemArray))
                    Next
                Next
            End Using
        Catch ex As Exception
            lines.Add("Chart.mdb: " & ex.Message)
        End Try
        Dim box As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Vertical, .Text = String.Join(vbCrLf, lines)}
        Dim frm As New Form With {.Text = "CHART", .Width = 600, .Height = 300, .StartPosition = FormStartPosition.CenterScreen}
        frm.Controls.Add(box)
        Application.Run(frm)
    End Sub
End Module
