Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PartnersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pfnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpfname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othersinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothersin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property othersoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnothersout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pannoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpanno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property caddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncadd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tpnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntpno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property paddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpadd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tpno1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntpno1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property authColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bywhomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbywhom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deswhomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeswhom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tinnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntinno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Room1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoom1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Road1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoad1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Area1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property State1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnState1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property City1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Dist1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDist1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Room2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoom2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Road2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoad2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Area2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property State2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnState2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property City2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Dist2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDist2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExtBusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtBus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FuncnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuncn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPin1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPin2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UpdtFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdtFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Extr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WitIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWitId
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PartnersRow
            Get
                Return CType(Me.Rows(index),PartnersRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPartnersRow(ByVal row As PartnersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPartnersRow(ByVal partnerid As Double, ByVal assessesid As String, ByVal pname As String, ByVal pfname As String, ByVal dob As String, ByVal desig As String, ByVal doj As String, ByVal status As String, ByVal othersin As String, ByVal othersout As String, ByVal panno As String, ByVal cadd As String, ByVal tpno As String, ByVal emailid As String, ByVal padd As String, ByVal tpno1 As String, ByVal auth As String, ByVal bywhom As String, ByVal deswhom As String, ByVal tinno As String, ByVal Share As Double, ByVal Room1 As String, ByVal Road1 As String, ByVal Area1 As String, ByVal State1 As String, ByVal City1 As String, ByVal Dist1 As String, ByVal Fax1 As String, ByVal Room2 As String, ByVal Road2 As String, ByVal Area2 As String, ByVal State2 As String, ByVal City2 As String, ByVal Dist2 As String, ByVal Fax2 As String, ByVal Email2 As String, ByVal Website As String, ByVal BusStatus As String, ByVal ExtBus As String, ByVal Funcn As String, ByVal Pin1 As String, ByVal Pin2 As String, ByVal UpdtFlg As Integer, ByVal Extr1 As String, ByVal Extr2 As String, ByVal Extr3 As String, ByVal WitId As Integer) As PartnersRow
            Dim rowPartnersRow As PartnersRow = CType(Me.NewRow,PartnersRow)
            Dim columnValuesArray() As Object = New Object() {partnerid, assessesid, pname, pfname, dob, desig, doj, status, othersin, othersout, panno, cadd, tpno, emailid, padd, tpno1, auth, bywhom, deswhom, tinno, Share, Room1, Road1, Area1, State1, City1, Dist1, Fax1, Room2, Road2, Area2, State2, City2, Dist2, Fax2, Email2, Website, BusStatus, ExtBus, Funcn, Pin1, Pin2, UpdtFlg, Extr1, Extr2, Extr3, WitId}
            rowPartnersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPartnersRow)
            Return rowPartnersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PartnersDataTable = CType(MyBase.Clone,PartnersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PartnersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpartnerid = MyBase.Columns("partnerid")
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnpname = MyBase.Columns("pname")
            Me.columnpfname = MyBase.Columns("pfname")
            Me.columndob = MyBase.Columns("dob")
            Me.columndesig = MyBase.Columns("desig")
            Me.columndoj = MyBase.Columns("doj")
            Me.columnstatus = MyBase.Columns("status")
            Me.columnothersin = MyBase.Columns("othersin")
            Me.columnothersout = MyBase.Columns("othersout")
            Me.columnpanno = MyBase.Columns("panno")
            Me.columncadd = MyBase.Columns("cadd")
            Me.columntpno = MyBase.Columns("tpno")
            Me.columnemailid = MyBase.Columns("emailid")
            Me.columnpadd = MyBase.Columns("padd")
            Me.columntpno1 = MyBase.Columns("tpno1")
            Me.columnauth = MyBase.Columns("auth")
            Me.columnbywhom = MyBase.Columns("bywhom")
            Me.columndeswhom = MyBase.Columns("deswhom")
            Me.columntinno = MyBase.Columns("tinno")
            Me.columnShare = MyBase.Columns("Share")
            Me.columnRoom1 = MyBase.Columns("Room1")
            Me.columnRoad1 = MyBase.Columns("Road1")
            Me.columnArea1 = MyBase.Columns("Area1")
            Me.columnState1 = MyBase.Columns("State1")
            Me.columnCity1 = MyBase.Columns("City1")
            Me.columnDist1 = MyBase.Columns("Dist1")
            Me.columnFax1 = MyBase.Columns("Fax1")
            Me.columnRoom2 = MyBase.Columns("Room2")
            Me.columnRoad2 = MyBase.Columns("Road2")
            Me.columnArea2 = MyBase.Columns("Area2")
            Me.columnState2 = MyBase.Columns("State2")
            Me.columnCity2 = MyBase.Columns("City2")
            Me.columnDist2 = MyBase.Columns("Dist2")
            Me.columnFax2 = MyBase.Columns("Fax2")
            Me.columnEmail2 = MyBase.Columns("Email2")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnBusStatus = MyBase.Columns("BusStatus")
            Me.columnExtBus = MyBase.Columns("ExtBus")
            Me.columnFuncn = MyBase.Columns("Funcn")
            Me.columnPin1 = MyBase.Columns("Pin1")
            Me.columnPin2 = MyBase.Columns("Pin2")
            Me.columnUpdtFlg = MyBase.Columns("UpdtFlg")
            Me.columnExtr1 = MyBase.Columns("Extr1")
            Me.columnExtr2 = MyBase.Columns("Extr2")
            Me.columnExtr3 = MyBase.Columns("Extr3")
            Me.columnWitId = MyBase.Columns("WitId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpartnerid = New Global.System.Data.DataColumn("partnerid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpartnerid)
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnpname = New Global.System.Data.DataColumn("pname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpname)
            Me.columnpfname = New Global.System.Data.DataColumn("pfname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpfname)
            Me.columndob = New Global.System.Data.DataColumn("dob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndob)
            Me.columndesig = New Global.System.Data.DataColumn("desig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesig)
            Me.columndoj = New Global.System.Data.DataColumn("doj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoj)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnothersin = New Global.System.Data.DataColumn("othersin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothersin)
            Me.columnothersout = New Global.System.Data.DataColumn("othersout", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnothersout)
            Me.columnpanno = New Global.System.Data.DataColumn("panno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpanno)
            Me.columncadd = New Global.System.Data.DataColumn("cadd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncadd)
            Me.columntpno = New Global.System.Data.DataColumn("tpno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpno)
            Me.columnemailid = New Global.System.Data.DataColumn("emailid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailid)
            Me.columnpadd = New Global.System.Data.DataColumn("padd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadd)
            Me.columntpno1 = New Global.System.Data.DataColumn("tpno1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpno1)
            Me.columnauth = New Global.System.Data.DataColumn("auth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauth)
            Me.columnbywhom = New Global.System.Data.DataColumn("bywhom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbywhom)
            Me.columndeswhom = New Global.System.Data.DataColumn("deswhom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeswhom)
            Me.columntinno = New Global.System.Data.DataColumn("tinno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntinno)
            Me.columnShare = New Global.System.Data.DataColumn("Share", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShare)
            Me.columnRoom1 = New Global.System.Data.DataColumn("Room1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoom1)
            Me.columnRoad1 = New Global.System.Data.DataColumn("Road1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoad1)
            Me.columnArea1 = New Global.System.Data.DataColumn("Area1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea1)
            Me.columnState1 = New Global.System.Data.DataColumn("State1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState1)
            Me.columnCity1 = New Global.System.Data.DataColumn("City1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity1)
            Me.columnDist1 = New Global.System.Data.DataColumn("Dist1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDist1)
            Me.columnFax1 = New Global.System.Data.DataColumn("Fax1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax1)
            Me.columnRoom2 = New Global.System.Data.DataColumn("Room2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoom2)
            Me.columnRoad2 = New Global.System.Data.DataColumn("Road2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoad2)
            Me.columnArea2 = New Global.System.Data.DataColumn("Area2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea2)
            Me.columnState2 = New Global.System.Data.DataColumn("State2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState2)
            Me.columnCity2 = New Global.System.Data.DataColumn("City2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity2)
            Me.columnDist2 = New Global.System.Data.DataColumn("Dist2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDist2)
            Me.columnFax2 = New Global.System.Data.DataColumn("Fax2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax2)
            Me.columnEmail2 = New Global.System.Data.DataColumn("Email2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail2)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnBusStatus = New Global.System.Data.DataColumn("BusStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusStatus)
            Me.columnExtBus = New Global.System.Data.DataColumn("ExtBus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtBus)
            Me.columnFuncn = New Global.System.Data.DataColumn("Funcn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuncn)
            Me.columnPin1 = New Global.System.Data.DataColumn("Pin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPin1)
            Me.columnPin2 = New Global.System.Data.DataColumn("Pin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPin2)
            Me.columnUpdtFlg = New Global.System.Data.DataColumn("UpdtFlg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdtFlg)
            Me.columnExtr1 = New Global.System.Data.DataColumn("Extr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtr1)
            Me.columnExtr2 = New Global.System.Data.DataColumn("Extr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtr2)
            Me.columnExtr3 = New Global.System.Data.DataColumn("Extr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtr3)
            Me.columnWitId = New Global.System.Data.DataColumn("WitId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWitId)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnpname.MaxLength = 536870910
            Me.columnpfname.MaxLength = 536870910
            Me.columndob.MaxLength = 536870910
            Me.columndesig.MaxLength = 536870910
            Me.columndoj.MaxLength = 536870910
            Me.columnstatus.MaxLength = 536870910
            Me.columnothersin.MaxLength = 536870910
            Me.columnothersout.MaxLength = 536870910
            Me.columnpanno.MaxLength = 536870910
            Me.columncadd.MaxLength = 536870910
            Me.columntpno.MaxLength = 536870910
            Me.columnemailid.MaxLength = 536870910
            Me.columnpadd.MaxLength = 536870910
            Me.columntpno1.MaxLength = 536870910
            Me.columnauth.MaxLength = 536870910
            Me.columnbywhom.MaxLength = 536870910
            Me.columndeswhom.MaxLength = 536870910
            Me.columntinno.MaxLength = 536870910
            Me.columnRoom1.MaxLength = 536870910
            Me.columnRoad1.MaxLength = 536870910
            Me.columnArea1.MaxLength = 536870910
            Me.columnState1.MaxLength = 536870910
            Me.columnCity1.MaxLength = 536870910
            Me.columnDist1.MaxLength = 536870910
            Me.columnFax1.MaxLength = 536870910
            Me.columnRoom2.MaxLength = 536870910
            Me.columnRoad2.MaxLength = 536870910
            Me.columnArea2.MaxLength = 536870910
            Me.columnState2.MaxLength = 536870910
            Me.columnCity2.MaxLength = 536870910
            Me.columnDist2.MaxLength = 536870910
            Me.columnFax2.MaxLength = 536870910
            Me.columnEmail2.MaxLength = 536870910
            Me.columnWebsite.MaxLength = 536870910
            Me.columnBusStatus.MaxLength = 536870910
            Me.columnExtBus.MaxLength = 536870910
            Me.columnFuncn.MaxLength = 536870910
            Me.columnPin1.MaxLength = 536870910
            Me.columnPin2.MaxLength = 536870910
            Me.columnExtr1.MaxLength = 536870910
            Me.columnExtr2.MaxLength = 50
            Me.columnExtr3.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPartnersRow() As PartnersRow
            Return CType(Me.NewRow,PartnersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PartnersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PartnersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PartnersRowChanged(Me, New PartnersRowChangeEvent(CType(e.Row,PartnersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PartnersRowChanging(Me, New PartnersRowChangeEvent(CType(e.Row,PartnersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PartnersRowDeleted(Me, New PartnersRowChangeEvent(CType(e.Row,PartnersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PartnersRowDeleting(Me, New PartnersRowChangeEvent(CType(e.Row,PartnersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePartnersRow(ByVal row As PartnersRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "PartnersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
