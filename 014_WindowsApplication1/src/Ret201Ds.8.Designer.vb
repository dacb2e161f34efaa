Option Strict Off
Option Explicit On

Partial Public Class Ret201Ds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class general1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstodatNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.todatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettodatNull()
            Me(Me.tablegeneral1.todatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmonthnNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.monthnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmonthnNull()
            Me(Me.tablegeneral1.monthnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxfnoNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.taxfnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxfnoNull()
            Me(Me.tablegeneral1.taxfnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxtnoNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.taxtnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxtnoNull()
            Me(Me.tablegeneral1.taxtnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsretfnoNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.retfnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetretfnoNull()
            Me(Me.tablegeneral1.retfnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrettnoNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.rettnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrettnoNull()
            Me(Me.tablegeneral1.rettnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno1Null() As Boolean
            Return Me.IsNull(Me.tablegeneral1.no1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno1Null()
            Me(Me.tablegeneral1.no1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno2Null() As Boolean
            Return Me.IsNull(Me.tablegeneral1.no2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno2Null()
            Me(Me.tablegeneral1.no2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno3Null() As Boolean
            Return Me.IsNull(Me.tablegeneral1.no3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno3Null()
            Me(Me.tablegeneral1.no3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatereturnNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.datereturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatereturnNull()
            Me(Me.tablegeneral1.datereturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacknledgenoNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.acknledgenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacknledgenoNull()
            Me(Me.tablegeneral1.acknledgenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplaceNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.placeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplaceNull()
            Me(Me.tablegeneral1.placeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tablegeneral1.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotturnoverNull() As Boolean
            Return Me.IsNull(Me.tablegeneral1.totturnoverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotturnoverNull()
            Me(Me.tablegeneral1.totturnoverColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class part1Row
        Inherits Global.System.Data.DataRow
        
        Private tablepart1 As part1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepart1 = CType(Me.Table,part1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart1.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p1id() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p1idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1id' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p1idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdat() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart1.fromdatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdat' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.fromdatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property todat() As String
            Get
                Try 
                    Return CType(Me(Me.tablepart1.todatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'todat' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.todatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's1' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's2' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's3' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p3' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's4' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p4' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's5' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p5' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's6' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p6' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's7' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p7' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's8' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p8' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's9' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p9' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's10' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p10' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's11' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p11' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's12' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p12() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p12' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s42() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.s42Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's42' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.s42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p42() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepart1.p42Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p42' in table 'part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepart1.p42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablepart1.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tablepart1.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp1idNull() As Boolean
            Return Me.IsNull(Me.tablepart1.p1idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp1idNull()
            Me(Me.tablepart1.p1idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfromdatNull() As Boolean
            Return Me.IsNull(Me.tablepart1.fromdatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfromdatNull()
            Me(Me.tablepart1.fromdatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstodatNull() As Boolean
            Return Me.IsNull(Me.tablepart1.todatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettodatNull()
            Me(Me.tablepart1.todatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss1Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets1Null()
            Me(Me.tablepart1.s1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp1Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp1Null()
            Me(Me.tablepart1.p1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss2Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets2Null()
            Me(Me.tablepart1.s2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp2Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp2Null()
            Me(Me.tablepart1.p2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss3Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets3Null()
            Me(Me.tablepart1.s3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp3Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp3Null()
            Me(Me.tablepart1.p3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss4Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets4Null()
            Me(Me.tablepart1.s4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp4Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp4Null()
            Me(Me.tablepart1.p4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss5Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets5Null()
            Me(Me.tablepart1.s5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp5Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp5Null()
            Me(Me.tablepart1.p5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss6Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets6Null()
            Me(Me.tablepart1.s6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp6Null() As Boolean
            Return Me.IsNull(Me.tablepart1.p6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp6Null()
            Me(Me.tablepart1.p6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss7Null() As Boolean
            Return Me.IsNull(Me.tablepart1.s7Column)
        End Function
        
    End Class
    
End Class
