Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblYritysRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.LogoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Seuraavanro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.SeuraavanroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seuraavanro' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.SeuraavanroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IBAN' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.IBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIC' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.BICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TekstitIsolla() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.TekstitIsollaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TekstitIsolla' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.TekstitIsollaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rivi() As Integer
            Get
                Return CType(Me(Me.tabletblYritys.RiviColumn),Integer)
            End Get
            Set
                Me(Me.tabletblYritys.RiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AleSarake() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.AleSarakeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AleSarake' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.AleSarakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMTP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.SMTPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMTP' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.SMTPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Demopvm2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.Demopvm2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Demopvm2' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.Demopvm2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNimiNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.NimiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNimiNull()
            Me(Me.tabletblYritys.NimiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOsoiteNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.OsoiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOsoiteNull()
            Me(Me.tabletblYritys.OsoiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostinumeroNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.PostinumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostinumeroNull()
            Me(Me.tabletblYritys.PostinumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostitoimipaikkaNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.PostitoimipaikkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostitoimipaikkaNull()
            Me(Me.tabletblYritys.PostitoimipaikkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuhelinNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.PuhelinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuhelinNull()
            Me(Me.tabletblYritys.PuhelinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxiNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.FaxiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxiNull()
            Me(Me.tabletblYritys.FaxiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYtunnusNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.YtunnusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYtunnusNull()
            Me(Me.tabletblYritys.YtunnusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuntiveloitusNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.TuntiveloitusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuntiveloitusNull()
            Me(Me.tabletblYritys.TuntiveloitusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKplVeloitusNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.KplVeloitusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKplVeloitusNull()
            Me(Me.tabletblYritys.KplVeloitusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPainoVeloitusNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.PainoVeloitusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPainoVeloitusNull()
            Me(Me.tabletblYritys.PainoVeloitusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatkaVeloitusNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.MatkaVeloitusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatkaVeloitusNull()
            Me(Me.tabletblYritys.MatkaVeloitusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTilavuusveloitusNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.TilavuusveloitusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTilavuusveloitusNull()
            Me(Me.tabletblYritys.TilavuusveloitusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLavametriVeloitusNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.LavametriVeloitusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLavametriVeloitusNull()
            Me(Me.tabletblYritys.LavametriVeloitusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolttoainelisaNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.PolttoainelisaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolttoainelisaNull()
            Me(Me.tabletblYritys.PolttoainelisaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALVprosNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.ALVprosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALVprosNull()
            Me(Me.tabletblYritys.ALVprosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPankkiNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.PankkiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPankkiNull()
            Me(Me.tabletblYritys.PankkiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPankkitili1Null() As Boolean
            Return Me.IsNull(Me.tabletblYritys.Pankkitili1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPankkitili1Null()
            Me(Me.tabletblYritys.Pankkitili1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPankkitili2Null() As Boolean
            Return Me.IsNull(Me.tabletblYritys.Pankkitili2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPankkitili2Null()
            Me(Me.tabletblYritys.Pankkitili2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKotipaikkaNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.KotipaikkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKotipaikkaNull()
            Me(Me.tabletblYritys.KotipaikkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaksuehtoNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.MaksuehtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaksuehtoNull()
            Me(Me.tabletblYritys.MaksuehtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHuomautusaikaNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.HuomautusaikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHuomautusaikaNull()
            Me(Me.tabletblYritys.HuomautusaikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsViivastyskorkoNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.ViivastyskorkoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetViivastyskorkoNull()
            Me(Me.tabletblYritys.ViivastyskorkoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaksukehoitusNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.MaksukehoitusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaksukehoitusNull()
            Me(Me.tabletblYritys.MaksukehoitusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTulosteitaNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.TulosteitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTulosteitaNull()
            Me(Me.tabletblYritys.TulosteitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskutuslisaNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.LaskutuslisaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskutuslisaNull()
            Me(Me.tabletblYritys.LaskutuslisaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDemopvmNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.DemopvmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDemopvmNull()
            Me(Me.tabletblYritys.DemopvmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTunnusNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.TunnusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTunnusNull()
            Me(Me.tabletblYritys.TunnusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLisenssiNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.LisenssiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLisenssiNull()
            Me(Me.tabletblYritys.LisenssiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSähköpostiNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.SähköpostiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSähköpostiNull()
            Me(Me.tabletblYritys.SähköpostiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.LogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tabletblYritys.LogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeuraavanroNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.SeuraavanroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeuraavanroNull()
            Me(Me.tabletblYritys.SeuraavanroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIBANNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.IBANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIBANNull()
            Me(Me.tabletblYritys.IBANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBICNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.BICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBICNull()
            Me(Me.tabletblYritys.BICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTekstitIsollaNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.TekstitIsollaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTekstitIsollaNull()
            Me(Me.tabletblYritys.TekstitIsollaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAleSarakeNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.AleSarakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAleSarakeNull()
            Me(Me.tabletblYritys.AleSarakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMTPNull() As Boolean
            Return Me.IsNull(Me.tabletblYritys.SMTPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMTPNull()
            Me(Me.tabletblYritys.SMTPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDemopvm2Null() As Boolean
            Return Me.IsNull(Me.tabletblYritys.Demopvm2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDemopvm2Null()
            Me(Me.tabletblYritys.Demopvm2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class taHallintaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletaHallinta As taHallintaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletaHallinta = CType(Me.Table,taHallintaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rivi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletaHallinta.RiviColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rivi' in table 'taHallinta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaHallinta.RiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laskunumero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletaHallinta.LaskunumeroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laskunumero' in table 'taHallinta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaHallinta.LaskunumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AsiakkaanNimi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletaHallinta.AsiakkaanNimiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsiakkaanNimi' in table 'taHallinta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaHallinta.AsiakkaanNimiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laskunpvm() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletaHallinta.LaskunpvmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laskunpvm' in table 'taHallinta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaHallinta.LaskunpvmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Viitenumero() As String
            Get
                Try 
                    Return CType(Me(Me.tabletaHallinta.ViitenumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Viitenumero' in table 'taHallinta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaHallinta.ViitenumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yhteensä_eur() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletaHallinta.Yhteensä_eurColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yhteensä_eur' in table 'taHallinta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaHallinta.Yhteensä_eurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eräpvm() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletaHallinta.EräpvmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eräpvm' in table 'taHallinta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaHallinta.EräpvmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maksettu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletaHallinta.MaksettuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maksettu' in table 'taHallinta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaHallinta.MaksettuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OmRivi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletaHallinta.OmRiviColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OmRivi' in table 'taHallinta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaHallinta.OmRiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maksutapa() As String
            Get
                Try 
                    Return CType(Me(Me.tabletaHallinta.MaksutapaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maksutapa' in table 'taHallinta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaHallinta.MaksutapaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRiviNull() As Boolean
            Return Me.IsNull(Me.tabletaHallinta.RiviColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRiviNull()
            Me(Me.tabletaHallinta.RiviColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskunumeroNull() As Boolean
            Return Me.IsNull(Me.tabletaHallinta.LaskunumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskunumeroNull()
            Me(Me.tabletaHallinta.LaskunumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAsiakkaanNimiNull() As Boolean
            Return Me.IsNull(Me.tabletaHallinta.AsiakkaanNimiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAsiakkaanNimiNull()
            Me(Me.tabletaHallinta.AsiakkaanNimiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskunpvmNull() As Boolean
            Return Me.IsNull(Me.tabletaHallinta.LaskunpvmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskunpvmNull()
            Me(Me.tabletaHallinta.LaskunpvmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsViitenumeroNull() As Boolean
            Return Me.IsNull(Me.tabletaHallinta.ViitenumeroColumn)
        End Function
        
    End Class
    
End Class
