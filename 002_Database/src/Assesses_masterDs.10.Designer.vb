Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CSTApplDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDNm = New Global.System.Data.DataColumn("DNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDNm)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnPAdd = New Global.System.Data.DataColumn("PAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAdd)
            Me.columnOAdd = New Global.System.Data.DataColumn("OAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOAdd)
            Me.columnGod1 = New Global.System.Data.DataColumn("God1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGod1)
            Me.columnGod2 = New Global.System.Data.DataColumn("God2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGod2)
            Me.columnGod3 = New Global.System.Data.DataColumn("God3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGod3)
            Me.columnBrch1 = New Global.System.Data.DataColumn("Brch1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrch1)
            Me.columnBrch2 = New Global.System.Data.DataColumn("Brch2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrch2)
            Me.columnBrch3 = New Global.System.Data.DataColumn("Brch3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrch3)
            Me.columnBus1 = New Global.System.Data.DataColumn("Bus1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBus1)
            Me.columnBus2 = New Global.System.Data.DataColumn("Bus2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBus2)
            Me.columnBus3 = New Global.System.Data.DataColumn("Bus3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBus3)
            Me.columnBus4 = New Global.System.Data.DataColumn("Bus4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBus4)
            Me.columnBus5 = New Global.System.Data.DataColumn("Bus5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBus5)
            Me.columnReg1 = New Global.System.Data.DataColumn("Reg1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReg1)
            Me.columnLaw1 = New Global.System.Data.DataColumn("Law1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaw1)
            Me.columnReg2 = New Global.System.Data.DataColumn("Reg2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReg2)
            Me.columnLaw2 = New Global.System.Data.DataColumn("Law2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaw2)
            Me.columnMemberof = New Global.System.Data.DataColumn("Memberof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberof)
            Me.columnLang = New Global.System.Data.DataColumn("Lang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLang)
            Me.columnScript = New Global.System.Data.DataColumn("Script", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScript)
            Me.columnBusStart = New Global.System.Data.DataColumn("BusStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusStart)
            Me.columnFirstSale = New Global.System.Data.DataColumn("FirstSale", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstSale)
            Me.columnYrTy = New Global.System.Data.DataColumn("YrTy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYrTy)
            Me.columnAcTy = New Global.System.Data.DataColumn("AcTy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTy)
            Me.columnAcFrom = New Global.System.Data.DataColumn("AcFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcFrom)
            Me.columnAcTo = New Global.System.Data.DataColumn("AcTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTo)
            Me.columnResale1 = New Global.System.Data.DataColumn("Resale1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResale1)
            Me.columnResale2 = New Global.System.Data.DataColumn("Resale2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResale2)
            Me.columnMfg1 = New Global.System.Data.DataColumn("Mfg1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMfg1)
            Me.columnMfg2 = New Global.System.Data.DataColumn("Mfg2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMfg2)
            Me.columnMine1 = New Global.System.Data.DataColumn("Mine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMine1)
            Me.columnMine2 = New Global.System.Data.DataColumn("Mine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMine2)
            Me.columnGenDist1 = New Global.System.Data.DataColumn("GenDist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenDist1)
            Me.columnGenDist2 = New Global.System.Data.DataColumn("GenDist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenDist2)
            Me.columnPckng1 = New Global.System.Data.DataColumn("Pckng1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPckng1)
            Me.columnPckng2 = New Global.System.Data.DataColumn("Pckng2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPckng2)
            Me.columnInForm1 = New Global.System.Data.DataColumn("InForm1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInForm1)
            Me.columnInForm2 = New Global.System.Data.DataColumn("InForm2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInForm2)
            Me.columnInForm3 = New Global.System.Data.DataColumn("InForm3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInForm3)
            Me.columnApplFullNm = New Global.System.Data.DataColumn("ApplFullNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplFullNm)
            Me.columnRelSt = New Global.System.Data.DataColumn("RelSt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelSt)
            Me.columnApplDt = New Global.System.Data.DataColumn("ApplDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplDt)
            Me.columnApplNm = New Global.System.Data.DataColumn("ApplNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplNm)
            Me.columnBname = New Global.System.Data.DataColumn("Bname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBname)
            Me.columnAdd = New Global.System.Data.DataColumn("Add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdd)
            Me.columnAppDes = New Global.System.Data.DataColumn("AppDes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppDes)
            Me.columnPlace = New Global.System.Data.DataColumn("Place", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlace)
            Me.columnFirm = New Global.System.Data.DataColumn("Firm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirm)
            Me.columnDtOrd = New Global.System.Data.DataColumn("DtOrd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtOrd)
            Me.columnOfficerNm = New Global.System.Data.DataColumn("OfficerNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficerNm)
            Me.columnOfficerDes = New Global.System.Data.DataColumn("OfficerDes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficerDes)
            Me.columnPrdfrom = New Global.System.Data.DataColumn("Prdfrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrdfrom)
            Me.columnPrdto = New Global.System.Data.DataColumn("Prdto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrdto)
            Me.columnCSTAmt = New Global.System.Data.DataColumn("CSTAmt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTAmt)
            Me.columnPnlSec1 = New Global.System.Data.DataColumn("PnlSec1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPnlSec1)
            Me.columnPnlAct1 = New Global.System.Data.DataColumn("PnlAct1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPnlAct1)
            Me.columnPnlAmt1 = New Global.System.Data.DataColumn("PnlAmt1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPnlAmt1)
            Me.columnPnlSec2 = New Global.System.Data.DataColumn("PnlSec2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPnlSec2)
            Me.columnPnlAct2 = New Global.System.Data.DataColumn("PnlAct2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPnlAct2)
            Me.columnPnlAmt2 = New Global.System.Data.DataColumn("PnlAmt2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPnlAmt2)
            Me.columnTot = New Global.System.Data.DataColumn("Tot", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTot)
            Me.columnApNm = New Global.System.Data.DataColumn("ApNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApNm)
            Me.columnApDes = New Global.System.Data.DataColumn("ApDes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApDes)
            Me.columnOwnNm = New Global.System.Data.DataColumn("OwnNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnNm)
            Me.columnOwnCertNo = New Global.System.Data.DataColumn("OwnCertNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnCertNo)
            Me.columnOwnDist = New Global.System.Data.DataColumn("OwnDist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnDist)
            Me.columnOwnPO = New Global.System.Data.DataColumn("OwnPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnPO)
            Me.columnOwnCity = New Global.System.Data.DataColumn("OwnCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnCity)
            Me.columnTreasury = New Global.System.Data.DataColumn("Treasury", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreasury)
            Me.columnChlNo = New Global.System.Data.DataColumn("ChlNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChlNo)
            Me.columnChlDt = New Global.System.Data.DataColumn("ChlDt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChlDt)
            Me.columnBusiDist = New Global.System.Data.DataColumn("BusiDist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusiDist)
            Me.columnBusiFrom = New Global.System.Data.DataColumn("BusiFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusiFrom)
            Me.columnBusiTo = New Global.System.Data.DataColumn("BusiTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusiTo)
            Me.columnTurnover = New Global.System.Data.DataColumn("Turnover", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurnover)
            Me.columnCstFrom = New Global.System.Data.DataColumn("CstFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCstFrom)
            Me.columnCstTo = New Global.System.Data.DataColumn("CstTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCstTo)
            Me.columnTotTx = New Global.System.Data.DataColumn("TotTx", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotTx)
            Me.columnPnlPay = New Global.System.Data.DataColumn("PnlPay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPnlPay)
            Me.columnExt1 = New Global.System.Data.DataColumn("Ext1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt1)
            Me.columnExt2 = New Global.System.Data.DataColumn("Ext2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt2)
            Me.columnExt3 = New Global.System.Data.DataColumn("Ext3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt3)
            Me.columnExt4 = New Global.System.Data.DataColumn("Ext4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt4)
            Me.columnDNm.MaxLength = 50
            Me.columnStatus.MaxLength = 25
            Me.columnPAdd.MaxLength = 150
            Me.columnOAdd.MaxLength = 150
            Me.columnGod1.MaxLength = 100
            Me.columnGod2.MaxLength = 100
            Me.columnGod3.MaxLength = 100
            Me.columnBrch1.MaxLength = 100
            Me.columnBrch2.MaxLength = 100
            Me.columnBrch3.MaxLength = 100
            Me.columnBus1.MaxLength = 40
            Me.columnBus2.MaxLength = 40
            Me.columnBus3.MaxLength = 40
            Me.columnBus4.MaxLength = 40
            Me.columnBus5.MaxLength = 40
            Me.columnReg1.MaxLength = 20
            Me.columnLaw1.MaxLength = 40
            Me.columnReg2.MaxLength = 20
            Me.columnLaw2.MaxLength = 40
            Me.columnMemberof.MaxLength = 50
            Me.columnLang.MaxLength = 25
            Me.columnScript.MaxLength = 25
            Me.columnYrTy.MaxLength = 20
            Me.columnAcTy.MaxLength = 20
            Me.columnResale1.MaxLength = 50
            Me.columnResale2.MaxLength = 50
            Me.columnMfg1.MaxLength = 50
            Me.columnMfg2.MaxLength = 50
            Me.columnMine1.MaxLength = 50
            Me.columnMine2.MaxLength = 50
            Me.columnGenDist1.MaxLength = 50
            Me.columnGenDist2.MaxLength = 50
            Me.columnPckng1.MaxLength = 50
            Me.columnPckng2.MaxLength = 50
            Me.columnInForm1.MaxLength = 50
            Me.columnInForm2.MaxLength = 50
            Me.columnInForm3.MaxLength = 50
            Me.columnApplFullNm.MaxLength = 50
            Me.columnRelSt.MaxLength = 30
            Me.columnApplNm.MaxLength = 50
            Me.columnBname.MaxLength = 25
            Me.columnAdd.MaxLength = 50
            Me.columnAppDes.MaxLength = 50
            Me.columnPlace.MaxLength = 50
            Me.columnFirm.MaxLength = 50
            Me.columnOfficerNm.MaxLength = 50
            Me.columnOfficerDes.MaxLength = 50
            Me.columnPnlSec1.MaxLength = 50
            Me.columnPnlAct1.MaxLength = 50
            Me.columnPnlSec2.MaxLength = 50
            Me.columnPnlAct2.MaxLength = 50
            Me.columnApNm.MaxLength = 50
            Me.columnApDes.MaxLength = 50
            Me.columnOwnNm.MaxLength = 50
            Me.columnOwnCertNo.MaxLength = 50
            Me.columnOwnDist.MaxLength = 50
            Me.columnOwnPO.MaxLength = 50
            Me.columnOwnCity.MaxLength = 50
            Me.columnTreasury.MaxLength = 50
            Me.columnChlNo.MaxLength = 50
            Me.columnChlDt.MaxLength = 50
            Me.columnBusiDist.MaxLength = 50
            Me.columnBusiFrom.MaxLength = 50
            Me.columnBusiTo.MaxLength = 50
            Me.columnCstFrom.MaxLength = 50
            Me.columnCstTo.MaxLength = 50
            Me.columnExt1.MaxLength = 50
            Me.columnExt2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCSTApplRow() As CSTApplRow
            Return CType(Me.NewRow,CSTApplRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CSTApplRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CSTApplRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CSTApplRowChanged(Me, New CSTApplRowChangeEvent(CType(e.Row,CSTApplRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CSTApplRowChanging(Me, New CSTApplRowChangeEvent(CType(e.Row,CSTApplRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CSTApplRowDeleted(Me, New CSTApplRowChangeEvent(CType(e.Row,CSTApplRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CSTApplRowDeleting(Me, New CSTApplRowChangeEvent(CType(e.Row,CSTApplRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCSTApplRow(ByVal row As CSTApplRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Assesses_masterDs = New Assesses_masterDs()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "CSTApplDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class customerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAssessesid As Global.System.Data.DataColumn
        
        Private columncustid As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnrcno As Global.System.Data.DataColumn
        
        Private columnadd As Global.System.Data.DataColumn
        
        Private columnphone As Global.System.Data.DataColumn
        
        Private columnmobile As Global.System.Data.DataColumn
        
        Private columnfax As Global.System.Data.DataColumn
        
        Private columncst As Global.System.Data.DataColumn
        
        Private columnstate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "customer"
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
        Public ReadOnly Property AssessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property custidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rcnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrcno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property phoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As customerRow
            Get
                Return CType(Me.Rows(index),customerRow)
            End Get
        End Property
        
        Public Event customerRowChanging As customerRowChangeEventHandler
        
        Public Event customerRowChanged As customerRowChangeEventHandler
        
        Public Event customerRowDeleting As customerRowChangeEventHandler
        
        Public Event customerRowDeleted As customerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcustomerRow(ByVal row As customerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcustomerRow(ByVal Assessesid As String, ByVal custid As String, ByVal name As String, ByVal rcno As String, ByVal add As String, ByVal phone As String, ByVal mobile As String, ByVal fax As String, ByVal cst As String, ByVal state As String) As customerRow
            Dim rowcustomerRow As customerRow = CType(Me.NewRow,customerRow)
            Dim columnValuesArray() As Object = New Object() {Assessesid, custid, name, rcno, add, phone, mobile, fax, cst, state}
            rowcustomerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcustomerRow)
            Return rowcustomerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As customerDataTable = CType(MyBase.Clone,customerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New customerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAssessesid = MyBase.Columns("Assessesid")
            Me.columncustid = MyBase.Columns("custid")
            Me.columnname = MyBase.Columns("name")
            Me.columnrcno = MyBase.Columns("rcno")
            Me.columnadd = MyBase.Columns("add")
            Me.columnphone = MyBase.Columns("phone")
            Me.columnmobile = MyBase.Columns("mobile")
            Me.columnfax = MyBase.Columns("fax")
            Me.columncst = MyBase.Columns("cst")
            Me.columnstate = MyBase.Columns("state")
        End Sub
        
    End Class
    
End Class
