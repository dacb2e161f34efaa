Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FileDetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt4' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt5' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt6' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt7' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt8() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt8' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt9() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt9' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt10' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt11() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt11Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt11' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt12() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt12Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt12' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileDt13() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileDt13Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileDt13' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileDt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdtDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.AdtDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdtDt' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.AdtDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdtApl() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.AdtAplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdtApl' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.AdtAplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileApl() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileAplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileApl' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileAplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo1' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo2' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo3' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo4' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo5' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo6' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo7' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo8' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo9' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo10() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo10' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo11() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo11' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo12() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo12' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileNo13() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eFileNo13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileNo13' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eFileNo13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt1' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt2' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt3' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt4' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt5' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt6' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt7' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt8() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt8' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt9() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt9' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt10' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt11() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt11Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt11' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt12() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt12Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt12' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstDt13() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstDt13Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstDt13' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstDt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo1' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo2' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstNo3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstNo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo3' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstNo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstNo4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstNo4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo4' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstNo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstNo5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstNo5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo5' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstNo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstNo6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstNo6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo6' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstNo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eCstNo7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileDet.eCstNo7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eCstNo7' in table 'FileDet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileDet.eCstNo7Column) = value
            End Set
        End Property
        
    End Class
    
End Class
