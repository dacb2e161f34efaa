Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class part3Row
        Inherits Global.System.Data.DataRow
        
        Private tablepart3 As part3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UAddRt12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UAddRt12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAddRt12' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UAddRt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UAddRtOth() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart3.UAddRtOthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAddRtOth' in table 'part3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart3.UAddRtOthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablepart3.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tablepart3.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp1idNull() As Boolean
            Return Me.IsNull(Me.tablepart3.p1idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp1idNull()
            Me(Me.tablepart3.p1idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscapgoodNull() As Boolean
            Return Me.IsNull(Me.tablepart3.capgoodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcapgoodNull()
            Me(Me.tablepart3.capgoodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxgood1Null() As Boolean
            Return Me.IsNull(Me.tablepart3.taxgood1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxgood1Null()
            Me(Me.tablepart3.taxgood1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxgood2Null() As Boolean
            Return Me.IsNull(Me.tablepart3.taxgood2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxgood2Null()
            Me(Me.tablepart3.taxgood2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotgoodNull() As Boolean
            Return Me.IsNull(Me.tablepart3.totgoodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotgoodNull()
            Me(Me.tablepart3.totgoodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto71Null() As Boolean
            Return Me.IsNull(Me.tablepart3.to71Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto71Null()
            Me(Me.tablepart3.to71Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto74Null() As Boolean
            Return Me.IsNull(Me.tablepart3.to74Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto74Null()
            Me(Me.tablepart3.to74Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto712Null() As Boolean
            Return Me.IsNull(Me.tablepart3.to712Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto712Null()
            Me(Me.tablepart3.to712Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istoother7Null() As Boolean
            Return Me.IsNull(Me.tablepart3.toother7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settoother7Null()
            Me(Me.tablepart3.toother7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto81Null() As Boolean
            Return Me.IsNull(Me.tablepart3.to81Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto81Null()
            Me(Me.tablepart3.to81Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto84Null() As Boolean
            Return Me.IsNull(Me.tablepart3.to84Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto84Null()
            Me(Me.tablepart3.to84Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto812Null() As Boolean
            Return Me.IsNull(Me.tablepart3.to812Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto812Null()
            Me(Me.tablepart3.to812Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istoother8Null() As Boolean
            Return Me.IsNull(Me.tablepart3.toother8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settoother8Null()
            Me(Me.tablepart3.toother8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx781Null() As Boolean
            Return Me.IsNull(Me.tablepart3.tx781Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx781Null()
            Me(Me.tablepart3.tx781Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx784Null() As Boolean
            Return Me.IsNull(Me.tablepart3.tx784Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx784Null()
            Me(Me.tablepart3.tx784Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx7812Null() As Boolean
            Return Me.IsNull(Me.tablepart3.tx7812Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx7812Null()
            Me(Me.tablepart3.tx7812Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxother78Null() As Boolean
            Return Me.IsNull(Me.tablepart3.txother78Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxother78Null()
            Me(Me.tablepart3.txother78Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto91Null() As Boolean
            Return Me.IsNull(Me.tablepart3.to91Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto91Null()
            Me(Me.tablepart3.to91Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto94Null() As Boolean
            Return Me.IsNull(Me.tablepart3.to94Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto94Null()
            Me(Me.tablepart3.to94Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto912Null() As Boolean
            Return Me.IsNull(Me.tablepart3.to912Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto912Null()
            Me(Me.tablepart3.to912Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istoother9Null() As Boolean
            Return Me.IsNull(Me.tablepart3.toother9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settoother9Null()
            Me(Me.tablepart3.toother9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx91Null() As Boolean
            Return Me.IsNull(Me.tablepart3.tx91Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx91Null()
            Me(Me.tablepart3.tx91Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx94Null() As Boolean
            Return Me.IsNull(Me.tablepart3.tx94Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx94Null()
            Me(Me.tablepart3.tx94Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istx912Null() As Boolean
            Return Me.IsNull(Me.tablepart3.tx912Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settx912Null()
            Me(Me.tablepart3.tx912Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxother9Null() As Boolean
            Return Me.IsNull(Me.tablepart3.txother9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxother9Null()
            Me(Me.tablepart3.txother9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspurvalNull() As Boolean
            Return Me.IsNull(Me.tablepart3.purvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpurvalNull()
            Me(Me.tablepart3.purvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspurtxNull() As Boolean
            Return Me.IsNull(Me.tablepart3.purtxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpurtxNull()
            Me(Me.tablepart3.purtxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issub1Null() As Boolean
            Return Me.IsNull(Me.tablepart3.sub1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsub1Null()
            Me(Me.tablepart3.sub1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issub2Null() As Boolean
            Return Me.IsNull(Me.tablepart3.sub2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsub2Null()
            Me(Me.tablepart3.sub2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgtotalNull() As Boolean
            Return Me.IsNull(Me.tablepart3.gtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgtotalNull()
            Me(Me.tablepart3.gtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfromdatNull() As Boolean
            Return Me.IsNull(Me.tablepart3.fromdatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfromdatNull()
            Me(Me.tablepart3.fromdatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstodatNull() As Boolean
            Return Me.IsNull(Me.tablepart3.todatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettodatNull()
            Me(Me.tablepart3.todatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsothrateNull() As Boolean
            Return Me.IsNull(Me.tablepart3.othrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetothrateNull()
            Me(Me.tablepart3.othrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptnNull() As Boolean
            Return Me.IsNull(Me.tablepart3.optnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptnNull()
            Me(Me.tablepart3.optnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsynNull() As Boolean
            Return Me.IsNull(Me.tablepart3.ynColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetynNull()
            Me(Me.tablepart3.ynColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditModeNull() As Boolean
            Return Me.IsNull(Me.tablepart3.EditModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditModeNull()
            Me(Me.tablepart3.EditModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscValGoodsNull() As Boolean
            Return Me.IsNull(Me.tablepart3.cValGoodsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcValGoodsNull()
            Me(Me.tablepart3.cValGoodsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAddTx1Null() As Boolean
            Return Me.IsNull(Me.tablepart3.CAddTx1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAddTx1Null()
            Me(Me.tablepart3.CAddTx1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTot1Null() As Boolean
            Return Me.IsNull(Me.tablepart3.CTot1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTot1Null()
            Me(Me.tablepart3.CTot1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAddTx4Null() As Boolean
            Return Me.IsNull(Me.tablepart3.CAddTx4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAddTx4Null()
            Me(Me.tablepart3.CAddTx4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTot4Null() As Boolean
            Return Me.IsNull(Me.tablepart3.CTot4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTot4Null()
            Me(Me.tablepart3.CTot4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAddTx12Null() As Boolean
            Return Me.IsNull(Me.tablepart3.CAddTx12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAddTx12Null()
            Me(Me.tablepart3.CAddTx12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTot12Null() As Boolean
            Return Me.IsNull(Me.tablepart3.CTot12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTot12Null()
            Me(Me.tablepart3.CTot12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAddTxOthNull() As Boolean
            Return Me.IsNull(Me.tablepart3.CAddTxOthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAddTxOthNull()
            Me(Me.tablepart3.CAddTxOthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTotOthNull() As Boolean
            Return Me.IsNull(Me.tablepart3.CTotOthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTotOthNull()
            Me(Me.tablepart3.CTotOthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAddTx1Null() As Boolean
            Return Me.IsNull(Me.tablepart3.RAddTx1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAddTx1Null()
            Me(Me.tablepart3.RAddTx1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRTot1Null() As Boolean
            Return Me.IsNull(Me.tablepart3.RTot1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRTot1Null()
            Me(Me.tablepart3.RTot1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAddTx4Null() As Boolean
            Return Me.IsNull(Me.tablepart3.RAddTx4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAddTx4Null()
            Me(Me.tablepart3.RAddTx4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRTot4Null() As Boolean
            Return Me.IsNull(Me.tablepart3.RTot4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRTot4Null()
            Me(Me.tablepart3.RTot4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAddTx12Null() As Boolean
            Return Me.IsNull(Me.tablepart3.RAddTx12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAddTx12Null()
            Me(Me.tablepart3.RAddTx12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRTot12Null() As Boolean
            Return Me.IsNull(Me.tablepart3.RTot12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRTot12Null()
            Me(Me.tablepart3.RTot12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAddTxOthNull() As Boolean
            Return Me.IsNull(Me.tablepart3.RAddTxOthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAddTxOthNull()
            Me(Me.tablepart3.RAddTxOthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRTotOthNull() As Boolean
            Return Me.IsNull(Me.tablepart3.RTotOthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRTotOthNull()
            Me(Me.tablepart3.RTotOthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUAddTx1Null() As Boolean
            Return Me.IsNull(Me.tablepart3.UAddTx1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUAddTx1Null()
            Me(Me.tablepart3.UAddTx1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUTot1Null() As Boolean
            Return Me.IsNull(Me.tablepart3.UTot1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUTot1Null()
            Me(Me.tablepart3.UTot1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUAddTx4Null() As Boolean
            Return Me.IsNull(Me.tablepart3.UAddTx4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUAddTx4Null()
            Me(Me.tablepart3.UAddTx4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUTot4Null() As Boolean
            Return Me.IsNull(Me.tablepart3.UTot4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUTot4Null()
            Me(Me.tablepart3.UTot4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUAddTx12Null() As Boolean
            Return Me.IsNull(Me.tablepart3.UAddTx12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUAddTx12Null()
            Me(Me.tablepart3.UAddTx12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUTot12Null() As Boolean
            Return Me.IsNull(Me.tablepart3.UTot12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUTot12Null()
            Me(Me.tablepart3.UTot12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUAddTxOthNull() As Boolean
            Return Me.IsNull(Me.tablepart3.UAddTxOthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUAddTxOthNull()
            Me(Me.tablepart3.UAddTxOthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUTotOthNull() As Boolean
            Return Me.IsNull(Me.tablepart3.UTotOthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUTotOthNull()
            Me(Me.tablepart3.UTotOthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOthRtNull() As Boolean
            Return Me.IsNull(Me.tablepart3.COthRtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOthRtNull()
            Me(Me.tablepart3.COthRtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsROthRtNull() As Boolean
            Return Me.IsNull(Me.tablepart3.ROthRtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetROthRtNull()
            Me(Me.tablepart3.ROthRtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOthRtNull() As Boolean
            Return Me.IsNull(Me.tablepart3.UOthRtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOthRtNull()
            Me(Me.tablepart3.UOthRtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTotToverNull() As Boolean
            Return Me.IsNull(Me.tablepart3.CTotToverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTotToverNull()
            Me(Me.tablepart3.CTotToverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTotTxNull() As Boolean
            Return Me.IsNull(Me.tablepart3.CTotTxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTotTxNull()
            Me(Me.tablepart3.CTotTxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTotAddTxNull() As Boolean
            Return Me.IsNull(Me.tablepart3.CTotAddTxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTotAddTxNull()
            Me(Me.tablepart3.CTotAddTxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCGrdTotNull() As Boolean
            Return Me.IsNull(Me.tablepart3.CGrdTotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCGrdTotNull()
            Me(Me.tablepart3.CGrdTotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRTotToverNull() As Boolean
            Return Me.IsNull(Me.tablepart3.RTotToverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRTotToverNull()
            Me(Me.tablepart3.RTotToverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRTotTxNull() As Boolean
            Return Me.IsNull(Me.tablepart3.RTotTxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRTotTxNull()
            Me(Me.tablepart3.RTotTxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRTotAddTxNull() As Boolean
            Return Me.IsNull(Me.tablepart3.RTotAddTxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRTotAddTxNull()
            Me(Me.tablepart3.RTotAddTxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRGrdTotNull() As Boolean
            Return Me.IsNull(Me.tablepart3.RGrdTotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRGrdTotNull()
            Me(Me.tablepart3.RGrdTotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUTotToverNull() As Boolean
            Return Me.IsNull(Me.tablepart3.UTotToverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUTotToverNull()
            Me(Me.tablepart3.UTotToverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUTotTxNull() As Boolean
            Return Me.IsNull(Me.tablepart3.UTotTxColumn)
        End Function
        
    End Class
    
End Class
