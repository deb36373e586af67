Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTyöerittelyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kuvaus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTyöerittely.KuvausColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kuvaus' in table 'tblTyöerittely' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTyöerittely.KuvausColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Määrä() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTyöerittely.MääräColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Määrä' in table 'tblTyöerittely' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTyöerittely.MääräColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yksikkö() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTyöerittely.YksikköColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yksikkö' in table 'tblTyöerittely' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTyöerittely.YksikköColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Veloitus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTyöerittely.VeloitusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Veloitus' in table 'tblTyöerittely' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTyöerittely.VeloitusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yhteensä() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTyöerittely.YhteensäColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yhteensä' in table 'tblTyöerittely' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTyöerittely.YhteensäColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AleProsentti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTyöerittely.AleProsenttiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AleProsentti' in table 'tblTyöerittely' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTyöerittely.AleProsenttiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTyöerittely.ALVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALV' in table 'tblTyöerittely' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTyöerittely.ALVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YhteensäALV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTyöerittely.YhteensäALVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YhteensäALV' in table 'tblTyöerittely' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTyöerittely.YhteensäALVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskuriviNull() As Boolean
            Return Me.IsNull(Me.tabletblTyöerittely.LaskuriviColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskuriviNull()
            Me(Me.tabletblTyöerittely.LaskuriviColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlkupvmNull() As Boolean
            Return Me.IsNull(Me.tabletblTyöerittely.AlkupvmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlkupvmNull()
            Me(Me.tabletblTyöerittely.AlkupvmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoppupvmNull() As Boolean
            Return Me.IsNull(Me.tabletblTyöerittely.LoppupvmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoppupvmNull()
            Me(Me.tabletblTyöerittely.LoppupvmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKuvausNull() As Boolean
            Return Me.IsNull(Me.tabletblTyöerittely.KuvausColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKuvausNull()
            Me(Me.tabletblTyöerittely.KuvausColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMääräNull() As Boolean
            Return Me.IsNull(Me.tabletblTyöerittely.MääräColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMääräNull()
            Me(Me.tabletblTyöerittely.MääräColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYksikköNull() As Boolean
            Return Me.IsNull(Me.tabletblTyöerittely.YksikköColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYksikköNull()
            Me(Me.tabletblTyöerittely.YksikköColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVeloitusNull() As Boolean
            Return Me.IsNull(Me.tabletblTyöerittely.VeloitusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVeloitusNull()
            Me(Me.tabletblTyöerittely.VeloitusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYhteensäNull() As Boolean
            Return Me.IsNull(Me.tabletblTyöerittely.YhteensäColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYhteensäNull()
            Me(Me.tabletblTyöerittely.YhteensäColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAleProsenttiNull() As Boolean
            Return Me.IsNull(Me.tabletblTyöerittely.AleProsenttiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAleProsenttiNull()
            Me(Me.tabletblTyöerittely.AleProsenttiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALVNull() As Boolean
            Return Me.IsNull(Me.tabletblTyöerittely.ALVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALVNull()
            Me(Me.tabletblTyöerittely.ALVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYhteensäALVNull() As Boolean
            Return Me.IsNull(Me.tabletblTyöerittely.YhteensäALVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYhteensäALVNull()
            Me(Me.tabletblTyöerittely.YhteensäALVColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblYritysRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblYritys As tblYritysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblYritys = CType(Me.Table,tblYritysDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nimi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.NimiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nimi' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.NimiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Osoite() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.OsoiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Osoite' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.OsoiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postinumero() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.PostinumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postinumero' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.PostinumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postitoimipaikka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.PostitoimipaikkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postitoimipaikka' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.PostitoimipaikkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Puhelin() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.PuhelinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puhelin' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.PuhelinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Faxi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.FaxiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Faxi' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.FaxiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ytunnus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.YtunnusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ytunnus' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.YtunnusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tuntiveloitus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.TuntiveloitusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tuntiveloitus' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.TuntiveloitusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KplVeloitus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.KplVeloitusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KplVeloitus' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.KplVeloitusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PainoVeloitus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.PainoVeloitusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PainoVeloitus' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.PainoVeloitusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MatkaVeloitus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.MatkaVeloitusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatkaVeloitus' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.MatkaVeloitusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tilavuusveloitus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.TilavuusveloitusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tilavuusveloitus' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.TilavuusveloitusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LavametriVeloitus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.LavametriVeloitusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LavametriVeloitus' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.LavametriVeloitusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polttoainelisa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.PolttoainelisaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polttoainelisa' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.PolttoainelisaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALVpros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.ALVprosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALVpros' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.ALVprosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pankki() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.PankkiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pankki' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.PankkiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pankkitili1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.Pankkitili1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pankkitili1' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.Pankkitili1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pankkitili2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.Pankkitili2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pankkitili2' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.Pankkitili2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kotipaikka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.KotipaikkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kotipaikka' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.KotipaikkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maksuehto() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.MaksuehtoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maksuehto' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.MaksuehtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Huomautusaika() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.HuomautusaikaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Huomautusaika' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.HuomautusaikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Viivastyskorko() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.ViivastyskorkoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Viivastyskorko' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.ViivastyskorkoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maksukehoitus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.MaksukehoitusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maksukehoitus' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.MaksukehoitusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tulosteita() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.TulosteitaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tulosteita' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.TulosteitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laskutuslisa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.LaskutuslisaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laskutuslisa' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.LaskutuslisaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Demopvm() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.DemopvmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Demopvm' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.DemopvmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tunnus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.TunnusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tunnus' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.TunnusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lisenssi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.LisenssiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lisenssi' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.LisenssiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sähköposti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblYritys.SähköpostiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sähköposti' in table 'tblYritys' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblYritys.SähköpostiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
