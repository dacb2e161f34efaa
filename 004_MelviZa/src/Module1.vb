Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Partial Module Module1

    Public Mon As Integer

    ''' <summary>
    ''' The leading backslash means the folder path this is appended to should not end in a
    ''' separator.
    ''' </summary>
    Public UpDtFileName As String = "\update21.txt"

Private PaidCn As New OleDbConnection
Private AssCn As New OleDbConnection

''' <summary>
''' These commands have no connection or command text until one is assigned.
''' </summary>
Private P1Cmd As New OleDbCommand
Private P2Cmd As New OleDbCommand
Private P5Cmd As New OleDbCommand
Private P6Cmd As New OleDbCommand
Private PaidCmd As New OleDbCommand

Private AssCmd As New OleDbCommand
Private Ret202Cmd As New OleDbCommand

Private P1Da As New OleDbDataAdapter
Private P2Da As New OleDbDataAdapter
Private P5Da As New OleDbDataAdapter
Private P6Da As New OleDbDataAdapter
Private PaidDa As New OleDbDataAdapter

Private AssDa As New OleDbDataAdapter
Private Ret202Da As New OleDbDataAdapter

''' <summary>
''' A repeated Fill into the same DataSet adds rows unless it is cleared first.
''' </summary>
Private P1Ds As New DataSet
Private P2Ds As New DataSet
Private P5Ds As New DataSet
Private P6Ds As New DataSet
Private PaidDs As New DataSet

Private AssDs As New DataSet
Private Ret202Ds As New DataSet

Private P1Bi As New BindingSource
Private P2Bi As New BindingSource
Private P5Bi As New BindingSource
Private P6Bi As New BindingSource
Private PaidBi As New BindingSource
Private AssBi As New BindingSource
Private Ret202Bi As New BindingSource

''' <summary>
''' Each array starts as Nothing. It must be sized to the field count noted beside it (30, 4, 2 or
''' 5) before any element is read.
''' </summary>
Private SetArr() As Array 'Current Year(Total30Fields)
Private SetPTover() As Array 'Purch Txn Overall(Total30Fields)
Private SetSTover() As Array 'Sales Txn Overall(Total30Fields)
Private SetCSTTover() As Array 'CST Tran Overall(Total30Fields)
Private SetCSTPay() As Array 'CST Pay Overall(Total30Fields)
Private SetPurch() As Array 'Purchase Tax(Total30Fields)
Private SetSales() As Array 'Sales Tax(Total30Fields)
Private SetTaxPay() As Array 'TaxPayable(Total30Fields)
Private SetTaxCredit() As Array 'TaxCreditb/Fwd(4Fields)
Private SetNetTax() As Array 'NetTaxPayable(2Fields)
Private SetTaxPaid() As Array 'TaxPaid(5Fields)


''' <summary>
''' These flags are module-level, so they start at 0 or False and keep their values across forms for
''' the whole run.
''' </summary>
Public DFlg As Integer '                 Default Database Flag = Pannel Form Database.
Public FlStFlg As Integer '              First Start Flag = Pannel Form First Start.
Public ChkFlg As Boolean '               Male Entry Check Flag = Class1 TaxReturn.
Public IncTax As Boolean '               Tax Inclusive Flag = Sales Level1 Form Tax Inclusive Flag.

End Module
