' Declares the fields of the AssDet form. These are its buttons, labels, combo box, text box and
' check box, one DataGridView holding a check-box column and many text columns, and a typed
' Paymentds dataset paired with a BindingSource and a paiddetTableAdapter. Every field from
' Button1 to Label3 is declared WithEvents, so handlers in the partial class can attach to it
' through Handles clauses. After the designer fields come the form's working state: Public arrays
' and integers that other code can read or replace, and Dim-declared (private) string and counter
' fields. Importing frmResize brings its shared members into scope without qualification.
Imports Resizefrm.frmResize
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AssDet
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields rebind their Handles handlers whenever a new instance is assigned, so
    ''' replacing a control at run time keeps its event wiring; assigning Nothing detaches it.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' The grid's columns are the DataGridView*Column fields declared below, starting with the
    ''' check-box column Column1.
    ''' </summary>
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A typed DataSet instance. The binding source and table adapter declared next are of matching
    ''' generated types from the same Paymentds schema.
    ''' </summary>
    Friend WithEvents Paymentds As MelviZa.Paymentds
    Friend WithEvents PaiddetBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Typed table adapter from the PaymentdsTableAdapters namespace. Its type is generated for the
    ''' paiddet table of Paymentds, which is the table it is built to fill and update.
    ''' </summary>
    Friend WithEvents PaiddetTableAdapter As MelviZa.PaymentdsTableAdapters.paiddetTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents like the other inputs, so its selection events are available to Handles
    ''' clauses in the partial class.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' A check-box column holds a Boolean-style value per row. It is the only
    ''' DataGridViewCheckBoxColumn among the grid columns; every other column field is a text
    ''' column.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' RecId, dealer, tinno and totval use short hand-picked names, while the block that follows
    ''' uses the long ...DataGridViewTextBoxColumn naming pattern.
    ''' </summary>
    Friend WithEvents RecId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dealer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tinno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totval As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TinnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Five fields (Assessno, Assessdate, Submitedby, Duedate, Juridiction) repeat as numbered
    ''' groups 1 through 9, giving 45 columns. Adding a group means adding all five to keep the
    ''' pattern uniform.
    ''' </summary>
    Friend WithEvents Assessno1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Submitedby1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duedate1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Juridiction1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessno2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Submitedby2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duedate2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Juridiction2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessno3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Submitedby3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duedate3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Juridiction3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessno4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Submitedby4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duedate4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Juridiction4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessno5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Submitedby5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duedate5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Juridiction5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessno6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Submitedby6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duedate6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Juridiction6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessno7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Submitedby7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duedate7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Juridiction7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessno8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Submitedby8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duedate8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Juridiction8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessno9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Assessdate9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Submitedby9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duedate9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Juridiction9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The Ptover series runs from 2 to 12, eleven columns, while the CSTtover and CSTPay series
    ''' below each run from 1 to 12.
    ''' </summary>
    Friend WithEvents Ptover2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ptover3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ptover4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ptover5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ptover6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ptover7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ptover8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ptover9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ptover10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ptover11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ptover12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Twelve numbered CSTtover columns, one per index 1 to 12, parallel in numbering to the CSTPay
    ''' columns that follow.
    ''' </summary>
    Friend WithEvents CSTtover1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTtover2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTtover3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTtover4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTtover5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTtover6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTtover7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTtover8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTtover9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTtover10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTtover11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTtover12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPay1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPay2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPay3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPay4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPay5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPay6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPay7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPay8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPay9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPay10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPay11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPay12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' ColType and Lumpsum end the grid's column list and use short names like RecId and dealer.
    ''' </summary>
    Friend WithEvents ColType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lumpsum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this Private. It holds an instance of Class1 whose purpose comes
    ''' from that class's own code.
    ''' </summary>
    Dim Cls As Class1
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until code assigns an array or uses ReDim.
    ''' Indexing it before then raises a NullReferenceException.
    ''' </summary>
    Public ArSel() As String
    ''' <summary>
    ''' Also unsized and Nothing until assigned. Being Public, other forms or modules can fill or
    ''' read it directly.
    ''' </summary>
    Public ArSTover() As Double
    ''' <summary>
    ''' Public Integer fields start at 0 when the form instance is created.
    ''' </summary>
    Public RecPrnt As Integer
    ''' <summary>
    ''' A Public, form-wide Integer named i. Any method that uses it as a loop counter shares that
    ''' value with every other user of the field, so nested or re-entrant loops over it would
    ''' interfere.
    ''' </summary>
    Public i As Integer
    ''' <summary>
    ''' Private strings start as Nothing, not an empty string, until assigned.
    ''' </summary>
    Dim Sto As String
    Dim Pto As String
    ''' <summary>
    ''' Private counter, initialised to 0 with the form.
    ''' </summary>
    Dim MnCnt As Integer
    ''' <summary>
    ''' In VB.NET the trailing As String applies to every name in this Dim list, so comvar and var1
    ''' through var13 are all Private String fields starting as Nothing.
    ''' </summary>
    Dim comvar, var1, var2, var3, var4, var5, var6, var7, var8, var9, var10, var11, var12, var13 As String
    ''' <summary>
    ''' An array of System.Array references, so each element can hold a separate array of any
    ''' element type and length. Both the outer array and each element are Nothing until assigned.
    ''' </summary>
    Public ArAnn() As Array

End Class
