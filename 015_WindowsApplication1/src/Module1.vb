' Renders the viewer's local report as PDF, writes the bytes to xPath\xFile.PDF after removing any
' existing file, then shows a message if that file exists.
Imports Microsoft.Reporting.WinForms
Module Module1
    Public Function GetPDFFile(ByRef rViewer As ReportViewer, ByVal xPath As String, ByVal xFile As String) As Boolean
        Try
            Dim bytes() As Byte
            Dim mimeType, encoding As String
            Dim filenameExtension As String
            Dim streams() As String
            Dim warnings() As Warning
            ' Render fills the other outputs through ByRef arguments; only the returned bytes are
            ' used.
            bytes = rViewer.LocalReport.Render("PDF", Nothing, mimeType, encoding, filenameExtension, streams, warnings)
            If My.Computer.FileSystem.FileExists(xPath & "\" & xFile & ".PDF") = True Then
                Try
                    ' A failed delete only shows the error text, and the write below is still
                    ' attempted.
                    My.Computer.FileSystem.DeleteFile(xPath & "\" & xFile & ".PDF")
                Catch
                    MsgBox("PDF ODL FILE REMOVE ERROR" & vbCrLf & Err.Description, MsgBoxStyle.Information, "MELVIZA-PDF")
                End Try
            End If
            Dim fs1 As System.IO.FileStream = System.IO.File.Create(xPath & "\" & xFile & ".PDF")
            fs1.Write(bytes, 0, bytes.Length)
            fs1.Close()
        Catch
        End Try

        ' This check sits outside the Try, so it runs even when rendering or writing failed.
        If My.Computer.FileSystem.FileExists(xPath & "\" & xFile & ".PDF") = True Then
            MsgBox("PDF FILE GENERATED SUCCESSFULLY AT '" & xPath & "\" & xFile & ".PDF'")
        End If

    End Function
End Module
