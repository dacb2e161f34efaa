' Shows one assessee's master details on a form. On load, it builds the path to that assessee's
' Access database from the data directory, the year and the selected id. It reads the first row of
' Assesses_Master, fills the text boxes and combo box, and joins the address parts into one line.
' Pressing Escape or clicking Button1 closes the form.
Imports System.Data.OleDb

Public Class DealAddress


    ''' <summary>
    ''' The handler is attached to every listed control's KeyDown as well as the form's, so Escape
    ''' closes the form whichever control has focus.
    ''' </summary>
    Private Sub DealAddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, TextBox1.KeyDown, TextBox2.KeyDown, TextBox3.KeyDown, TextBox5.KeyDown, TextBox6.KeyDown, ComboBox4.KeyDown, Button1.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub DealAddress_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Dr As DataRow
        Dim MyConnection As OleDbConnection = New OleDbConnection
        Dim myCmd As OleDbCommand = New OleDbCommand
        Dim MyData As OleDbDataAdapter = New OleDbDataAdapter
        Dim MyDataSet As DataSet = New DataSet
        ' StartFrm.StrDataDir, StartFrm.yr and Assessessel.id must already be set when this form
        ' loads, because they decide which database file opens.
        MyConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
        MyConnection.Open()

        myCmd.Connection = MyConnection
        myCmd.CommandText = "Select * from Assesses_Master"
        myCmd.ExecuteNonQuery()
        MyData.SelectCommand = myCmd
        MyData.Fill(MyDataSet, "Assesses_Master")
        ' Only the first row is used, and an empty table throws here.
        Dr = MyDataSet.Tables(0).Rows(0)

        TextBox1.Text = Dr("bname")
        TextBox2.Text = Dr("tinno")
        TextBox3.Text = Dr("cstno")

        ' Status is stored as a 1-based number, so "3" selects index 2, and a blank status selects
        ' the first item.
        If Dr("status") <> "" Then
            ComboBox4.SelectedIndex = CInt(Val(Dr("status")) - 1)
        Else
            ComboBox4.SelectedIndex = 0
        End If

        TextBox5.Text = Assesses.returntype.Text
        TextBox6.Text = Dr("rbfno")
        ' A comma goes in only when both the text so far and the new part are non-blank, so rbfno
        ' "12", a blank building and rsl "Main Rd" give "12,Main Rd".
        If TextBox6.Text.Trim <> "" And Dr("building").ToString.Trim <> "" Then
            TextBox6.Text += "," + Dr("building")
        Else
            TextBox6.Text += Dr("building")
        End If
        If TextBox6.Text.Trim <> "" And Dr("rsl").ToString.Trim <> "" Then
            TextBox6.Text += "," + Dr("rsl")
        Else
            TextBox6.Text += Dr("rsl")
        End If
        If TextBox6.Text.Trim <> "" And Dr("alw").ToString.Trim <> "" Then
            TextBox6.Text += "," + Dr("alw")
        Else
            TextBox6.Text += Dr("alw")
        End If
        If TextBox6.Text.Trim <> "" And Dr("postoffice").ToString.Trim <> "" Then
            TextBox6.Text += "," + Dr("postoffice")
        Else
            TextBox6.Text += Dr("postoffice")
        End If
        If TextBox6.Text.Trim <> "" And Dr("taluka").ToString.Trim <> "" Then
            TextBox6.Text += "," + Dr("taluka")
        Else
            TextBox6.Text += Dr("taluka")
        End If
        If TextBox6.Text.Trim <> "" And Dr("city").ToString.Trim <> "" Then
            TextBox6.Text += "," + Dr("city")
        Else
            TextBox6.Text += Dr("city")
        End If
        If TextBox6.Text.Trim <> "" And Dr("district").ToString.Trim <> "" Then
            TextBox6.Text += "," + Dr("district")
        Else
            TextBox6.Text += Dr("district")
        End If
        ' The pincode is joined with " - " instead of a comma, giving for example "...,District -
        ' 123456".
        If TextBox6.Text.Trim <> "" And Dr("pincode").ToString.Trim <> "" Then
            TextBox6.Text += " - " + Dr("pincode")
        Else
            TextBox6.Text += Dr("pincode")
        End If

        ' The connection is closed only after every field has been filled from Dr.
        myCmd.Dispose()
        MyData.Dispose()
        MyDataSet.Dispose()
        MyConnection.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Close
        Me.Close()
    End Sub
End Class
