Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ret3BDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAssessesid As Global.System.Data.DataColumn
        
        Private columngrstosales As Global.System.Data.DataColumn
        
        Private columnlessa As Global.System.Data.DataColumn
        
        Private columnlessb As Global.System.Data.DataColumn
        
        Private columnlessc As Global.System.Data.DataColumn
        
        Private columnlessd As Global.System.Data.DataColumn
        
        Private columnlesse As Global.System.Data.DataColumn
        
        Private columnlessf As Global.System.Data.DataColumn
        
        Private columnlesstotal As Global.System.Data.DataColumn
        
        Private columnbalance12 As Global.System.Data.DataColumn
        
        Private columndeda As Global.System.Data.DataColumn
        
        Private columndedb As Global.System.Data.DataColumn
        
        Private columndedc As Global.System.Data.DataColumn
        
        Private columndedd As Global.System.Data.DataColumn
        
        Private columndede As Global.System.Data.DataColumn
        
        Private columndedf As Global.System.Data.DataColumn
        
        Private columndedtotal As Global.System.Data.DataColumn
        
        Private columnbalance34 As Global.System.Data.DataColumn
        
        Private columnded8A As Global.System.Data.DataColumn
        
        Private columnnettxinstate As Global.System.Data.DataColumn
        
        Private columntxrate11 As Global.System.Data.DataColumn
        
        Private columnsaleto11 As Global.System.Data.DataColumn
        
        Private columntx11 As Global.System.Data.DataColumn
        
        Private columntxrate12 As Global.System.Data.DataColumn
        
        Private columnsaleto12 As Global.System.Data.DataColumn
        
        Private columntx12 As Global.System.Data.DataColumn
        
        Private columntxrate13 As Global.System.Data.DataColumn
        
        Private columnsaleto13 As Global.System.Data.DataColumn
        
        Private columntx13 As Global.System.Data.DataColumn
        
        Private columntxrate14 As Global.System.Data.DataColumn
        
        Private columnsaleto14 As Global.System.Data.DataColumn
        
        Private columntx14 As Global.System.Data.DataColumn
        
        Private columntxrate15 As Global.System.Data.DataColumn
        
        Private columnsaleto15 As Global.System.Data.DataColumn
        
        Private columntx15 As Global.System.Data.DataColumn
        
        Private columntxrate21 As Global.System.Data.DataColumn
        
        Private columnsaleto21 As Global.System.Data.DataColumn
        
        Private columntx21 As Global.System.Data.DataColumn
        
        Private columntxrate22 As Global.System.Data.DataColumn
        
        Private columnsaleto22 As Global.System.Data.DataColumn
        
        Private columntx22 As Global.System.Data.DataColumn
        
        Private columntxrate23 As Global.System.Data.DataColumn
        
        Private columnsaleto23 As Global.System.Data.DataColumn
        
        Private columntx23 As Global.System.Data.DataColumn
        
        Private columntxrate24 As Global.System.Data.DataColumn
        
        Private columnsaleto24 As Global.System.Data.DataColumn
        
        Private columntx24 As Global.System.Data.DataColumn
        
        Private columntxrate25 As Global.System.Data.DataColumn
        
        Private columnsaleto25 As Global.System.Data.DataColumn
        
        Private columntx25 As Global.System.Data.DataColumn
        
        Private columnvalgood6A As Global.System.Data.DataColumn
        
        Private columnformC As Global.System.Data.DataColumn
        
        Private columnvalC As Global.System.Data.DataColumn
        
        Private columnformEI As Global.System.Data.DataColumn
        
        Private columnvalEI As Global.System.Data.DataColumn
        
        Private columnformEII As Global.System.Data.DataColumn
        
        Private columnvalEII As Global.System.Data.DataColumn
        
        Private columnformF As Global.System.Data.DataColumn
        
        Private columnvalF As Global.System.Data.DataColumn
        
        Private columnformH As Global.System.Data.DataColumn
        
        Private columnvalH As Global.System.Data.DataColumn
        
        Private columnformI As Global.System.Data.DataColumn
        
        Private columnvalI As Global.System.Data.DataColumn
        
        Private columncstamt As Global.System.Data.DataColumn
        
        Private columninterest As Global.System.Data.DataColumn
        
        Private columnpenalty As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columnlessamt As Global.System.Data.DataColumn
        
        Private columntottxpay As Global.System.Data.DataColumn
        
        Private columnnettxpay As Global.System.Data.DataColumn
        
        Private columnnettxpaid As Global.System.Data.DataColumn
        
        Private columnnetoutstd As Global.System.Data.DataColumn
        
        Private columnchalno As Global.System.Data.DataColumn
        
        Private columnchalamt As Global.System.Data.DataColumn
        
        Private columnelgcertno As Global.System.Data.DataColumn
        
        Private columnissuedate1 As Global.System.Data.DataColumn
        
        Private columnexempcertno As Global.System.Data.DataColumn
        
        Private columnissuedate2 As Global.System.Data.DataColumn
        
        Private columnvdate1 As Global.System.Data.DataColumn
        
        Private columnvdate2 As Global.System.Data.DataColumn
        
        Private columntotalceiling As Global.System.Data.DataColumn
        
        Private columnopnblnc As Global.System.Data.DataColumn
        
        Private columntottxdef As Global.System.Data.DataColumn
        
        Private columnclsblnc As Global.System.Data.DataColumn
        
        Private column3Bid As Global.System.Data.DataColumn
        
        Private columnmonthid As Global.System.Data.DataColumn
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columntdate As Global.System.Data.DataColumn
        
        Private columnchldt As Global.System.Data.DataColumn
        
        Private columnSubDt As Global.System.Data.DataColumn
        
        Private columnBnkNm As Global.System.Data.DataColumn
        
        Private columnSaleCncl As Global.System.Data.DataColumn
        
        Private columnAltInc As Global.System.Data.DataColumn
        
        Private columnAltDecr As Global.System.Data.DataColumn
        
        Private columnGdsReturn As Global.System.Data.DataColumn
        
        Private columnTotInc As Global.System.Data.DataColumn
        
        Private columnTotDec As Global.System.Data.DataColumn
        
        Private columnNetSale As Global.System.Data.DataColumn
        
        Private columnSaleAdj As Global.System.Data.DataColumn
        
        Private columnLsSaleAdj As Global.System.Data.DataColumn
        
        Private columnLsRems As Global.System.Data.DataColumn
        
        Private columnTotLess As Global.System.Data.DataColumn
        
        Private columnCstDet As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ret3B"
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
        Public ReadOnly Property grstosalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrstosales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lessaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlessa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lessbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlessb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lesscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlessc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lessdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlessd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lesseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlesse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lessfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlessf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lesstotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlesstotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property balance12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbalance12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndedb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndedc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndedd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndedf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dedtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndedtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property balance34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbalance34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ded8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnded8A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettxinstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettxinstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txrate25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxrate25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saleto25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleto25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tx25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntx25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valgood6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalgood6A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formEIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformEII
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valEIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalEII
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property formIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnformI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cstamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncstamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property penaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpenalty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lessamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlessamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tottxpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntottxpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettxpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettxpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nettxpaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettxpaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property netoutstdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnetoutstd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chalnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchalno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chalamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchalamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property elgcertnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnelgcertno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property issuedate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnissuedate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exempcertnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexempcertno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property issuedate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnissuedate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vdate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvdate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vdate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvdate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalceilingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalceiling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property opnblncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopnblnc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tottxdefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntottxdef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clsblncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclsblnc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _3BidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column3Bid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property monthidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonthid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chldtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchldt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BnkNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBnkNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaleCnclColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleCncl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltInc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltDecrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltDecr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GdsReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGdsReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotInc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotDecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotDec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetSaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetSale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaleAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LsSaleAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLsSaleAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LsRemsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLsRems
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotLessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotLess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CstDetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCstDet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ret3BRow
            Get
                Return CType(Me.Rows(index),ret3BRow)
            End Get
        End Property
        
        Public Event ret3BRowChanging As ret3BRowChangeEventHandler
        
        Public Event ret3BRowChanged As ret3BRowChangeEventHandler
        
        Public Event ret3BRowDeleting As ret3BRowChangeEventHandler
        
        Public Event ret3BRowDeleted As ret3BRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addret3BRow(ByVal row As ret3BRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addret3BRow(ByVal Assessesid As String, ByVal grstosales As Double, ByVal lessa As Double, ByVal lessb As Double, ByVal lessc As Double, ByVal lessd As Double, ByVal lesse As Double, ByVal lessf As Double, ByVal lesstotal As Double, ByVal balance12 As Double, ByVal deda As Double, ByVal dedb As Double, ByVal dedc As Double, ByVal dedd As Double, ByVal dede As Double, ByVal dedf As Double, ByVal dedtotal As Double, ByVal balance34 As Double, ByVal ded8A As Double, ByVal nettxinstate As Double, ByVal txrate11 As Double, ByVal saleto11 As Double, ByVal tx11 As Double, ByVal txrate12 As Double, ByVal saleto12 As Double, ByVal tx12 As Double, ByVal txrate13 As Double, ByVal saleto13 As Double, ByVal tx13 As Double, ByVal txrate14 As Double, ByVal saleto14 As Double, ByVal tx14 As Double, ByVal txrate15 As Double, ByVal saleto15 As Double, ByVal tx15 As Double, ByVal txrate21 As Double, ByVal saleto21 As Double, ByVal tx21 As Double, ByVal txrate22 As Double, ByVal saleto22 As Double, ByVal tx22 As Double, ByVal txrate23 As Double, ByVal saleto23 As Double, ByVal tx23 As Double, ByVal txrate24 As Double, ByVal saleto24 As Double, ByVal tx24 As Double, ByVal txrate25 As Double, ByVal saleto25 As Double, ByVal tx25 As Double, ByVal valgood6A As Double, ByVal formC As Double, ByVal valC As Double, ByVal formEI As Double, ByVal valEI As Double, ByVal formEII As Double, ByVal valEII As Double, ByVal formF As Double, ByVal valF As Double, ByVal formH As Double, ByVal valH As Double, ByVal formI As Double, ByVal valI As Double, ByVal cstamt As Double, ByVal interest As Double, ByVal penalty As Double, ByVal total As Double, ByVal lessamt As Double, ByVal tottxpay As Double, ByVal nettxpay As Double, ByVal nettxpaid As Double, ByVal netoutstd As Double, ByVal chalno As String, ByVal chalamt As Double, ByVal elgcertno As String, ByVal issuedate1 As String, ByVal exempcertno As String, ByVal issuedate2 As String, ByVal vdate1 As String, ByVal vdate2 As String, ByVal totalceiling As Double, ByVal opnblnc As Double, ByVal tottxdef As Double, ByVal clsblnc As Double, ByVal _3Bid As String, ByVal monthid As Double, ByVal fdate As String, ByVal tdate As String, ByVal chldt As String, ByVal SubDt As String, ByVal BnkNm As String, ByVal SaleCncl As Double, ByVal AltInc As Double, ByVal AltDecr As Double, ByVal GdsReturn As Double, ByVal TotInc As Double, ByVal TotDec As Double, ByVal NetSale As Double, ByVal SaleAdj As Double, ByVal LsSaleAdj As Double, ByVal LsRems As Double, ByVal TotLess As Double, ByVal CstDet As Integer) As ret3BRow
            Dim rowret3BRow As ret3BRow = CType(Me.NewRow,ret3BRow)
            Dim columnValuesArray() As Object = New Object() {Assessesid, grstosales, lessa, lessb, lessc, lessd, lesse, lessf, lesstotal, balance12, deda, dedb, dedc, dedd, dede, dedf, dedtotal, balance34, ded8A, nettxinstate, txrate11, saleto11, tx11, txrate12, saleto12, tx12, txrate13, saleto13, tx13, txrate14, saleto14, tx14, txrate15, saleto15, tx15, txrate21, saleto21, tx21, txrate22, saleto22, tx22, txrate23, saleto23, tx23, txrate24, saleto24, tx24, txrate25, saleto25, tx25, valgood6A, formC, valC, formEI, valEI, formEII, valEII, formF, valF, formH, valH, formI, valI, cstamt, interest, penalty, total, lessamt, tottxpay, nettxpay, nettxpaid, netoutstd, chalno, chalamt, elgcertno, issuedate1, exempcertno, issuedate2, vdate1, vdate2, totalceiling, opnblnc, tottxdef, clsblnc, _3Bid, monthid, fdate, tdate, chldt, SubDt, BnkNm, SaleCncl, AltInc, AltDecr, GdsReturn, TotInc, TotDec, NetSale, SaleAdj, LsSaleAdj, LsRems, TotLess, CstDet}
            rowret3BRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowret3BRow)
            Return rowret3BRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
End Class
