' Declares the state of a designer-generated Windows Forms class: controls held in Friend
' WithEvents fields, public constants, and instance fields for flags, data access objects and
' strings. Friend fields can be reached by any code in the same assembly, and the WithEvents form
' lets a method in the class receive a control's events by naming it in a Handles clause. No field
' has an initializer, so each non-constant field holds its type default (Nothing, 0, False or the
' minimum Date) until code assigns it. Importing the String and Object types makes their shared
' members usable without qualification, and excel is an alias for the Office Interop Excel
' namespace.
Imports System.Data.Oledb
Imports System.String
Imports System.Windows.Forms
Imports System.Object
Imports EscapeSeq
Imports excel = Microsoft.Office.Interop.Excel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Assessessel

    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves its Handles-bound
    ''' handlers to the new instance, and assigning Nothing stops those handlers from firing.
    ''' </summary>
    Friend WithEvents Datetb2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Datetb1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its name, TextBox21 is typed MaskedTextBox, so only a MaskedTextBox can be assigned
    ''' to it; code written for it can rely only on members that TextBox and MaskedTextBox share
    ''' through TextBoxBase.
    ''' </summary>
    Friend WithEvents TextBox21 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Date1 and Date2 are DateTimePicker controls, unlike Datetb1 and Datetb2 above, which are
    ''' masked text boxes, so their values come back as Date rather than as text.
    ''' </summary>
    Friend WithEvents Date1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Date2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Vpanel As System.Windows.Forms.Panel
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' TextBox55 and TextBox45 are MaskedTextBox fields as well, whatever their names suggest.
    ''' </summary>
    Friend WithEvents TextBox55 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' A DataGridViewComboBoxColumn raises the grid's DataError event when a cell's value is not
    ''' among the column's items or data source values.
    ''' </summary>
    Friend WithEvents con As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colname As System.Windows.Forms.DataGridViewComboBoxColumn
    ''' <summary>
    ''' Within this class the unqualified name val resolves to this column field before the Val
    ''' conversion function, so a numeric conversion here must be written as Conversion.Val.
    ''' </summary>
    Friend WithEvents val As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilenoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TinnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RETTYPE1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TindateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CstnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobileDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents juris As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CstdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Cells in a check box column give Boolean values unless ThreeState is set, in which case they
    ''' give CheckState; a cell that was never set can hold Nothing or DBNull.
    ''' </summary>
    Friend WithEvents lumpsum As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button

    ''' <summary>
    ''' A Const is implicitly Shared, so these values can be read as Assessessel.ADDFLAG without a
    ''' form instance and cannot change at run time.
    ''' </summary>
    Public Const MODIFLAG = 0
    Public Const ADDFLAG = 1
    ''' <summary>
    ''' Despite its name, LF holds vbCrLf, a two-character carriage return plus line feed, so string
    ''' lengths and splits built on it count two characters per break.
    ''' </summary>
    Public Const LF As String = vbCrLf
    ''' <summary>
    ''' MAININFO and BUSINFO are 1 and 2, the same numbers as ADDFLAG and QUARTERLY, so an integer
    ''' alone cannot show which constant group a value was meant to match.
    ''' </summary>
    Public Const MAININFO As Integer = 1
    Public Const BUSINFO As Integer = 2
    ''' <summary>
    ''' In VB one As clause applies to every name in the list, so buttonflg and stflg are both
    ''' Integer, and the same holds for each multi-name line below.
    ''' </summary>
    Public buttonflg, stflg As Integer
    Private no, allow As Integer
    Public tin As String
    Public status As Integer
    Private gridrowno As Integer
    ''' <summary>
    ''' These data-access fields stay Nothing until code creates them, so any use before assignment
    ''' raises a NullReferenceException.
    ''' </summary>
    Private bi As BindingSource
    Private da4 As OleDbDataAdapter
    Private ds4 As DataSet
    Private bi4 As BindingSource
    Public flag As Integer
    Public flag1 As Integer
    Public d As Integer
    Public id As String
    Private focflag As Integer
    Private fileds As Integer
    Private ctrl As Control
    Public frm As Form
    ''' <summary>
    ''' MONTHLY is 1 and QUARTERLY is 2; a zero in an Integer field compared against them matches
    ''' neither.
    ''' </summary>
    Public Const MONTHLY = 1
    Public Const QUARTERLY = 2
    Public rettype As Integer
    Public pcname, dname, did, work As String
    ''' <summary>
    ''' Until assigned, dt and tm hold Date's default value, midnight on 1 January of year 1.
    ''' </summary>
    Public dt, tm As Date
    Private chngfrm As Integer

    ''' <summary>
    ''' The Boolean fields start as False on every new form instance.
    ''' </summary>
    Private saveflg As Boolean
    ''' <summary>
    ''' s starts as Nothing, so any method that receives it as an EventArgs argument gets Nothing
    ''' until it is assigned.
    ''' </summary>
    Private s As System.EventArgs
    Private GotIdForNewDeal As Boolean
    Private GotDealInfo As Boolean
    Private AskCopyQtn As Boolean
    ''' <summary>
    ''' HtBefQry starts at 0 until code assigns it.
    ''' </summary>
    Private HtBefQry As Integer


End Class
