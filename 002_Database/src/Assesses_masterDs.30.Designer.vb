Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ret3BDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ret3BDataTable = CType(MyBase.Clone,ret3BDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ret3BDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAssessesid = MyBase.Columns("Assessesid")
            Me.columngrstosales = MyBase.Columns("grstosales")
            Me.columnlessa = MyBase.Columns("lessa")
            Me.columnlessb = MyBase.Columns("lessb")
            Me.columnlessc = MyBase.Columns("lessc")
            Me.columnlessd = MyBase.Columns("lessd")
            Me.columnlesse = MyBase.Columns("lesse")
            Me.columnlessf = MyBase.Columns("lessf")
            Me.columnlesstotal = MyBase.Columns("lesstotal")
            Me.columnbalance12 = MyBase.Columns("balance12")
            Me.columndeda = MyBase.Columns("deda")
            Me.columndedb = MyBase.Columns("dedb")
            Me.columndedc = MyBase.Columns("dedc")
            Me.columndedd = MyBase.Columns("dedd")
            Me.columndede = MyBase.Columns("dede")
            Me.columndedf = MyBase.Columns("dedf")
            Me.columndedtotal = MyBase.Columns("dedtotal")
            Me.columnbalance34 = MyBase.Columns("balance34")
            Me.columnded8A = MyBase.Columns("ded8A")
            Me.columnnettxinstate = MyBase.Columns("nettxinstate")
            Me.columntxrate11 = MyBase.Columns("txrate11")
            Me.columnsaleto11 = MyBase.Columns("saleto11")
            Me.columntx11 = MyBase.Columns("tx11")
            Me.columntxrate12 = MyBase.Columns("txrate12")
            Me.columnsaleto12 = MyBase.Columns("saleto12")
            Me.columntx12 = MyBase.Columns("tx12")
            Me.columntxrate13 = MyBase.Columns("txrate13")
            Me.columnsaleto13 = MyBase.Columns("saleto13")
            Me.columntx13 = MyBase.Columns("tx13")
            Me.columntxrate14 = MyBase.Columns("txrate14")
            Me.columnsaleto14 = MyBase.Columns("saleto14")
            Me.columntx14 = MyBase.Columns("tx14")
            Me.columntxrate15 = MyBase.Columns("txrate15")
            Me.columnsaleto15 = MyBase.Columns("saleto15")
            Me.columntx15 = MyBase.Columns("tx15")
            Me.columntxrate21 = MyBase.Columns("txrate21")
            Me.columnsaleto21 = MyBase.Columns("saleto21")
            Me.columntx21 = MyBase.Columns("tx21")
            Me.columntxrate22 = MyBase.Columns("txrate22")
            Me.columnsaleto22 = MyBase.Columns("saleto22")
            Me.columntx22 = MyBase.Columns("tx22")
            Me.columntxrate23 = MyBase.Columns("txrate23")
            Me.columnsaleto23 = MyBase.Columns("saleto23")
            Me.columntx23 = MyBase.Columns("tx23")
            Me.columntxrate24 = MyBase.Columns("txrate24")
            Me.columnsaleto24 = MyBase.Columns("saleto24")
            Me.columntx24 = MyBase.Columns("tx24")
            Me.columntxrate25 = MyBase.Columns("txrate25")
            Me.columnsaleto25 = MyBase.Columns("saleto25")
            Me.columntx25 = MyBase.Columns("tx25")
            Me.columnvalgood6A = MyBase.Columns("valgood6A")
            Me.columnformC = MyBase.Columns("formC")
            Me.columnvalC = MyBase.Columns("valC")
            Me.columnformEI = MyBase.Columns("formEI")
            Me.columnvalEI = MyBase.Columns("valEI")
            Me.columnformEII = MyBase.Columns("formEII")
            Me.columnvalEII = MyBase.Columns("valEII")
            Me.columnformF = MyBase.Columns("formF")
            Me.columnvalF = MyBase.Columns("valF")
            Me.columnformH = MyBase.Columns("formH")
            Me.columnvalH = MyBase.Columns("valH")
            Me.columnformI = MyBase.Columns("formI")
            Me.columnvalI = MyBase.Columns("valI")
            Me.columncstamt = MyBase.Columns("cstamt")
            Me.columninterest = MyBase.Columns("interest")
            Me.columnpenalty = MyBase.Columns("penalty")
            Me.columntotal = MyBase.Columns("total")
            Me.columnlessamt = MyBase.Columns("lessamt")
            Me.columntottxpay = MyBase.Columns("tottxpay")
            Me.columnnettxpay = MyBase.Columns("nettxpay")
            Me.columnnettxpaid = MyBase.Columns("nettxpaid")
            Me.columnnetoutstd = MyBase.Columns("netoutstd")
            Me.columnchalno = MyBase.Columns("chalno")
            Me.columnchalamt = MyBase.Columns("chalamt")
            Me.columnelgcertno = MyBase.Columns("elgcertno")
            Me.columnissuedate1 = MyBase.Columns("issuedate1")
            Me.columnexempcertno = MyBase.Columns("exempcertno")
            Me.columnissuedate2 = MyBase.Columns("issuedate2")
            Me.columnvdate1 = MyBase.Columns("vdate1")
            Me.columnvdate2 = MyBase.Columns("vdate2")
            Me.columntotalceiling = MyBase.Columns("totalceiling")
            Me.columnopnblnc = MyBase.Columns("opnblnc")
            Me.columntottxdef = MyBase.Columns("tottxdef")
            Me.columnclsblnc = MyBase.Columns("clsblnc")
            Me.column3Bid = MyBase.Columns("3Bid")
            Me.columnmonthid = MyBase.Columns("monthid")
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columntdate = MyBase.Columns("tdate")
            Me.columnchldt = MyBase.Columns("chldt")
            Me.columnSubDt = MyBase.Columns("SubDt")
            Me.columnBnkNm = MyBase.Columns("BnkNm")
            Me.columnSaleCncl = MyBase.Columns("SaleCncl")
            Me.columnAltInc = MyBase.Columns("AltInc")
            Me.columnAltDecr = MyBase.Columns("AltDecr")
            Me.columnGdsReturn = MyBase.Columns("GdsReturn")
            Me.columnTotInc = MyBase.Columns("TotInc")
            Me.columnTotDec = MyBase.Columns("TotDec")
            Me.columnNetSale = MyBase.Columns("NetSale")
            Me.columnSaleAdj = MyBase.Columns("SaleAdj")
            Me.columnLsSaleAdj = MyBase.Columns("LsSaleAdj")
            Me.columnLsRems = MyBase.Columns("LsRems")
            Me.columnTotLess = MyBase.Columns("TotLess")
            Me.columnCstDet = MyBase.Columns("CstDet")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAssessesid = New Global.System.Data.DataColumn("Assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssessesid)
            Me.columngrstosales = New Global.System.Data.DataColumn("grstosales", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrstosales)
            Me.columnlessa = New Global.System.Data.DataColumn("lessa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlessa)
            Me.columnlessb = New Global.System.Data.DataColumn("lessb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlessb)
            Me.columnlessc = New Global.System.Data.DataColumn("lessc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlessc)
            Me.columnlessd = New Global.System.Data.DataColumn("lessd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlessd)
            Me.columnlesse = New Global.System.Data.DataColumn("lesse", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlesse)
            Me.columnlessf = New Global.System.Data.DataColumn("lessf", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlessf)
            Me.columnlesstotal = New Global.System.Data.DataColumn("lesstotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlesstotal)
            Me.columnbalance12 = New Global.System.Data.DataColumn("balance12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbalance12)
            Me.columndeda = New Global.System.Data.DataColumn("deda", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeda)
            Me.columndedb = New Global.System.Data.DataColumn("dedb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndedb)
            Me.columndedc = New Global.System.Data.DataColumn("dedc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndedc)
            Me.columndedd = New Global.System.Data.DataColumn("dedd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndedd)
            Me.columndede = New Global.System.Data.DataColumn("dede", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndede)
            Me.columndedf = New Global.System.Data.DataColumn("dedf", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndedf)
            Me.columndedtotal = New Global.System.Data.DataColumn("dedtotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndedtotal)
            Me.columnbalance34 = New Global.System.Data.DataColumn("balance34", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbalance34)
            Me.columnded8A = New Global.System.Data.DataColumn("ded8A", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnded8A)
            Me.columnnettxinstate = New Global.System.Data.DataColumn("nettxinstate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnettxinstate)
            Me.columntxrate11 = New Global.System.Data.DataColumn("txrate11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate11)
            Me.columnsaleto11 = New Global.System.Data.DataColumn("saleto11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto11)
            Me.columntx11 = New Global.System.Data.DataColumn("tx11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx11)
            Me.columntxrate12 = New Global.System.Data.DataColumn("txrate12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate12)
            Me.columnsaleto12 = New Global.System.Data.DataColumn("saleto12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto12)
            Me.columntx12 = New Global.System.Data.DataColumn("tx12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx12)
            Me.columntxrate13 = New Global.System.Data.DataColumn("txrate13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate13)
            Me.columnsaleto13 = New Global.System.Data.DataColumn("saleto13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto13)
            Me.columntx13 = New Global.System.Data.DataColumn("tx13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx13)
            Me.columntxrate14 = New Global.System.Data.DataColumn("txrate14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate14)
            Me.columnsaleto14 = New Global.System.Data.DataColumn("saleto14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto14)
            Me.columntx14 = New Global.System.Data.DataColumn("tx14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx14)
            Me.columntxrate15 = New Global.System.Data.DataColumn("txrate15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate15)
            Me.columnsaleto15 = New Global.System.Data.DataColumn("saleto15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto15)
            Me.columntx15 = New Global.System.Data.DataColumn("tx15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx15)
            Me.columntxrate21 = New Global.System.Data.DataColumn("txrate21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate21)
            Me.columnsaleto21 = New Global.System.Data.DataColumn("saleto21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto21)
            Me.columntx21 = New Global.System.Data.DataColumn("tx21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx21)
            Me.columntxrate22 = New Global.System.Data.DataColumn("txrate22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate22)
            Me.columnsaleto22 = New Global.System.Data.DataColumn("saleto22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto22)
            Me.columntx22 = New Global.System.Data.DataColumn("tx22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx22)
            Me.columntxrate23 = New Global.System.Data.DataColumn("txrate23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate23)
            Me.columnsaleto23 = New Global.System.Data.DataColumn("saleto23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto23)
            Me.columntx23 = New Global.System.Data.DataColumn("tx23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx23)
            Me.columntxrate24 = New Global.System.Data.DataColumn("txrate24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate24)
            Me.columnsaleto24 = New Global.System.Data.DataColumn("saleto24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto24)
            Me.columntx24 = New Global.System.Data.DataColumn("tx24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx24)
            Me.columntxrate25 = New Global.System.Data.DataColumn("txrate25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxrate25)
            Me.columnsaleto25 = New Global.System.Data.DataColumn("saleto25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleto25)
            Me.columntx25 = New Global.System.Data.DataColumn("tx25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntx25)
            Me.columnvalgood6A = New Global.System.Data.DataColumn("valgood6A", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalgood6A)
            Me.columnformC = New Global.System.Data.DataColumn("formC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformC)
            Me.columnvalC = New Global.System.Data.DataColumn("valC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalC)
            Me.columnformEI = New Global.System.Data.DataColumn("formEI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformEI)
            Me.columnvalEI = New Global.System.Data.DataColumn("valEI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalEI)
            Me.columnformEII = New Global.System.Data.DataColumn("formEII", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformEII)
            Me.columnvalEII = New Global.System.Data.DataColumn("valEII", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalEII)
            Me.columnformF = New Global.System.Data.DataColumn("formF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformF)
            Me.columnvalF = New Global.System.Data.DataColumn("valF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalF)
            Me.columnformH = New Global.System.Data.DataColumn("formH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformH)
            Me.columnvalH = New Global.System.Data.DataColumn("valH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalH)
            Me.columnformI = New Global.System.Data.DataColumn("formI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnformI)
            Me.columnvalI = New Global.System.Data.DataColumn("valI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalI)
            Me.columncstamt = New Global.System.Data.DataColumn("cstamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncstamt)
            Me.columninterest = New Global.System.Data.DataColumn("interest", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest)
            Me.columnpenalty = New Global.System.Data.DataColumn("penalty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columnlessamt = New Global.System.Data.DataColumn("lessamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlessamt)
            Me.columntottxpay = New Global.System.Data.DataColumn("tottxpay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntottxpay)
            Me.columnnettxpay = New Global.System.Data.DataColumn("nettxpay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnettxpay)
            Me.columnnettxpaid = New Global.System.Data.DataColumn("nettxpaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnettxpaid)
            Me.columnnetoutstd = New Global.System.Data.DataColumn("netoutstd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnetoutstd)
            Me.columnchalno = New Global.System.Data.DataColumn("chalno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchalno)
            Me.columnchalamt = New Global.System.Data.DataColumn("chalamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchalamt)
            Me.columnelgcertno = New Global.System.Data.DataColumn("elgcertno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelgcertno)
            Me.columnissuedate1 = New Global.System.Data.DataColumn("issuedate1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnissuedate1)
            Me.columnexempcertno = New Global.System.Data.DataColumn("exempcertno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexempcertno)
            Me.columnissuedate2 = New Global.System.Data.DataColumn("issuedate2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnissuedate2)
            Me.columnvdate1 = New Global.System.Data.DataColumn("vdate1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdate1)
            Me.columnvdate2 = New Global.System.Data.DataColumn("vdate2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdate2)
            Me.columntotalceiling = New Global.System.Data.DataColumn("totalceiling", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalceiling)
            Me.columnopnblnc = New Global.System.Data.DataColumn("opnblnc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopnblnc)
            Me.columntottxdef = New Global.System.Data.DataColumn("tottxdef", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntottxdef)
            Me.columnclsblnc = New Global.System.Data.DataColumn("clsblnc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclsblnc)
            Me.column3Bid = New Global.System.Data.DataColumn("3Bid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column3Bid.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_3Bid")
            Me.column3Bid.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_3BidColumn")
            Me.column3Bid.ExtendedProperties.Add("Generator_UserColumnName", "3Bid")
            MyBase.Columns.Add(Me.column3Bid)
            Me.columnmonthid = New Global.System.Data.DataColumn("monthid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonthid)
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columntdate = New Global.System.Data.DataColumn("tdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdate)
            Me.columnchldt = New Global.System.Data.DataColumn("chldt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchldt)
            Me.columnSubDt = New Global.System.Data.DataColumn("SubDt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubDt)
            Me.columnBnkNm = New Global.System.Data.DataColumn("BnkNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBnkNm)
            Me.columnSaleCncl = New Global.System.Data.DataColumn("SaleCncl", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleCncl)
            Me.columnAltInc = New Global.System.Data.DataColumn("AltInc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltInc)
            Me.columnAltDecr = New Global.System.Data.DataColumn("AltDecr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltDecr)
            Me.columnGdsReturn = New Global.System.Data.DataColumn("GdsReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGdsReturn)
            Me.columnTotInc = New Global.System.Data.DataColumn("TotInc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotInc)
            Me.columnTotDec = New Global.System.Data.DataColumn("TotDec", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotDec)
            Me.columnNetSale = New Global.System.Data.DataColumn("NetSale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetSale)
            Me.columnSaleAdj = New Global.System.Data.DataColumn("SaleAdj", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleAdj)
            Me.columnLsSaleAdj = New Global.System.Data.DataColumn("LsSaleAdj", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLsSaleAdj)
            Me.columnLsRems = New Global.System.Data.DataColumn("LsRems", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLsRems)
            Me.columnTotLess = New Global.System.Data.DataColumn("TotLess", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotLess)
            Me.columnCstDet = New Global.System.Data.DataColumn("CstDet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCstDet)
            Me.columnAssessesid.MaxLength = 536870910
            Me.columnchalno.MaxLength = 536870910
            Me.columnelgcertno.MaxLength = 536870910
            Me.columnissuedate1.MaxLength = 536870910
            Me.columnexempcertno.MaxLength = 536870910
            Me.columnissuedate2.MaxLength = 536870910
            Me.columnvdate1.MaxLength = 536870910
            Me.columnvdate2.MaxLength = 536870910
            Me.column3Bid.MaxLength = 536870910
            Me.columnfdate.MaxLength = 536870910
            Me.columntdate.MaxLength = 536870910
            Me.columnchldt.MaxLength = 50
            Me.columnSubDt.MaxLength = 50
            Me.columnBnkNm.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newret3BRow() As ret3BRow
            Return CType(Me.NewRow,ret3BRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ret3BRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ret3BRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ret3BRowChanged(Me, New ret3BRowChangeEvent(CType(e.Row,ret3BRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ret3BRowChanging(Me, New ret3BRowChangeEvent(CType(e.Row,ret3BRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ret3BRowDeleted(Me, New ret3BRowChangeEvent(CType(e.Row,ret3BRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ret3BRowDeleting(Me, New ret3BRowChangeEvent(CType(e.Row,ret3BRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeret3BRow(ByVal row As ret3BRow)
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
            attribute2.FixedValue = "ret3BDataTable"
            type.Attributes.Add(attribute2)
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
    Partial Public Class sale213DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAssessesid As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
        
        Private columnsoldofday As Global.System.Data.DataColumn
        
        Private columnlost1 As Global.System.Data.DataColumn
        
        Private columnlost2 As Global.System.Data.DataColumn
        
        Private columnremainstk As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columnsaleid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sale213"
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
        Public ReadOnly Property dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property soldofdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsoldofday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lost1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlost1
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event sale213RowChanging As sale213RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event sale213RowChanged As sale213RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event sale213RowDeleting As sale213RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event sale213RowDeleted As sale213RowChangeEventHandler
        
    End Class
    
End Class
