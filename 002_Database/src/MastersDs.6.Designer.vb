Option Strict Off
Option Explicit On

Partial Public Class MastersDs
    
    Public Delegate Sub ADTRDETRowChangeEventHandler(ByVal sender As Object, ByVal e As ADTRDETRowChangeEvent)
    
    Public Delegate Sub ASSESSEERowChangeEventHandler(ByVal sender As Object, ByVal e As ASSESSEERowChangeEvent)
    
    Public Delegate Sub AdtNotesRowChangeEventHandler(ByVal sender As Object, ByVal e As AdtNotesRowChangeEvent)
    
    Public Delegate Sub DISPATCHRowChangeEventHandler(ByVal sender As Object, ByVal e As DISPATCHRowChangeEvent)
    
    Public Delegate Sub HELPLISTRowChangeEventHandler(ByVal sender As Object, ByVal e As HELPLISTRowChangeEvent)
    
    Public Delegate Sub LETTERSRowChangeEventHandler(ByVal sender As Object, ByVal e As LETTERSRowChangeEvent)
    
    Public Delegate Sub MYBOOKRowChangeEventHandler(ByVal sender As Object, ByVal e As MYBOOKRowChangeEvent)
    
    Public Delegate Sub RMNDERRowChangeEventHandler(ByVal sender As Object, ByVal e As RMNDERRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HELPLISTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As HELPLISTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As HELPLISTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As HELPLISTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MYBOOKRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MYBOOKRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MYBOOKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MYBOOKRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RMNDERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RMNDERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RMNDERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RMNDERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
