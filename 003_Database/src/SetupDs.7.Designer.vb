Partial Public Class SetupDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class setpathRow
        Inherits Global.System.Data.DataRow
        
        Private tablesetpath As setpathDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wtop() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.wtopColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wtop' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.wtopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wleft() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.wleftColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wleft' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.wleftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optn() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.optnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optn' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.optnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jandate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.JandateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jandate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.JandateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Febdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.FebdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Febdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.FebdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mardate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.MardateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mardate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.MardateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aprdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.AprdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aprdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.AprdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maydate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.MaydateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maydate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.MaydateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jundate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.JundateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jundate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.JundateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Juldate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.JuldateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Juldate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.JuldateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Augdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.AugdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Augdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.AugdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sepdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.SepdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sepdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.SepdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Octdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.OctdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Octdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.OctdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Novdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.NovdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Novdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.NovdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Decdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.DecdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Decdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.DecdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AprJundate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.AprJundateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AprJundate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.AprJundateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JulSepdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.JulSepdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JulSepdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.JulSepdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OctDecdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.OctDecdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OctDecdate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.OctDecdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JanMardate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.JanMardateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JanMardate' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.JanMardateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailadd() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.emailaddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailadd' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.emailaddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property servname() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.servnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'servname' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.servnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Backuppath() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.BackuppathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Backuppath' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.BackuppathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.ResizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resize' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.ResizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSite() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.NSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSite' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.NSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExlPath() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.ExlPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExlPath' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.ExlPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExcelPath() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetpath.ExcelPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExcelPath' in table 'setpath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetpath.ExcelPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tablesetpath.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExplorerNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.ExplorerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExplorerNull()
            Me(Me.tablesetpath.ExplorerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoftwareNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.SoftwareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoftwareNull()
            Me(Me.tablesetpath.SoftwareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLetterNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.LetterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLetterNull()
            Me(Me.tablesetpath.LetterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFilemanagerNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.FilemanagerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFilemanagerNull()
            Me(Me.tablesetpath.FilemanagerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBackupNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.BackupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBackupNull()
            Me(Me.tablesetpath.BackupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdefprinterNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.defprinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdefprinterNull()
            Me(Me.tablesetpath.defprinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdlengthNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.dlengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdlengthNull()
            Me(Me.tablesetpath.dlengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtopNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.dtopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtopNull()
            Me(Me.tablesetpath.dtopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdleftNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.dleftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdleftNull()
            Me(Me.tablesetpath.dleftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdpcharNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.dpcharColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdpcharNull()
            Me(Me.tablesetpath.dpcharColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdportNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.dportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdportNull()
            Me(Me.tablesetpath.dportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswprinterNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.wprinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwprinterNull()
            Me(Me.tablesetpath.wprinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswlengthNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.wlengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwlengthNull()
            Me(Me.tablesetpath.wlengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswtopNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.wtopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwtopNull()
            Me(Me.tablesetpath.wtopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswleftNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.wleftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwleftNull()
            Me(Me.tablesetpath.wleftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptnNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.optnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptnNull()
            Me(Me.tablesetpath.optnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJandateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.JandateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJandateNull()
            Me(Me.tablesetpath.JandateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFebdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.FebdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFebdateNull()
            Me(Me.tablesetpath.FebdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMardateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.MardateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMardateNull()
            Me(Me.tablesetpath.MardateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAprdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.AprdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAprdateNull()
            Me(Me.tablesetpath.AprdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaydateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.MaydateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaydateNull()
            Me(Me.tablesetpath.MaydateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJundateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.JundateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJundateNull()
            Me(Me.tablesetpath.JundateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJuldateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.JuldateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJuldateNull()
            Me(Me.tablesetpath.JuldateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAugdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.AugdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAugdateNull()
            Me(Me.tablesetpath.AugdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSepdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.SepdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSepdateNull()
            Me(Me.tablesetpath.SepdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOctdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.OctdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOctdateNull()
            Me(Me.tablesetpath.OctdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNovdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.NovdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNovdateNull()
            Me(Me.tablesetpath.NovdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.DecdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecdateNull()
            Me(Me.tablesetpath.DecdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAprJundateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.AprJundateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAprJundateNull()
            Me(Me.tablesetpath.AprJundateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJulSepdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.JulSepdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJulSepdateNull()
            Me(Me.tablesetpath.JulSepdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOctDecdateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.OctDecdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOctDecdateNull()
            Me(Me.tablesetpath.OctDecdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJanMardateNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.JanMardateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJanMardateNull()
            Me(Me.tablesetpath.JanMardateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailaddNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.emailaddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailaddNull()
            Me(Me.tablesetpath.emailaddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsservnameNull() As Boolean
            Return Me.IsNull(Me.tablesetpath.servnameColumn)
        End Function
        
    End Class
    
End Class
