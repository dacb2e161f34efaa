Option Strict Off
Option Explicit On

Partial Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FileDetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTabId = New Global.System.Data.DataColumn("TabId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabId)
            Me.columnAssId = New Global.System.Data.DataColumn("AssId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssId)
            Me.columneFileDt1 = New Global.System.Data.DataColumn("eFileDt1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt1)
            Me.columneFileDt2 = New Global.System.Data.DataColumn("eFileDt2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt2)
            Me.columneFileDt3 = New Global.System.Data.DataColumn("eFileDt3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt3)
            Me.columneFileDt4 = New Global.System.Data.DataColumn("eFileDt4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt4)
            Me.columneFileDt5 = New Global.System.Data.DataColumn("eFileDt5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt5)
            Me.columneFileDt6 = New Global.System.Data.DataColumn("eFileDt6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt6)
            Me.columneFileDt7 = New Global.System.Data.DataColumn("eFileDt7", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt7)
            Me.columneFileDt8 = New Global.System.Data.DataColumn("eFileDt8", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt8)
            Me.columneFileDt9 = New Global.System.Data.DataColumn("eFileDt9", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt9)
            Me.columneFileDt10 = New Global.System.Data.DataColumn("eFileDt10", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt10)
            Me.columneFileDt11 = New Global.System.Data.DataColumn("eFileDt11", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt11)
            Me.columneFileDt12 = New Global.System.Data.DataColumn("eFileDt12", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt12)
            Me.columneFileDt13 = New Global.System.Data.DataColumn("eFileDt13", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileDt13)
            Me.columnAdtDt = New Global.System.Data.DataColumn("AdtDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdtDt)
            Me.columnAdtApl = New Global.System.Data.DataColumn("AdtApl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdtApl)
            Me.columneFileApl = New Global.System.Data.DataColumn("eFileApl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileApl)
            Me.columneFileNo1 = New Global.System.Data.DataColumn("eFileNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo1)
            Me.columneFileNo2 = New Global.System.Data.DataColumn("eFileNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo2)
            Me.columneFileNo3 = New Global.System.Data.DataColumn("eFileNo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo3)
            Me.columneFileNo4 = New Global.System.Data.DataColumn("eFileNo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo4)
            Me.columneFileNo5 = New Global.System.Data.DataColumn("eFileNo5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo5)
            Me.columneFileNo6 = New Global.System.Data.DataColumn("eFileNo6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo6)
            Me.columneFileNo7 = New Global.System.Data.DataColumn("eFileNo7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo7)
            Me.columneFileNo8 = New Global.System.Data.DataColumn("eFileNo8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo8)
            Me.columneFileNo9 = New Global.System.Data.DataColumn("eFileNo9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo9)
            Me.columneFileNo10 = New Global.System.Data.DataColumn("eFileNo10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo10)
            Me.columneFileNo11 = New Global.System.Data.DataColumn("eFileNo11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo11)
            Me.columneFileNo12 = New Global.System.Data.DataColumn("eFileNo12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo12)
            Me.columneFileNo13 = New Global.System.Data.DataColumn("eFileNo13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileNo13)
            Me.columneCstDt1 = New Global.System.Data.DataColumn("eCstDt1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt1)
            Me.columneCstDt2 = New Global.System.Data.DataColumn("eCstDt2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt2)
            Me.columneCstDt3 = New Global.System.Data.DataColumn("eCstDt3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt3)
            Me.columneCstDt4 = New Global.System.Data.DataColumn("eCstDt4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt4)
            Me.columneCstDt5 = New Global.System.Data.DataColumn("eCstDt5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt5)
            Me.columneCstDt6 = New Global.System.Data.DataColumn("eCstDt6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt6)
            Me.columneCstDt7 = New Global.System.Data.DataColumn("eCstDt7", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt7)
            Me.columneCstDt8 = New Global.System.Data.DataColumn("eCstDt8", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt8)
            Me.columneCstDt9 = New Global.System.Data.DataColumn("eCstDt9", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt9)
            Me.columneCstDt10 = New Global.System.Data.DataColumn("eCstDt10", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt10)
            Me.columneCstDt11 = New Global.System.Data.DataColumn("eCstDt11", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt11)
            Me.columneCstDt12 = New Global.System.Data.DataColumn("eCstDt12", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt12)
            Me.columneCstDt13 = New Global.System.Data.DataColumn("eCstDt13", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstDt13)
            Me.columneCstNo1 = New Global.System.Data.DataColumn("eCstNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo1)
            Me.columneCstNo2 = New Global.System.Data.DataColumn("eCstNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo2)
            Me.columneCstNo3 = New Global.System.Data.DataColumn("eCstNo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo3)
            Me.columneCstNo4 = New Global.System.Data.DataColumn("eCstNo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo4)
            Me.columneCstNo5 = New Global.System.Data.DataColumn("eCstNo5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo5)
            Me.columneCstNo6 = New Global.System.Data.DataColumn("eCstNo6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo6)
            Me.columneCstNo7 = New Global.System.Data.DataColumn("eCstNo7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo7)
            Me.columneCstNo8 = New Global.System.Data.DataColumn("eCstNo8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo8)
            Me.columneCstNo9 = New Global.System.Data.DataColumn("eCstNo9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo9)
            Me.columneCstNo10 = New Global.System.Data.DataColumn("eCstNo10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo10)
            Me.columneCstNo11 = New Global.System.Data.DataColumn("eCstNo11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo11)
            Me.columneCstNo12 = New Global.System.Data.DataColumn("eCstNo12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo12)
            Me.columneCstNo13 = New Global.System.Data.DataColumn("eCstNo13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneCstNo13)
            Me.columnAdtApl.MaxLength = 50
            Me.columneFileApl.MaxLength = 50
            Me.columneFileNo1.MaxLength = 50
            Me.columneFileNo2.MaxLength = 50
            Me.columneFileNo3.MaxLength = 50
            Me.columneFileNo4.MaxLength = 50
            Me.columneFileNo5.MaxLength = 50
            Me.columneFileNo6.MaxLength = 50
            Me.columneFileNo7.MaxLength = 50
            Me.columneFileNo8.MaxLength = 50
            Me.columneFileNo9.MaxLength = 50
            Me.columneFileNo10.MaxLength = 50
            Me.columneFileNo11.MaxLength = 50
            Me.columneFileNo12.MaxLength = 50
            Me.columneFileNo13.MaxLength = 50
            Me.columneCstNo1.MaxLength = 50
            Me.columneCstNo2.MaxLength = 50
            Me.columneCstNo3.MaxLength = 50
            Me.columneCstNo4.MaxLength = 50
            Me.columneCstNo5.MaxLength = 50
            Me.columneCstNo6.MaxLength = 50
            Me.columneCstNo7.MaxLength = 50
            Me.columneCstNo8.MaxLength = 50
            Me.columneCstNo9.MaxLength = 50
            Me.columneCstNo10.MaxLength = 50
            Me.columneCstNo11.MaxLength = 50
            Me.columneCstNo12.MaxLength = 50
            Me.columneCstNo13.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFileDetRow() As FileDetRow
            Return CType(Me.NewRow,FileDetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FileDetRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FileDetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FileDetRowChangedEvent) Is Nothing) Then
                RaiseEvent FileDetRowChanged(Me, New FileDetRowChangeEvent(CType(e.Row,FileDetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FileDetRowChangingEvent) Is Nothing) Then
                RaiseEvent FileDetRowChanging(Me, New FileDetRowChangeEvent(CType(e.Row,FileDetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FileDetRowDeletedEvent) Is Nothing) Then
                RaiseEvent FileDetRowDeleted(Me, New FileDetRowChangeEvent(CType(e.Row,FileDetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FileDetRowDeletingEvent) Is Nothing) Then
                RaiseEvent FileDetRowDeleting(Me, New FileDetRowChangeEvent(CType(e.Row,FileDetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFileDetRow(ByVal row As FileDetRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AssessesDs = New AssessesDs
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
            attribute2.FixedValue = "FileDetDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AssessesRow
        Inherits Global.System.Data.DataRow
        
        Private tableAssesses As AssessesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAssesses = CType(Me.Table,AssessesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aname() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.AnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aname' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.AnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tinno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.TinnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tinno' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.TinnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fileno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.FilenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fileno' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.FilenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oname() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.onameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oname' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.onameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tindate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.tindateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tindate' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.tindateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cstno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.cstnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cstno' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.cstnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cstdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.cstdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cstdate' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.cstdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property area() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.areaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'area' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.areaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobile' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property panno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.pannoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'panno' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.pannoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property enroll() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.enrollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'enroll' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.enrollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.regnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regno' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.regnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lumpsum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.lumpsumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lumpsum' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.lumpsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juris() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.jurisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juris' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.jurisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tpno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.tpnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tpno' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.tpnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tpno2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.tpno2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tpno2' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.tpno2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailid() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.emailidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailid' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.emailidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property website() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses.websiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'website' in table 'Assesses' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses.websiteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
