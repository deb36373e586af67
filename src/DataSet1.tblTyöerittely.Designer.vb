Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPostinumerotDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPostinumerotDataTable = CType(MyBase.Clone, tblPostinumerotDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPostinumerotDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPostinumero = MyBase.Columns("Postinumero")
            Me.columnPostitoimipaikka = MyBase.Columns("Postitoimipaikka")
            Me.columnPostitoimipaikka_sw = MyBase.Columns("Postitoimipaikka_sw")
            Me.columnKieli = MyBase.Columns("Kieli")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPostinumero = New Global.System.Data.DataColumn("Postinumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostinumero)
            Me.columnPostitoimipaikka = New Global.System.Data.DataColumn("Postitoimipaikka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostitoimipaikka)
            Me.columnPostitoimipaikka_sw = New Global.System.Data.DataColumn("Postitoimipaikka_sw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostitoimipaikka_sw)
            Me.columnKieli = New Global.System.Data.DataColumn("Kieli", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKieli)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPostinumero}, true))
            Me.columnPostinumero.AllowDBNull = false
            Me.columnPostinumero.Unique = true
            Me.columnPostinumero.MaxLength = 5
            Me.columnPostitoimipaikka.MaxLength = 50
            Me.columnPostitoimipaikka_sw.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPostinumerotRow() As tblPostinumerotRow
            Return CType(Me.NewRow,tblPostinumerotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPostinumerotRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPostinumerotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPostinumerotRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPostinumerotRowChanged(Me, New tblPostinumerotRowChangeEvent(CType(e.Row,tblPostinumerotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPostinumerotRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPostinumerotRowChanging(Me, New tblPostinumerotRowChangeEvent(CType(e.Row,tblPostinumerotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPostinumerotRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPostinumerotRowDeleted(Me, New tblPostinumerotRowChangeEvent(CType(e.Row,tblPostinumerotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPostinumerotRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPostinumerotRowDeleting(Me, New tblPostinumerotRowChangeEvent(CType(e.Row,tblPostinumerotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPostinumerotRow(ByVal row As tblPostinumerotRow)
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
            attribute2.FixedValue = "tblPostinumerotDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblTyöerittelyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRivi As Global.System.Data.DataColumn
        
        Private columnLaskurivi As Global.System.Data.DataColumn
        
        Private columnAlkupvm As Global.System.Data.DataColumn
        
        Private columnLoppupvm As Global.System.Data.DataColumn
        
        Private columnKuvaus As Global.System.Data.DataColumn
        
        Private columnMäärä As Global.System.Data.DataColumn
        
        Private columnYksikkö As Global.System.Data.DataColumn
        
        Private columnVeloitus As Global.System.Data.DataColumn
        
        Private columnYhteensä As Global.System.Data.DataColumn
        
        Private columnAleProsentti As Global.System.Data.DataColumn
        
        Private columnALV As Global.System.Data.DataColumn
        
        Private columnYhteensäALV As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTyöerittely"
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
        Public ReadOnly Property LaskuriviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaskurivi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlkupvmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlkupvm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoppupvmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoppupvm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KuvausColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuvaus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MääräColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMäärä
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YksikköColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYksikkö
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VeloitusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVeloitus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YhteensäColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYhteensä
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AleProsenttiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAleProsentti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YhteensäALVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYhteensäALV
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTyöerittelyRow
            Get
                Return CType(Me.Rows(index),tblTyöerittelyRow)
            End Get
        End Property
        
        Public Event tblTyöerittelyRowChanging As tblTyöerittelyRowChangeEventHandler
        
        Public Event tblTyöerittelyRowChanged As tblTyöerittelyRowChangeEventHandler
        
        Public Event tblTyöerittelyRowDeleting As tblTyöerittelyRowChangeEventHandler
        
        Public Event tblTyöerittelyRowDeleted As tblTyöerittelyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblTyöerittelyRow(ByVal row As tblTyöerittelyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTyöerittelyRow(ByVal Laskurivi As Integer, ByVal Alkupvm As Date, ByVal Loppupvm As Date, ByVal Kuvaus As String, ByVal Määrä As Decimal, ByVal Yksikkö As String, ByVal Veloitus As Decimal, ByVal Yhteensä As Decimal, ByVal AleProsentti As Decimal, ByVal ALV As Decimal, ByVal YhteensäALV As Decimal) As tblTyöerittelyRow
            Dim rowtblTyöerittelyRow As tblTyöerittelyRow = CType(Me.NewRow,tblTyöerittelyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Laskurivi, Alkupvm, Loppupvm, Kuvaus, Määrä, Yksikkö, Veloitus, Yhteensä, AleProsentti, ALV, YhteensäALV}
            rowtblTyöerittelyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTyöerittelyRow)
            Return rowtblTyöerittelyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRivi(ByVal Rivi As Integer) As tblTyöerittelyRow
            Return CType(Me.Rows.Find(New Object() {Rivi}),tblTyöerittelyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTyöerittelyDataTable = CType(MyBase.Clone, tblTyöerittelyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTyöerittelyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRivi = MyBase.Columns("Rivi")
            Me.columnLaskurivi = MyBase.Columns("Laskurivi")
            Me.columnAlkupvm = MyBase.Columns("Alkupvm")
            Me.columnLoppupvm = MyBase.Columns("Loppupvm")
            Me.columnKuvaus = MyBase.Columns("Kuvaus")
            Me.columnMäärä = MyBase.Columns("Määrä")
            Me.columnYksikkö = MyBase.Columns("Yksikkö")
            Me.columnVeloitus = MyBase.Columns("Veloitus")
            Me.columnYhteensä = MyBase.Columns("Yhteensä")
            Me.columnAleProsentti = MyBase.Columns("AleProsentti")
            Me.columnALV = MyBase.Columns("ALV")
            Me.columnYhteensäALV = MyBase.Columns("YhteensäALV")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRivi = New Global.System.Data.DataColumn("Rivi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRivi)
            Me.columnLaskurivi = New Global.System.Data.DataColumn("Laskurivi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaskurivi)
            Me.columnAlkupvm = New Global.System.Data.DataColumn("Alkupvm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlkupvm)
            Me.columnLoppupvm = New Global.System.Data.DataColumn("Loppupvm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoppupvm)
            Me.columnKuvaus = New Global.System.Data.DataColumn("Kuvaus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuvaus)
            Me.columnMäärä = New Global.System.Data.DataColumn("Määrä", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMäärä)
            Me.columnYksikkö = New Global.System.Data.DataColumn("Yksikkö", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYksikkö)
            Me.columnVeloitus = New Global.System.Data.DataColumn("Veloitus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeloitus)
            Me.columnYhteensä = New Global.System.Data.DataColumn("Yhteensä", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYhteensä)
            Me.columnAleProsentti = New Global.System.Data.DataColumn("AleProsentti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAleProsentti)
            Me.columnALV = New Global.System.Data.DataColumn("ALV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALV)
            Me.columnYhteensäALV = New Global.System.Data.DataColumn("YhteensäALV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYhteensäALV)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRivi}, true))
            Me.columnRivi.AutoIncrement = true
            Me.columnRivi.AllowDBNull = false
            Me.columnRivi.Unique = true
            Me.columnKuvaus.MaxLength = 255
            Me.columnYksikkö.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTyöerittelyRow() As tblTyöerittelyRow
            Return CType(Me.NewRow,tblTyöerittelyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTyöerittelyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTyöerittelyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblTyöerittelyRowChangedEvent) Is Nothing) Then
                RaiseEvent tblTyöerittelyRowChanged(Me, New tblTyöerittelyRowChangeEvent(CType(e.Row,tblTyöerittelyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblTyöerittelyRowChangingEvent) Is Nothing) Then
                RaiseEvent tblTyöerittelyRowChanging(Me, New tblTyöerittelyRowChangeEvent(CType(e.Row,tblTyöerittelyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblTyöerittelyRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblTyöerittelyRowDeleted(Me, New tblTyöerittelyRowChangeEvent(CType(e.Row,tblTyöerittelyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblTyöerittelyRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblTyöerittelyRowDeleting(Me, New tblTyöerittelyRowChangeEvent(CType(e.Row,tblTyöerittelyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblTyöerittelyRow(ByVal row As tblTyöerittelyRow)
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
            attribute2.FixedValue = "tblTyöerittelyDataTable"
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
    Partial Public Class tblYritysDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNimi As Global.System.Data.DataColumn
        
        Private columnOsoite As Global.System.Data.DataColumn
        
        Private columnPostinumero As Global.System.Data.DataColumn
        
        Private columnPostitoimipaikka As Global.System.Data.DataColumn
        
        Private columnPuhelin As Global.System.Data.DataColumn
        
        Private columnFaxi As Global.System.Data.DataColumn
        
        Private columnYtunnus As Global.System.Data.DataColumn
        
        Private columnTuntiveloitus As Global.System.Data.DataColumn
        
        Private columnKplVeloitus As Global.System.Data.DataColumn
        
        Private columnPainoVeloitus As Global.System.Data.DataColumn
        
        Private columnMatkaVeloitus As Global.System.Data.DataColumn
        
        Private columnTilavuusveloitus As Global.System.Data.DataColumn
        
        Private columnLavametriVeloitus As Global.System.Data.DataColumn
        
        Private columnPolttoainelisa As Global.System.Data.DataColumn
        
        Private columnALVpros As Global.System.Data.DataColumn
        
        Private columnPankki As Global.System.Data.DataColumn
        
        Private columnPankkitili1 As Global.System.Data.DataColumn
        
        Private columnPankkitili2 As Global.System.Data.DataColumn
        
        Private columnKotipaikka As Global.System.Data.DataColumn
        
        Private columnMaksuehto As Global.System.Data.DataColumn
        
        Private columnHuomautusaika As Global.System.Data.DataColumn
        
        Private columnViivastyskorko As Global.System.Data.DataColumn
        
        Private columnMaksukehoitus As Global.System.Data.DataColumn
        
        Private columnTulosteita As Global.System.Data.DataColumn
        
        Private columnLaskutuslisa As Global.System.Data.DataColumn
        
        Private columnDemopvm As Global.System.Data.DataColumn
        
        Private columnTunnus As Global.System.Data.DataColumn
        
        Private columnLisenssi As Global.System.Data.DataColumn
        
        Private columnSähköposti As Global.System.Data.DataColumn
        
        Private columnLogo As Global.System.Data.DataColumn
        
        Private columnSeuraavanro As Global.System.Data.DataColumn
        
        Private columnIBAN As Global.System.Data.DataColumn
        
        Private columnBIC As Global.System.Data.DataColumn
        
        Private columnTekstitIsolla As Global.System.Data.DataColumn
        
        Private columnRivi As Global.System.Data.DataColumn
        
        Private columnAleSarake As Global.System.Data.DataColumn
        
        Private columnSMTP As Global.System.Data.DataColumn
        
        Private columnDemopvm2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblYritys"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
