Option Strict Off
Option Explicit On

Partial Class SetupDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class workdoneDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Shadows Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As SetupDs = New SetupDs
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
            attribute2.FixedValue = "workdoneDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class codesRow
        Inherits Global.System.Data.DataRow
        
        Private tablecodes As codesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecodes = CType(Me.Table,codesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecodes.codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'code' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecodes.DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [on1]() As String
            Get
                Try 
                    Return CType(Me(Me.tablecodes.on1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'on1' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.on1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [on2]() As String
            Get
                Try 
                    Return CType(Me(Me.tablecodes.on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'on2' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [on3]() As String
            Get
                Try 
                    Return CType(Me(Me.tablecodes.on3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'on3' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.on3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [on4]() As String
            Get
                Try 
                    Return CType(Me(Me.tablecodes.on4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'on4' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.on4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [off1]() As String
            Get
                Try 
                    Return CType(Me(Me.tablecodes.off1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'off1' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.off1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [off2]() As String
            Get
                Try 
                    Return CType(Me(Me.tablecodes.off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'off2' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [off3]() As String
            Get
                Try 
                    Return CType(Me(Me.tablecodes.off3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'off3' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.off3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [off4]() As String
            Get
                Try 
                    Return CType(Me(Me.tablecodes.off4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'off4' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.off4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodeNull() As Boolean
            Return Me.IsNull(Me.tablecodes.codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodeNull()
            Me(Me.tablecodes.codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescNull() As Boolean
            Return Me.IsNull(Me.tablecodes.DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescNull()
            Me(Me.tablecodes.DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ison1Null() As Boolean
            Return Me.IsNull(Me.tablecodes.on1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seton1Null()
            Me(Me.tablecodes.on1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ison2Null() As Boolean
            Return Me.IsNull(Me.tablecodes.on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seton2Null()
            Me(Me.tablecodes.on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ison3Null() As Boolean
            Return Me.IsNull(Me.tablecodes.on3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seton3Null()
            Me(Me.tablecodes.on3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ison4Null() As Boolean
            Return Me.IsNull(Me.tablecodes.on4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seton4Null()
            Me(Me.tablecodes.on4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoff1Null() As Boolean
            Return Me.IsNull(Me.tablecodes.off1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoff1Null()
            Me(Me.tablecodes.off1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoff2Null() As Boolean
            Return Me.IsNull(Me.tablecodes.off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoff2Null()
            Me(Me.tablecodes.off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoff3Null() As Boolean
            Return Me.IsNull(Me.tablecodes.off3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoff3Null()
            Me(Me.tablecodes.off3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoff4Null() As Boolean
            Return Me.IsNull(Me.tablecodes.off4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoff4Null()
            Me(Me.tablecodes.off4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DelAnlRow
        Inherits Global.System.Data.DataRow
        
        Private tableDelAnl As DelAnlDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDelAnl = CType(Me.Table,DelAnlDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecId() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.RecIdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecId' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.RecIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DealNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.DealNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DealNm' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.DealNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.TinNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TinNo' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CstNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.CstNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CstNo' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.CstNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssYr() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.AssYrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssYr' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.AssYrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.AssNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssNo' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.AssNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssDt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.AssDtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssDt' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.AssDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rem1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.Rem1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rem1' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.Rem1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rem2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.Rem2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rem2' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.Rem2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rem3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelAnl.Rem3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rem3' in table 'DelAnl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelAnl.Rem3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecIdNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.RecIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecIdNull()
            Me(Me.tableDelAnl.RecIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDealNmNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.DealNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDealNmNull()
            Me(Me.tableDelAnl.DealNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTinNoNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTinNoNull()
            Me(Me.tableDelAnl.TinNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCstNoNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.CstNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCstNoNull()
            Me(Me.tableDelAnl.CstNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssYrNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.AssYrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssYrNull()
            Me(Me.tableDelAnl.AssYrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssNoNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.AssNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssNoNull()
            Me(Me.tableDelAnl.AssNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssDtNull() As Boolean
            Return Me.IsNull(Me.tableDelAnl.AssDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssDtNull()
            Me(Me.tableDelAnl.AssDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRem1Null() As Boolean
            Return Me.IsNull(Me.tableDelAnl.Rem1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRem1Null()
            Me(Me.tableDelAnl.Rem1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRem2Null() As Boolean
            Return Me.IsNull(Me.tableDelAnl.Rem2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRem2Null()
            Me(Me.tableDelAnl.Rem2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRem3Null() As Boolean
            Return Me.IsNull(Me.tableDelAnl.Rem3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRem3Null()
            Me(Me.tableDelAnl.Rem3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FavouriteRow
        Inherits Global.System.Data.DataRow
        
        Private tableFavourite As FavouriteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFavourite = CType(Me.Table,FavouriteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Site() As String
            Get
                Try 
                    Return CType(Me(Me.tableFavourite.SiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Site' in table 'Favourite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFavourite.SiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property folder() As String
            Get
                Try 
                    Return CType(Me(Me.tableFavourite.folderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'folder' in table 'Favourite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFavourite.folderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntType() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFavourite.EntTypeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntType' in table 'Favourite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFavourite.EntTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableFavourite.PrmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prmt' in table 'Favourite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFavourite.PrmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TabId() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFavourite.TabIdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TabId' in table 'Favourite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFavourite.TabIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNull() As Boolean
            Return Me.IsNull(Me.tableFavourite.SiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNull()
            Me(Me.tableFavourite.SiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfolderNull() As Boolean
            Return Me.IsNull(Me.tableFavourite.folderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfolderNull()
            Me(Me.tableFavourite.folderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntTypeNull() As Boolean
            Return Me.IsNull(Me.tableFavourite.EntTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntTypeNull()
            Me(Me.tableFavourite.EntTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrmtNull() As Boolean
            Return Me.IsNull(Me.tableFavourite.PrmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrmtNull()
            Me(Me.tableFavourite.PrmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTabIdNull() As Boolean
            Return Me.IsNull(Me.tableFavourite.TabIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTabIdNull()
            Me(Me.tableFavourite.TabIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ImpOptRow
        Inherits Global.System.Data.DataRow
        
        Private tableImpOpt As ImpOptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImpOpt = CType(Me.Table,ImpOptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpOpt.IdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'ImpOpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpOpt.IdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
