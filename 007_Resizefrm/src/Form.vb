' Scales a control tree laid out for an 800x600 screen to the current screen size, and can also
' scale fonts. ChangeScreen first calls setconn, which loads the setpath table from data\setup.mdb
' under the given directory. The Resize flag in that table's first row decides whether fonts are
' scaled. Leaf controls are resized directly, while containers are handled by recursion, which
' reloads the table each time.
Imports System
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.OleDb
Public Class Form
	Private cn As OleDbConnection = New OleDbConnection
	Private cmd As OleDbCommand = New OleDbCommand
	Private da As OleDbDataAdapter = New OleDbDataAdapter
	Private ds As DataSet = New DataSet
	Private bi As BindingSource = New BindingSource
	Private screenw As Integer
	Private screenh As Integer
	''' <summary>
	''' Disposes the previous data objects and rebuilds them, leaving cn open after filling ds.
	''' </summary>
	Public Sub setconn(ByVal strdatadir As String)
		cn.Dispose()
		cmd.Dispose()
		da.Dispose()
		ds.Dispose()
		bi.Dispose()
		cn = New OleDbConnection
		cmd = New OleDbCommand
		da = New OleDbDataAdapter
		ds = New DataSet
		bi = New BindingSource
		cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strdatadir & "\data\setup.mdb"
		cn.Open()
		cmd.Connection = cn
		cmd.CommandText = "select * from setpath"
		cmd.ExecuteNonQuery()
		da.SelectCommand = cmd
		da.Fill(ds, "setpath")
		bi.DataSource = ds
		bi.DataMember = "setpath"
	End Sub
	Public Sub ChangeScreen(ByVal fr As System.Windows.Forms.Control, ByVal strdatadir As String)
		Dim i As Integer
		Dim a As String
		Dim b As Double
		Dim c As System.Drawing.Font
		setconn(strdatadir)
		' screenh holds the screen width and screenw the height, e.g. a 300-high control becomes
		' 768*300/600 = 384 on a 1024x768 screen.
		screenh = My.Computer.Screen.Bounds.Right
		screenw = My.Computer.Screen.Bounds.Bottom
		' Scaling is skipped entirely when either dimension matches the 800x600 design size.
		If screenw <> 600 And screenh <> 800 Then
			fr.Height = screenw * fr.Height / 600
			fr.Width = screenh * fr.Width / 800
			If UCase(fr.GetType.ToString) <> UCase("System.Windows.Forms.Form") Then
				If fr.Top <> 0 Then fr.Top = screenw * fr.Top / 600
				If fr.Left <> 0 Then fr.Left = screenh * fr.Left / 800
			End If
			For i = 0 To fr.Controls.Count - 1
				If fr.Controls.Item(i).Controls.Count = 0 Then
					fr.Controls.Item(i).Height = screenw * fr.Controls.Item(i).Height / 600
					If fr.Controls.Item(i).Top <> 0 Then fr.Controls.Item(i).Top = screenw * fr.Controls.Item(i).Top / 600
					fr.Controls.Item(i).Width = screenh * fr.Controls.Item(i).Width / 800
					If fr.Controls.Item(i).Left <> 0 Then fr.Controls.Item(i).Left = screenh * fr.Controls.Item(i).Left / 800
					' setpath needs at least one row; fonts scale by height/660, so size 9 at
					' height 768 becomes about 10.47.
					If ds.Tables(0).Rows(0)("Resize") = 1 Then
						a = fr.Controls.Item(i).Font.Name
						b = fr.Controls.Item(i).Font.Size
						b = screenw * b / 660
						c = New System.Drawing.Font(a, b)
						fr.Controls.Item(i).Font = c
					End If
				Else
					ChangeScreen(fr.Controls.Item(i), strdatadir)
				End If
			Next
		End If
	End Sub
End Class
