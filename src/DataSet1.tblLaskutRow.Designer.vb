Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblLaskutRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valmis() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.ValmisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valmis' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.ValmisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laskunpvm() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.LaskunpvmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laskunpvm' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.LaskunpvmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Viitenumero() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.ViitenumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Viitenumero' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.ViitenumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eräpvm() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.EräpvmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eräpvm' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.EräpvmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yhteensä_eur() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.Yhteensä_eurColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yhteensä_eur' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.Yhteensä_eurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALV_eur() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.ALV_eurColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALV_eur' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.ALV_eurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Asiakasviite() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.AsiakasviiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Asiakasviite' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.AsiakasviiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laskutuslisä() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.LaskutuslisäColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laskutuslisä' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.LaskutuslisäColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAlisä() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.PAlisäColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAlisä' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.PAlisäColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALV_nolla() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.ALV_nollaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALV_nolla' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.ALV_nollaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maksettu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.MaksettuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maksettu' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.MaksettuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laskunumero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.LaskunumeroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laskunumero' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.LaskunumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maksutapa() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.MaksutapaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maksutapa' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.MaksutapaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lisätiedot() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.LisätiedotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lisätiedot' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.LisätiedotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AsentajaTunnus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.AsentajaTunnusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsentajaTunnus' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.AsentajaTunnusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OmRivi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.OmRiviColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OmRivi' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.OmRiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pientarvike() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.PientarvikeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pientarvike' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.PientarvikeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maksaja() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.MaksajaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maksaja' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.MaksajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaRivi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.MaRiviColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaRivi' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.MaRiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAsiakasnumeroNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.AsiakasnumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAsiakasnumeroNull()
            Me(Me.tabletblLaskut.AsiakasnumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValmisNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.ValmisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValmisNull()
            Me(Me.tabletblLaskut.ValmisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskunpvmNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.LaskunpvmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskunpvmNull()
            Me(Me.tabletblLaskut.LaskunpvmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsViitenumeroNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.ViitenumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetViitenumeroNull()
            Me(Me.tabletblLaskut.ViitenumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEräpvmNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.EräpvmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEräpvmNull()
            Me(Me.tabletblLaskut.EräpvmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYhteensä_eurNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.Yhteensä_eurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYhteensä_eurNull()
            Me(Me.tabletblLaskut.Yhteensä_eurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALV_eurNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.ALV_eurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALV_eurNull()
            Me(Me.tabletblLaskut.ALV_eurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAsiakasviiteNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.AsiakasviiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAsiakasviiteNull()
            Me(Me.tabletblLaskut.AsiakasviiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskutuslisäNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.LaskutuslisäColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskutuslisäNull()
            Me(Me.tabletblLaskut.LaskutuslisäColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAlisäNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.PAlisäColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAlisäNull()
            Me(Me.tabletblLaskut.PAlisäColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALV_nollaNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.ALV_nollaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALV_nollaNull()
            Me(Me.tabletblLaskut.ALV_nollaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaksettuNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.MaksettuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaksettuNull()
            Me(Me.tabletblLaskut.MaksettuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskunumeroNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.LaskunumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskunumeroNull()
            Me(Me.tabletblLaskut.LaskunumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaksutapaNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.MaksutapaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaksutapaNull()
            Me(Me.tabletblLaskut.MaksutapaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLisätiedotNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.LisätiedotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLisätiedotNull()
            Me(Me.tabletblLaskut.LisätiedotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAsentajaTunnusNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.AsentajaTunnusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAsentajaTunnusNull()
            Me(Me.tabletblLaskut.AsentajaTunnusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOmRiviNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.OmRiviColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOmRiviNull()
            Me(Me.tabletblLaskut.OmRiviColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPientarvikeNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.PientarvikeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPientarvikeNull()
            Me(Me.tabletblLaskut.PientarvikeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaksajaNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.MaksajaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaksajaNull()
            Me(Me.tabletblLaskut.MaksajaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaRiviNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskut.MaRiviColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaRiviNull()
            Me(Me.tabletblLaskut.MaRiviColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMaksutavatRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMaksutavat As tblMaksutavatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMaksutavat = CType(Me.Table,tblMaksutavatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tapa() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMaksutavat.TapaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tapa' in table 'tblMaksutavat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaksutavat.TapaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTapaNull() As Boolean
            Return Me.IsNull(Me.tabletblMaksutavat.TapaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTapaNull()
            Me(Me.tabletblMaksutavat.TapaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPostinumerotRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPostinumerot As tblPostinumerotDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPostinumerot = CType(Me.Table,tblPostinumerotDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postinumero() As String
            Get
                Return CType(Me(Me.tabletblPostinumerot.PostinumeroColumn),String)
            End Get
            Set
                Me(Me.tabletblPostinumerot.PostinumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postitoimipaikka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPostinumerot.PostitoimipaikkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postitoimipaikka' in table 'tblPostinumerot' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPostinumerot.PostitoimipaikkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postitoimipaikka_sw() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPostinumerot.Postitoimipaikka_swColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postitoimipaikka_sw' in table 'tblPostinumerot' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPostinumerot.Postitoimipaikka_swColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kieli() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblPostinumerot.KieliColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kieli' in table 'tblPostinumerot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPostinumerot.KieliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostitoimipaikkaNull() As Boolean
            Return Me.IsNull(Me.tabletblPostinumerot.PostitoimipaikkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostitoimipaikkaNull()
            Me(Me.tabletblPostinumerot.PostitoimipaikkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostitoimipaikka_swNull() As Boolean
            Return Me.IsNull(Me.tabletblPostinumerot.Postitoimipaikka_swColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostitoimipaikka_swNull()
            Me(Me.tabletblPostinumerot.Postitoimipaikka_swColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKieliNull() As Boolean
            Return Me.IsNull(Me.tabletblPostinumerot.KieliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKieliNull()
            Me(Me.tabletblPostinumerot.KieliColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblTyöerittelyRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTyöerittely As tblTyöerittelyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTyöerittely = CType(Me.Table,tblTyöerittelyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rivi() As Integer
            Get
                Return CType(Me(Me.tabletblTyöerittely.RiviColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTyöerittely.RiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laskurivi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTyöerittely.LaskuriviColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laskurivi' in table 'tblTyöerittely' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTyöerittely.LaskuriviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alkupvm() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTyöerittely.AlkupvmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alkupvm' in table 'tblTyöerittely' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTyöerittely.AlkupvmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loppupvm() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTyöerittely.LoppupvmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loppupvm' in table 'tblTyöerittely' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTyöerittely.LoppupvmColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
