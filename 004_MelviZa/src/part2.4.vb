' Gives the form two helpers: one writes zero into any of twenty-seven empty text boxes, and one
' calls Dispose on a set of form-level objects before calling Close on cn. The two methods touch
' different fields.
Imports System.Data.OleDb

Partial Public Class part2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each box is checked on its own, so a box that already holds text, even only spaces, keeps
    ''' it.
    ''' </summary>
    Private Sub blank()
        ' On assignment, Visual Basic converts the integer 0 to the text "0".
        If TextBox1.Text = "" Then TextBox1.Text = 0
        If TextBox2.Text = "" Then TextBox2.Text = 0
        If TextBox3.Text = "" Then TextBox3.Text = 0
        If TextBox4.Text = "" Then TextBox4.Text = 0
        If TextBox5.Text = "" Then TextBox5.Text = 0
        If TextBox6.Text = "" Then TextBox6.Text = 0
        If TextBox7.Text = "" Then TextBox7.Text = 0
        If TextBox8.Text = "" Then TextBox8.Text = 0
        If TextBox9.Text = "" Then TextBox9.Text = 0
        If TextBox10.Text = "" Then TextBox10.Text = 0
        If TextBox11.Text = "" Then TextBox11.Text = 0
        If TextBox12.Text = "" Then TextBox12.Text = 0
        If TextBox13.Text = "" Then TextBox13.Text = 0
        If TextBox14.Text = "" Then TextBox14.Text = 0
        If TextBox15.Text = "" Then TextBox15.Text = 0
        If TextBox16.Text = "" Then TextBox16.Text = 0
        If TextBox17.Text = "" Then TextBox17.Text = 0
        If TextBox18.Text = "" Then TextBox18.Text = 0
        If TextBox19.Text = "" Then TextBox19.Text = 0
        If TextBox20.Text = "" Then TextBox20.Text = 0
        If TextBox21.Text = "" Then TextBox21.Text = 0
        If TextBox22.Text = "" Then TextBox22.Text = 0
        If TextBox23.Text = "" Then TextBox23.Text = 0
        If TextBox24.Text = "" Then TextBox24.Text = 0
        If TextBox25.Text = "" Then TextBox25.Text = 0
        If TextBox26.Text = "" Then TextBox26.Text = 0
        If TextBox27.Text = "" Then TextBox27.Text = 0
    End Sub
    Public Sub closec()
        ' If a Dispose call fails, for example on a field that is Nothing, the error is skipped
        ' and the remaining calls still run.
        On Error Resume Next
        bi.Dispose()
        da.Dispose()
        ds.Dispose()
        bi2.Dispose()
        ds2.Dispose()
        da2.Dispose()
        cmd2.Dispose()
        bi1.Dispose()
        ds1.Dispose()
        da1.Dispose()
        cmd1.Dispose()
        cmd.Dispose()
        bi3.Dispose()
        ds3.Dispose()
        da3.Dispose()
        cmd3.Dispose()
        bi4.Dispose()
        ds4.Dispose()
        da4.Dispose()
        cmd4.Dispose()
        ' Close comes after every Dispose call and still runs if earlier calls fail.
        cn.Close()
    End Sub
End Class
