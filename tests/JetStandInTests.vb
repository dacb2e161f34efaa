Imports System.Data.OleDb
Imports System.IO
Imports Xunit

' The Jet data layer as the parts use it: jalroLio's MDBTool over a fresh .mdb path.
Public Class JetStandInTests

    Private Shared Function NewDatabase() As OleDbConnection
        Dim folder = Path.Combine(Path.GetTempPath(), "jet" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllBytes(Path.Combine(folder, "Test.mdb"), New Byte() {})
        Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & folder & "\Test.mdb;Jet OLEDB:Database Password=x")
        con.Open()
        Return con
    End Function

    <Fact>
    Public Sub MDBToolCreatesFillsAndReadsATable()
        Using con = NewDatabase()
            jalroLio.MDBTool.CreateTable(con, "Party", "PName,Amt,BDate", "TEXT(50),NUMBER,DATETIME")
            For Each row In {New Object() {"ABC & Co's", 1250.5, #4/1/2009#}, New Object() {"XYZ", 10, #5/2/2009#}}
                Dim cmd As New OleDbCommand("INSERT INTO [Party] (TABID, PName, Amt, BDate) VALUES (?, ?, ?, ?)", con)
                cmd.Parameters.Add("TABID", OleDbType.Integer).Value = jalroLio.MDBTool.GetNextId(con, "Party")
                cmd.Parameters.Add("PName", OleDbType.WChar).Value = row(0)
                cmd.Parameters.Add("Amt", OleDbType.Double).Value = row(1)
                cmd.Parameters.Add("BDate", OleDbType.Date).Value = row(2)
                Assert.Equal(1, cmd.ExecuteNonQuery())
            Next
            Assert.Equal(3, jalroLio.MDBTool.GetNextId(con, "Party"))
            Assert.Equal("1250.5", jalroLio.MDBTool.GetValue(con, "select Amt from Party where PName = 'ABC & Co''s'"))
            Assert.Equal("XYZ", jalroLio.MDBTool.GetValue(con, "select PName from Party where BDate > #4/30/2009# and Val(Mid(PName, 1, 3)) = 0"))
            Assert.True(jalroLio.MDBTool.DBQuery(con, "DELETE * FROM Party WHERE Amt < 100"))
            Dim grid As New DataGridView()
            jalroLio.MDBTool.FillGridData(con, "select * from Party", grid)
            Dim table = CType(grid.DataSource, DataTable)
            Assert.Equal(1, table.Rows.Count)
            Assert.Equal(#4/1/2009#, table.Rows(0)("BDate"))
        End Using
    End Sub

    <Fact>
    Public Sub AFailedStatementRaisesOleDbExceptionAndDBQueryReportsIt()
        Using con = NewDatabase()
            Assert.False(jalroLio.MDBTool.DBQuery(con, "select * from NoSuchTable", False))
            Assert.Throws(Of OleDbException)(Sub() Call New OleDbCommand("select * from NoSuchTable", con).ExecuteNonQuery())
        End Using
        Assert.Throws(Of OleDbException)(Sub() Call New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=/nonexistent/x.mdb").Open())
    End Sub
End Class
