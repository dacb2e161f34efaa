' Holds two strongly typed DataTable classes nested in a DataSet: Assesses_masterDataTable with 49
' columns and AuditDataTable with 22. InitClass creates each column, adds it to the table and
' caches it in a field. InitVars later re-reads those fields from the Columns collection by name,
' which is what a cloned or deserialized table depends on, so the column names in the two methods
' must stay identical. Assesses_master rows come from NewRow, which NewRowFromBuilder turns into
' the typed row class, so the casts in its row factory and event relays hold. Row events run the
' base DataTable handlers first and then raise a typed event, and GetTypedTableSchema describes a
' table for XML serialization by pulling in the whole dataset schema.
Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Assesses_masterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Rebinds each cached column field to the column of the same name already in the Columns
        ''' collection, without creating anything. The AuditDataTable counterpart is called after
        ''' Clone and after deserialization, where the columns exist but the fields are still empty.
        ''' A name not found in the collection leaves its field Nothing, and the matching column
        ''' property then returns Nothing, so each string here must spell the name exactly as
        ''' InitClass gives it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Lookups are by column name, not by ordinal, so the order of these assignments does
            ' not have to follow the order in which InitClass adds the columns.
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnrbfno = MyBase.Columns("rbfno")
            Me.columnbuilding = MyBase.Columns("building")
            Me.columnrsl = MyBase.Columns("rsl")
            Me.columnalw = MyBase.Columns("alw")
            Me.columnpostoffice = MyBase.Columns("postoffice")
            Me.columntaluka = MyBase.Columns("taluka")
            Me.columncity = MyBase.Columns("city")
            Me.columndistrict = MyBase.Columns("district")
            Me.columnpincode = MyBase.Columns("pincode")
            Me.columntpno = MyBase.Columns("tpno")
            Me.columnfaxno = MyBase.Columns("faxno")
            Me.columnemailid = MyBase.Columns("emailid")
            Me.columnwebsite = MyBase.Columns("website")
            Me.columnbname = MyBase.Columns("bname")
            Me.columnpanno = MyBase.Columns("panno")
            Me.columniecode = MyBase.Columns("iecode")
            Me.columnceregno = MyBase.Columns("ceregno")
            Me.columneessvsno = MyBase.Columns("eessvsno")
            Me.columnenroll = MyBase.Columns("enroll")
            Me.columnregno = MyBase.Columns("regno")
            Me.columnstatus = MyBase.Columns("status")
            Me.columndetailprop = MyBase.Columns("detailprop")
            Me.columntinno = MyBase.Columns("tinno")
            Me.columnfileno = MyBase.Columns("fileno")
            Me.columntype = MyBase.Columns("type")
            Me.columncstno = MyBase.Columns("cstno")
            Me.columncstdate = MyBase.Columns("cstdate")
            Me.columnexemption = MyBase.Columns("exemption")
            Me.columndeferment = MyBase.Columns("deferment")
            Me.columnshd3 = MyBase.Columns("shd3")
            Me.columnjuris = MyBase.Columns("juris")
            Me.columnaddressj = MyBase.Columns("addressj")
            Me.columnstate = MyBase.Columns("state")
            Me.columntpno2 = MyBase.Columns("tpno2")
            Me.columnmobile = MyBase.Columns("mobile")
            Me.columntindate = MyBase.Columns("tindate")
            Me.columnlumpsum = MyBase.Columns("lumpsum")
            Me.columnPermNo = MyBase.Columns("PermNo")
            Me.columnServTxNo = MyBase.Columns("ServTxNo")
            Me.columnSSINo = MyBase.Columns("SSINo")
            Me.columnAuditorNm = MyBase.Columns("AuditorNm")
            Me.columnMembNo = MyBase.Columns("MembNo")
            Me.columnRetTyConv = MyBase.Columns("RetTyConv")
            Me.columnConvMon = MyBase.Columns("ConvMon")
            Me.columnGRPNM = MyBase.Columns("GRPNM")
            Me.columnMunicNo = MyBase.Columns("MunicNo")
            Me.columnAdtApl = MyBase.Columns("AdtApl")
            Me.columneFileApl = MyBase.Columns("eFileApl")
        End Sub
        
        ''' <summary>
        ''' Builds the schema. Each DataColumn is created with a name, a type, no expression and
        ''' MappingType.Element, so in XML output each value is written as a child element of the
        ''' row rather than as an attribute. The order of the Add calls fixes each column's ordinal,
        ''' which is the position ItemArray uses: assessesid is ordinal 0 and eFileApl is ordinal
        ''' 48. Reordering these calls shifts every positional array that fills or reads a row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnrbfno = New Global.System.Data.DataColumn("rbfno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbfno)
            Me.columnbuilding = New Global.System.Data.DataColumn("building", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbuilding)
            Me.columnrsl = New Global.System.Data.DataColumn("rsl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrsl)
            Me.columnalw = New Global.System.Data.DataColumn("alw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalw)
            Me.columnpostoffice = New Global.System.Data.DataColumn("postoffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpostoffice)
            Me.columntaluka = New Global.System.Data.DataColumn("taluka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaluka)
            Me.columncity = New Global.System.Data.DataColumn("city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity)
            Me.columndistrict = New Global.System.Data.DataColumn("district", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndistrict)
            Me.columnpincode = New Global.System.Data.DataColumn("pincode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpincode)
            Me.columntpno = New Global.System.Data.DataColumn("tpno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpno)
            Me.columnfaxno = New Global.System.Data.DataColumn("faxno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaxno)
            Me.columnemailid = New Global.System.Data.DataColumn("emailid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailid)
            Me.columnwebsite = New Global.System.Data.DataColumn("website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwebsite)
            Me.columnbname = New Global.System.Data.DataColumn("bname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbname)
            Me.columnpanno = New Global.System.Data.DataColumn("panno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpanno)
            Me.columniecode = New Global.System.Data.DataColumn("iecode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniecode)
            Me.columnceregno = New Global.System.Data.DataColumn("ceregno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnceregno)
            Me.columneessvsno = New Global.System.Data.DataColumn("eessvsno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneessvsno)
            Me.columnenroll = New Global.System.Data.DataColumn("enroll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenroll)
            Me.columnregno = New Global.System.Data.DataColumn("regno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregno)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columndetailprop = New Global.System.Data.DataColumn("detailprop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetailprop)
            Me.columntinno = New Global.System.Data.DataColumn("tinno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntinno)
            Me.columnfileno = New Global.System.Data.DataColumn("fileno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfileno)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columncstno = New Global.System.Data.DataColumn("cstno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncstno)
            ' cstdate, and tindate further down, are typed String, so the table stores whatever
            ' text is supplied and does no date parsing or validation of its own.
            Me.columncstdate = New Global.System.Data.DataColumn("cstdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncstdate)
            ' exemption, deferment, shd3 and lumpsum are the only Integer columns. Assigning text
            ' that cannot convert to an integer raises an exception at the moment the value is
            ' set, and a row that never receives a value holds DBNull, because no default value is
            ' given.
            Me.columnexemption = New Global.System.Data.DataColumn("exemption", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexemption)
            Me.columndeferment = New Global.System.Data.DataColumn("deferment", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeferment)
            Me.columnshd3 = New Global.System.Data.DataColumn("shd3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshd3)
            Me.columnjuris = New Global.System.Data.DataColumn("juris", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjuris)
            Me.columnaddressj = New Global.System.Data.DataColumn("addressj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddressj)
            Me.columnstate = New Global.System.Data.DataColumn("state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstate)
            Me.columntpno2 = New Global.System.Data.DataColumn("tpno2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpno2)
            Me.columnmobile = New Global.System.Data.DataColumn("mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobile)
            Me.columntindate = New Global.System.Data.DataColumn("tindate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntindate)
            Me.columnlumpsum = New Global.System.Data.DataColumn("lumpsum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlumpsum)
            Me.columnPermNo = New Global.System.Data.DataColumn("PermNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermNo)
            Me.columnServTxNo = New Global.System.Data.DataColumn("ServTxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServTxNo)
            Me.columnSSINo = New Global.System.Data.DataColumn("SSINo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSINo)
            Me.columnAuditorNm = New Global.System.Data.DataColumn("AuditorNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorNm)
            Me.columnMembNo = New Global.System.Data.DataColumn("MembNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembNo)
            Me.columnRetTyConv = New Global.System.Data.DataColumn("RetTyConv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetTyConv)
            Me.columnConvMon = New Global.System.Data.DataColumn("ConvMon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConvMon)
            Me.columnGRPNM = New Global.System.Data.DataColumn("GRPNM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRPNM)
            Me.columnMunicNo = New Global.System.Data.DataColumn("MunicNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicNo)
            Me.columnAdtApl = New Global.System.Data.DataColumn("AdtApl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdtApl)
            Me.columneFileApl = New Global.System.Data.DataColumn("eFileApl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneFileApl)
            ' MaxLength is set on the string columns only, and the four Integer columns are
            ' skipped. For a string column, DataColumn rejects an assigned value longer than this
            ' limit with an exception, so these limits are enforced in memory at assignment time.
            Me.columnassessesid.MaxLength = 536870910
            Me.columnrbfno.MaxLength = 536870910
            Me.columnbuilding.MaxLength = 536870910
            Me.columnrsl.MaxLength = 536870910
            Me.columnalw.MaxLength = 536870910
            Me.columnpostoffice.MaxLength = 536870910
            Me.columntaluka.MaxLength = 536870910
            Me.columncity.MaxLength = 536870910
            Me.columndistrict.MaxLength = 536870910
            Me.columnpincode.MaxLength = 536870910
            Me.columntpno.MaxLength = 536870910
            Me.columnfaxno.MaxLength = 536870910
            Me.columnemailid.MaxLength = 536870910
            Me.columnwebsite.MaxLength = 536870910
            Me.columnbname.MaxLength = 536870910
            Me.columnpanno.MaxLength = 536870910
            Me.columniecode.MaxLength = 536870910
            Me.columnceregno.MaxLength = 536870910
            Me.columneessvsno.MaxLength = 536870910
            Me.columnenroll.MaxLength = 536870910
            Me.columnregno.MaxLength = 536870910
            Me.columnstatus.MaxLength = 536870910
            Me.columndetailprop.MaxLength = 536870910
            Me.columntinno.MaxLength = 536870910
            Me.columnfileno.MaxLength = 536870910
            Me.columntype.MaxLength = 536870910
            Me.columncstno.MaxLength = 536870910
            Me.columncstdate.MaxLength = 536870910
            Me.columnjuris.MaxLength = 536870910
            Me.columnaddressj.MaxLength = 536870910
            Me.columnstate.MaxLength = 536870910
            Me.columntpno2.MaxLength = 536870910
            Me.columnmobile.MaxLength = 536870910
            Me.columntindate.MaxLength = 536870910
            ' The last eleven columns get much tighter limits: ten of them allow 50 characters and
            ' MunicNo allows 255. For example, setting a 60-character string into PermNo fails
            ' when it is assigned, while the same string in MunicNo is accepted.
            Me.columnPermNo.MaxLength = 50
            Me.columnServTxNo.MaxLength = 50
            Me.columnSSINo.MaxLength = 50
            Me.columnAuditorNm.MaxLength = 50
            Me.columnMembNo.MaxLength = 50
            Me.columnRetTyConv.MaxLength = 50
            Me.columnConvMon.MaxLength = 50
            Me.columnGRPNM.MaxLength = 50
            Me.columnMunicNo.MaxLength = 255
            Me.columnAdtApl.MaxLength = 50
            Me.columneFileApl.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a new row that is detached but built with this table's schema. It is not part of
        ''' Rows until it is passed to Rows.Add. The cast holds because NewRow obtains the row
        ''' through NewRowFromBuilder below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAssesses_masterRow() As Assesses_masterRow
            Return CType(Me.NewRow,Assesses_masterRow)
        End Function
        
        ''' <summary>
        ''' Called whenever the base DataTable creates a row object, NewRow included, so each row
        ''' this table holds is an Assesses_masterRow. The casts in NewAssesses_masterRow and in the
        ''' event relays depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Assesses_masterRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base DataTable, which consults it when it needs the row
        ''' type, for example when it creates arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Assesses_masterRow)
        End Function
        
        ''' <summary>
        ''' Base subscribers to RowChanged run first, then the typed event fires for the same row,
        ''' so a handler of the typed event sees the row after the base handlers have finished.
        ''' RaiseEvent with no subscribers does nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' e.Action is passed through unchanged, so a handler can tell an Add for a newly
            ' attached row from a Change for an edit of a row already in the table.
            RaiseEvent Assesses_masterRowChanged(Me, New Assesses_masterRowChangeEvent(CType(e.Row,Assesses_masterRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' RowChanging fires before the change is committed, so an exception thrown by a handler of
        ''' either the base event or the typed event stops the change. Base subscribers are notified
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Assesses_masterRowChanging(Me, New Assesses_masterRowChangeEvent(CType(e.Row,Assesses_masterRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' RowDeleted fires after the row is marked deleted. Reading its current values at that
        ''' point throws a DeletedRowInaccessibleException, so handlers have to read the original
        ''' version of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Assesses_masterRowDeleted(Me, New Assesses_masterRowChangeEvent(CType(e.Row,Assesses_masterRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' RowDeleting fires while the row's values are still readable, so this typed event is the
        ''' last point where a handler can read the current values of a row being deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Assesses_masterRowDeleting(Me, New Assesses_masterRowChangeEvent(CType(e.Row,Assesses_masterRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, instead of marking it Deleted
        ''' the way row.Delete does, so no deletion is left pending for a later update. RowDeleting
        ''' and RowDeleted still fire through the overrides above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAssesses_masterRow(ByVal row As Assesses_masterRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table to XML serializers. Each call
        ''' constructs a fresh Assesses_masterDs and adds its full schema to xs, so the caller's
        ''' schema set grows as a side effect. The returned type describes its content with
        ''' wildcards instead of listing the columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset is used so that the schema and namespace come from the dataset's
            ' defaults and not from whatever instance is being serialized.
            Dim ds As Assesses_masterDs = New Assesses_masterDs()
            xs.Add(ds.GetSchemaSerializable)
            ' First wildcard: zero or more elements from the XML Schema namespace (MinOccurs 0,
            ' with MaxOccurs set to Decimal.MaxValue, which means unbounded), which is where an
            ' inline schema goes. Lax processing validates such an element only when a declaration
            ' for it is available.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: an element from the diffgram namespace, with MinOccurs 1 and
            ' MaxOccurs left at its default of 1. Exactly one diffgram element must therefore
            ' follow the optional schema elements, and it carries the rows together with their
            ' change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes identify the payload. namespace is pinned to the fresh
            ' dataset's Namespace and tableTypeName to this class's name, so a document with other
            ' values for them fails validation against this type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Assesses_masterDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence becomes the type's content only after both wildcards are in it, so
            ' their order (schema elements first, then the diffgram) is the order the type
            ' requires.
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AuditDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Names the table "Audit" before creating any columns. BeginInit and EndInit bracket
        ''' InitClass so the table finishes its initialization once, after every column has been
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Audit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table, without creating columns or copying
        ''' rows. CaseSensitive, Locale and Namespace are set only when the source table overrides
        ''' its DataSet's value, so settings it inherits keep following whichever DataSet owns this
        ''' table. Locale is compared through its ToString name. The source must belong to a
        ''' DataSet, because table.DataSet is read without a check and Nothing there raises a
        ''' NullReferenceException.
        ''' </summary>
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
        
        ''' <summary>
        ''' Deserialization path: the base constructor restores columns and rows from info, and
        ''' InitVars then binds the column fields, which the serializer does not set. Without that
        ''' call each column property would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property hands back the field bound by InitClass or InitVars, which is the
        ''' same DataColumn object held in Columns. It can be used for sorting, expressions or
        ''' row(column) access without a lookup by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SrNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSrNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Amt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Amt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Amt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Amt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Txt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Txt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Txt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Dt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TxtNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxtNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeadFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeadFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Flg1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlg1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Flg2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlg2
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides this property from property grids and designers. The value is
        ''' Rows.Count, which includes rows marked Deleted until their changes are accepted, so it
        ''' can be larger than the number of live rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access from 0 to Count - 1 through Rows; an index outside that range throws
        ''' from the underlying collection. A row marked Deleted is still returned here, and reading
        ''' its current values throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AuditRow
            Get
                Return CType(Me.Rows(index),AuditRow)
            End Get
        End Property
        
        Public Event AuditRowChanging As AuditRowChangeEventHandler
        
        Public Event AuditRowChanged As AuditRowChangeEventHandler
        
        Public Event AuditRowDeleting As AuditRowChangeEventHandler
        
        Public Event AuditRowDeleted As AuditRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row the caller built and filled. Rows.Add rejects with an exception a row
        ''' that already belongs to a table, and a successful add fires RowChanging and RowChanged
        ''' with the Add action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAuditRow(ByVal row As AuditRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. The 22 values go into ItemArray by position,
        ''' so the parameter order must match the column ordinals: Id is ordinal 0, Amt1 is 4, Dt1
        ''' is 11 and Flg2 is 21. Values are converted to each column's type on assignment, and a
        ''' conversion failure throws before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAuditRow( _
                    ByVal Id As Integer,  _
                    ByVal RefNo As String,  _
                    ByVal SrNo As Integer,  _
                    ByVal Desc As String,  _
                    ByVal Amt1 As Double,  _
                    ByVal Amt2 As Double,  _
                    ByVal Amt3 As Double,  _
                    ByVal Amt4 As Double,  _
                    ByVal Txt1 As String,  _
                    ByVal Txt2 As String,  _
                    ByVal Txt3 As String,  _
                    ByVal Dt1 As Date,  _
                    ByVal Bon As String,  _
                    ByVal Con As String,  _
                    ByVal Enb As String,  _
                    ByVal Flg As String,  _
                    ByVal TxtNum As String,  _
                    ByVal HeadFlg As String,  _
                    ByVal RefA As String,  _
                    ByVal RefB As String,  _
                    ByVal Flg1 As String,  _
                    ByVal Flg2 As String) As AuditRow
            Dim rowAuditRow As AuditRow = CType(Me.NewRow,AuditRow)
            ' A Nothing element in ItemArray means no value was specified, so a Nothing string
            ' leaves that column's default in place. The numeric and Date parameters are value
            ' types and cannot carry Nothing this way: passing Nothing for Dt1 stores
            ' Date.MinValue, and passing it for Amt1 stores 0, never a null.
            Dim columnValuesArray() As Object = New Object() {Id, RefNo, SrNo, Desc, Amt1, Amt2, Amt3, Amt4, Txt1, Txt2, Txt3, Dt1, Bon, Con, Enb, Flg, TxtNum, HeadFlg, RefA, RefB, Flg1, Flg2}
            ' Entries are matched to columns by index only. If the table had fewer than 22
            ' columns, this assignment would throw because the array is longer than the column
            ' collection.
            rowAuditRow.ItemArray = columnValuesArray
            ' Adding fires RowChanging and RowChanged with the Add action. Returning the row gives
            ' the caller a reference to the attached row for further edits.
            Me.Rows.Add(rowAuditRow)
            Return rowAuditRow
        End Function
        
        ''' <summary>
        ''' For Each over the table walks Rows in index order and yields DataRow items, including
        ''' rows marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but no rows and builds the new object through
        ''' CreateInstance, which is why the cast to AuditDataTable succeeds. InitVars then binds
        ''' the clone's column fields to the clone's own columns, which the copy does not do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AuditDataTable = CType(MyBase.Clone,AuditDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base DataTable methods that need a new table of the same kind, Clone among them, call
        ''' this so the result is an AuditDataTable and not a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AuditDataTable
        End Function
        
        ''' <summary>
        ''' Same role as the Assesses_master InitVars. Fields are re-read by name, so "Id", "Desc",
        ''' "Flg1" and the rest must match the names the columns were created with, and a name that
        ''' is not found leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnSrNo = MyBase.Columns("SrNo")
            Me.columnDesc = MyBase.Columns("Desc")
            Me.columnAmt1 = MyBase.Columns("Amt1")
            Me.columnAmt2 = MyBase.Columns("Amt2")
            Me.columnAmt3 = MyBase.Columns("Amt3")
            Me.columnAmt4 = MyBase.Columns("Amt4")
            Me.columnTxt1 = MyBase.Columns("Txt1")
            Me.columnTxt2 = MyBase.Columns("Txt2")
            Me.columnTxt3 = MyBase.Columns("Txt3")
            Me.columnDt1 = MyBase.Columns("Dt1")
            Me.columnBon = MyBase.Columns("Bon")
            Me.columnCon = MyBase.Columns("Con")
            Me.columnEnb = MyBase.Columns("Enb")
            Me.columnFlg = MyBase.Columns("Flg")
            Me.columnTxtNum = MyBase.Columns("TxtNum")
            Me.columnHeadFlg = MyBase.Columns("HeadFlg")
            Me.columnRefA = MyBase.Columns("RefA")
            Me.columnRefB = MyBase.Columns("RefB")
            Me.columnFlg1 = MyBase.Columns("Flg1")
            Me.columnFlg2 = MyBase.Columns("Flg2")
        End Sub
        
    End Class
    
End Class
