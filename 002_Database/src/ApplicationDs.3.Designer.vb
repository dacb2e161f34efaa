Partial Public Class ApplicationDs
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class App601Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exname2() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.exname2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exname2' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.exname2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property place2() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.place2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'place2' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.place2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property month2() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.month2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'month2' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.month2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property year2() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.year2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'year2' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.year2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copy2() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.copy2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'copy2' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.copy2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sr1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableApp601.Sr1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sr1' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.Sr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nm1() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.Nm1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nm1' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.Nm1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Add1() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.Add1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Add1' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.Add1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Period1() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.Period1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period1' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.Period1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Post1() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.Post1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Post1' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.Post1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reas1() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.Reas1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reas1' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.Reas1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sr2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableApp601.Sr2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sr2' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.Sr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nm2() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.Nm2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nm2' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.Nm2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Add2() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.Add2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Add2' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.Add2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Period2() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.Period2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period2' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.Period2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Post2() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.Post2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Post2' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.Post2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reas2() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.Reas2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reas2' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.Reas2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdealidNull() As Boolean
            Return Me.IsNull(Me.tableApp601.dealidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdealidNull()
            Me(Me.tableApp601.dealidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrecidNull() As Boolean
            Return Me.IsNull(Me.tableApp601.recidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrecidNull()
            Me(Me.tableApp601.recidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdealnameNull() As Boolean
            Return Me.IsNull(Me.tableApp601.dealnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdealnameNull()
            Me(Me.tableApp601.dealnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfirmNull() As Boolean
            Return Me.IsNull(Me.tableApp601.firmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfirmNull()
            Me(Me.tableApp601.firmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddNull() As Boolean
            Return Me.IsNull(Me.tableApp601.addColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddNull()
            Me(Me.tableApp601.addColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tableApp601.cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcityNull()
            Me(Me.tableApp601.cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspassedNull() As Boolean
            Return Me.IsNull(Me.tableApp601.passedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpassedNull()
            Me(Me.tableApp601.passedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexname1Null() As Boolean
            Return Me.IsNull(Me.tableApp601.exname1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexname1Null()
            Me(Me.tableApp601.exname1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isplace1Null() As Boolean
            Return Me.IsNull(Me.tableApp601.place1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setplace1Null()
            Me(Me.tableApp601.place1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismonth1Null() As Boolean
            Return Me.IsNull(Me.tableApp601.month1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmonth1Null()
            Me(Me.tableApp601.month1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyear1Null() As Boolean
            Return Me.IsNull(Me.tableApp601.year1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyear1Null()
            Me(Me.tableApp601.year1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscopy1Null() As Boolean
            Return Me.IsNull(Me.tableApp601.copy1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcopy1Null()
            Me(Me.tableApp601.copy1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacquiredNull() As Boolean
            Return Me.IsNull(Me.tableApp601.acquiredColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacquiredNull()
            Me(Me.tableApp601.acquiredColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexname2Null() As Boolean
            Return Me.IsNull(Me.tableApp601.exname2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexname2Null()
            Me(Me.tableApp601.exname2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isplace2Null() As Boolean
            Return Me.IsNull(Me.tableApp601.place2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setplace2Null()
            Me(Me.tableApp601.place2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismonth2Null() As Boolean
            Return Me.IsNull(Me.tableApp601.month2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmonth2Null()
            Me(Me.tableApp601.month2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isyear2Null() As Boolean
            Return Me.IsNull(Me.tableApp601.year2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setyear2Null()
            Me(Me.tableApp601.year2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscopy2Null() As Boolean
            Return Me.IsNull(Me.tableApp601.copy2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcopy2Null()
            Me(Me.tableApp601.copy2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSr1Null() As Boolean
            Return Me.IsNull(Me.tableApp601.Sr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSr1Null()
            Me(Me.tableApp601.Sr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNm1Null() As Boolean
            Return Me.IsNull(Me.tableApp601.Nm1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNm1Null()
            Me(Me.tableApp601.Nm1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdd1Null() As Boolean
            Return Me.IsNull(Me.tableApp601.Add1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdd1Null()
            Me(Me.tableApp601.Add1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeriod1Null() As Boolean
            Return Me.IsNull(Me.tableApp601.Period1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeriod1Null()
            Me(Me.tableApp601.Period1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPost1Null() As Boolean
            Return Me.IsNull(Me.tableApp601.Post1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPost1Null()
            Me(Me.tableApp601.Post1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReas1Null() As Boolean
            Return Me.IsNull(Me.tableApp601.Reas1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReas1Null()
            Me(Me.tableApp601.Reas1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSr2Null() As Boolean
            Return Me.IsNull(Me.tableApp601.Sr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSr2Null()
            Me(Me.tableApp601.Sr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNm2Null() As Boolean
            Return Me.IsNull(Me.tableApp601.Nm2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNm2Null()
            Me(Me.tableApp601.Nm2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdd2Null() As Boolean
            Return Me.IsNull(Me.tableApp601.Add2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdd2Null()
            Me(Me.tableApp601.Add2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeriod2Null() As Boolean
            Return Me.IsNull(Me.tableApp601.Period2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeriod2Null()
            Me(Me.tableApp601.Period2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPost2Null() As Boolean
            Return Me.IsNull(Me.tableApp601.Post2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPost2Null()
            Me(Me.tableApp601.Post2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReas2Null() As Boolean
            Return Me.IsNull(Me.tableApp601.Reas2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReas2Null()
            Me(Me.tableApp601.Reas2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class exemptionRow
        Inherits Global.System.Data.DataRow
        
        Private tableexemption As exemptionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableexemption = CType(Me.Table,exemptionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dealid() As String
            Get
                Try 
                    Return CType(Me(Me.tableexemption.dealidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dealid' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.dealidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exempid() As String
            Get
                Try 
                    Return CType(Me(Me.tableexemption.exempidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exempid' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.exempidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property respname() As String
            Get
                Try 
                    Return CType(Me(Me.tableexemption.respnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'respname' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.respnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tableexemption.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bname() As String
            Get
                Try 
                    Return CType(Me(Me.tableexemption.bnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bname' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.bnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Try 
                    Return CType(Me(Me.tableexemption.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regno() As String
            Get
                Try 
                    Return CType(Me(Me.tableexemption.regnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regno' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.regnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableexemption.regdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regdate' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.regdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exempyear() As Double
            Get
                Try 
                    Return CType(Me(Me.tableexemption.exempyearColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exempyear' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.exempyearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retyear() As Double
            Get
                Try 
                    Return CType(Me(Me.tableexemption.retyearColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'retyear' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.retyearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tableexemption.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property place() As String
            Get
                Try 
                    Return CType(Me(Me.tableexemption.placeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'place' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.placeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toadd() As String
            Get
                Try 
                    Return CType(Me(Me.tableexemption.toaddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toadd' in table 'exemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexemption.toaddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdealidNull() As Boolean
            Return Me.IsNull(Me.tableexemption.dealidColumn)
        End Function
        
    End Class
    
End Class
