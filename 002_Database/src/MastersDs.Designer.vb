Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MastersDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MastersDs
    Inherits Global.System.Data.DataSet
    
    Private tableAdtNotes As AdtNotesDataTable
    
    Private tableADTRDET As ADTRDETDataTable
    
    Private tableASSESSEE As ASSESSEEDataTable
    
    Private tableDISPATCH As DISPATCHDataTable
    
    Private tableLETTERS As LETTERSDataTable
    
    Private tableMYBOOK As MYBOOKDataTable
    
    Private tableRMNDER As RMNDERDataTable
    
    Private tableHELPLIST As HELPLISTDataTable
    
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
            If (Not (ds.Tables("AdtNotes")) Is Nothing) Then
                MyBase.Tables.Add(New AdtNotesDataTable(ds.Tables("AdtNotes")))
            End If
            If (Not (ds.Tables("ADTRDET")) Is Nothing) Then
                MyBase.Tables.Add(New ADTRDETDataTable(ds.Tables("ADTRDET")))
            End If
            If (Not (ds.Tables("ASSESSEE")) Is Nothing) Then
                MyBase.Tables.Add(New ASSESSEEDataTable(ds.Tables("ASSESSEE")))
            End If
            If (Not (ds.Tables("DISPATCH")) Is Nothing) Then
                MyBase.Tables.Add(New DISPATCHDataTable(ds.Tables("DISPATCH")))
            End If
            If (Not (ds.Tables("LETTERS")) Is Nothing) Then
                MyBase.Tables.Add(New LETTERSDataTable(ds.Tables("LETTERS")))
            End If
            If (Not (ds.Tables("MYBOOK")) Is Nothing) Then
                MyBase.Tables.Add(New MYBOOKDataTable(ds.Tables("MYBOOK")))
            End If
            If (Not (ds.Tables("RMNDER")) Is Nothing) Then
                MyBase.Tables.Add(New RMNDERDataTable(ds.Tables("RMNDER")))
            End If
            If (Not (ds.Tables("HELPLIST")) Is Nothing) Then
                MyBase.Tables.Add(New HELPLISTDataTable(ds.Tables("HELPLIST")))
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
    Public ReadOnly Property AdtNotes() As AdtNotesDataTable
        Get
            Return Me.tableAdtNotes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ADTRDET() As ADTRDETDataTable
        Get
            Return Me.tableADTRDET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ASSESSEE() As ASSESSEEDataTable
        Get
            Return Me.tableASSESSEE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DISPATCH() As DISPATCHDataTable
        Get
            Return Me.tableDISPATCH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LETTERS() As LETTERSDataTable
        Get
            Return Me.tableLETTERS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MYBOOK() As MYBOOKDataTable
        Get
            Return Me.tableMYBOOK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RMNDER() As RMNDERDataTable
        Get
            Return Me.tableRMNDER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HELPLIST() As HELPLISTDataTable
        Get
            Return Me.tableHELPLIST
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
        Dim cln As MastersDs = CType(MyBase.Clone,MastersDs)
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
            If (Not (ds.Tables("AdtNotes")) Is Nothing) Then
                MyBase.Tables.Add(New AdtNotesDataTable(ds.Tables("AdtNotes")))
            End If
            If (Not (ds.Tables("ADTRDET")) Is Nothing) Then
                MyBase.Tables.Add(New ADTRDETDataTable(ds.Tables("ADTRDET")))
            End If
            If (Not (ds.Tables("ASSESSEE")) Is Nothing) Then
                MyBase.Tables.Add(New ASSESSEEDataTable(ds.Tables("ASSESSEE")))
            End If
            If (Not (ds.Tables("DISPATCH")) Is Nothing) Then
                MyBase.Tables.Add(New DISPATCHDataTable(ds.Tables("DISPATCH")))
            End If
            If (Not (ds.Tables("LETTERS")) Is Nothing) Then
                MyBase.Tables.Add(New LETTERSDataTable(ds.Tables("LETTERS")))
            End If
            If (Not (ds.Tables("MYBOOK")) Is Nothing) Then
                MyBase.Tables.Add(New MYBOOKDataTable(ds.Tables("MYBOOK")))
            End If
            If (Not (ds.Tables("RMNDER")) Is Nothing) Then
                MyBase.Tables.Add(New RMNDERDataTable(ds.Tables("RMNDER")))
            End If
            If (Not (ds.Tables("HELPLIST")) Is Nothing) Then
                MyBase.Tables.Add(New HELPLISTDataTable(ds.Tables("HELPLIST")))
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
        Me.tableAdtNotes = CType(MyBase.Tables("AdtNotes"),AdtNotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdtNotes) Is Nothing) Then
                Me.tableAdtNotes.InitVars
            End If
        End If
        Me.tableADTRDET = CType(MyBase.Tables("ADTRDET"),ADTRDETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableADTRDET) Is Nothing) Then
                Me.tableADTRDET.InitVars
            End If
        End If
        Me.tableASSESSEE = CType(MyBase.Tables("ASSESSEE"),ASSESSEEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableASSESSEE) Is Nothing) Then
                Me.tableASSESSEE.InitVars
            End If
        End If
        Me.tableDISPATCH = CType(MyBase.Tables("DISPATCH"),DISPATCHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDISPATCH) Is Nothing) Then
                Me.tableDISPATCH.InitVars
            End If
        End If
        Me.tableLETTERS = CType(MyBase.Tables("LETTERS"),LETTERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLETTERS) Is Nothing) Then
                Me.tableLETTERS.InitVars
            End If
        End If
        Me.tableMYBOOK = CType(MyBase.Tables("MYBOOK"),MYBOOKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMYBOOK) Is Nothing) Then
                Me.tableMYBOOK.InitVars
            End If
        End If
        Me.tableRMNDER = CType(MyBase.Tables("RMNDER"),RMNDERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRMNDER) Is Nothing) Then
                Me.tableRMNDER.InitVars
            End If
        End If
        Me.tableHELPLIST = CType(MyBase.Tables("HELPLIST"),HELPLISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHELPLIST) Is Nothing) Then
                Me.tableHELPLIST.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "MastersDs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MastersDs.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAdtNotes = New AdtNotesDataTable()
        MyBase.Tables.Add(Me.tableAdtNotes)
        Me.tableADTRDET = New ADTRDETDataTable()
        MyBase.Tables.Add(Me.tableADTRDET)
        Me.tableASSESSEE = New ASSESSEEDataTable()
        MyBase.Tables.Add(Me.tableASSESSEE)
        Me.tableDISPATCH = New DISPATCHDataTable()
        MyBase.Tables.Add(Me.tableDISPATCH)
        Me.tableLETTERS = New LETTERSDataTable()
        MyBase.Tables.Add(Me.tableLETTERS)
        Me.tableMYBOOK = New MYBOOKDataTable()
        MyBase.Tables.Add(Me.tableMYBOOK)
        Me.tableRMNDER = New RMNDERDataTable()
        MyBase.Tables.Add(Me.tableRMNDER)
        Me.tableHELPLIST = New HELPLISTDataTable()
        MyBase.Tables.Add(Me.tableHELPLIST)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAdtNotes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeADTRDET() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeASSESSEE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDISPATCH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLETTERS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMYBOOK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRMNDER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeHELPLIST() As Boolean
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
        Dim ds As MastersDs = New MastersDs()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AdtNotesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTabId As Global.System.Data.DataColumn
        
        Private columnEntTy As Global.System.Data.DataColumn
        
        Private columnAssId As Global.System.Data.DataColumn
        
        Private columnFlName As Global.System.Data.DataColumn
        
        Private columnPolicyNo As Global.System.Data.DataColumn
        
        Private columnDesc1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AdtNotes"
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
        Public ReadOnly Property TabIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTabId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntTyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntTy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PolicyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolicyNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Desc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AdtNotesRow
            Get
                Return CType(Me.Rows(index),AdtNotesRow)
            End Get
        End Property
        
        Public Event AdtNotesRowChanging As AdtNotesRowChangeEventHandler
        
        Public Event AdtNotesRowChanged As AdtNotesRowChangeEventHandler
        
        Public Event AdtNotesRowDeleting As AdtNotesRowChangeEventHandler
        
        Public Event AdtNotesRowDeleted As AdtNotesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAdtNotesRow(ByVal row As AdtNotesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAdtNotesRow(ByVal TabId As Double, ByVal EntTy As Double, ByVal AssId As Double, ByVal FlName As String, ByVal PolicyNo As String, ByVal Desc1 As String) As AdtNotesRow
            Dim rowAdtNotesRow As AdtNotesRow = CType(Me.NewRow,AdtNotesRow)
            Dim columnValuesArray() As Object = New Object() {TabId, EntTy, AssId, FlName, PolicyNo, Desc1}
            rowAdtNotesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAdtNotesRow)
            Return rowAdtNotesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AdtNotesDataTable = CType(MyBase.Clone,AdtNotesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AdtNotesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTabId = MyBase.Columns("TabId")
            Me.columnEntTy = MyBase.Columns("EntTy")
            Me.columnAssId = MyBase.Columns("AssId")
            Me.columnFlName = MyBase.Columns("FlName")
            Me.columnPolicyNo = MyBase.Columns("PolicyNo")
            Me.columnDesc1 = MyBase.Columns("Desc1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTabId = New Global.System.Data.DataColumn("TabId", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabId)
            Me.columnEntTy = New Global.System.Data.DataColumn("EntTy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntTy)
            Me.columnAssId = New Global.System.Data.DataColumn("AssId", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssId)
            Me.columnFlName = New Global.System.Data.DataColumn("FlName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlName)
            Me.columnPolicyNo = New Global.System.Data.DataColumn("PolicyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolicyNo)
            Me.columnDesc1 = New Global.System.Data.DataColumn("Desc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc1)
            Me.columnFlName.MaxLength = 50
            Me.columnPolicyNo.MaxLength = 25
            Me.columnDesc1.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAdtNotesRow() As AdtNotesRow
            Return CType(Me.NewRow,AdtNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AdtNotesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AdtNotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AdtNotesRowChanged(Me, New AdtNotesRowChangeEvent(CType(e.Row,AdtNotesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AdtNotesRowChanging(Me, New AdtNotesRowChangeEvent(CType(e.Row,AdtNotesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AdtNotesRowDeleted(Me, New AdtNotesRowChangeEvent(CType(e.Row,AdtNotesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AdtNotesRowDeleting(Me, New AdtNotesRowChangeEvent(CType(e.Row,AdtNotesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAdtNotesRow(ByVal row As AdtNotesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
