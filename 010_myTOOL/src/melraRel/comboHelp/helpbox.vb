' A ComboBox that fills its item list from one column of a database table over OLE DB, and swaps
' colour pairs as it gains or loses focus. Callers set conStr, TableName and HelpFieldName before
' calling fillCombo. Each call opens a new connection and adds rows after whatever Items already
' holds. The focus handlers read the Active and InActive colour properties, and pressing Escape
' hides the control.
Option Strict Off
Option Explicit On 

Imports System.Data.OleDb

Namespace melraRel.comboHelp


    Public Class helpbox : Inherits ComboBox

        Public mycombo As New ComboBox()

        ''' <summary>
        ''' fillCombo replaces the connection, command and reader on each call; constr1 is only set
        ''' through conStr.
        ''' </summary>
        Dim constr1 As String = "", cmdstr1 As String = "", dr As OleDbDataReader,
              cmd As New OleDbCommand, con As New OleDbConnection
        Private pAfontcolorval As Color = Color.Red
        Private pABackcolorval As Color = Color.Yellow
        Private pIAfontcolorval As Color = Color.Black
        Private pIABackcolorval As Color = Color.White
        Private pInActiveFont As Font = New Font("Verdana", 9, FontStyle.Regular, GraphicsUnit.Point)
        Private pActiveFont As Font = New Font("Verdana", 9, FontStyle.Bold, GraphicsUnit.Point)
        Private FieldName As String = ""


        Private ptablename As String = ""

        Public Property TableName() As String
            Get
                Return ptablename
            End Get
            Set(value As String)
                ptablename = value
            End Set
        End Property
        Public Property HelpFieldName() As String
            Get
                Return FieldName
            End Get
            Set(value As String)
                FieldName = value
            End Set
        End Property


        Private pHelpKeyField As String = ""
        Public Property HelpKeyField() As String
            Get
                Return pHelpKeyField
            End Get
            Set(value As String)
                pHelpKeyField = value
            End Set
        End Property

        Private myHelpID As String = ""

        Public Property ActiveForeColor() As Color
            Get
                Return pAfontcolorval
            End Get
            Set(value As Color)
                pAfontcolorval = value
                ' The colour is applied at once, whatever the focus state; GotFocus then reapplies
                ' the active pair.
                ForeColor = pAfontcolorval
            End Set
        End Property
        Public Property InActiveForeColor() As Color
            Get
                Return pIAfontcolorval
            End Get
            Set(value As Color)
                pIAfontcolorval = value
                ' This also applies at once and overrides the current foreground colour until the
                ' next focus change.
                ForeColor = pIAfontcolorval
            End Set
        End Property
        Public Property ActiveBackColor() As Color
            Get
                Return pABackcolorval
            End Get
            Set(value As Color)
                pABackcolorval = value
                BackColor = pABackcolorval
            End Set
        End Property
        Public Property InActiveBackColor() As Color
            Get
                Return pIABackcolorval
            End Get
            Set(value As Color)
                pIABackcolorval = value
                BackColor = pIABackcolorval
            End Set
        End Property
        Public Property InActiveFont() As Font
            Get
                Return pInActiveFont
            End Get
            Set(value As Font)
                pInActiveFont = value
            End Set
        End Property
        Public Property ActiveFont() As Font
            Get
                Return pActiveFont
            End Get
            Set(value As Font)
                pActiveFont = value
            End Set
        End Property
        Public Property conStr() As String
            Get
                Return constr1
            End Get
            Set(value As String)
                constr1 = value
            End Set
        End Property
        Public Sub fillCombo()
            con = New OleDbConnection(constr1)
            con.Open()
            ' Both names must be non-blank after trimming. Otherwise the connection is still
            ' opened, but no query runs and Items stays unchanged.
            If ptablename.Trim <> "" And FieldName.Trim <> "" Then
                ' The query is built by joining strings: HelpFieldName "Code" with TableName
                ' "Parts" gives "SELECT Code FROM Parts".
                cmd = New OleDbCommand(("SELECT " + (FieldName.Trim & " FROM " & ptablename)), con)
                dr = cmd.ExecuteReader()
                ' This replaces FieldName with the column name the reader reports, so
                ' HelpFieldName afterwards returns the provider's name for column zero.
                FieldName = dr.GetName(0)
                While dr.Read()
                    ' Only column zero is read. Values are appended without clearing, so calling
                    ' fillCombo twice lists every row twice.
                    Items.Add(dr(0))
                End While
                dr.Close()
            End If
        End Sub
        Private Sub HelpBox_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
            ' Key value 27 is Escape. It hides the whole control rather than just closing the
            ' drop-down.
            If e.KeyValue = 27 Then
                Visible = False

            End If
        End Sub

        Private Sub HelpBox_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus

            ' Any exception raised while setting the colours is discarded, so the control simply
            ' keeps its previous colours.
            Try

                Me.BackColor = ActiveBackColor
                Me.ForeColor = ActiveForeColor


            Catch
            End Try
        End Sub

        Private Sub HelpBox_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus
            Try

                ' On leaving focus this restores the inactive pair, undoing the colours set in
                ' GotFocus.
                Me.BackColor = InActiveBackColor
                Me.ForeColor = InActiveForeColor

            Catch
            End Try
        End Sub


    End Class

End Namespace
