Option Strict Off
Option Explicit On

Imports System


Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CSTApplRow
        Inherits Global.System.Data.DataRow
        
        Private tableCSTAppl As CSTApplDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAddNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.PAddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAddNull()
            Me(Me.tableCSTAppl.PAddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOAddNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.OAddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOAddNull()
            Me(Me.tableCSTAppl.OAddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGod1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.God1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGod1Null()
            Me(Me.tableCSTAppl.God1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGod2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.God2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGod2Null()
            Me(Me.tableCSTAppl.God2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGod3Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.God3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGod3Null()
            Me(Me.tableCSTAppl.God3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrch1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Brch1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrch1Null()
            Me(Me.tableCSTAppl.Brch1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrch2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Brch2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrch2Null()
            Me(Me.tableCSTAppl.Brch2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrch3Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Brch3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrch3Null()
            Me(Me.tableCSTAppl.Brch3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBus1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Bus1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBus1Null()
            Me(Me.tableCSTAppl.Bus1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBus2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Bus2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBus2Null()
            Me(Me.tableCSTAppl.Bus2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBus3Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Bus3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBus3Null()
            Me(Me.tableCSTAppl.Bus3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBus4Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Bus4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBus4Null()
            Me(Me.tableCSTAppl.Bus4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBus5Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Bus5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBus5Null()
            Me(Me.tableCSTAppl.Bus5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReg1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Reg1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReg1Null()
            Me(Me.tableCSTAppl.Reg1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaw1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Law1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaw1Null()
            Me(Me.tableCSTAppl.Law1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReg2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Reg2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReg2Null()
            Me(Me.tableCSTAppl.Reg2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaw2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Law2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaw2Null()
            Me(Me.tableCSTAppl.Law2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemberofNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.MemberofColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemberofNull()
            Me(Me.tableCSTAppl.MemberofColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLangNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.LangColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLangNull()
            Me(Me.tableCSTAppl.LangColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScriptNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.ScriptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScriptNull()
            Me(Me.tableCSTAppl.ScriptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusStartNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.BusStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusStartNull()
            Me(Me.tableCSTAppl.BusStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstSaleNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.FirstSaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstSaleNull()
            Me(Me.tableCSTAppl.FirstSaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYrTyNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.YrTyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYrTyNull()
            Me(Me.tableCSTAppl.YrTyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcTyNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.AcTyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcTyNull()
            Me(Me.tableCSTAppl.AcTyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcFromNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.AcFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcFromNull()
            Me(Me.tableCSTAppl.AcFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcToNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.AcToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcToNull()
            Me(Me.tableCSTAppl.AcToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResale1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Resale1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResale1Null()
            Me(Me.tableCSTAppl.Resale1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResale2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Resale2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResale2Null()
            Me(Me.tableCSTAppl.Resale2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMfg1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Mfg1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMfg1Null()
            Me(Me.tableCSTAppl.Mfg1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMfg2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Mfg2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMfg2Null()
            Me(Me.tableCSTAppl.Mfg2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMine1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Mine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMine1Null()
            Me(Me.tableCSTAppl.Mine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMine2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Mine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMine2Null()
            Me(Me.tableCSTAppl.Mine2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenDist1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.GenDist1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenDist1Null()
            Me(Me.tableCSTAppl.GenDist1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenDist2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.GenDist2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenDist2Null()
            Me(Me.tableCSTAppl.GenDist2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPckng1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Pckng1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPckng1Null()
            Me(Me.tableCSTAppl.Pckng1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPckng2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.Pckng2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPckng2Null()
            Me(Me.tableCSTAppl.Pckng2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInForm1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.InForm1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInForm1Null()
            Me(Me.tableCSTAppl.InForm1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInForm2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.InForm2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInForm2Null()
            Me(Me.tableCSTAppl.InForm2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInForm3Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.InForm3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInForm3Null()
            Me(Me.tableCSTAppl.InForm3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApplFullNmNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.ApplFullNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApplFullNmNull()
            Me(Me.tableCSTAppl.ApplFullNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelStNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.RelStColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelStNull()
            Me(Me.tableCSTAppl.RelStColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApplDtNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.ApplDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApplDtNull()
            Me(Me.tableCSTAppl.ApplDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApplNmNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.ApplNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApplNmNull()
            Me(Me.tableCSTAppl.ApplNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBnameNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.BnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBnameNull()
            Me(Me.tableCSTAppl.BnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddNull()
            Me(Me.tableCSTAppl.AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppDesNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.AppDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppDesNull()
            Me(Me.tableCSTAppl.AppDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlaceNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.PlaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlaceNull()
            Me(Me.tableCSTAppl.PlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.FirmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmNull()
            Me(Me.tableCSTAppl.FirmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtOrdNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.DtOrdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtOrdNull()
            Me(Me.tableCSTAppl.DtOrdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOfficerNmNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.OfficerNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOfficerNmNull()
            Me(Me.tableCSTAppl.OfficerNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOfficerDesNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.OfficerDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOfficerDesNull()
            Me(Me.tableCSTAppl.OfficerDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrdfromNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.PrdfromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrdfromNull()
            Me(Me.tableCSTAppl.PrdfromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrdtoNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.PrdtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrdtoNull()
            Me(Me.tableCSTAppl.PrdtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSTAmtNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.CSTAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSTAmtNull()
            Me(Me.tableCSTAppl.CSTAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPnlSec1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.PnlSec1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPnlSec1Null()
            Me(Me.tableCSTAppl.PnlSec1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPnlAct1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.PnlAct1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPnlAct1Null()
            Me(Me.tableCSTAppl.PnlAct1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPnlAmt1Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.PnlAmt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPnlAmt1Null()
            Me(Me.tableCSTAppl.PnlAmt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPnlSec2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.PnlSec2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPnlSec2Null()
            Me(Me.tableCSTAppl.PnlSec2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPnlAct2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.PnlAct2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPnlAct2Null()
            Me(Me.tableCSTAppl.PnlAct2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPnlAmt2Null() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.PnlAmt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPnlAmt2Null()
            Me(Me.tableCSTAppl.PnlAmt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.TotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotNull()
            Me(Me.tableCSTAppl.TotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApNmNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.ApNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApNmNull()
            Me(Me.tableCSTAppl.ApNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApDesNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.ApDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApDesNull()
            Me(Me.tableCSTAppl.ApDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOwnNmNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.OwnNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOwnNmNull()
            Me(Me.tableCSTAppl.OwnNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOwnCertNoNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.OwnCertNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOwnCertNoNull()
            Me(Me.tableCSTAppl.OwnCertNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOwnDistNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.OwnDistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOwnDistNull()
            Me(Me.tableCSTAppl.OwnDistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOwnPONull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.OwnPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOwnPONull()
            Me(Me.tableCSTAppl.OwnPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOwnCityNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.OwnCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOwnCityNull()
            Me(Me.tableCSTAppl.OwnCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTreasuryNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.TreasuryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTreasuryNull()
            Me(Me.tableCSTAppl.TreasuryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChlNoNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.ChlNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChlNoNull()
            Me(Me.tableCSTAppl.ChlNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChlDtNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.ChlDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChlDtNull()
            Me(Me.tableCSTAppl.ChlDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusiDistNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.BusiDistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusiDistNull()
            Me(Me.tableCSTAppl.BusiDistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusiFromNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.BusiFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusiFromNull()
            Me(Me.tableCSTAppl.BusiFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusiToNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.BusiToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusiToNull()
            Me(Me.tableCSTAppl.BusiToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTurnoverNull() As Boolean
            Return Me.IsNull(Me.tableCSTAppl.TurnoverColumn)
        End Function
        
    End Class
    
End Class
