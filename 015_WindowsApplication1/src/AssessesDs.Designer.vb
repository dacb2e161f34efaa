'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AssessesDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class AssessesDs
    Inherits Global.System.Data.DataSet
    
    Private tableAssesses As AssessesDataTable
    
    Private tableeFileTable As eFileTableDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Assesses")) Is Nothing) Then
                MyBase.Tables.Add(New AssessesDataTable(ds.Tables("Assesses")))
            End If
            If (Not (ds.Tables("eFileTable")) Is Nothing) Then
                MyBase.Tables.Add(New eFileTableDataTable(ds.Tables("eFileTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Assesses() As AssessesDataTable
        Get
            Return Me.tableAssesses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property eFileTable() As eFileTableDataTable
        Get
            Return Me.tableeFileTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AssessesDs = CType(MyBase.Clone,AssessesDs)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Assesses")) Is Nothing) Then
                MyBase.Tables.Add(New AssessesDataTable(ds.Tables("Assesses")))
            End If
            If (Not (ds.Tables("eFileTable")) Is Nothing) Then
                MyBase.Tables.Add(New eFileTableDataTable(ds.Tables("eFileTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAssesses = CType(MyBase.Tables("Assesses"),AssessesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAssesses) Is Nothing) Then
                Me.tableAssesses.InitVars
            End If
        End If
        Me.tableeFileTable = CType(MyBase.Tables("eFileTable"),eFileTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableeFileTable) Is Nothing) Then
                Me.tableeFileTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AssessesDs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AssessesDs.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAssesses = New AssessesDataTable()
        MyBase.Tables.Add(Me.tableAssesses)
        Me.tableeFileTable = New eFileTableDataTable()
        MyBase.Tables.Add(Me.tableeFileTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAssesses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeeFileTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AssessesDs = New AssessesDs()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub AssessesRowChangeEventHandler(ByVal sender As Object, ByVal e As AssessesRowChangeEvent)
    
    Public Delegate Sub eFileTableRowChangeEventHandler(ByVal sender As Object, ByVal e As eFileTableRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AssessesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAname As Global.System.Data.DataColumn
        
        Private columnTinno As Global.System.Data.DataColumn
        
        Private columnFileno As Global.System.Data.DataColumn
        
        Private columnoname As Global.System.Data.DataColumn
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columntindate As Global.System.Data.DataColumn
        
        Private columncstno As Global.System.Data.DataColumn
        
        Private columncstdate As Global.System.Data.DataColumn
        
        Private columnarea As Global.System.Data.DataColumn
        
        Private columnmobile As Global.System.Data.DataColumn
        
        Private columnpanno As Global.System.Data.DataColumn
        
        Private columnenroll As Global.System.Data.DataColumn
        
        Private columnregno As Global.System.Data.DataColumn
        
        Private columnlumpsum As Global.System.Data.DataColumn
        
        Private columnjuris As Global.System.Data.DataColumn
        
        Private columntpno As Global.System.Data.DataColumn
        
        Private columntpno2 As Global.System.Data.DataColumn
        
        Private columncity As Global.System.Data.DataColumn
        
        Private columnemailid As Global.System.Data.DataColumn
        
        Private columnwebsite As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Assesses"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TinnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTinno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property onameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tindateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntindate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cstnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncstno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cstdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncstdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property areaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pannoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpanno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property enrollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenroll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lumpsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlumpsum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jurisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjuris
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tpnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntpno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tpno2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntpno2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property websiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AssessesRow
            Get
                Return CType(Me.Rows(index),AssessesRow)
            End Get
        End Property
        
        Public Event AssessesRowChanging As AssessesRowChangeEventHandler
        
        Public Event AssessesRowChanged As AssessesRowChangeEventHandler
        
        Public Event AssessesRowDeleting As AssessesRowChangeEventHandler
        
        Public Event AssessesRowDeleted As AssessesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAssessesRow(ByVal row As AssessesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAssessesRow(ByVal Aname As String, ByVal Tinno As String, ByVal Fileno As String, ByVal oname As String, ByVal id As String, ByVal status As String, ByVal type As String, ByVal tindate As String, ByVal cstno As String, ByVal cstdate As String, ByVal area As String, ByVal mobile As String, ByVal panno As String, ByVal enroll As String, ByVal regno As String, ByVal lumpsum As Integer, ByVal juris As String, ByVal tpno As String, ByVal tpno2 As String, ByVal city As String, ByVal emailid As String, ByVal website As String) As AssessesRow
            Dim rowAssessesRow As AssessesRow = CType(Me.NewRow,AssessesRow)
            Dim columnValuesArray() As Object = New Object() {Aname, Tinno, Fileno, oname, id, status, type, tindate, cstno, cstdate, area, mobile, panno, enroll, regno, lumpsum, juris, tpno, tpno2, city, emailid, website}
            rowAssessesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAssessesRow)
            Return rowAssessesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AssessesDataTable = CType(MyBase.Clone,AssessesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AssessesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAname = MyBase.Columns("Aname")
            Me.columnTinno = MyBase.Columns("Tinno")
            Me.columnFileno = MyBase.Columns("Fileno")
            Me.columnoname = MyBase.Columns("oname")
            Me.columnid = MyBase.Columns("id")
            Me.columnstatus = MyBase.Columns("status")
            Me.columntype = MyBase.Columns("type")
            Me.columntindate = MyBase.Columns("tindate")
            Me.columncstno = MyBase.Columns("cstno")
            Me.columncstdate = MyBase.Columns("cstdate")
            Me.columnarea = MyBase.Columns("area")
            Me.columnmobile = MyBase.Columns("mobile")
            Me.columnpanno = MyBase.Columns("panno")
            Me.columnenroll = MyBase.Columns("enroll")
            Me.columnregno = MyBase.Columns("regno")
            Me.columnlumpsum = MyBase.Columns("lumpsum")
            Me.columnjuris = MyBase.Columns("juris")
            Me.columntpno = MyBase.Columns("tpno")
            Me.columntpno2 = MyBase.Columns("tpno2")
            Me.columncity = MyBase.Columns("city")
            Me.columnemailid = MyBase.Columns("emailid")
            Me.columnwebsite = MyBase.Columns("website")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAname = New Global.System.Data.DataColumn("Aname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAname)
            Me.columnTinno = New Global.System.Data.DataColumn("Tinno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTinno)
            Me.columnFileno = New Global.System.Data.DataColumn("Fileno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileno)
            Me.columnoname = New Global.System.Data.DataColumn("oname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoname)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columntindate = New Global.System.Data.DataColumn("tindate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntindate)
            Me.columncstno = New Global.System.Data.DataColumn("cstno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncstno)
            Me.columncstdate = New Global.System.Data.DataColumn("cstdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncstdate)
            Me.columnarea = New Global.System.Data.DataColumn("area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarea)
            Me.columnmobile = New Global.System.Data.DataColumn("mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobile)
            Me.columnpanno = New Global.System.Data.DataColumn("panno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpanno)
            Me.columnenroll = New Global.System.Data.DataColumn("enroll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenroll)
            Me.columnregno = New Global.System.Data.DataColumn("regno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregno)
            Me.columnlumpsum = New Global.System.Data.DataColumn("lumpsum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlumpsum)
            Me.columnjuris = New Global.System.Data.DataColumn("juris", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjuris)
            Me.columntpno = New Global.System.Data.DataColumn("tpno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpno)
            Me.columntpno2 = New Global.System.Data.DataColumn("tpno2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpno2)
            Me.columncity = New Global.System.Data.DataColumn("city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity)
            Me.columnemailid = New Global.System.Data.DataColumn("emailid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailid)
            Me.columnwebsite = New Global.System.Data.DataColumn("website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwebsite)
            Me.columnAname.MaxLength = 536870910
            Me.columnTinno.MaxLength = 536870910
            Me.columnFileno.MaxLength = 536870910
            Me.columnoname.MaxLength = 536870910
            Me.columnid.MaxLength = 536870910
            Me.columnstatus.MaxLength = 536870910
            Me.columntype.MaxLength = 536870910
            Me.columntindate.MaxLength = 536870910
            Me.columncstno.MaxLength = 536870910
            Me.columncstdate.MaxLength = 536870910
            Me.columnarea.MaxLength = 536870910
            Me.columnmobile.MaxLength = 536870910
            Me.columnpanno.MaxLength = 536870910
            Me.columnenroll.MaxLength = 536870910
            Me.columnregno.MaxLength = 536870910
            Me.columnjuris.MaxLength = 536870910
            Me.columntpno.MaxLength = 536870910
            Me.columntpno2.MaxLength = 536870910
            Me.columncity.MaxLength = 536870910
            Me.columnemailid.MaxLength = 536870910
            Me.columnwebsite.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAssessesRow() As AssessesRow
            Return CType(Me.NewRow,AssessesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AssessesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AssessesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AssessesRowChanged(Me, New AssessesRowChangeEvent(CType(e.Row,AssessesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AssessesRowChanging(Me, New AssessesRowChangeEvent(CType(e.Row,AssessesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AssessesRowDeleted(Me, New AssessesRowChangeEvent(CType(e.Row,AssessesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AssessesRowDeleting(Me, New AssessesRowChangeEvent(CType(e.Row,AssessesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAssessesRow(ByVal row As AssessesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AssessesDs = New AssessesDs()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AssessesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class eFileTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnDName As Global.System.Data.DataColumn
        
        Private columnTIN As Global.System.Data.DataColumn
        
        Private columnCST As Global.System.Data.DataColumn
        
        Private columneFileApl As Global.System.Data.DataColumn
        
        Private columnAdtApl As Global.System.Data.DataColumn
        
        Private columnEfileDt1 As Global.System.Data.DataColumn
        
        Private columnEfileDt2 As Global.System.Data.DataColumn
        
        Private columnEfileDt3 As Global.System.Data.DataColumn
        
        Private columnEfileDt4 As Global.System.Data.DataColumn
        
        Private columnEfileDt5 As Global.System.Data.DataColumn
        
        Private columnEfileDt6 As Global.System.Data.DataColumn
        
        Private columnEfileDt7 As Global.System.Data.DataColumn
        
        Private columnEfileDt8 As Global.System.Data.DataColumn
        
        Private columnEfileDt9 As Global.System.Data.DataColumn
        
        Private columnEfileDt10 As Global.System.Data.DataColumn
        
        Private columnEfileDt11 As Global.System.Data.DataColumn
        
        Private columnEfileDt12 As Global.System.Data.DataColumn
        
        Private columnAdtDt As Global.System.Data.DataColumn
        
        Private columnEfileDt13 As Global.System.Data.DataColumn
        
        Private columnEfileno1 As Global.System.Data.DataColumn
        
        Private columnEfileno2 As Global.System.Data.DataColumn
        
        Private columnEfileno3 As Global.System.Data.DataColumn
        
        Private columnEfileno4 As Global.System.Data.DataColumn
        
        Private columnEfileno5 As Global.System.Data.DataColumn
        
        Private columnEfileno6 As Global.System.Data.DataColumn
        
        Private columnEfileno7 As Global.System.Data.DataColumn
        
        Private columnEfileno8 As Global.System.Data.DataColumn
        
        Private columnEfileno9 As Global.System.Data.DataColumn
        
        Private columnEfileno10 As Global.System.Data.DataColumn
        
        Private columnEfileno11 As Global.System.Data.DataColumn
        
        Private columnEfileno12 As Global.System.Data.DataColumn
        
        Private columnEfileno13 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "eFileTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eFileAplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneFileApl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdtAplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdtApl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdtDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdtDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfileDt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileDt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Efileno13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfileno13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As eFileTableRow
            Get
                Return CType(Me.Rows(index),eFileTableRow)
            End Get
        End Property
        
        Public Event eFileTableRowChanging As eFileTableRowChangeEventHandler
        
        Public Event eFileTableRowChanged As eFileTableRowChangeEventHandler
        
        Public Event eFileTableRowDeleting As eFileTableRowChangeEventHandler
        
        Public Event eFileTableRowDeleted As eFileTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddeFileTableRow(ByVal row As eFileTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddeFileTableRow(ByVal Id As Double, ByVal DName As String, ByVal TIN As String, ByVal CST As String, ByVal eFileApl As String, ByVal AdtApl As String, ByVal EfileDt1 As String, ByVal EfileDt2 As String, ByVal EfileDt3 As String, ByVal EfileDt4 As String, ByVal EfileDt5 As String, ByVal EfileDt6 As String, ByVal EfileDt7 As String, ByVal EfileDt8 As String, ByVal EfileDt9 As String, ByVal EfileDt10 As String, ByVal EfileDt11 As String, ByVal EfileDt12 As String, ByVal AdtDt As String, ByVal EfileDt13 As String, ByVal Efileno1 As String, ByVal Efileno2 As String, ByVal Efileno3 As String, ByVal Efileno4 As String, ByVal Efileno5 As String, ByVal Efileno6 As String, ByVal Efileno7 As String, ByVal Efileno8 As String, ByVal Efileno9 As String, ByVal Efileno10 As String, ByVal Efileno11 As String, ByVal Efileno12 As String, ByVal Efileno13 As String) As eFileTableRow
            Dim roweFileTableRow As eFileTableRow = CType(Me.NewRow,eFileTableRow)
            Dim columnValuesArray() As Object = New Object() {Id, DName, TIN, CST, eFileApl, AdtApl, EfileDt1, EfileDt2, EfileDt3, EfileDt4, EfileDt5, EfileDt6, EfileDt7, EfileDt8, EfileDt9, EfileDt10, EfileDt11, EfileDt12, AdtDt, EfileDt13, Efileno1, Efileno2, Efileno3, Efileno4, Efileno5, Efileno6, Efileno7, Efileno8, Efileno9, Efileno10, Efileno11, Efileno12, Efileno13}
            roweFileTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(roweFileTableRow)
            Return roweFileTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As eFileTableDataTable = CType(MyBase.Clone,eFileTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New eFileTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnDName = MyBase.Columns("DName")
            Me.columnTIN = MyBase.Columns("TIN")
            Me.columnCST = MyBase.Columns("CST")
            Me.columneFileApl = MyBase.Columns("eFileApl")
            Me.columnAdtApl = MyBase.Columns("AdtApl")
            Me.columnEfileDt1 = MyBase.Columns("EfileDt1")
            Me.columnEfileDt2 = MyBase.Columns("EfileDt2")
            Me.columnEfileDt3 = MyBase.Columns("EfileDt3")
            Me.columnEfileDt4 = MyBase.Columns("EfileDt4")
            Me.columnEfileDt5 = MyBase.Columns("EfileDt5")
            Me.columnEfileDt6 = MyBase.Columns("EfileDt6")
            Me.columnEfileDt7 = MyBase.Columns("EfileDt7")
            Me.columnEfileDt8 = MyBase.Columns("EfileDt8")
            Me.columnEfileDt9 = MyBase.Columns("EfileDt9")
            Me.columnEfileDt10 = MyBase.Columns("EfileDt10")
            Me.columnEfileDt11 = MyBase.Columns("EfileDt11")
            Me.columnEfileDt12 = MyBase.Columns("EfileDt12")
            Me.columnAdtDt = MyBase.Columns("AdtDt")
            Me.columnEfileDt13 = MyBase.Columns("EfileDt13")
            Me.columnEfileno1 = MyBase.Columns("Efileno1")
            Me.columnEfileno2 = MyBase.Columns("Efileno2")
            Me.columnEfileno3 = MyBase.Columns("Efileno3")
            Me.columnEfileno4 = MyBase.Columns("Efileno4")
            Me.columnEfileno5 = MyBase.Columns("Efileno5")
            Me.columnEfileno6 = MyBase.Columns("Efileno6")
            Me.columnEfileno7 = MyBase.Columns("Efileno7")
            Me.columnEfileno8 = MyBase.Columns("Efileno8")
            Me.columnEfileno9 = MyBase.Columns("Efileno9")
            Me.columnEfileno10 = MyBase.Columns("Efileno10")
            Me.columnEfileno11 = MyBase.Columns("Efileno11")
            Me.columnEfileno12 = MyBase.Columns("Efileno12")
            Me.columnEfileno13 = MyBase.Columns("Efileno13")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnDName = New Global.System.Data.DataColumn("DName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDName)
            Me.columnTIN = New Global.System.Data.DataColumn("TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN)
            Me.columnCST = New Global.System.Data.DataColumn("CST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCST)
            Me.columneFileApl = New Global.System.Data.DataColumn("eFileApl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileApl)
            Me.columnAdtApl = New Global.System.Data.DataColumn("AdtApl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdtApl)
            Me.columnEfileDt1 = New Global.System.Data.DataColumn("EfileDt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt1)
            Me.columnEfileDt2 = New Global.System.Data.DataColumn("EfileDt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt2)
            Me.columnEfileDt3 = New Global.System.Data.DataColumn("EfileDt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt3)
            Me.columnEfileDt4 = New Global.System.Data.DataColumn("EfileDt4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt4)
            Me.columnEfileDt5 = New Global.System.Data.DataColumn("EfileDt5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt5)
            Me.columnEfileDt6 = New Global.System.Data.DataColumn("EfileDt6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt6)
            Me.columnEfileDt7 = New Global.System.Data.DataColumn("EfileDt7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt7)
            Me.columnEfileDt8 = New Global.System.Data.DataColumn("EfileDt8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt8)
            Me.columnEfileDt9 = New Global.System.Data.DataColumn("EfileDt9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt9)
            Me.columnEfileDt10 = New Global.System.Data.DataColumn("EfileDt10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt10)
            Me.columnEfileDt11 = New Global.System.Data.DataColumn("EfileDt11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt11)
            Me.columnEfileDt12 = New Global.System.Data.DataColumn("EfileDt12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt12)
            Me.columnAdtDt = New Global.System.Data.DataColumn("AdtDt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdtDt)
            Me.columnEfileDt13 = New Global.System.Data.DataColumn("EfileDt13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileDt13)
            Me.columnEfileno1 = New Global.System.Data.DataColumn("Efileno1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno1)
            Me.columnEfileno2 = New Global.System.Data.DataColumn("Efileno2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno2)
            Me.columnEfileno3 = New Global.System.Data.DataColumn("Efileno3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno3)
            Me.columnEfileno4 = New Global.System.Data.DataColumn("Efileno4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno4)
            Me.columnEfileno5 = New Global.System.Data.DataColumn("Efileno5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno5)
            Me.columnEfileno6 = New Global.System.Data.DataColumn("Efileno6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno6)
            Me.columnEfileno7 = New Global.System.Data.DataColumn("Efileno7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno7)
            Me.columnEfileno8 = New Global.System.Data.DataColumn("Efileno8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno8)
            Me.columnEfileno9 = New Global.System.Data.DataColumn("Efileno9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno9)
            Me.columnEfileno10 = New Global.System.Data.DataColumn("Efileno10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno10)
            Me.columnEfileno11 = New Global.System.Data.DataColumn("Efileno11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno11)
            Me.columnEfileno12 = New Global.System.Data.DataColumn("Efileno12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno12)
            Me.columnEfileno13 = New Global.System.Data.DataColumn("Efileno13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfileno13)
            Me.columnDName.MaxLength = 536870910
            Me.columnTIN.MaxLength = 536870910
            Me.columnCST.MaxLength = 536870910
            Me.columneFileApl.MaxLength = 536870910
            Me.columnAdtApl.MaxLength = 536870910
            Me.columnEfileDt1.MaxLength = 536870910
            Me.columnEfileDt2.MaxLength = 536870910
            Me.columnEfileDt3.MaxLength = 536870910
            Me.columnEfileDt4.MaxLength = 536870910
            Me.columnEfileDt5.MaxLength = 536870910
            Me.columnEfileDt6.MaxLength = 536870910
            Me.columnEfileDt7.MaxLength = 536870910
            Me.columnEfileDt8.MaxLength = 536870910
            Me.columnEfileDt9.MaxLength = 536870910
            Me.columnEfileDt10.MaxLength = 536870910
            Me.columnEfileDt11.MaxLength = 536870910
            Me.columnEfileDt12.MaxLength = 536870910
            Me.columnAdtDt.MaxLength = 536870910
            Me.columnEfileDt13.MaxLength = 536870910
            Me.columnEfileno1.MaxLength = 536870910
            Me.columnEfileno2.MaxLength = 536870910
            Me.columnEfileno3.MaxLength = 536870910
            Me.columnEfileno4.MaxLength = 536870910
            Me.columnEfileno5.MaxLength = 536870910
            Me.columnEfileno6.MaxLength = 536870910
            Me.columnEfileno7.MaxLength = 536870910
            Me.columnEfileno8.MaxLength = 536870910
            Me.columnEfileno9.MaxLength = 536870910
            Me.columnEfileno10.MaxLength = 536870910
            Me.columnEfileno11.MaxLength = 536870910
            Me.columnEfileno12.MaxLength = 536870910
            Me.columnEfileno13.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NeweFileTableRow() As eFileTableRow
            Return CType(Me.NewRow,eFileTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New eFileTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(eFileTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent eFileTableRowChanged(Me, New eFileTableRowChangeEvent(CType(e.Row,eFileTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent eFileTableRowChanging(Me, New eFileTableRowChangeEvent(CType(e.Row,eFileTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent eFileTableRowDeleted(Me, New eFileTableRowChangeEvent(CType(e.Row,eFileTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent eFileTableRowDeleting(Me, New eFileTableRowChangeEvent(CType(e.Row,eFileTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveeFileTableRow(ByVal row As eFileTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AssessesDs = New AssessesDs()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "eFileTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AssessesRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnameNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.AnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnameNull()
            Me(Me.tableAssesses.AnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTinnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.TinnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTinnoNull()
            Me(Me.tableAssesses.TinnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFilenoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.FilenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFilenoNull()
            Me(Me.tableAssesses.FilenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsonameNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.onameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetonameNull()
            Me(Me.tableAssesses.onameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tableAssesses.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tableAssesses.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tableAssesses.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstindateNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.tindateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettindateNull()
            Me(Me.tableAssesses.tindateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscstnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.cstnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcstnoNull()
            Me(Me.tableAssesses.cstnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscstdateNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.cstdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcstdateNull()
            Me(Me.tableAssesses.cstdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsareaNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.areaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetareaNull()
            Me(Me.tableAssesses.areaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmobileNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmobileNull()
            Me(Me.tableAssesses.mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspannoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.pannoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpannoNull()
            Me(Me.tableAssesses.pannoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsenrollNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.enrollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetenrollNull()
            Me(Me.tableAssesses.enrollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.regnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregnoNull()
            Me(Me.tableAssesses.regnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslumpsumNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.lumpsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlumpsumNull()
            Me(Me.tableAssesses.lumpsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjurisNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.jurisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjurisNull()
            Me(Me.tableAssesses.jurisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstpnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.tpnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettpnoNull()
            Me(Me.tableAssesses.tpnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istpno2Null() As Boolean
            Return Me.IsNull(Me.tableAssesses.tpno2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settpno2Null()
            Me(Me.tableAssesses.tpno2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcityNull()
            Me(Me.tableAssesses.cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailidNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.emailidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailidNull()
            Me(Me.tableAssesses.emailidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswebsiteNull() As Boolean
            Return Me.IsNull(Me.tableAssesses.websiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwebsiteNull()
            Me(Me.tableAssesses.websiteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class eFileTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableeFileTable As eFileTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeFileTable = CType(Me.Table,eFileTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Double
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.IdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DName() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.DNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DName' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.DNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIN' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CST() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.CSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CST' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.CSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileApl() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.eFileAplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileApl' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.eFileAplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdtApl() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.AdtAplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdtApl' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.AdtAplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt1' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt2' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt3() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt3' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt4() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt4' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt5() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt5' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt6() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt6' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt7() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt7' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt8() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt8' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt9() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt9' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt10() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt10' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt11() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt11' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt12() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt12' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdtDt() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.AdtDtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdtDt' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.AdtDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfileDt13() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.EfileDt13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfileDt13' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.EfileDt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno1' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno2' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno3() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno3' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno4() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno4' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno5() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno5' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno6() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno6' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno7() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno7' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno8() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno8' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno9() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno9' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno10() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno10' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno11() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno11' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno12() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno12' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Efileno13() As String
            Get
                Try 
                    Return CType(Me(Me.tableeFileTable.Efileno13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efileno13' in table 'eFileTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeFileTable.Efileno13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdNull()
            Me(Me.tableeFileTable.IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDNameNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.DNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDNameNull()
            Me(Me.tableeFileTable.DNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTINNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.TINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTINNull()
            Me(Me.tableeFileTable.TINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.CSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTNull()
            Me(Me.tableeFileTable.CSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseFileAplNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.eFileAplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteFileAplNull()
            Me(Me.tableeFileTable.eFileAplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdtAplNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.AdtAplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdtAplNull()
            Me(Me.tableeFileTable.AdtAplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt1Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt1Null()
            Me(Me.tableeFileTable.EfileDt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt2Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt2Null()
            Me(Me.tableeFileTable.EfileDt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt3Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt3Null()
            Me(Me.tableeFileTable.EfileDt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt4Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt4Null()
            Me(Me.tableeFileTable.EfileDt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt5Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt5Null()
            Me(Me.tableeFileTable.EfileDt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt6Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt6Null()
            Me(Me.tableeFileTable.EfileDt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt7Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt7Null()
            Me(Me.tableeFileTable.EfileDt7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt8Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt8Null()
            Me(Me.tableeFileTable.EfileDt8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt9Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt9Null()
            Me(Me.tableeFileTable.EfileDt9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt10Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt10Null()
            Me(Me.tableeFileTable.EfileDt10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt11Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt11Null()
            Me(Me.tableeFileTable.EfileDt11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt12Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt12Null()
            Me(Me.tableeFileTable.EfileDt12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdtDtNull() As Boolean
            Return Me.IsNull(Me.tableeFileTable.AdtDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdtDtNull()
            Me(Me.tableeFileTable.AdtDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileDt13Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.EfileDt13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileDt13Null()
            Me(Me.tableeFileTable.EfileDt13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno1Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno1Null()
            Me(Me.tableeFileTable.Efileno1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno2Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno2Null()
            Me(Me.tableeFileTable.Efileno2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno3Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno3Null()
            Me(Me.tableeFileTable.Efileno3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno4Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno4Null()
            Me(Me.tableeFileTable.Efileno4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno5Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno5Null()
            Me(Me.tableeFileTable.Efileno5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno6Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno6Null()
            Me(Me.tableeFileTable.Efileno6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno7Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno7Null()
            Me(Me.tableeFileTable.Efileno7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno8Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno8Null()
            Me(Me.tableeFileTable.Efileno8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno9Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno9Null()
            Me(Me.tableeFileTable.Efileno9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno10Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno10Null()
            Me(Me.tableeFileTable.Efileno10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno11Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno11Null()
            Me(Me.tableeFileTable.Efileno11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno12Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno12Null()
            Me(Me.tableeFileTable.Efileno12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfileno13Null() As Boolean
            Return Me.IsNull(Me.tableeFileTable.Efileno13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfileno13Null()
            Me(Me.tableeFileTable.Efileno13Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AssessesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AssessesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AssessesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AssessesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class eFileTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As eFileTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As eFileTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As eFileTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
