Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class taHallintaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRivi As Global.System.Data.DataColumn
        
        Private columnLaskunumero As Global.System.Data.DataColumn
        
        Private columnAsiakkaanNimi As Global.System.Data.DataColumn
        
        Private columnLaskunpvm As Global.System.Data.DataColumn
        
        Private columnViitenumero As Global.System.Data.DataColumn
        
        Private columnYhteensä_eur As Global.System.Data.DataColumn
        
        Private columnEräpvm As Global.System.Data.DataColumn
        
        Private columnMaksettu As Global.System.Data.DataColumn
        
        Private columnOmRivi As Global.System.Data.DataColumn
        
        Private columnMaksutapa As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "taHallinta"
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
        Public ReadOnly Property LaskunumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaskunumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AsiakkaanNimiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsiakkaanNimi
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
        Public ReadOnly Property Yhteensä_eurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYhteensä_eur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EräpvmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEräpvm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaksettuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaksettu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OmRiviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOmRivi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaksutapaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaksutapa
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As taHallintaRow
            Get
                Return CType(Me.Rows(index),taHallintaRow)
            End Get
        End Property
        
        Public Event taHallintaRowChanging As taHallintaRowChangeEventHandler
        
        Public Event taHallintaRowChanged As taHallintaRowChangeEventHandler
        
        Public Event taHallintaRowDeleting As taHallintaRowChangeEventHandler
        
        Public Event taHallintaRowDeleted As taHallintaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtaHallintaRow(ByVal row As taHallintaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtaHallintaRow(ByVal Laskunumero As Integer, ByVal AsiakkaanNimi As String, ByVal Laskunpvm As Date, ByVal Viitenumero As String, ByVal Yhteensä_eur As Decimal, ByVal Eräpvm As Date, ByVal Maksettu As Boolean, ByVal OmRivi As Integer, ByVal Maksutapa As String) As taHallintaRow
            Dim rowtaHallintaRow As taHallintaRow = CType(Me.NewRow,taHallintaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Laskunumero, AsiakkaanNimi, Laskunpvm, Viitenumero, Yhteensä_eur, Eräpvm, Maksettu, OmRivi, Maksutapa}
            rowtaHallintaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtaHallintaRow)
            Return rowtaHallintaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As taHallintaDataTable = CType(MyBase.Clone,taHallintaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New taHallintaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRivi = MyBase.Columns("Rivi")
            Me.columnLaskunumero = MyBase.Columns("Laskunumero")
            Me.columnAsiakkaanNimi = MyBase.Columns("AsiakkaanNimi")
            Me.columnLaskunpvm = MyBase.Columns("Laskunpvm")
            Me.columnViitenumero = MyBase.Columns("Viitenumero")
            Me.columnYhteensä_eur = MyBase.Columns("Yhteensä_eur")
            Me.columnEräpvm = MyBase.Columns("Eräpvm")
            Me.columnMaksettu = MyBase.Columns("Maksettu")
            Me.columnOmRivi = MyBase.Columns("OmRivi")
            Me.columnMaksutapa = MyBase.Columns("Maksutapa")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRivi = New Global.System.Data.DataColumn("Rivi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRivi)
            Me.columnLaskunumero = New Global.System.Data.DataColumn("Laskunumero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaskunumero)
            Me.columnAsiakkaanNimi = New Global.System.Data.DataColumn("AsiakkaanNimi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsiakkaanNimi)
            Me.columnLaskunpvm = New Global.System.Data.DataColumn("Laskunpvm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaskunpvm)
            Me.columnViitenumero = New Global.System.Data.DataColumn("Viitenumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViitenumero)
            Me.columnYhteensä_eur = New Global.System.Data.DataColumn("Yhteensä_eur", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYhteensä_eur)
            Me.columnEräpvm = New Global.System.Data.DataColumn("Eräpvm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEräpvm)
            Me.columnMaksettu = New Global.System.Data.DataColumn("Maksettu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaksettu)
            Me.columnOmRivi = New Global.System.Data.DataColumn("OmRivi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOmRivi)
            Me.columnMaksutapa = New Global.System.Data.DataColumn("Maksutapa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaksutapa)
            Me.columnRivi.AutoIncrement = true
            Me.columnAsiakkaanNimi.MaxLength = 255
            Me.columnViitenumero.MaxLength = 255
            Me.columnMaksutapa.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtaHallintaRow() As taHallintaRow
            Return CType(Me.NewRow,taHallintaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New taHallintaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(taHallintaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.taHallintaRowChangedEvent) Is Nothing) Then
                RaiseEvent taHallintaRowChanged(Me, New taHallintaRowChangeEvent(CType(e.Row,taHallintaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.taHallintaRowChangingEvent) Is Nothing) Then
                RaiseEvent taHallintaRowChanging(Me, New taHallintaRowChangeEvent(CType(e.Row,taHallintaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.taHallintaRowDeletedEvent) Is Nothing) Then
                RaiseEvent taHallintaRowDeleted(Me, New taHallintaRowChangeEvent(CType(e.Row,taHallintaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.taHallintaRowDeletingEvent) Is Nothing) Then
                RaiseEvent taHallintaRowDeleting(Me, New taHallintaRowChangeEvent(CType(e.Row,taHallintaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetaHallintaRow(ByVal row As taHallintaRow)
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
            attribute2.FixedValue = "taHallintaDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryAsiakkaanTyötDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAsiakkaanNimi As Global.System.Data.DataColumn
        
        Private columnLaskunpvm As Global.System.Data.DataColumn
        
        Private columnKuvaus As Global.System.Data.DataColumn
        
        Private columnLaskunumero As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryAsiakkaanTyöt"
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
        Public ReadOnly Property AsiakkaanNimiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsiakkaanNimi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LaskunpvmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaskunpvm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KuvausColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuvaus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LaskunumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaskunumero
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryAsiakkaanTyötRow
            Get
                Return CType(Me.Rows(index),qryAsiakkaanTyötRow)
            End Get
        End Property
        
        Public Event qryAsiakkaanTyötRowChanging As qryAsiakkaanTyötRowChangeEventHandler
        
        Public Event qryAsiakkaanTyötRowChanged As qryAsiakkaanTyötRowChangeEventHandler
        
        Public Event qryAsiakkaanTyötRowDeleting As qryAsiakkaanTyötRowChangeEventHandler
        
        Public Event qryAsiakkaanTyötRowDeleted As qryAsiakkaanTyötRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryAsiakkaanTyötRow(ByVal row As qryAsiakkaanTyötRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryAsiakkaanTyötRow(ByVal AsiakkaanNimi As String, ByVal Laskunpvm As Date, ByVal Kuvaus As String, ByVal Laskunumero As Integer) As qryAsiakkaanTyötRow
            Dim rowqryAsiakkaanTyötRow As qryAsiakkaanTyötRow = CType(Me.NewRow,qryAsiakkaanTyötRow)
            Dim columnValuesArray() As Object = New Object() {AsiakkaanNimi, Laskunpvm, Kuvaus, Laskunumero}
            rowqryAsiakkaanTyötRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryAsiakkaanTyötRow)
            Return rowqryAsiakkaanTyötRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryAsiakkaanTyötDataTable = CType(MyBase.Clone,qryAsiakkaanTyötDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryAsiakkaanTyötDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAsiakkaanNimi = MyBase.Columns("AsiakkaanNimi")
            Me.columnLaskunpvm = MyBase.Columns("Laskunpvm")
            Me.columnKuvaus = MyBase.Columns("Kuvaus")
            Me.columnLaskunumero = MyBase.Columns("Laskunumero")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAsiakkaanNimi = New Global.System.Data.DataColumn("AsiakkaanNimi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsiakkaanNimi)
            Me.columnLaskunpvm = New Global.System.Data.DataColumn("Laskunpvm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaskunpvm)
            Me.columnKuvaus = New Global.System.Data.DataColumn("Kuvaus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuvaus)
            Me.columnLaskunumero = New Global.System.Data.DataColumn("Laskunumero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaskunumero)
            Me.columnAsiakkaanNimi.MaxLength = 255
            Me.columnKuvaus.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryAsiakkaanTyötRow() As qryAsiakkaanTyötRow
            Return CType(Me.NewRow,qryAsiakkaanTyötRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryAsiakkaanTyötRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryAsiakkaanTyötRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryAsiakkaanTyötRowChangedEvent) Is Nothing) Then
                RaiseEvent qryAsiakkaanTyötRowChanged(Me, New qryAsiakkaanTyötRowChangeEvent(CType(e.Row,qryAsiakkaanTyötRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryAsiakkaanTyötRowChangingEvent) Is Nothing) Then
                RaiseEvent qryAsiakkaanTyötRowChanging(Me, New qryAsiakkaanTyötRowChangeEvent(CType(e.Row,qryAsiakkaanTyötRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryAsiakkaanTyötRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryAsiakkaanTyötRowDeleted(Me, New qryAsiakkaanTyötRowChangeEvent(CType(e.Row,qryAsiakkaanTyötRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryAsiakkaanTyötRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryAsiakkaanTyötRowDeleting(Me, New qryAsiakkaanTyötRowChangeEvent(CType(e.Row,qryAsiakkaanTyötRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryAsiakkaanTyötRow(ByVal row As qryAsiakkaanTyötRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
