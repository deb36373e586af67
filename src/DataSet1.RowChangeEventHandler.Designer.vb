Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub AsentajanTunnitRowChangeEventHandler(ByVal sender As Object, ByVal e As AsentajanTunnitRowChangeEvent)
    
    Public Delegate Sub qryAsiakkaanTyötRowChangeEventHandler(ByVal sender As Object, ByVal e As qryAsiakkaanTyötRowChangeEvent)
    
    Public Delegate Sub qryMyyntiraporttiRowChangeEventHandler(ByVal sender As Object, ByVal e As qryMyyntiraporttiRowChangeEvent)
    
    Public Delegate Sub taHallintaRowChangeEventHandler(ByVal sender As Object, ByVal e As taHallintaRowChangeEvent)
    
    Public Delegate Sub tblAsentajatRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAsentajatRowChangeEvent)
    
    Public Delegate Sub tblAsiakkaatRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAsiakkaatRowChangeEvent)
    
    Public Delegate Sub tblLaskunbAsiakkaatRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLaskunbAsiakkaatRowChangeEvent)
    
    Public Delegate Sub tblLaskutRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLaskutRowChangeEvent)
    
    Public Delegate Sub tblMaksutavatRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMaksutavatRowChangeEvent)
    
    Public Delegate Sub tblPostinumerotRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPostinumerotRowChangeEvent)
    
    Public Delegate Sub tblTyöerittelyRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTyöerittelyRowChangeEvent)
    
    Public Delegate Sub tblYritysRowChangeEventHandler(ByVal sender As Object, ByVal e As tblYritysRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryMyyntiraporttiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qryMyyntiraporttiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qryMyyntiraporttiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qryMyyntiraporttiRow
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
