Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' A report of the Rep* viewers: the named tables of c:\report\reportmain.mdb, the copy of the
''' dealer's Assesses_master.mdb that Class1.setdata makes before a report is shown.
''' </summary>
Public Class ReportMain
    Inherits ReportClass

    Private ReadOnly tableNames() As String

    Public Sub New(ByVal rptName As String, ByVal ParamArray tables() As String)
        ResourceName = rptName
        tableNames = tables
    End Sub

    Protected Overrides Function LoadData() As DataSet
        Dim ds As New DataSet
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\report\reportmain.mdb")
            For Each t As String In tableNames
                Using da As New OleDbDataAdapter("SELECT * FROM [" & t & "]", cn)
                    da.Fill(ds, t)
                End Using
            Next
        End Using
        Return ds
    End Function
End Class
