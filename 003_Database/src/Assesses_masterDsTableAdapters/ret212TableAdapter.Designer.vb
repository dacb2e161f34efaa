Namespace Assesses_masterDsTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ret212TableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.OleDb.OleDbConnection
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
                        CType(Me.CommandCollection(i),System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ret212"
            tableMapping.ColumnMappings.Add("Assessesid", "Assessesid")
            tableMapping.ColumnMappings.Add("avimot1a", "avimot1a")
            tableMapping.ColumnMappings.Add("hispd1a", "hispd1a")
            tableMapping.ColumnMappings.Add("othermot1a", "othermot1a")
            tableMapping.ColumnMappings.Add("avimot1b", "avimot1b")
            tableMapping.ColumnMappings.Add("hispd1b", "hispd1b")
            tableMapping.ColumnMappings.Add("othermot1b", "othermot1b")
            tableMapping.ColumnMappings.Add("avimot1c", "avimot1c")
            tableMapping.ColumnMappings.Add("hispd1c", "hispd1c")
            tableMapping.ColumnMappings.Add("othermot1c", "othermot1c")
            tableMapping.ColumnMappings.Add("avimot1d", "avimot1d")
            tableMapping.ColumnMappings.Add("hispd1d", "hispd1d")
            tableMapping.ColumnMappings.Add("othermot1d", "othermot1d")
            tableMapping.ColumnMappings.Add("avimot1e", "avimot1e")
            tableMapping.ColumnMappings.Add("hispd1e", "hispd1e")
            tableMapping.ColumnMappings.Add("othermot1e", "othermot1e")
            tableMapping.ColumnMappings.Add("avimottot1", "avimottot1")
            tableMapping.ColumnMappings.Add("hispdtot1", "hispdtot1")
            tableMapping.ColumnMappings.Add("othermottot1", "othermottot1")
            tableMapping.ColumnMappings.Add("avimot2a", "avimot2a")
            tableMapping.ColumnMappings.Add("hispd2a", "hispd2a")
            tableMapping.ColumnMappings.Add("othermot2a", "othermot2a")
            tableMapping.ColumnMappings.Add("avimot2b", "avimot2b")
            tableMapping.ColumnMappings.Add("hispd2b", "hispd2b")
            tableMapping.ColumnMappings.Add("othermot2b", "othermot2b")
            tableMapping.ColumnMappings.Add("avimot2c", "avimot2c")
            tableMapping.ColumnMappings.Add("hispd2c", "hispd2c")
            tableMapping.ColumnMappings.Add("othermot2c", "othermot2c")
            tableMapping.ColumnMappings.Add("avimot2d", "avimot2d")
            tableMapping.ColumnMappings.Add("hispd2d", "hispd2d")
            tableMapping.ColumnMappings.Add("othermot2d", "othermot2d")
            tableMapping.ColumnMappings.Add("avimot2e", "avimot2e")
            tableMapping.ColumnMappings.Add("hispd2e", "hispd2e")
            tableMapping.ColumnMappings.Add("othermot2e", "othermot2e")
            tableMapping.ColumnMappings.Add("avimottot2", "avimottot2")
            tableMapping.ColumnMappings.Add("hispdtot2", "hispdtot2")
            tableMapping.ColumnMappings.Add("othermottot2", "othermottot2")
            tableMapping.ColumnMappings.Add("hispdqnty", "hispdqnty")
            tableMapping.ColumnMappings.Add("hispdval", "hispdval")
            tableMapping.ColumnMappings.Add("vaporqnty", "vaporqnty")
            tableMapping.ColumnMappings.Add("vaporval", "vaporval")
            tableMapping.ColumnMappings.Add("avimotqnty", "avimotqnty")
            tableMapping.ColumnMappings.Add("avimotval", "avimotval")
            tableMapping.ColumnMappings.Add("othermotqnty", "othermotqnty")
            tableMapping.ColumnMappings.Add("othermotval", "othermotval")
            tableMapping.ColumnMappings.Add("totsale", "totsale")
            tableMapping.ColumnMappings.Add("dedqnty", "dedqnty")
            tableMapping.ColumnMappings.Add("total", "total")
            tableMapping.ColumnMappings.Add("blnc", "blnc")
            tableMapping.ColumnMappings.Add("tottx", "tottx")
            tableMapping.ColumnMappings.Add("tottxpay", "tottxpay")
            tableMapping.ColumnMappings.Add("hspdqty", "hspdqty")
            tableMapping.ColumnMappings.Add("hspdrate", "hspdrate")
            tableMapping.ColumnMappings.Add("hspdtx", "hspdtx")
            tableMapping.ColumnMappings.Add("vapqty", "vapqty")
            tableMapping.ColumnMappings.Add("vaprate", "vaprate")
            tableMapping.ColumnMappings.Add("vaptx", "vaptx")
            tableMapping.ColumnMappings.Add("avmotqty", "avmotqty")
            tableMapping.ColumnMappings.Add("avmotrate", "avmotrate")
            tableMapping.ColumnMappings.Add("avmottx", "avmottx")
            tableMapping.ColumnMappings.Add("othmotqty", "othmotqty")
            tableMapping.ColumnMappings.Add("othmotrate", "othmotrate")
            tableMapping.ColumnMappings.Add("othmottx", "othmottx")
            tableMapping.ColumnMappings.Add("amttax", "amttax")
            tableMapping.ColumnMappings.Add("totaltax", "totaltax")
            tableMapping.ColumnMappings.Add("amttaxpaid", "amttaxpaid")
            tableMapping.ColumnMappings.Add("chalno", "chalno")
            tableMapping.ColumnMappings.Add("chaldate", "chaldate")
            tableMapping.ColumnMappings.Add("fdate", "fdate")
            tableMapping.ColumnMappings.Add("tdate", "tdate")
            tableMapping.ColumnMappings.Add("ret212id", "ret212id")
            tableMapping.ColumnMappings.Add("val1", "val1")
            tableMapping.ColumnMappings.Add("val2", "val2")
            tableMapping.ColumnMappings.Add("val3", "val3")
            tableMapping.ColumnMappings.Add("val4", "val4")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `ret212` (`Assessesid`, `avimot1a`, `hispd1a`, `othermot1a`, `avimot1"& _ 
                "b`, `hispd1b`, `othermot1b`, `avimot1c`, `hispd1c`, `othermot1c`, `avimot1d`, `hi"& _ 
                "spd1d`, `othermot1d`, `avimot1e`, `hispd1e`, `othermot1e`, `avimottot1`, `hispdto"& _ 
                "t1`, `othermottot1`, `avimot2a`, `hispd2a`, `othermot2a`, `avimot2b`, `hispd2b`, "& _ 
                "`othermot2b`, `avimot2c`, `hispd2c`, `othermot2c`, `avimot2d`, `hispd2d`, `othermo"& _ 
                "t2d`, `avimot2e`, `hispd2e`, `othermot2e`, `avimottot2`, `hispdtot2`, `othermottot2"& _ 
                "`, `hispdqnty`, `hispdval`, `vaporqnty`, `vaporval`, `avimotqnty`, `avimotval`, `"& _ 
                "othermotqnty`, `othermotval`, `totsale`, `dedqnty`, `total`, `blnc`, `tottx`, `tot"& _ 
                "txpay`, `hspdqty`, `hspdrate`, `hspdtx`, `vapqty`, `vaprate`, `vaptx`, `avmotqty`"& _ 
                ", `avmotrate`, `avmottx`, `othmotqty`, `othmotrate`, `othmottx`, `amttax`, `total"& _ 
                "tax`, `amttaxpaid`, `chalno`, `chaldate`, `fdate`, `tdate`, `ret212id`, `val1`, `"& _ 
                "val2`, `val3`, `val4`) VALUES ("& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Assessesid", System.Data.OleDb.OleDbType.LongVarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Assessesid", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimot1a", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimot1a", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispd1a", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispd1a", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermot1a", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermot1a", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimot1b", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimot1b", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispd1b", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispd1b", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermot1b", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermot1b", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimot1c", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimot1c", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispd1c", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispd1c", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermot1c", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermot1c", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimot1d", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimot1d", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispd1d", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispd1d", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermot1d", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermot1d", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimot1e", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimot1e", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispd1e", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispd1e", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermot1e", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermot1e", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimottot1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimottot1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispdtot1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispdtot1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermottot1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermottot1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimot2a", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimot2a", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispd2a", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispd2a", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermot2a", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermot2a", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimot2b", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimot2b", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispd2b", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispd2b", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermot2b", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermot2b", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimot2c", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimot2c", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispd2c", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispd2c", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermot2c", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermot2c", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimot2d", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimot2d", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispd2d", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispd2d", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermot2d", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermot2d", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimot2e", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimot2e", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispd2e", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispd2e", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermot2e", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermot2e", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimottot2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimottot2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispdtot2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispdtot2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermottot2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermottot2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispdqnty", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispdqnty", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hispdval", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hispdval", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("vaporqnty", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "vaporqnty", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("vaporval", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "vaporval", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimotqnty", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimotqnty", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avimotval", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avimotval", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermotqnty", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermotqnty", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othermotval", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othermotval", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("totsale", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "totsale", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("dedqnty", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "dedqnty", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("total", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "total", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("blnc", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "blnc", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("tottx", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tottx", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("tottxpay", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tottxpay", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hspdqty", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hspdqty", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hspdrate", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hspdrate", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("hspdtx", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hspdtx", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("vapqty", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "vapqty", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("vaprate", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "vaprate", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("vaptx", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "vaptx", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avmotqty", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avmotqty", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avmotrate", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avmotrate", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("avmottx", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "avmottx", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othmotqty", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othmotqty", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othmotrate", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othmotrate", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("othmottx", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "othmottx", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("amttax", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "amttax", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("totaltax", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "totaltax", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("amttaxpaid", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "amttaxpaid", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("chalno", System.Data.OleDb.OleDbType.LongVarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "chalno", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("chaldate", System.Data.OleDb.OleDbType.LongVarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "chaldate", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("fdate", System.Data.OleDb.OleDbType.LongVarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fdate", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdate", System.Data.OleDb.OleDbType.LongVarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tdate", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ret212id", System.Data.OleDb.OleDbType.LongVarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ret212id", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("val1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "val1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("val2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "val2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("val3", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "val3", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("val4", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "val4", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.Assesses_masterCn2
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Assessesid, avimot1a, hispd1a, othermot1a, avimot1b, hispd1b, othermot1b, "& _ 
                "avimot1c, hispd1c, othermot1c, avimot1d, hispd1d, othermot1d, avimot1e, hispd1e, "& _ 
                "othermot1e, avimottot1, hispdtot1, othermottot1, avimot2a, hispd2a, othermot2a, a"& _ 
                "vimot2b, hispd2b, othermot2b, avimot2c, hispd2c, othermot2c, avimot2d, hispd2d, o"& _ 
                "thermot2d, avimot2e, hispd2e, othermot2e, avimottot2, hispdtot2, othermottot2, hi"& _ 
                "spdqnty, hispdval, vaporqnty, vaporval, avimotqnty, avimotval, othermotqnty, othe"& _ 
                "rmotval, totsale, dedqnty, total, blnc, tottx, tottxpay, hspdqty, hspdrate, hspdt"& _ 
                "x, vapqty, vaprate, vaptx, avmotqty, avmotrate, avmottx, othmotqty, othmotrate, o"& _ 
                "thmottx, amttax, totaltax, amttaxpaid, chalno, chaldate, fdate, tdate, ret212id, "& _ 
                "val1, val2, val3, val4 FROM ret212"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Assesses_masterDs.ret212DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As Assesses_masterDs.ret212DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Assesses_masterDs.ret212DataTable = New Assesses_masterDs.ret212DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Assesses_masterDs.ret212DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Assesses_masterDs) As Integer
            Return Me.Adapter.Update(dataSet, "ret212")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Assessesid As String, ByVal avimot1a As System.Nullable(Of Double), ByVal hispd1a As System.Nullable(Of Double), ByVal othermot1a As System.Nullable(Of Double), ByVal avimot1b As System.Nullable(Of Double), ByVal hispd1b As System.Nullable(Of Double), ByVal othermot1b As System.Nullable(Of Double), ByVal avimot1c As System.Nullable(Of Double), ByVal hispd1c As System.Nullable(Of Double), ByVal othermot1c As System.Nullable(Of Double), ByVal avimot1d As System.Nullable(Of Double), ByVal hispd1d As System.Nullable(Of Double), ByVal othermot1d As System.Nullable(Of Double), ByVal avimot1e As System.Nullable(Of Double), ByVal hispd1e As System.Nullable(Of Double), ByVal othermot1e As System.Nullable(Of Double), ByVal avimottot1 As System.Nullable(Of Double), ByVal hispdtot1 As System.Nullable(Of Double), ByVal othermottot1 As System.Nullable(Of Double), ByVal avimot2a As System.Nullable(Of Double), ByVal hispd2a As System.Nullable(Of Double), ByVal othermot2a As System.Nullable(Of Double), ByVal avimot2b As System.Nullable(Of Double), ByVal hispd2b As System.Nullable(Of Double), ByVal othermot2b As System.Nullable(Of Double), ByVal avimot2c As System.Nullable(Of Double), ByVal hispd2c As System.Nullable(Of Double), ByVal othermot2c As System.Nullable(Of Double), ByVal avimot2d As System.Nullable(Of Double), ByVal hispd2d As System.Nullable(Of Double), ByVal othermot2d As System.Nullable(Of Double), ByVal avimot2e As System.Nullable(Of Double), ByVal hispd2e As System.Nullable(Of Double), ByVal othermot2e As System.Nullable(Of Double), ByVal avimottot2 As System.Nullable(Of Double), ByVal hispdtot2 As System.Nullable(Of Double), ByVal othermottot2 As System.Nullable(Of Double), ByVal hispdqnty As System.Nullable(Of Double), ByVal hispdval As System.Nullable(Of Double), ByVal vaporqnty As System.Nullable(Of Double), ByVal vaporval As System.Nullable(Of Double), ByVal avimotqnty As System.Nullable(Of Double), ByVal avimotval As System.Nullable(Of Double), ByVal othermotqnty As System.Nullable(Of Double), ByVal othermotval As System.Nullable(Of Double), ByVal totsale As System.Nullable(Of Double), ByVal dedqnty As System.Nullable(Of Double), ByVal total As System.Nullable(Of Double), ByVal blnc As System.Nullable(Of Double), ByVal tottx As System.Nullable(Of Double), ByVal tottxpay As System.Nullable(Of Double), ByVal hspdqty As System.Nullable(Of Double), ByVal hspdrate As System.Nullable(Of Double), ByVal hspdtx As System.Nullable(Of Double), ByVal vapqty As System.Nullable(Of Double), ByVal vaprate As System.Nullable(Of Double), ByVal vaptx As System.Nullable(Of Double), ByVal avmotqty As System.Nullable(Of Double), ByVal avmotrate As System.Nullable(Of Double), ByVal avmottx As System.Nullable(Of Double), ByVal othmotqty As System.Nullable(Of Double), ByVal othmotrate As System.Nullable(Of Double), ByVal othmottx As System.Nullable(Of Double), ByVal amttax As System.Nullable(Of Double), ByVal totaltax As System.Nullable(Of Double), ByVal amttaxpaid As System.Nullable(Of Double), ByVal chalno As String, ByVal chaldate As String, ByVal fdate As String, ByVal tdate As String, ByVal ret212id As String, ByVal val1 As System.Nullable(Of Double), ByVal val2 As System.Nullable(Of Double), ByVal val3 As System.Nullable(Of Double), ByVal val4 As System.Nullable(Of Double)) As Integer
            If (Assessesid Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Assessesid,String)
            End If
            If (avimot1a.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(avimot1a.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (hispd1a.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(hispd1a.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (othermot1a.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(othermot1a.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (avimot1b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(avimot1b.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (hispd1b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(hispd1b.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (othermot1b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(othermot1b.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (avimot1c.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(avimot1c.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (hispd1c.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(hispd1c.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (othermot1c.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(othermot1c.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (avimot1d.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(avimot1d.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (hispd1d.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(hispd1d.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (othermot1d.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(othermot1d.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (avimot1e.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(avimot1e.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (hispd1e.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(hispd1e.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (othermot1e.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(othermot1e.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            End If
            If (avimottot1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(avimottot1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (hispdtot1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(hispdtot1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (othermottot1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(othermottot1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (avimot2a.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(avimot2a.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (hispd2a.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(hispd2a.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (othermot2a.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(othermot2a.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (avimot2b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(avimot2b.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (hispd2b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(hispd2b.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = System.DBNull.Value
            End If
            If (othermot2b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(othermot2b.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (avimot2c.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(avimot2c.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = System.DBNull.Value
            End If
            If (hispd2c.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(hispd2c.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = System.DBNull.Value
            End If
            If (othermot2c.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(othermot2c.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = System.DBNull.Value
            End If
            If (avimot2d.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(avimot2d.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = System.DBNull.Value
            End If
            If (hispd2d.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(hispd2d.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = System.DBNull.Value
            End If
            If (othermot2d.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(othermot2d.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = System.DBNull.Value
            End If
            If (avimot2e.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(avimot2e.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = System.DBNull.Value
            End If
            If (hispd2e.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(hispd2e.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = System.DBNull.Value
            End If
            If (othermot2e.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(othermot2e.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = System.DBNull.Value
            End If
            If (avimottot2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(avimottot2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = System.DBNull.Value
            End If
            If (hispdtot2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(hispdtot2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = System.DBNull.Value
            End If
            If (othermottot2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(othermottot2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = System.DBNull.Value
            End If
            If (hispdqnty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(hispdqnty.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = System.DBNull.Value
            End If
            If (hispdval.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(hispdval.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = System.DBNull.Value
            End If
            If (vaporqnty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(vaporqnty.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = System.DBNull.Value
            End If
            If (vaporval.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(vaporval.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = System.DBNull.Value
            End If
            If (avimotqnty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(avimotqnty.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = System.DBNull.Value
            End If
            If (avimotval.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(avimotval.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = System.DBNull.Value
            End If
            If (othermotqnty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(othermotqnty.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = System.DBNull.Value
            End If
            If (othermotval.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(othermotval.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = System.DBNull.Value
            End If
            If (totsale.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(totsale.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = System.DBNull.Value
            End If
            If (dedqnty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(dedqnty.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = System.DBNull.Value
            End If
            If (total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(total.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = System.DBNull.Value
            End If
            If (blnc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(blnc.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = System.DBNull.Value
            End If
            If (tottx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(tottx.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = System.DBNull.Value
            End If
            If (tottxpay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(tottxpay.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = System.DBNull.Value
            End If
            If (hspdqty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(hspdqty.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = System.DBNull.Value
            End If
            If (hspdrate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(hspdrate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = System.DBNull.Value
            End If
            If (hspdtx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(hspdtx.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = System.DBNull.Value
            End If
            If (vapqty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(vapqty.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = System.DBNull.Value
            End If
            If (vaprate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(vaprate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = System.DBNull.Value
            End If
            If (vaptx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(vaptx.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = System.DBNull.Value
            End If
            If (avmotqty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(avmotqty.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = System.DBNull.Value
            End If
            If (avmotrate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(avmotrate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = System.DBNull.Value
            End If
            If (avmottx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(avmottx.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = System.DBNull.Value
            End If
            If (othmotqty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(othmotqty.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = System.DBNull.Value
            End If
            If (othmotrate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(othmotrate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = System.DBNull.Value
            End If
            If (othmottx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(othmottx.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = System.DBNull.Value
            End If
            If (amttax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(amttax.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = System.DBNull.Value
            End If
            If (totaltax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(totaltax.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = System.DBNull.Value
            End If
            If (amttaxpaid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(amttaxpaid.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = System.DBNull.Value
            End If
            If (chalno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(chalno,String)
            End If
            If (chaldate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(chaldate,String)
            End If
            If (fdate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(fdate,String)
            End If
            If (tdate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(tdate,String)
            End If
            If (ret212id Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(ret212id,String)
            End If
            If (val1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(val1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = System.DBNull.Value
            End If
            If (val2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(val2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = System.DBNull.Value
            End If
            If (val3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(val3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = System.DBNull.Value
            End If
            If (val4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(val4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
