Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnnxCommDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Assesses_masterDs = New Assesses_masterDs
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AnnxCommDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
        Private Sub AnnxCommDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.GdsTxColumn.ColumnName) Then
            End If
            
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class amt204Row
        Inherits Global.System.Data.DataRow
        
        Private tableamt204 As amt204DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableamt204 = CType(Me.Table,amt204DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tableamt204.assessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessesid' in table 'amt204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableamt204.assessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ret204id() As String
            Get
                Try 
                    Return CType(Me(Me.tableamt204.ret204idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ret204id' in table 'amt204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableamt204.ret204idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amtid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableamt204.amtidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amtid' in table 'amt204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableamt204.amtidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duedate() As String
            Get
                Try 
                    Return CType(Me(Me.tableamt204.duedateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duedate' in table 'amt204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableamt204.duedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property instamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableamt204.instamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'instamt' in table 'amt204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableamt204.instamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amtpaid() As Double
            Get
                Try 
                    Return CType(Me(Me.tableamt204.amtpaidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amtpaid' in table 'amt204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableamt204.amtpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property notinstamt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableamt204.notinstamtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notinstamt' in table 'amt204' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableamt204.notinstamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableamt204.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableamt204.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isret204idNull() As Boolean
            Return Me.IsNull(Me.tableamt204.ret204idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setret204idNull()
            Me(Me.tableamt204.ret204idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamtidNull() As Boolean
            Return Me.IsNull(Me.tableamt204.amtidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamtidNull()
            Me(Me.tableamt204.amtidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsduedateNull() As Boolean
            Return Me.IsNull(Me.tableamt204.duedateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetduedateNull()
            Me(Me.tableamt204.duedateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinstamtNull() As Boolean
            Return Me.IsNull(Me.tableamt204.instamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinstamtNull()
            Me(Me.tableamt204.instamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamtpaidNull() As Boolean
            Return Me.IsNull(Me.tableamt204.amtpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamtpaidNull()
            Me(Me.tableamt204.amtpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnotinstamtNull() As Boolean
            Return Me.IsNull(Me.tableamt204.notinstamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnotinstamtNull()
            Me(Me.tableamt204.notinstamtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class anxRow
        Inherits Global.System.Data.DataRow
        
        Private tableanx As anxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableanx = CType(Me.Table,anxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p2id() As String
            Get
                Try 
                    Return CType(Me(Me.tableanx.p2idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2id' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.p2idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdat() As String
            Get
                Try 
                    Return CType(Me(Me.tableanx.fromdatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdat' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.fromdatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.i1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i1' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.i1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.d1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd1' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.d1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.i2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i2' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.i2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.d2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd2' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.d2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.i3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i3' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.i3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.d3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd3' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.d3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.i4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i4' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.i4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.d4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd4' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.d4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.i5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i5' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.i5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.d5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd5' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.d5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.i6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i6' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.i6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.d6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd6' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.d6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.i7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i7' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.i7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.d7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd7' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.d7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.i8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i8' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.i8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.d8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd8' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.d8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.i9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i9' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.i9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.d9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd9' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.d9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.i10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i10' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.i10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.d10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd10' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.d10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.i11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i11' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.i11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.d11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd11' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.d11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STx() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.STxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STx' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.STxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTx() As Double
            Get
                Try 
                    Return CType(Me(Me.tableanx.PTxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTx' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.PTxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SDet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableanx.SDetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDet' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.SDetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableanx.PDetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDet' in table 'anx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableanx.PDetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp2idNull() As Boolean
            Return Me.IsNull(Me.tableanx.p2idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp2idNull()
            Me(Me.tableanx.p2idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfromdatNull() As Boolean
            Return Me.IsNull(Me.tableanx.fromdatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfromdatNull()
            Me(Me.tableanx.fromdatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi1Null() As Boolean
            Return Me.IsNull(Me.tableanx.i1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti1Null()
            Me(Me.tableanx.i1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd1Null() As Boolean
            Return Me.IsNull(Me.tableanx.d1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd1Null()
            Me(Me.tableanx.d1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi2Null() As Boolean
            Return Me.IsNull(Me.tableanx.i2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti2Null()
            Me(Me.tableanx.i2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd2Null() As Boolean
            Return Me.IsNull(Me.tableanx.d2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd2Null()
            Me(Me.tableanx.d2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isi3Null() As Boolean
            Return Me.IsNull(Me.tableanx.i3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seti3Null()
            Me(Me.tableanx.i3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd3Null() As Boolean
            Return Me.IsNull(Me.tableanx.d3Column)
        End Function
        
    End Class
    
End Class
