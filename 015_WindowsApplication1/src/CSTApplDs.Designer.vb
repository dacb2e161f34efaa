Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CSTApplDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CSTApplDs
    Inherits Global.System.Data.DataSet
    
    Private tableCSTAppl As CSTApplDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property CSTAppl() As CSTApplDataTable
        Get
            Return Me.tableCSTAppl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CSTApplDs = CType(MyBase.Clone,CSTApplDs)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tableCSTAppl = CType(MyBase.Tables("CSTAppl"),CSTApplDataTable)
        If (Not (Me.tableCSTAppl) Is Nothing) Then
            Me.tableCSTAppl.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CSTApplDs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CSTApplDs.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCSTAppl = New CSTApplDataTable()
        MyBase.Tables.Add(Me.tableCSTAppl)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class CSTApplDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDNm As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnPAdd As Global.System.Data.DataColumn
        
        Private columnOAdd As Global.System.Data.DataColumn
        
        Private columnGod1 As Global.System.Data.DataColumn
        
        Private columnGod2 As Global.System.Data.DataColumn
        
        Private columnGod3 As Global.System.Data.DataColumn
        
        Private columnBrch1 As Global.System.Data.DataColumn
        
        Private columnBrch2 As Global.System.Data.DataColumn
        
        Private columnBrch3 As Global.System.Data.DataColumn
        
        Private columnBus1 As Global.System.Data.DataColumn
        
        Private columnBus2 As Global.System.Data.DataColumn
        
        Private columnBus3 As Global.System.Data.DataColumn
        
        Private columnBus4 As Global.System.Data.DataColumn
        
        Private columnBus5 As Global.System.Data.DataColumn
        
        Private columnReg1 As Global.System.Data.DataColumn
        
        Private columnLaw1 As Global.System.Data.DataColumn
        
        Private columnReg2 As Global.System.Data.DataColumn
        
        Private columnLaw2 As Global.System.Data.DataColumn
        
        Private columnMemberof As Global.System.Data.DataColumn
        
        Private columnLang As Global.System.Data.DataColumn
        
        Private columnScript As Global.System.Data.DataColumn
        
        Private columnBusStart As Global.System.Data.DataColumn
        
        Private columnFirstSale As Global.System.Data.DataColumn
        
        Private columnYrTy As Global.System.Data.DataColumn
        
        Private columnAcTy As Global.System.Data.DataColumn
        
        Private columnAcFrom As Global.System.Data.DataColumn
        
        Private columnAcTo As Global.System.Data.DataColumn
        
        Private columnResale1 As Global.System.Data.DataColumn
        
        Private columnResale2 As Global.System.Data.DataColumn
        
        Private columnMfg1 As Global.System.Data.DataColumn
        
        Private columnMfg2 As Global.System.Data.DataColumn
        
        Private columnMine1 As Global.System.Data.DataColumn
        
        Private columnMine2 As Global.System.Data.DataColumn
        
        Private columnGenDist1 As Global.System.Data.DataColumn
        
        Private columnGenDist2 As Global.System.Data.DataColumn
        
        Private columnPckng1 As Global.System.Data.DataColumn
        
        Private columnPckng2 As Global.System.Data.DataColumn
        
        Private columnInForm1 As Global.System.Data.DataColumn
        
        Private columnInForm2 As Global.System.Data.DataColumn
        
        Private columnInForm3 As Global.System.Data.DataColumn
        
        Private columnApplFullNm As Global.System.Data.DataColumn
        
        Private columnRelSt As Global.System.Data.DataColumn
        
        Private columnApplDt As Global.System.Data.DataColumn
        
        Private columnApplNm As Global.System.Data.DataColumn
        
        Private columnBname As Global.System.Data.DataColumn
        
        Private columnAdd As Global.System.Data.DataColumn
        
        Private columnAppDes As Global.System.Data.DataColumn
        
        Private columnPlace As Global.System.Data.DataColumn
        
        Private columnFirm As Global.System.Data.DataColumn
        
        Private columnDtOrd As Global.System.Data.DataColumn
        
        Private columnOfficerNm As Global.System.Data.DataColumn
        
        Private columnOfficerDes As Global.System.Data.DataColumn
        
        Private columnPrdfrom As Global.System.Data.DataColumn
        
        Private columnPrdto As Global.System.Data.DataColumn
        
        Private columnCSTAmt As Global.System.Data.DataColumn
        
        Private columnPnlSec1 As Global.System.Data.DataColumn
        
        Private columnPnlAct1 As Global.System.Data.DataColumn
        
        Private columnPnlAmt1 As Global.System.Data.DataColumn
        
        Private columnPnlSec2 As Global.System.Data.DataColumn
        
        Private columnPnlAct2 As Global.System.Data.DataColumn
        
        Private columnPnlAmt2 As Global.System.Data.DataColumn
        
        Private columnTot As Global.System.Data.DataColumn
        
        Private columnApNm As Global.System.Data.DataColumn
        
        Private columnApDes As Global.System.Data.DataColumn
        
        Private columnOwnNm As Global.System.Data.DataColumn
        
        Private columnOwnCertNo As Global.System.Data.DataColumn
        
        Private columnOwnDist As Global.System.Data.DataColumn
        
        Private columnOwnPO As Global.System.Data.DataColumn
        
        Private columnOwnCity As Global.System.Data.DataColumn
        
        Private columnTreasury As Global.System.Data.DataColumn
        
        Private columnChlNo As Global.System.Data.DataColumn
        
        Private columnChlDt As Global.System.Data.DataColumn
        
        Private columnBusiDist As Global.System.Data.DataColumn
        
        Private columnBusiFrom As Global.System.Data.DataColumn
        
        Private columnBusiTo As Global.System.Data.DataColumn
        
        Private columnTurnover As Global.System.Data.DataColumn
        
        Private columnCstFrom As Global.System.Data.DataColumn
        
        Private columnCstTo As Global.System.Data.DataColumn
        
        Private columnTotTx As Global.System.Data.DataColumn
        
        Private columnPnlPay As Global.System.Data.DataColumn
        
        Private columnExt1 As Global.System.Data.DataColumn
        
        Private columnExt2 As Global.System.Data.DataColumn
        
        Private columnExt3 As Global.System.Data.DataColumn
        
        Private columnExt4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CSTAppl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CSTApplRow
            Get
                Return CType(Me.Rows(index),CSTApplRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CSTApplDataTable = CType(MyBase.Clone,CSTApplDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CSTApplDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDNm = MyBase.Columns("DNm")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnPAdd = MyBase.Columns("PAdd")
            Me.columnOAdd = MyBase.Columns("OAdd")
            Me.columnGod1 = MyBase.Columns("God1")
            Me.columnGod2 = MyBase.Columns("God2")
            Me.columnGod3 = MyBase.Columns("God3")
            Me.columnBrch1 = MyBase.Columns("Brch1")
            Me.columnBrch2 = MyBase.Columns("Brch2")
            Me.columnBrch3 = MyBase.Columns("Brch3")
            Me.columnBus1 = MyBase.Columns("Bus1")
            Me.columnBus2 = MyBase.Columns("Bus2")
            Me.columnBus3 = MyBase.Columns("Bus3")
            Me.columnBus4 = MyBase.Columns("Bus4")
            Me.columnBus5 = MyBase.Columns("Bus5")
            Me.columnReg1 = MyBase.Columns("Reg1")
            Me.columnLaw1 = MyBase.Columns("Law1")
            Me.columnReg2 = MyBase.Columns("Reg2")
            Me.columnLaw2 = MyBase.Columns("Law2")
            Me.columnMemberof = MyBase.Columns("Memberof")
            Me.columnLang = MyBase.Columns("Lang")
            Me.columnScript = MyBase.Columns("Script")
            Me.columnBusStart = MyBase.Columns("BusStart")
            Me.columnFirstSale = MyBase.Columns("FirstSale")
            Me.columnYrTy = MyBase.Columns("YrTy")
            Me.columnAcTy = MyBase.Columns("AcTy")
            Me.columnAcFrom = MyBase.Columns("AcFrom")
            Me.columnAcTo = MyBase.Columns("AcTo")
            Me.columnResale1 = MyBase.Columns("Resale1")
            Me.columnResale2 = MyBase.Columns("Resale2")
            Me.columnMfg1 = MyBase.Columns("Mfg1")
            Me.columnMfg2 = MyBase.Columns("Mfg2")
            Me.columnMine1 = MyBase.Columns("Mine1")
            Me.columnMine2 = MyBase.Columns("Mine2")
            Me.columnGenDist1 = MyBase.Columns("GenDist1")
            Me.columnGenDist2 = MyBase.Columns("GenDist2")
            Me.columnPckng1 = MyBase.Columns("Pckng1")
            Me.columnPckng2 = MyBase.Columns("Pckng2")
            Me.columnInForm1 = MyBase.Columns("InForm1")
            Me.columnInForm2 = MyBase.Columns("InForm2")
            Me.columnInForm3 = MyBase.Columns("InForm3")
            Me.columnApplFullNm = MyBase.Columns("ApplFullNm")
            Me.columnRelSt = MyBase.Columns("RelSt")
            Me.columnApplDt = MyBase.Columns("ApplDt")
            Me.columnApplNm = MyBase.Columns("ApplNm")
            Me.columnBname = MyBase.Columns("Bname")
            Me.columnAdd = MyBase.Columns("Add")
            Me.columnAppDes = MyBase.Columns("AppDes")
            Me.columnPlace = MyBase.Columns("Place")
            Me.columnFirm = MyBase.Columns("Firm")
            Me.columnDtOrd = MyBase.Columns("DtOrd")
            Me.columnOfficerNm = MyBase.Columns("OfficerNm")
            Me.columnOfficerDes = MyBase.Columns("OfficerDes")
            Me.columnPrdfrom = MyBase.Columns("Prdfrom")
            Me.columnPrdto = MyBase.Columns("Prdto")
            Me.columnCSTAmt = MyBase.Columns("CSTAmt")
            Me.columnPnlSec1 = MyBase.Columns("PnlSec1")
            Me.columnPnlAct1 = MyBase.Columns("PnlAct1")
            Me.columnPnlAmt1 = MyBase.Columns("PnlAmt1")
            Me.columnPnlSec2 = MyBase.Columns("PnlSec2")
            Me.columnPnlAct2 = MyBase.Columns("PnlAct2")
            Me.columnPnlAmt2 = MyBase.Columns("PnlAmt2")
            Me.columnTot = MyBase.Columns("Tot")
            Me.columnApNm = MyBase.Columns("ApNm")
            Me.columnApDes = MyBase.Columns("ApDes")
            Me.columnOwnNm = MyBase.Columns("OwnNm")
            Me.columnOwnCertNo = MyBase.Columns("OwnCertNo")
            Me.columnOwnDist = MyBase.Columns("OwnDist")
            Me.columnOwnPO = MyBase.Columns("OwnPO")
            Me.columnOwnCity = MyBase.Columns("OwnCity")
            Me.columnTreasury = MyBase.Columns("Treasury")
            Me.columnChlNo = MyBase.Columns("ChlNo")
            Me.columnChlDt = MyBase.Columns("ChlDt")
            Me.columnBusiDist = MyBase.Columns("BusiDist")
            Me.columnBusiFrom = MyBase.Columns("BusiFrom")
            Me.columnBusiTo = MyBase.Columns("BusiTo")
            Me.columnTurnover = MyBase.Columns("Turnover")
            Me.columnCstFrom = MyBase.Columns("CstFrom")
            Me.columnCstTo = MyBase.Columns("CstTo")
            Me.columnTotTx = MyBase.Columns("TotTx")
            Me.columnPnlPay = MyBase.Columns("PnlPay")
            Me.columnExt1 = MyBase.Columns("Ext1")
            Me.columnExt2 = MyBase.Columns("Ext2")
            Me.columnExt3 = MyBase.Columns("Ext3")
            Me.columnExt4 = MyBase.Columns("Ext4")
        End Sub
        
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CSTApplRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CSTApplRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CSTApplRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
