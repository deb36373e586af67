Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblYritysDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NimiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNimi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OsoiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsoite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostinumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostinumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostitoimipaikkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostitoimipaikka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuhelinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuhelin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YtunnusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYtunnus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuntiveloitusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuntiveloitus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KplVeloitusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKplVeloitus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PainoVeloitusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPainoVeloitus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MatkaVeloitusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatkaVeloitus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TilavuusveloitusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTilavuusveloitus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LavametriVeloitusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLavametriVeloitus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PolttoainelisaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolttoainelisa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALVprosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALVpros
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PankkiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPankki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pankkitili1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPankkitili1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pankkitili2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPankkitili2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KotipaikkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKotipaikka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaksuehtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaksuehto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HuomautusaikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuomautusaika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ViivastyskorkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViivastyskorko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaksukehoitusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaksukehoitus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TulosteitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTulosteita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LaskutuslisaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaskutuslisa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DemopvmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDemopvm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TunnusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTunnus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LisenssiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLisenssi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SähköpostiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSähköposti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeuraavanroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeuraavanro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIBAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TekstitIsollaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekstitIsolla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RiviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRivi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AleSarakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAleSarake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Demopvm2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDemopvm2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblYritysRow
            Get
                Return CType(Me.Rows(index),tblYritysRow)
            End Get
        End Property
        
        Public Event tblYritysRowChanging As tblYritysRowChangeEventHandler
        
        Public Event tblYritysRowChanged As tblYritysRowChangeEventHandler
        
        Public Event tblYritysRowDeleting As tblYritysRowChangeEventHandler
        
        Public Event tblYritysRowDeleted As tblYritysRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblYritysRow(ByVal row As tblYritysRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblYritysRow( _
                    ByVal Nimi As String,  _
                    ByVal Osoite As String,  _
                    ByVal Postinumero As String,  _
                    ByVal Postitoimipaikka As String,  _
                    ByVal Puhelin As String,  _
                    ByVal Faxi As String,  _
                    ByVal Ytunnus As String,  _
                    ByVal Tuntiveloitus As Decimal,  _
                    ByVal KplVeloitus As Decimal,  _
                    ByVal PainoVeloitus As Decimal,  _
                    ByVal MatkaVeloitus As Decimal,  _
                    ByVal Tilavuusveloitus As Decimal,  _
                    ByVal LavametriVeloitus As Decimal,  _
                    ByVal Polttoainelisa As Decimal,  _
                    ByVal ALVpros As Decimal,  _
                    ByVal Pankki As String,  _
                    ByVal Pankkitili1 As String,  _
                    ByVal Pankkitili2 As String,  _
                    ByVal Kotipaikka As String,  _
                    ByVal Maksuehto As Byte,  _
                    ByVal Huomautusaika As Byte,  _
                    ByVal Viivastyskorko As Decimal,  _
                    ByVal Maksukehoitus As Decimal,  _
                    ByVal Tulosteita As Byte,  _
                    ByVal Laskutuslisa As Decimal,  _
                    ByVal Demopvm As Date,  _
                    ByVal Tunnus As String,  _
                    ByVal Lisenssi As String,  _
                    ByVal Sähköposti As String,  _
                    ByVal Logo As String,  _
                    ByVal Seuraavanro As Integer,  _
                    ByVal IBAN As String,  _
                    ByVal BIC As String,  _
                    ByVal TekstitIsolla As String,  _
                    ByVal AleSarake As Boolean,  _
                    ByVal SMTP As String,  _
                    ByVal Demopvm2 As String) As tblYritysRow
            Dim rowtblYritysRow As tblYritysRow = CType(Me.NewRow,tblYritysRow)
            Dim columnValuesArray() As Object = New Object() {Nimi, Osoite, Postinumero, Postitoimipaikka, Puhelin, Faxi, Ytunnus, Tuntiveloitus, KplVeloitus, PainoVeloitus, MatkaVeloitus, Tilavuusveloitus, LavametriVeloitus, Polttoainelisa, ALVpros, Pankki, Pankkitili1, Pankkitili2, Kotipaikka, Maksuehto, Huomautusaika, Viivastyskorko, Maksukehoitus, Tulosteita, Laskutuslisa, Demopvm, Tunnus, Lisenssi, Sähköposti, Logo, Seuraavanro, IBAN, BIC, TekstitIsolla, Nothing, AleSarake, SMTP, Demopvm2}
            rowtblYritysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblYritysRow)
            Return rowtblYritysRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRivi(ByVal Rivi As Integer) As tblYritysRow
            Return CType(Me.Rows.Find(New Object() {Rivi}),tblYritysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblYritysDataTable = CType(MyBase.Clone,tblYritysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblYritysDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNimi = MyBase.Columns("Nimi")
            Me.columnOsoite = MyBase.Columns("Osoite")
            Me.columnPostinumero = MyBase.Columns("Postinumero")
            Me.columnPostitoimipaikka = MyBase.Columns("Postitoimipaikka")
            Me.columnPuhelin = MyBase.Columns("Puhelin")
            Me.columnFaxi = MyBase.Columns("Faxi")
            Me.columnYtunnus = MyBase.Columns("Ytunnus")
            Me.columnTuntiveloitus = MyBase.Columns("Tuntiveloitus")
            Me.columnKplVeloitus = MyBase.Columns("KplVeloitus")
            Me.columnPainoVeloitus = MyBase.Columns("PainoVeloitus")
            Me.columnMatkaVeloitus = MyBase.Columns("MatkaVeloitus")
            Me.columnTilavuusveloitus = MyBase.Columns("Tilavuusveloitus")
            Me.columnLavametriVeloitus = MyBase.Columns("LavametriVeloitus")
            Me.columnPolttoainelisa = MyBase.Columns("Polttoainelisa")
            Me.columnALVpros = MyBase.Columns("ALVpros")
            Me.columnPankki = MyBase.Columns("Pankki")
            Me.columnPankkitili1 = MyBase.Columns("Pankkitili1")
            Me.columnPankkitili2 = MyBase.Columns("Pankkitili2")
            Me.columnKotipaikka = MyBase.Columns("Kotipaikka")
            Me.columnMaksuehto = MyBase.Columns("Maksuehto")
            Me.columnHuomautusaika = MyBase.Columns("Huomautusaika")
            Me.columnViivastyskorko = MyBase.Columns("Viivastyskorko")
            Me.columnMaksukehoitus = MyBase.Columns("Maksukehoitus")
            Me.columnTulosteita = MyBase.Columns("Tulosteita")
            Me.columnLaskutuslisa = MyBase.Columns("Laskutuslisa")
            Me.columnDemopvm = MyBase.Columns("Demopvm")
            Me.columnTunnus = MyBase.Columns("Tunnus")
            Me.columnLisenssi = MyBase.Columns("Lisenssi")
            Me.columnSähköposti = MyBase.Columns("Sähköposti")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnSeuraavanro = MyBase.Columns("Seuraavanro")
            Me.columnIBAN = MyBase.Columns("IBAN")
            Me.columnBIC = MyBase.Columns("BIC")
            Me.columnTekstitIsolla = MyBase.Columns("TekstitIsolla")
            Me.columnRivi = MyBase.Columns("Rivi")
            Me.columnAleSarake = MyBase.Columns("AleSarake")
            Me.columnSMTP = MyBase.Columns("SMTP")
            Me.columnDemopvm2 = MyBase.Columns("Demopvm2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNimi = New Global.System.Data.DataColumn("Nimi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNimi)
            Me.columnOsoite = New Global.System.Data.DataColumn("Osoite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsoite)
            Me.columnPostinumero = New Global.System.Data.DataColumn("Postinumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostinumero)
            Me.columnPostitoimipaikka = New Global.System.Data.DataColumn("Postitoimipaikka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostitoimipaikka)
            Me.columnPuhelin = New Global.System.Data.DataColumn("Puhelin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuhelin)
            Me.columnFaxi = New Global.System.Data.DataColumn("Faxi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxi)
            Me.columnYtunnus = New Global.System.Data.DataColumn("Ytunnus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYtunnus)
            Me.columnTuntiveloitus = New Global.System.Data.DataColumn("Tuntiveloitus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuntiveloitus)
            Me.columnKplVeloitus = New Global.System.Data.DataColumn("KplVeloitus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKplVeloitus)
            Me.columnPainoVeloitus = New Global.System.Data.DataColumn("PainoVeloitus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPainoVeloitus)
            Me.columnMatkaVeloitus = New Global.System.Data.DataColumn("MatkaVeloitus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatkaVeloitus)
            Me.columnTilavuusveloitus = New Global.System.Data.DataColumn("Tilavuusveloitus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTilavuusveloitus)
            Me.columnLavametriVeloitus = New Global.System.Data.DataColumn("LavametriVeloitus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLavametriVeloitus)
            Me.columnPolttoainelisa = New Global.System.Data.DataColumn("Polttoainelisa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolttoainelisa)
            Me.columnALVpros = New Global.System.Data.DataColumn("ALVpros", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALVpros)
            Me.columnPankki = New Global.System.Data.DataColumn("Pankki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPankki)
            Me.columnPankkitili1 = New Global.System.Data.DataColumn("Pankkitili1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPankkitili1)
            Me.columnPankkitili2 = New Global.System.Data.DataColumn("Pankkitili2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPankkitili2)
            Me.columnKotipaikka = New Global.System.Data.DataColumn("Kotipaikka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKotipaikka)
            Me.columnMaksuehto = New Global.System.Data.DataColumn("Maksuehto", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaksuehto)
            Me.columnHuomautusaika = New Global.System.Data.DataColumn("Huomautusaika", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHuomautusaika)
            Me.columnViivastyskorko = New Global.System.Data.DataColumn("Viivastyskorko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViivastyskorko)
            Me.columnMaksukehoitus = New Global.System.Data.DataColumn("Maksukehoitus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaksukehoitus)
            Me.columnTulosteita = New Global.System.Data.DataColumn("Tulosteita", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTulosteita)
            Me.columnLaskutuslisa = New Global.System.Data.DataColumn("Laskutuslisa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaskutuslisa)
            Me.columnDemopvm = New Global.System.Data.DataColumn("Demopvm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDemopvm)
            Me.columnTunnus = New Global.System.Data.DataColumn("Tunnus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTunnus)
            Me.columnLisenssi = New Global.System.Data.DataColumn("Lisenssi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLisenssi)
            Me.columnSähköposti = New Global.System.Data.DataColumn("Sähköposti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSähköposti)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnSeuraavanro = New Global.System.Data.DataColumn("Seuraavanro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeuraavanro)
            Me.columnIBAN = New Global.System.Data.DataColumn("IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBAN)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            Me.columnTekstitIsolla = New Global.System.Data.DataColumn("TekstitIsolla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekstitIsolla)
            Me.columnRivi = New Global.System.Data.DataColumn("Rivi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRivi)
            Me.columnAleSarake = New Global.System.Data.DataColumn("AleSarake", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAleSarake)
            Me.columnSMTP = New Global.System.Data.DataColumn("SMTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTP)
            Me.columnDemopvm2 = New Global.System.Data.DataColumn("Demopvm2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDemopvm2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRivi}, true))
            Me.columnNimi.MaxLength = 255
            Me.columnOsoite.MaxLength = 50
            Me.columnPostinumero.MaxLength = 5
            Me.columnPostitoimipaikka.MaxLength = 50
            Me.columnPuhelin.MaxLength = 50
            Me.columnFaxi.MaxLength = 50
            Me.columnYtunnus.MaxLength = 10
            Me.columnPankki.MaxLength = 50
            Me.columnPankkitili1.MaxLength = 50
            Me.columnPankkitili2.MaxLength = 50
            Me.columnKotipaikka.MaxLength = 50
            Me.columnTunnus.MaxLength = 30
            Me.columnLisenssi.MaxLength = 255
            Me.columnSähköposti.MaxLength = 255
            Me.columnLogo.MaxLength = 536870910
            Me.columnIBAN.MaxLength = 80
            Me.columnBIC.MaxLength = 80
            Me.columnTekstitIsolla.MaxLength = 255
            Me.columnRivi.AutoIncrement = true
            Me.columnRivi.AllowDBNull = false
            Me.columnRivi.Unique = true
            Me.columnSMTP.MaxLength = 200
            Me.columnDemopvm2.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblYritysRow() As tblYritysRow
            Return CType(Me.NewRow,tblYritysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblYritysRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblYritysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblYritysRowChangedEvent) Is Nothing) Then
                RaiseEvent tblYritysRowChanged(Me, New tblYritysRowChangeEvent(CType(e.Row,tblYritysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblYritysRowChangingEvent) Is Nothing) Then
                RaiseEvent tblYritysRowChanging(Me, New tblYritysRowChangeEvent(CType(e.Row,tblYritysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblYritysRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblYritysRowDeleted(Me, New tblYritysRowChangeEvent(CType(e.Row,tblYritysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblYritysRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblYritysRowDeleting(Me, New tblYritysRowChangeEvent(CType(e.Row,tblYritysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblYritysRow(ByVal row As tblYritysRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblYritysDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
