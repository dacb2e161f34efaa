Namespace EmprDsTableAdapters
	
	'''<summary>
	'''Represents the connection and commands used to retrieve and save data.
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
		", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
	Public Class EmployerTableAdapter
		Inherits Global.System.ComponentModel.Component
		
		Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
		
		Private _connection As Global.System.Data.OleDb.OleDbConnection
		
		Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
		
		Private _clearBeforeFill As Boolean
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
			Me.ClearBeforeFill = true
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
			Get
				If (Me._adapter Is Nothing) Then
					Me.InitAdapter
				End If
				Return Me._adapter
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
			Get
				If (Me._connection Is Nothing) Then
					Me.InitConnection
				End If
				Return Me._connection
			End Get
			Set
				Me._connection = value
				If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
					Me.Adapter.InsertCommand.Connection = value
				End If
				If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
					Me.Adapter.DeleteCommand.Connection = value
				End If
				If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
					Me.Adapter.UpdateCommand.Connection = value
				End If
				Dim i As Integer = 0
				Do While (i < Me.CommandCollection.Length)
					If (Not (Me.CommandCollection(i)) Is Nothing) Then
						CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
					End If
					i = (i + 1)
				Loop
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
			Get
				If (Me._commandCollection Is Nothing) Then
					Me.InitCommandCollection
				End If
				Return Me._commandCollection
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property ClearBeforeFill() As Boolean
			Get
				Return Me._clearBeforeFill
			End Get
			Set
				Me._clearBeforeFill = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitAdapter()
			Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
			Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "Employer"
			tableMapping.ColumnMappings.Add("ApplNm", "ApplNm")
			tableMapping.ColumnMappings.Add("EstNm", "EstNm")
			tableMapping.ColumnMappings.Add("BAdd", "BAdd")
			tableMapping.ColumnMappings.Add("ApplAdd", "ApplAdd")
			tableMapping.ColumnMappings.Add("OPh", "OPh")
			tableMapping.ColumnMappings.Add("RPh", "RPh")
			tableMapping.ColumnMappings.Add("Fax", "Fax")
			tableMapping.ColumnMappings.Add("Email", "Email")
			tableMapping.ColumnMappings.Add("ApplStatus", "ApplStatus")
			tableMapping.ColumnMappings.Add("BStatus", "BStatus")
			tableMapping.ColumnMappings.Add("CommDt", "CommDt")
			tableMapping.ColumnMappings.Add("RcNoDt", "RcNoDt")
			tableMapping.ColumnMappings.Add("UGST", "UGST")
			tableMapping.ColumnMappings.Add("UCST", "UCST")
			tableMapping.ColumnMappings.Add("UGP", "UGP")
			tableMapping.ColumnMappings.Add("USE", "USE")
			tableMapping.ColumnMappings.Add("UC", "UC")
			tableMapping.ColumnMappings.Add("UIT", "UIT")
			tableMapping.ColumnMappings.Add("USEP", "USEP")
			tableMapping.ColumnMappings.Add("BDt", "BDt")
			tableMapping.ColumnMappings.Add("MF", "MF")
			tableMapping.ColumnMappings.Add("EntNo", "EntNo")
			tableMapping.ColumnMappings.Add("SubEntNo", "SubEntNo")
			tableMapping.ColumnMappings.Add("EnrlNo", "EnrlNo")
			tableMapping.ColumnMappings.Add("RevSght", "RevSght")
			tableMapping.ColumnMappings.Add("Prof", "Prof")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO `Employer` (`ApplNm`, `EstNm`, `BAdd`, `ApplAdd`, `OPh`, `RPh`, `Fax"& _ 
				"`, `Email`, `ApplStatus`, `BStatus`, `CommDt`, `RcNoDt`, `UGST`, `UCST`, `UGP`, `"& _ 
				"USE`, `UC`, `UIT`, `BDt`, `EnrlNo`, `EntNo`, `MF`, `RevSght`, `SubEntNo`, `USEP`"& _ 
				", `Prof`) VALUES (?, ?, ?, ?, ?, "& _ 
				"?, ?, ?, ?, ?, "& _ 
				"?, ?, ?, ?, ?, "& _ 
				"?, ?, ?, ?, ?, "& _ 
				"?, ?, ?, ?, ?, "& _ 
				"?)"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplNm", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplNm", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EstNm", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EstNm", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BAdd", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BAdd", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplAdd", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplAdd", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OPh", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OPh", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RPh", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RPh", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fax", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Fax", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Email", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Email", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplStatus", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplStatus", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BStatus", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BStatus", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CommDt", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CommDt", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RcNoDt", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RcNoDt", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UGST", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UGST", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UCST", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UCST", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UGP", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UGP", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UC", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UC", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UIT", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UIT", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BDt", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BDt", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EnrlNo", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EnrlNo", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntNo", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntNo", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("MF", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MF", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RevSght", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevSght", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SubEntNo", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SubEntNo", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USEP", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USEP", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Prof", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Prof", Global.System.Data.DataRowVersion.Current, false, Nothing))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitConnection()
			Me._connection = New Global.System.Data.OleDb.OleDbConnection()
			Me._connection.ConnectionString = My.MySettings.Default.Assesses_masterCon1
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitCommandCollection()
			Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(4) {}
			Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
			Me._commandCollection(0).Connection = Me.Connection
			Me._commandCollection(0).CommandText = "SELECT ApplNm, EstNm, BAdd, ApplAdd, OPh, RPh, Fax, Email, ApplStatus, BStatus, C"& _ 
				"ommDt, RcNoDt, UGST, UCST, UGP, USE, UC, UIT, BDt, EnrlNo, EntNo, MF, RevSght, Su"& _ 
				"bEntNo, USEP, Prof FROM Employer"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
			Me._commandCollection(1).Connection = Me.Connection
			Me._commandCollection(1).CommandText = "INSERT INTO `Employer` (`ApplNm`, `EstNm`, `BAdd`, `ApplAdd`, `OPh`, `RPh`, `Fax"& _ 
				"`, `Email`, `ApplStatus`, `BStatus`, `CommDt`, `RcNoDt`, `UGST`, `UCST`, `UGP`, `"& _ 
				"USE`, `UC`, `UIT`) VALUES (?, ?, ?, ?, ?, "& _ 
				"?, ?, ?, ?, ?, "& _ 
				"?, ?, ?, ?, ?, "& _ 
				"?, ?, ?)"
			Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplNm", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplNm", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EstNm", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EstNm", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BAdd", Global.System.Data.OleDb.OleDbType.WChar, 150, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BAdd", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplAdd", Global.System.Data.OleDb.OleDbType.WChar, 150, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplAdd", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OPh", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OPh", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RPh", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RPh", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fax", Global.System.Data.OleDb.OleDbType.WChar, 15, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Fax", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Email", Global.System.Data.OleDb.OleDbType.WChar, 30, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Email", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplStatus", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplStatus", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BStatus", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BStatus", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CommDt", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CommDt", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RcNoDt", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RcNoDt", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UGST", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UGST", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UCST", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UCST", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UGP", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UGP", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UC", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UC", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UIT", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UIT", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
			Me._commandCollection(2).Connection = Me.Connection
			Me._commandCollection(2).CommandText = "INSERT INTO Employer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (ApplNm, EstNm, BAdd, ApplAdd, "& _ 
				"OPh, RPh, Fax, Email, BStatus, CommDt, UGST, UCST, UGP, USE, UC, UIT, USEP, BDt, "& _ 
				"MF, EntNo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SubEntNo, EnrlNo, RevSght, Prof)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES     (?, ?, ?, ?, ?, "& _ 
				"?, ?, ?, ?, ?, "& _ 
				"?, ?, ?, ?, ?, "& _ 
				"?, ?, ?, ?, ?, "& _ 
				"?, ?, ?, ?)"
			Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplNm", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplNm", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EstNm", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EstNm", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BAdd", Global.System.Data.OleDb.OleDbType.WChar, 150, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BAdd", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplAdd", Global.System.Data.OleDb.OleDbType.WChar, 150, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplAdd", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OPh", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OPh", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RPh", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RPh", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fax", Global.System.Data.OleDb.OleDbType.WChar, 15, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Fax", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Email", Global.System.Data.OleDb.OleDbType.WChar, 30, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Email", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BStatus", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BStatus", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CommDt", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CommDt", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UGST", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UGST", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UCST", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UCST", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UGP", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UGP", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UC", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UC", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UIT", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UIT", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USEP", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USEP", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BDt", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BDt", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("MF", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MF", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntNo", Global.System.Data.OleDb.OleDbType.WChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntNo", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SubEntNo", Global.System.Data.OleDb.OleDbType.WChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SubEntNo", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EnrlNo", Global.System.Data.OleDb.OleDbType.WChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EnrlNo", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RevSght", Global.System.Data.OleDb.OleDbType.WChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevSght", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Prof", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Prof", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
			Me._commandCollection(3).Connection = Me.Connection
			Me._commandCollection(3).CommandText = "UPDATE    Employer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              ApplNm = ?, EstNm = ?, BAdd = ?,"& _ 
				" ApplAdd = ?, OPh = ?, RPh = ?, Fax = ?, Email = ?, ApplStatus = ?, BStatus = ?,"& _ 
				" CommDt = ?, RcNoDt = ?, UGST = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      UCST = ?, UGP = ?, USE = ?, UC = ?, "& _ 
				"UIT = ?"
			Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplNm", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplNm", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EstNm", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EstNm", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BAdd", Global.System.Data.OleDb.OleDbType.WChar, 150, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BAdd", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplAdd", Global.System.Data.OleDb.OleDbType.WChar, 150, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplAdd", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OPh", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OPh", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RPh", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RPh", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fax", Global.System.Data.OleDb.OleDbType.WChar, 15, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Fax", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Email", Global.System.Data.OleDb.OleDbType.WChar, 30, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Email", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplStatus", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplStatus", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BStatus", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BStatus", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CommDt", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CommDt", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RcNoDt", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RcNoDt", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UGST", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UGST", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UCST", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UCST", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UGP", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UGP", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UC", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UC", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UIT", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UIT", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
			Me._commandCollection(4).Connection = Me.Connection
			Me._commandCollection(4).CommandText = "UPDATE    Employer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              ApplNm = ?, EstNm = ?, BAdd = ?,"& _ 
				" ApplAdd = ?, OPh = ?, RPh = ?, Fax = ?, Email = ?,  BStatus = ?, CommDt = ?, UG"& _ 
				"ST = ?, UCST = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      UGP = ?, USE = ?, UC = ?, UIT = ?, USEP = "& _ 
				"?, BDt = ?, MF = ?, EntNo = ?, SubEntNo = ?, EnrlNo = ?, RevSght = ?, Prof = ?"
			Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplNm", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplNm", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EstNm", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EstNm", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BAdd", Global.System.Data.OleDb.OleDbType.WChar, 150, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BAdd", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApplAdd", Global.System.Data.OleDb.OleDbType.WChar, 150, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ApplAdd", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OPh", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OPh", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RPh", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RPh", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fax", Global.System.Data.OleDb.OleDbType.WChar, 15, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Fax", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Email", Global.System.Data.OleDb.OleDbType.WChar, 30, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Email", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BStatus", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BStatus", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CommDt", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CommDt", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UGST", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UGST", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UCST", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UCST", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UGP", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UGP", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USE", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USE", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UC", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UC", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("UIT", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UIT", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("USEP", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "USEP", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BDt", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BDt", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("MF", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MF", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntNo", Global.System.Data.OleDb.OleDbType.WChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntNo", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SubEntNo", Global.System.Data.OleDb.OleDbType.WChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SubEntNo", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EnrlNo", Global.System.Data.OleDb.OleDbType.WChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EnrlNo", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RevSght", Global.System.Data.OleDb.OleDbType.WChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevSght", Global.System.Data.DataRowVersion.Current, false, Nothing))
			Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Prof", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Prof", Global.System.Data.DataRowVersion.Current, false, Nothing))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As EmprDs.EmployerDataTable) As Integer
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			If (Me.ClearBeforeFill = true) Then
				dataTable.Clear
			End If
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
		Public Overloads Overridable Function GetData() As EmprDs.EmployerDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As EmprDs.EmployerDataTable = New EmprDs.EmployerDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As EmprDs.EmployerDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As EmprDs) As Integer
			Return Me.Adapter.Update(dataSet, "Employer")
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(dataRows)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
		Public Overloads Overridable Function Insert(ByVal ApplNm As String, ByVal EstNm As String, ByVal BAdd As String, ByVal ApplAdd As String, ByVal OPh As String, ByVal RPh As String, ByVal Fax As String, ByVal Email As String, ByVal ApplStatus As String, ByVal BStatus As String, ByVal CommDt As Global.System.Nullable(Of Date), ByVal RcNoDt As Global.System.Nullable(Of Date), ByVal UGST As String, ByVal UCST As String, ByVal UGP As String, ByVal USE As String, ByVal UC As String, ByVal UIT As String, ByVal BDt As Global.System.Nullable(Of Date), ByVal EnrlNo As String, ByVal EntNo As String, ByVal MF As String, ByVal RevSght As String, ByVal SubEntNo As String, ByVal USEP As String, ByVal Prof As String) As Integer
			If (ApplNm Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(0).Value = CType(ApplNm,String)
			End If
			If (EstNm Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(1).Value = CType(EstNm,String)
			End If
			If (BAdd Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(2).Value = CType(BAdd,String)
			End If
			If (ApplAdd Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(3).Value = CType(ApplAdd,String)
			End If
			If (OPh Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(4).Value = CType(OPh,String)
			End If
			If (RPh Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(5).Value = CType(RPh,String)
			End If
			If (Fax Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(6).Value = CType(Fax,String)
			End If
			If (Email Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(7).Value = CType(Email,String)
			End If
			If (ApplStatus Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(8).Value = CType(ApplStatus,String)
			End If
			If (BStatus Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(9).Value = CType(BStatus,String)
			End If
			If (CommDt.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(10).Value = CType(CommDt.Value,Date)
			Else
				Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
			End If
			If (RcNoDt.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(11).Value = CType(RcNoDt.Value,Date)
			Else
				Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
			End If
			If (UGST Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(12).Value = CType(UGST,String)
			End If
			If (UCST Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(13).Value = CType(UCST,String)
			End If
			If (UGP Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(14).Value = CType(UGP,String)
			End If
			If (USE Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(15).Value = CType(USE,String)
			End If
			If (UC Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(16).Value = CType(UC,String)
			End If
			If (UIT Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(17).Value = CType(UIT,String)
			End If
			If (BDt.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(18).Value = CType(BDt.Value,Date)
			Else
				Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
			End If
			If (EnrlNo Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(19).Value = CType(EnrlNo,String)
			End If
			If (EntNo Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(20).Value = CType(EntNo,String)
			End If
			If (MF Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(21).Value = CType(MF,String)
			End If
			If (RevSght Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(22).Value = CType(RevSght,String)
			End If
			If (SubEntNo Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(23).Value = CType(SubEntNo,String)
			End If
			If (USEP Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(24).Value = CType(USEP,String)
			End If
			If (Prof Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(25).Value = CType(Prof,String)
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
			If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.InsertCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.InsertCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
		Public Overloads Overridable Function InsertQueryReg(ByVal ApplNm As String, ByVal EstNm As String, ByVal BAdd As String, ByVal ApplAdd As String, ByVal OPh As String, ByVal RPh As String, ByVal Fax As String, ByVal Email As String, ByVal ApplStatus As String, ByVal BStatus As String, ByVal CommDt As Global.System.Nullable(Of Date), ByVal RcNoDt As Global.System.Nullable(Of Date), ByVal UGST As String, ByVal UCST As String, ByVal UGP As String, ByVal USE As String, ByVal UC As String, ByVal UIT As String) As Integer
			Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
			If (ApplNm Is Nothing) Then
				command.Parameters(0).Value = Global.System.DBNull.Value
			Else
				command.Parameters(0).Value = CType(ApplNm,String)
			End If
			If (EstNm Is Nothing) Then
				command.Parameters(1).Value = Global.System.DBNull.Value
			Else
				command.Parameters(1).Value = CType(EstNm,String)
			End If
			If (BAdd Is Nothing) Then
				command.Parameters(2).Value = Global.System.DBNull.Value
			Else
				command.Parameters(2).Value = CType(BAdd,String)
			End If
			If (ApplAdd Is Nothing) Then
				command.Parameters(3).Value = Global.System.DBNull.Value
			Else
				command.Parameters(3).Value = CType(ApplAdd,String)
			End If
			If (OPh Is Nothing) Then
				command.Parameters(4).Value = Global.System.DBNull.Value
			Else
				command.Parameters(4).Value = CType(OPh,String)
			End If
			If (RPh Is Nothing) Then
				command.Parameters(5).Value = Global.System.DBNull.Value
			Else
				command.Parameters(5).Value = CType(RPh,String)
			End If
			If (Fax Is Nothing) Then
				command.Parameters(6).Value = Global.System.DBNull.Value
			Else
				command.Parameters(6).Value = CType(Fax,String)
			End If
			If (Email Is Nothing) Then
				command.Parameters(7).Value = Global.System.DBNull.Value
			Else
				command.Parameters(7).Value = CType(Email,String)
			End If
			If (ApplStatus Is Nothing) Then
				command.Parameters(8).Value = Global.System.DBNull.Value
			Else
				command.Parameters(8).Value = CType(ApplStatus,String)
			End If
			If (BStatus Is Nothing) Then
				command.Parameters(9).Value = Global.System.DBNull.Value
			Else
				command.Parameters(9).Value = CType(BStatus,String)
			End If
			If (CommDt.HasValue = true) Then
				command.Parameters(10).Value = CType(CommDt.Value,Date)
			Else
				command.Parameters(10).Value = Global.System.DBNull.Value
			End If
			If (RcNoDt.HasValue = true) Then
				command.Parameters(11).Value = CType(RcNoDt.Value,Date)
			Else
				command.Parameters(11).Value = Global.System.DBNull.Value
			End If
			If (UGST Is Nothing) Then
				command.Parameters(12).Value = Global.System.DBNull.Value
			Else
				command.Parameters(12).Value = CType(UGST,String)
			End If
			If (UCST Is Nothing) Then
				command.Parameters(13).Value = Global.System.DBNull.Value
			Else
				command.Parameters(13).Value = CType(UCST,String)
			End If
			If (UGP Is Nothing) Then
				command.Parameters(14).Value = Global.System.DBNull.Value
			Else
				command.Parameters(14).Value = CType(UGP,String)
			End If
			If (USE Is Nothing) Then
				command.Parameters(15).Value = Global.System.DBNull.Value
			Else
				command.Parameters(15).Value = CType(USE,String)
			End If
			If (UC Is Nothing) Then
				command.Parameters(16).Value = Global.System.DBNull.Value
			Else
				command.Parameters(16).Value = CType(UC,String)
			End If
			If (UIT Is Nothing) Then
				command.Parameters(17).Value = Global.System.DBNull.Value
			Else
				command.Parameters(17).Value = CType(UIT,String)
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
			If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				command.Connection.Open
			End If
			Dim returnValue As Integer
			Try 
				returnValue = command.ExecuteNonQuery
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					command.Connection.Close
				End If
			End Try
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
		Public Overloads Overridable Function InsertQueryRegCert(ByVal ApplNm As String, ByVal EstNm As String, ByVal BAdd As String, ByVal ApplAdd As String, ByVal OPh As String, ByVal RPh As String, ByVal Fax As String, ByVal Email As String, ByVal BStatus As String, ByVal CommDt As Global.System.Nullable(Of Date), ByVal UGST As String, ByVal UCST As String, ByVal UGP As String, ByVal USE As String, ByVal UC As String, ByVal UIT As String, ByVal USEP As String, ByVal BDt As Global.System.Nullable(Of Date), ByVal MF As String, ByVal EntNo As String, ByVal SubEntNo As String, ByVal EnrlNo As String, ByVal RevSght As String, ByVal Prof As String) As Integer
			Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
			If (ApplNm Is Nothing) Then
				command.Parameters(0).Value = Global.System.DBNull.Value
			Else
				command.Parameters(0).Value = CType(ApplNm,String)
			End If
			If (EstNm Is Nothing) Then
				command.Parameters(1).Value = Global.System.DBNull.Value
			Else
				command.Parameters(1).Value = CType(EstNm,String)
			End If
			If (BAdd Is Nothing) Then
				command.Parameters(2).Value = Global.System.DBNull.Value
			Else
				command.Parameters(2).Value = CType(BAdd,String)
			End If
			If (ApplAdd Is Nothing) Then
				command.Parameters(3).Value = Global.System.DBNull.Value
			Else
				command.Parameters(3).Value = CType(ApplAdd,String)
			End If
			If (OPh Is Nothing) Then
				command.Parameters(4).Value = Global.System.DBNull.Value
			Else
				command.Parameters(4).Value = CType(OPh,String)
			End If
			If (RPh Is Nothing) Then
				command.Parameters(5).Value = Global.System.DBNull.Value
			Else
				command.Parameters(5).Value = CType(RPh,String)
			End If
			If (Fax Is Nothing) Then
				command.Parameters(6).Value = Global.System.DBNull.Value
			Else
				command.Parameters(6).Value = CType(Fax,String)
			End If
			If (Email Is Nothing) Then
				command.Parameters(7).Value = Global.System.DBNull.Value
			Else
				command.Parameters(7).Value = CType(Email,String)
			End If
			If (BStatus Is Nothing) Then
				command.Parameters(8).Value = Global.System.DBNull.Value
			Else
				command.Parameters(8).Value = CType(BStatus,String)
			End If
			If (CommDt.HasValue = true) Then
				command.Parameters(9).Value = CType(CommDt.Value,Date)
			Else
				command.Parameters(9).Value = Global.System.DBNull.Value
			End If
			If (UGST Is Nothing) Then
				command.Parameters(10).Value = Global.System.DBNull.Value
			Else
				command.Parameters(10).Value = CType(UGST,String)
			End If
			If (UCST Is Nothing) Then
				command.Parameters(11).Value = Global.System.DBNull.Value
			Else
				command.Parameters(11).Value = CType(UCST,String)
			End If
			If (UGP Is Nothing) Then
				command.Parameters(12).Value = Global.System.DBNull.Value
			Else
				command.Parameters(12).Value = CType(UGP,String)
			End If
			If (USE Is Nothing) Then
				command.Parameters(13).Value = Global.System.DBNull.Value
			Else
				command.Parameters(13).Value = CType(USE,String)
			End If
			If (UC Is Nothing) Then
				command.Parameters(14).Value = Global.System.DBNull.Value
			Else
				command.Parameters(14).Value = CType(UC,String)
			End If
			If (UIT Is Nothing) Then
				command.Parameters(15).Value = Global.System.DBNull.Value
			Else
				command.Parameters(15).Value = CType(UIT,String)
			End If
			If (USEP Is Nothing) Then
				command.Parameters(16).Value = Global.System.DBNull.Value
			Else
				command.Parameters(16).Value = CType(USEP,String)
			End If
			If (BDt.HasValue = true) Then
				command.Parameters(17).Value = CType(BDt.Value,Date)
			Else
				command.Parameters(17).Value = Global.System.DBNull.Value
			End If
			If (MF Is Nothing) Then
				command.Parameters(18).Value = Global.System.DBNull.Value
			Else
				command.Parameters(18).Value = CType(MF,String)
			End If
			If (EntNo Is Nothing) Then
				command.Parameters(19).Value = Global.System.DBNull.Value
			Else
				command.Parameters(19).Value = CType(EntNo,String)
			End If
			If (SubEntNo Is Nothing) Then
				command.Parameters(20).Value = Global.System.DBNull.Value
			Else
				command.Parameters(20).Value = CType(SubEntNo,String)
			End If
			If (EnrlNo Is Nothing) Then
				command.Parameters(21).Value = Global.System.DBNull.Value
			Else
				command.Parameters(21).Value = CType(EnrlNo,String)
			End If
			If (RevSght Is Nothing) Then
				command.Parameters(22).Value = Global.System.DBNull.Value
			Else
				command.Parameters(22).Value = CType(RevSght,String)
			End If
			If (Prof Is Nothing) Then
				command.Parameters(23).Value = Global.System.DBNull.Value
			Else
				command.Parameters(23).Value = CType(Prof,String)
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
			If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				command.Connection.Open
			End If
			Dim returnValue As Integer
			Try 
				returnValue = command.ExecuteNonQuery
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					command.Connection.Close
				End If
			End Try
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
		Public Overloads Overridable Function UpdateQueryReg(ByVal ApplNm As String, ByVal EstNm As String, ByVal BAdd As String, ByVal ApplAdd As String, ByVal OPh As String, ByVal RPh As String, ByVal Fax As String, ByVal Email As String, ByVal ApplStatus As String, ByVal BStatus As String, ByVal CommDt As Global.System.Nullable(Of Date), ByVal RcNoDt As Global.System.Nullable(Of Date), ByVal UGST As String, ByVal UCST As String, ByVal UGP As String, ByVal USE As String, ByVal UC As String, ByVal UIT As String) As Integer
			Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
			If (ApplNm Is Nothing) Then
				command.Parameters(0).Value = Global.System.DBNull.Value
			Else
				command.Parameters(0).Value = CType(ApplNm,String)
			End If
			If (EstNm Is Nothing) Then
				command.Parameters(1).Value = Global.System.DBNull.Value
			Else
				command.Parameters(1).Value = CType(EstNm,String)
			End If
			If (BAdd Is Nothing) Then
				command.Parameters(2).Value = Global.System.DBNull.Value
			Else
				command.Parameters(2).Value = CType(BAdd,String)
			End If
			If (ApplAdd Is Nothing) Then
				command.Parameters(3).Value = Global.System.DBNull.Value
			Else
				command.Parameters(3).Value = CType(ApplAdd,String)
			End If
			If (OPh Is Nothing) Then
				command.Parameters(4).Value = Global.System.DBNull.Value
			Else
				command.Parameters(4).Value = CType(OPh,String)
			End If
			If (RPh Is Nothing) Then
				command.Parameters(5).Value = Global.System.DBNull.Value
			Else
				command.Parameters(5).Value = CType(RPh,String)
			End If
			If (Fax Is Nothing) Then
				command.Parameters(6).Value = Global.System.DBNull.Value
			Else
				command.Parameters(6).Value = CType(Fax,String)
			End If
			If (Email Is Nothing) Then
				command.Parameters(7).Value = Global.System.DBNull.Value
			Else
				command.Parameters(7).Value = CType(Email,String)
			End If
			If (ApplStatus Is Nothing) Then
				command.Parameters(8).Value = Global.System.DBNull.Value
			Else
				command.Parameters(8).Value = CType(ApplStatus,String)
			End If
			If (BStatus Is Nothing) Then
				command.Parameters(9).Value = Global.System.DBNull.Value
			Else
				command.Parameters(9).Value = CType(BStatus,String)
			End If
			If (CommDt.HasValue = true) Then
				command.Parameters(10).Value = CType(CommDt.Value,Date)
			Else
				command.Parameters(10).Value = Global.System.DBNull.Value
			End If
			If (RcNoDt.HasValue = true) Then
				command.Parameters(11).Value = CType(RcNoDt.Value,Date)
			Else
				command.Parameters(11).Value = Global.System.DBNull.Value
			End If
			If (UGST Is Nothing) Then
				command.Parameters(12).Value = Global.System.DBNull.Value
			Else
				command.Parameters(12).Value = CType(UGST,String)
			End If
			If (UCST Is Nothing) Then
				command.Parameters(13).Value = Global.System.DBNull.Value
			Else
				command.Parameters(13).Value = CType(UCST,String)
			End If
			If (UGP Is Nothing) Then
				command.Parameters(14).Value = Global.System.DBNull.Value
			Else
				command.Parameters(14).Value = CType(UGP,String)
			End If
			If (USE Is Nothing) Then
				command.Parameters(15).Value = Global.System.DBNull.Value
			Else
				command.Parameters(15).Value = CType(USE,String)
			End If
			If (UC Is Nothing) Then
				command.Parameters(16).Value = Global.System.DBNull.Value
			Else
				command.Parameters(16).Value = CType(UC,String)
			End If
			If (UIT Is Nothing) Then
				command.Parameters(17).Value = Global.System.DBNull.Value
			Else
				command.Parameters(17).Value = CType(UIT,String)
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
			If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				command.Connection.Open
			End If
			Dim returnValue As Integer
			Try 
				returnValue = command.ExecuteNonQuery
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					command.Connection.Close
				End If
			End Try
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
		Public Overloads Overridable Function UpdateQueryRegCert(ByVal ApplNm As String, ByVal EstNm As String, ByVal BAdd As String, ByVal ApplAdd As String, ByVal OPh As String, ByVal RPh As String, ByVal Fax As String, ByVal Email As String, ByVal BStatus As String, ByVal CommDt As Global.System.Nullable(Of Date), ByVal UGST As String, ByVal UCST As String, ByVal UGP As String, ByVal USE As String, ByVal UC As String, ByVal UIT As String, ByVal USEP As String, ByVal BDt As Global.System.Nullable(Of Date), ByVal MF As String, ByVal EntNo As String, ByVal SubEntNo As String, ByVal EnrlNo As String, ByVal RevSght As String, ByVal Prof As String) As Integer
			Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(4)
			If (ApplNm Is Nothing) Then
				command.Parameters(0).Value = Global.System.DBNull.Value
			Else
				command.Parameters(0).Value = CType(ApplNm,String)
			End If
			If (EstNm Is Nothing) Then
				command.Parameters(1).Value = Global.System.DBNull.Value
			Else
				command.Parameters(1).Value = CType(EstNm,String)
			End If
			If (BAdd Is Nothing) Then
				command.Parameters(2).Value = Global.System.DBNull.Value
			Else
				command.Parameters(2).Value = CType(BAdd,String)
			End If
			If (ApplAdd Is Nothing) Then
				command.Parameters(3).Value = Global.System.DBNull.Value
			Else
				command.Parameters(3).Value = CType(ApplAdd,String)
			End If
			If (OPh Is Nothing) Then
				command.Parameters(4).Value = Global.System.DBNull.Value
			Else
				command.Parameters(4).Value = CType(OPh,String)
			End If
			If (RPh Is Nothing) Then
				command.Parameters(5).Value = Global.System.DBNull.Value
			Else
				command.Parameters(5).Value = CType(RPh,String)
			End If
			If (Fax Is Nothing) Then
				command.Parameters(6).Value = Global.System.DBNull.Value
			Else
				command.Parameters(6).Value = CType(Fax,String)
			End If
			If (Email Is Nothing) Then
				command.Parameters(7).Value = Global.System.DBNull.Value
			Else
				command.Parameters(7).Value = CType(Email,String)
			End If
			If (BStatus Is Nothing) Then
				command.Parameters(8).Value = Global.System.DBNull.Value
			Else
				command.Parameters(8).Value = CType(BStatus,String)
			End If
			If (CommDt.HasValue = true) Then
				command.Parameters(9).Value = CType(CommDt.Value,Date)
			Else
				command.Parameters(9).Value = Global.System.DBNull.Value
			End If
			If (UGST Is Nothing) Then
				command.Parameters(10).Value = Global.System.DBNull.Value
			Else
				command.Parameters(10).Value = CType(UGST,String)
			End If
			If (UCST Is Nothing) Then
				command.Parameters(11).Value = Global.System.DBNull.Value
			Else
				command.Parameters(11).Value = CType(UCST,String)
			End If
			If (UGP Is Nothing) Then
				command.Parameters(12).Value = Global.System.DBNull.Value
			Else
				command.Parameters(12).Value = CType(UGP,String)
			End If
			If (USE Is Nothing) Then
				command.Parameters(13).Value = Global.System.DBNull.Value
			Else
				command.Parameters(13).Value = CType(USE,String)
			End If
			If (UC Is Nothing) Then
				command.Parameters(14).Value = Global.System.DBNull.Value
			Else
				command.Parameters(14).Value = CType(UC,String)
			End If
			If (UIT Is Nothing) Then
				command.Parameters(15).Value = Global.System.DBNull.Value
			Else
				command.Parameters(15).Value = CType(UIT,String)
			End If
			If (USEP Is Nothing) Then
				command.Parameters(16).Value = Global.System.DBNull.Value
			Else
				command.Parameters(16).Value = CType(USEP,String)
			End If
			If (BDt.HasValue = true) Then
				command.Parameters(17).Value = CType(BDt.Value,Date)
			Else
				command.Parameters(17).Value = Global.System.DBNull.Value
			End If
			If (MF Is Nothing) Then
				command.Parameters(18).Value = Global.System.DBNull.Value
			Else
				command.Parameters(18).Value = CType(MF,String)
			End If
			If (EntNo Is Nothing) Then
				command.Parameters(19).Value = Global.System.DBNull.Value
			Else
				command.Parameters(19).Value = CType(EntNo,String)
			End If
			If (SubEntNo Is Nothing) Then
				command.Parameters(20).Value = Global.System.DBNull.Value
			Else
				command.Parameters(20).Value = CType(SubEntNo,String)
			End If
			If (EnrlNo Is Nothing) Then
				command.Parameters(21).Value = Global.System.DBNull.Value
			Else
				command.Parameters(21).Value = CType(EnrlNo,String)
			End If
			If (RevSght Is Nothing) Then
				command.Parameters(22).Value = Global.System.DBNull.Value
			Else
				command.Parameters(22).Value = CType(RevSght,String)
			End If
			If (Prof Is Nothing) Then
				command.Parameters(23).Value = Global.System.DBNull.Value
			Else
				command.Parameters(23).Value = CType(Prof,String)
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
			If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				command.Connection.Open
			End If
			Dim returnValue As Integer
			Try 
				returnValue = command.ExecuteNonQuery
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					command.Connection.Close
				End If
			End Try
			Return returnValue
		End Function
	End Class
	
End Namespace
