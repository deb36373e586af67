Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class taHallintaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetViitenumeroNull()
            Me(Me.tabletaHallinta.ViitenumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYhteensä_eurNull() As Boolean
            Return Me.IsNull(Me.tabletaHallinta.Yhteensä_eurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYhteensä_eurNull()
            Me(Me.tabletaHallinta.Yhteensä_eurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEräpvmNull() As Boolean
            Return Me.IsNull(Me.tabletaHallinta.EräpvmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEräpvmNull()
            Me(Me.tabletaHallinta.EräpvmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaksettuNull() As Boolean
            Return Me.IsNull(Me.tabletaHallinta.MaksettuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaksettuNull()
            Me(Me.tabletaHallinta.MaksettuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOmRiviNull() As Boolean
            Return Me.IsNull(Me.tabletaHallinta.OmRiviColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOmRiviNull()
            Me(Me.tabletaHallinta.OmRiviColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaksutapaNull() As Boolean
            Return Me.IsNull(Me.tabletaHallinta.MaksutapaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaksutapaNull()
            Me(Me.tabletaHallinta.MaksutapaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryAsiakkaanTyötRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryAsiakkaanTyöt As qryAsiakkaanTyötDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryAsiakkaanTyöt = CType(Me.Table,qryAsiakkaanTyötDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AsiakkaanNimi() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAsiakkaanTyöt.AsiakkaanNimiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsiakkaanNimi' in table 'qryAsiakkaanTyöt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAsiakkaanTyöt.AsiakkaanNimiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laskunpvm() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryAsiakkaanTyöt.LaskunpvmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laskunpvm' in table 'qryAsiakkaanTyöt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAsiakkaanTyöt.LaskunpvmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kuvaus() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAsiakkaanTyöt.KuvausColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kuvaus' in table 'qryAsiakkaanTyöt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAsiakkaanTyöt.KuvausColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laskunumero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryAsiakkaanTyöt.LaskunumeroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laskunumero' in table 'qryAsiakkaanTyöt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAsiakkaanTyöt.LaskunumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAsiakkaanNimiNull() As Boolean
            Return Me.IsNull(Me.tableqryAsiakkaanTyöt.AsiakkaanNimiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAsiakkaanNimiNull()
            Me(Me.tableqryAsiakkaanTyöt.AsiakkaanNimiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskunpvmNull() As Boolean
            Return Me.IsNull(Me.tableqryAsiakkaanTyöt.LaskunpvmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskunpvmNull()
            Me(Me.tableqryAsiakkaanTyöt.LaskunpvmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKuvausNull() As Boolean
            Return Me.IsNull(Me.tableqryAsiakkaanTyöt.KuvausColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKuvausNull()
            Me(Me.tableqryAsiakkaanTyöt.KuvausColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskunumeroNull() As Boolean
            Return Me.IsNull(Me.tableqryAsiakkaanTyöt.LaskunumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskunumeroNull()
            Me(Me.tableqryAsiakkaanTyöt.LaskunumeroColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AsentajanTunnitRow
        Inherits Global.System.Data.DataRow
        
        Private tableAsentajanTunnit As AsentajanTunnitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAsentajanTunnit = CType(Me.Table,AsentajanTunnitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laskunpvm() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAsentajanTunnit.LaskunpvmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laskunpvm' in table 'AsentajanTunnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsentajanTunnit.LaskunpvmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AsentajaTunnus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsentajanTunnit.AsentajaTunnusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsentajaTunnus' in table 'AsentajanTunnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsentajanTunnit.AsentajaTunnusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Määrä() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAsentajanTunnit.MääräColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Määrä' in table 'AsentajanTunnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsentajanTunnit.MääräColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yksikkö() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsentajanTunnit.YksikköColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yksikkö' in table 'AsentajanTunnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsentajanTunnit.YksikköColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yhteensä() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAsentajanTunnit.YhteensäColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yhteensä' in table 'AsentajanTunnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsentajanTunnit.YhteensäColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kuu() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAsentajanTunnit.KuuColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kuu' in table 'AsentajanTunnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsentajanTunnit.KuuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vuosi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAsentajanTunnit.VuosiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vuosi' in table 'AsentajanTunnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsentajanTunnit.VuosiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskunpvmNull() As Boolean
            Return Me.IsNull(Me.tableAsentajanTunnit.LaskunpvmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskunpvmNull()
            Me(Me.tableAsentajanTunnit.LaskunpvmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAsentajaTunnusNull() As Boolean
            Return Me.IsNull(Me.tableAsentajanTunnit.AsentajaTunnusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAsentajaTunnusNull()
            Me(Me.tableAsentajanTunnit.AsentajaTunnusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMääräNull() As Boolean
            Return Me.IsNull(Me.tableAsentajanTunnit.MääräColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMääräNull()
            Me(Me.tableAsentajanTunnit.MääräColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYksikköNull() As Boolean
            Return Me.IsNull(Me.tableAsentajanTunnit.YksikköColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYksikköNull()
            Me(Me.tableAsentajanTunnit.YksikköColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYhteensäNull() As Boolean
            Return Me.IsNull(Me.tableAsentajanTunnit.YhteensäColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYhteensäNull()
            Me(Me.tableAsentajanTunnit.YhteensäColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKuuNull() As Boolean
            Return Me.IsNull(Me.tableAsentajanTunnit.KuuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKuuNull()
            Me(Me.tableAsentajanTunnit.KuuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVuosiNull() As Boolean
            Return Me.IsNull(Me.tableAsentajanTunnit.VuosiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVuosiNull()
            Me(Me.tableAsentajanTunnit.VuosiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryMyyntiraporttiRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryMyyntiraportti As qryMyyntiraporttiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryMyyntiraportti = CType(Me.Table,qryMyyntiraporttiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maksutapa() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMyyntiraportti.MaksutapaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maksutapa' in table 'qryMyyntiraportti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMyyntiraportti.MaksutapaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaikkiYhteensä() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryMyyntiraportti.KaikkiYhteensäColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KaikkiYhteensä' in table 'qryMyyntiraportti' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMyyntiraportti.KaikkiYhteensäColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryMyyntiraportti.ALVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALV' in table 'qryMyyntiraportti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMyyntiraportti.ALVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Veroton() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryMyyntiraportti.VerotonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Veroton' in table 'qryMyyntiraportti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMyyntiraportti.VerotonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaksutapaNull() As Boolean
            Return Me.IsNull(Me.tableqryMyyntiraportti.MaksutapaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaksutapaNull()
            Me(Me.tableqryMyyntiraportti.MaksutapaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaikkiYhteensäNull() As Boolean
            Return Me.IsNull(Me.tableqryMyyntiraportti.KaikkiYhteensäColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaikkiYhteensäNull()
            Me(Me.tableqryMyyntiraportti.KaikkiYhteensäColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALVNull() As Boolean
            Return Me.IsNull(Me.tableqryMyyntiraportti.ALVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALVNull()
            Me(Me.tableqryMyyntiraportti.ALVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVerotonNull() As Boolean
            Return Me.IsNull(Me.tableqryMyyntiraportti.VerotonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVerotonNull()
            Me(Me.tableqryMyyntiraportti.VerotonColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblAsentajatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblAsentajatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblAsentajatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblAsentajatRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblAsiakkaatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblAsiakkaatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblAsiakkaatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblAsiakkaatRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLaskunbAsiakkaatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblLaskunbAsiakkaatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblLaskunbAsiakkaatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblLaskunbAsiakkaatRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLaskutRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblLaskutRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblLaskutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblLaskutRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMaksutavatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblMaksutavatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblMaksutavatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblMaksutavatRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPostinumerotRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblPostinumerotRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPostinumerotRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPostinumerotRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTyöerittelyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblTyöerittelyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblTyöerittelyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblTyöerittelyRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblYritysRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblYritysRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblYritysRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblYritysRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class taHallintaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As taHallintaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As taHallintaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As taHallintaRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryAsiakkaanTyötRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qryAsiakkaanTyötRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qryAsiakkaanTyötRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qryAsiakkaanTyötRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AsentajanTunnitRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AsentajanTunnitRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AsentajanTunnitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AsentajanTunnitRow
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
