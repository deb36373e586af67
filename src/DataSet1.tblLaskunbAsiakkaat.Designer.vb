Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblLaskunbAsiakkaatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLaskunbAsiakkaatRow
            Get
                Return CType(Me.Rows(index),tblLaskunbAsiakkaatRow)
            End Get
        End Property
        
        Public Event tblLaskunbAsiakkaatRowChanging As tblLaskunbAsiakkaatRowChangeEventHandler
        
        Public Event tblLaskunbAsiakkaatRowChanged As tblLaskunbAsiakkaatRowChangeEventHandler
        
        Public Event tblLaskunbAsiakkaatRowDeleting As tblLaskunbAsiakkaatRowChangeEventHandler
        
        Public Event tblLaskunbAsiakkaatRowDeleted As tblLaskunbAsiakkaatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblLaskunbAsiakkaatRow(ByVal row As tblLaskunbAsiakkaatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblLaskunbAsiakkaatRow( _
                    ByVal LaskuRivi As Integer,  _
                    ByVal AsiakasRivi As Integer,  _
                    ByVal Rooli As String,  _
                    ByVal AsiakkaanNimi As String,  _
                    ByVal Laskutusosoite As String,  _
                    ByVal Postinumero As String,  _
                    ByVal Postitoimipaikka As String,  _
                    ByVal Puhelin As String,  _
                    ByVal GSM As String,  _
                    ByVal Sähköposti As String,  _
                    ByVal Ytunnus As String) As tblLaskunbAsiakkaatRow
            Dim rowtblLaskunbAsiakkaatRow As tblLaskunbAsiakkaatRow = CType(Me.NewRow,tblLaskunbAsiakkaatRow)
            Dim columnValuesArray() As Object = New Object() {LaskuRivi, AsiakasRivi, Rooli, AsiakkaanNimi, Laskutusosoite, Postinumero, Postitoimipaikka, Puhelin, GSM, Sähköposti, Ytunnus}
            rowtblLaskunbAsiakkaatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblLaskunbAsiakkaatRow)
            Return rowtblLaskunbAsiakkaatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblLaskunbAsiakkaatDataTable = CType(MyBase.Clone,tblLaskunbAsiakkaatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblLaskunbAsiakkaatDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLaskuRivi = MyBase.Columns("LaskuRivi")
            Me.columnAsiakasRivi = MyBase.Columns("AsiakasRivi")
            Me.columnRooli = MyBase.Columns("Rooli")
            Me.columnAsiakkaanNimi = MyBase.Columns("AsiakkaanNimi")
            Me.columnLaskutusosoite = MyBase.Columns("Laskutusosoite")
            Me.columnPostinumero = MyBase.Columns("Postinumero")
            Me.columnPostitoimipaikka = MyBase.Columns("Postitoimipaikka")
            Me.columnPuhelin = MyBase.Columns("Puhelin")
            Me.columnGSM = MyBase.Columns("GSM")
            Me.columnSähköposti = MyBase.Columns("Sähköposti")
            Me.columnYtunnus = MyBase.Columns("Ytunnus")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLaskuRivi = New Global.System.Data.DataColumn("LaskuRivi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaskuRivi)
            Me.columnAsiakasRivi = New Global.System.Data.DataColumn("AsiakasRivi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsiakasRivi)
            Me.columnRooli = New Global.System.Data.DataColumn("Rooli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRooli)
            Me.columnAsiakkaanNimi = New Global.System.Data.DataColumn("AsiakkaanNimi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsiakkaanNimi)
            Me.columnLaskutusosoite = New Global.System.Data.DataColumn("Laskutusosoite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaskutusosoite)
            Me.columnPostinumero = New Global.System.Data.DataColumn("Postinumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostinumero)
            Me.columnPostitoimipaikka = New Global.System.Data.DataColumn("Postitoimipaikka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostitoimipaikka)
            Me.columnPuhelin = New Global.System.Data.DataColumn("Puhelin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuhelin)
            Me.columnGSM = New Global.System.Data.DataColumn("GSM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSM)
            Me.columnSähköposti = New Global.System.Data.DataColumn("Sähköposti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSähköposti)
            Me.columnYtunnus = New Global.System.Data.DataColumn("Ytunnus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYtunnus)
            Me.columnRooli.MaxLength = 5
            Me.columnAsiakkaanNimi.MaxLength = 255
            Me.columnLaskutusosoite.MaxLength = 255
            Me.columnPostinumero.MaxLength = 5
            Me.columnPostitoimipaikka.MaxLength = 50
            Me.columnPuhelin.MaxLength = 50
            Me.columnGSM.MaxLength = 50
            Me.columnSähköposti.MaxLength = 50
            Me.columnYtunnus.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblLaskunbAsiakkaatRow() As tblLaskunbAsiakkaatRow
            Return CType(Me.NewRow,tblLaskunbAsiakkaatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblLaskunbAsiakkaatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLaskunbAsiakkaatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblLaskunbAsiakkaatRowChangedEvent) Is Nothing) Then
                RaiseEvent tblLaskunbAsiakkaatRowChanged(Me, New tblLaskunbAsiakkaatRowChangeEvent(CType(e.Row,tblLaskunbAsiakkaatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblLaskunbAsiakkaatRowChangingEvent) Is Nothing) Then
                RaiseEvent tblLaskunbAsiakkaatRowChanging(Me, New tblLaskunbAsiakkaatRowChangeEvent(CType(e.Row,tblLaskunbAsiakkaatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblLaskunbAsiakkaatRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblLaskunbAsiakkaatRowDeleted(Me, New tblLaskunbAsiakkaatRowChangeEvent(CType(e.Row,tblLaskunbAsiakkaatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblLaskunbAsiakkaatRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblLaskunbAsiakkaatRowDeleting(Me, New tblLaskunbAsiakkaatRowChangeEvent(CType(e.Row,tblLaskunbAsiakkaatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblLaskunbAsiakkaatRow(ByVal row As tblLaskunbAsiakkaatRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblLaskunbAsiakkaatDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblLaskutDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRivi As Global.System.Data.DataColumn
        
        Private columnAsiakasnumero As Global.System.Data.DataColumn
        
        Private columnValmis As Global.System.Data.DataColumn
        
        Private columnLaskunpvm As Global.System.Data.DataColumn
        
        Private columnViitenumero As Global.System.Data.DataColumn
        
        Private columnEräpvm As Global.System.Data.DataColumn
        
        Private columnYhteensä_eur As Global.System.Data.DataColumn
        
        Private columnALV_eur As Global.System.Data.DataColumn
        
        Private columnAsiakasviite As Global.System.Data.DataColumn
        
        Private columnLaskutuslisä As Global.System.Data.DataColumn
        
        Private columnPAlisä As Global.System.Data.DataColumn
        
        Private columnALV_nolla As Global.System.Data.DataColumn
        
        Private columnMaksettu As Global.System.Data.DataColumn
        
        Private columnLaskunumero As Global.System.Data.DataColumn
        
        Private columnMaksutapa As Global.System.Data.DataColumn
        
        Private columnLisätiedot As Global.System.Data.DataColumn
        
        Private columnAsentajaTunnus As Global.System.Data.DataColumn
        
        Private columnOmRivi As Global.System.Data.DataColumn
        
        Private columnPientarvike As Global.System.Data.DataColumn
        
        Private columnMaksaja As Global.System.Data.DataColumn
        
        Private columnMaRivi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblLaskut"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public ReadOnly Property RiviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRivi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AsiakasnumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsiakasnumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValmisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValmis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LaskunpvmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaskunpvm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ViitenumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViitenumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EräpvmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEräpvm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Yhteensä_eurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYhteensä_eur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALV_eurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALV_eur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AsiakasviiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsiakasviite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LaskutuslisäColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaskutuslisä
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAlisäColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAlisä
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALV_nollaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALV_nolla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaksettuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaksettu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LaskunumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaskunumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaksutapaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaksutapa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LisätiedotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLisätiedot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AsentajaTunnusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsentajaTunnus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OmRiviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOmRivi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PientarvikeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPientarvike
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaksajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaksaja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaRiviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaRivi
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLaskutRow
            Get
                Return CType(Me.Rows(index),tblLaskutRow)
            End Get
        End Property
        
        Public Event tblLaskutRowChanging As tblLaskutRowChangeEventHandler
        
        Public Event tblLaskutRowChanged As tblLaskutRowChangeEventHandler
        
        Public Event tblLaskutRowDeleting As tblLaskutRowChangeEventHandler
        
        Public Event tblLaskutRowDeleted As tblLaskutRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblLaskutRow(ByVal row As tblLaskutRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblLaskutRow( _
                    ByVal Asiakasnumero As Integer,  _
                    ByVal Valmis As Boolean,  _
                    ByVal Laskunpvm As Date,  _
                    ByVal Viitenumero As String,  _
                    ByVal Eräpvm As Date,  _
                    ByVal Yhteensä_eur As Decimal,  _
                    ByVal ALV_eur As Decimal,  _
                    ByVal Asiakasviite As String,  _
                    ByVal Laskutuslisä As Decimal,  _
                    ByVal PAlisä As Decimal,  _
                    ByVal ALV_nolla As Boolean,  _
                    ByVal Maksettu As Boolean,  _
                    ByVal Laskunumero As Integer,  _
                    ByVal Maksutapa As String,  _
                    ByVal Lisätiedot As String,  _
                    ByVal AsentajaTunnus As String,  _
                    ByVal OmRivi As Integer,  _
                    ByVal Pientarvike As String,  _
                    ByVal Maksaja As String,  _
                    ByVal MaRivi As Integer) As tblLaskutRow
            Dim rowtblLaskutRow As tblLaskutRow = CType(Me.NewRow,tblLaskutRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Asiakasnumero, Valmis, Laskunpvm, Viitenumero, Eräpvm, Yhteensä_eur, ALV_eur, Asiakasviite, Laskutuslisä, PAlisä, ALV_nolla, Maksettu, Laskunumero, Maksutapa, Lisätiedot, AsentajaTunnus, OmRivi, Pientarvike, Maksaja, MaRivi}
            rowtblLaskutRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblLaskutRow)
            Return rowtblLaskutRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRivi(ByVal Rivi As Integer) As tblLaskutRow
            Return CType(Me.Rows.Find(New Object() {Rivi}),tblLaskutRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblLaskutDataTable = CType(MyBase.Clone,tblLaskutDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblLaskutDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRivi = MyBase.Columns("Rivi")
            Me.columnAsiakasnumero = MyBase.Columns("Asiakasnumero")
            Me.columnValmis = MyBase.Columns("Valmis")
            Me.columnLaskunpvm = MyBase.Columns("Laskunpvm")
            Me.columnViitenumero = MyBase.Columns("Viitenumero")
            Me.columnEräpvm = MyBase.Columns("Eräpvm")
            Me.columnYhteensä_eur = MyBase.Columns("Yhteensä_eur")
            Me.columnALV_eur = MyBase.Columns("ALV_eur")
            Me.columnAsiakasviite = MyBase.Columns("Asiakasviite")
            Me.columnLaskutuslisä = MyBase.Columns("Laskutuslisä")
            Me.columnPAlisä = MyBase.Columns("PAlisä")
            Me.columnALV_nolla = MyBase.Columns("ALV_nolla")
            Me.columnMaksettu = MyBase.Columns("Maksettu")
            Me.columnLaskunumero = MyBase.Columns("Laskunumero")
            Me.columnMaksutapa = MyBase.Columns("Maksutapa")
            Me.columnLisätiedot = MyBase.Columns("Lisätiedot")
            Me.columnAsentajaTunnus = MyBase.Columns("AsentajaTunnus")
            Me.columnOmRivi = MyBase.Columns("OmRivi")
            Me.columnPientarvike = MyBase.Columns("Pientarvike")
            Me.columnMaksaja = MyBase.Columns("Maksaja")
            Me.columnMaRivi = MyBase.Columns("MaRivi")
        End Sub
        
    End Class
    
    
End Class
