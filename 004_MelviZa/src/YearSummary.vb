' Declares a Windows Forms window made of panels, buttons, labels, text boxes, date pickers, combo
' boxes and several DataGridView grids, together with typed datasets, binding sources and table
' adapters. It also keeps a set of OleDb commands, data adapters, datasets and binding sources as
' private fields. The constructor builds the controls through InitializeComponent, and Dispose
' releases the components container before handing control to the base form. The OleDb objects are
' created once with each form instance and live as long as it does, so every method that uses one
' shares its state.
Imports System.Data.OleDb
Imports System.ServiceProcess
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class YearSummary
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents grid1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Typed dataset pairs: Paymentds feeds PaiddetBindingSource through its paiddet table adapter,
    ''' and Assessesds feeds two binding sources through its Assesses table adapter. Because these
    ''' are WithEvents, any handler with a Handles clause on them attaches and detaches
    ''' automatically when the field is assigned.
    ''' </summary>
    Friend WithEvents Paymentds As MelviZa.Paymentds
    Friend WithEvents PaiddetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaiddetTableAdapter As MelviZa.PaymentdsTableAdapters.paiddetTableAdapter
    Friend WithEvents Assessesds As Global.MelviZa.Assessesds
    Friend WithEvents AssessesdsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AssessesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AssessesTableAdapter As MelviZa.AssessesdsTableAdapters.AssessesTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' fggrid1 gets its two columns as named fields, a check box column and a text column, so code
    ''' can reach them directly rather than looking them up by index or name.
    ''' </summary>
    Friend WithEvents fggrid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Grid2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents grid10 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Assessdate8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Submitedby12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Public fields can be read and written by any code holding a reference to this form, so their
    ''' values can change from outside between events.
    ''' </summary>
    Public RepMon As Integer
    Public exmon As Integer
    Public lk As String
    Public flag As Integer
    Public table As String
    Private org As Double
    Private saveflg As Integer
    ''' <summary>
    ''' VB array bounds are upper bounds, so grd1(12) and grd2(12) each hold 13 slots, indexed 0
    ''' through 12. A loop from 1 to 12 leaves slot 0 unused, while one from 0 to 12 covers every
    ''' slot.
    ''' </summary>
    Private grd1(12) As String
    Private grd2(12) As Date
    Private repid As Double
    ''' <summary>
    ''' A new Class1 is created for each form instance, so two open YearSummary forms never share
    ''' this object.
    ''' </summary>
    Public cl1 As New Class1()
    ''' <summary>
    ''' Field initializers run after the base Form constructor and before the constructor body.
    ''' Every OleDb command, adapter, dataset and binding source below therefore exists before
    ''' InitializeComponent runs and is reused for the form's whole life, not recreated per query.
    ''' </summary>
    Private cmd As New OleDbCommand
    Private cmd1 As New OleDbCommand
    Private cmd2 As New OleDbCommand
    Private DummyCmd As New OleDbCommand
    Private id As String
    Private CmdQry As New OleDbCommand
    Private da As New OleDbDataAdapter
    Private da1 As New OleDbDataAdapter
    Private da2 As New OleDbDataAdapter
    Private DummyAdapter As New OleDbDataAdapter
    Private DaQry As New OleDbDataAdapter
    Private ds As New DataSet
    Private ds1 As New DataSet
    Private ds2 As New DataSet
    Private DummyDataSet As New DataSet
    Private DsQry As New DataSet
    Private bi As New BindingSource
    Private bi1 As New BindingSource
    Private bi2 As New BindingSource
    Private DummyBinding As New BindingSource
    Private BiQry As New BindingSource
    Private DummyTable As New DataTable
    Private flg As Integer
    Private nomon As Integer
    Private id1 As String
    ''' <summary>
    ''' arr and indarr are declared without a size, so they stay Nothing until assigned or ReDim'd.
    ''' Reading Length or an element before that throws a NullReferenceException.
    ''' </summary>
    Private arr() As String
    Private indarr() As String
    Private ind As Integer
    Private butflag As Integer
    Private flaggrid As Integer

    ''' <summary>
    ''' InitializeComponent must run first, because until it returns every WithEvents control field
    ''' above is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True on an explicit Dispose call and False when the finalizer runs. Managed
        ' components are released only in the first case. The Nothing check covers a form whose
        ' components container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the form's own window resources
        ' are released on both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
