' Splits a notes string into 78-character pieces and passes each to addline, stopping after eleven
' pieces.
Option Strict Off
Option Explicit On
Partial Public Class TaxFormReport

    Sub MultLnNotes(ByVal NtsStr As String)

        On Error Resume Next

        addline(Mid(NtsStr, 1, 78))
        Dim b As Integer
        Dim j As Integer

        For j = 1 To 10
            If b > NtsStr.Length Then Exit For
            ' Piece j starts at 78*j+1, e.g. j=1 gives 79; text past character 858 is never added.
            b = 78 * (j) + 1

            If NtsStr.Length >= b Then
                addline(Mid(NtsStr, b, 78))
            Else
                Exit Sub

            End If


        Next j

    End Sub

End Class
