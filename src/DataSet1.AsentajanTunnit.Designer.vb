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
    Public Class AsentajanTunnitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLaskunpvm As Global.System.Data.DataColumn
        
        Private columnAsentajaTunnus As Global.System.Data.DataColumn
        
        Private columnMäärä As Global.System.Data.DataColumn
        
        Private columnYksikkö As Global.System.Data.DataColumn
        
        Private columnYhteensä As Global.System.Data.DataColumn
        
        Private columnKuu As Global.System.Data.DataColumn
        
        Private columnVuosi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AsentajanTunnit"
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
        Public ReadOnly Property LaskunpvmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaskunpvm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AsentajaTunnusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsentajaTunnus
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
        Public ReadOnly Property YhteensäColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYhteensä
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KuuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VuosiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVuosi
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AsentajanTunnitRow
            Get
                Return CType(Me.Rows(index),AsentajanTunnitRow)
            End Get
        End Property
        
        Public Event AsentajanTunnitRowChanging As AsentajanTunnitRowChangeEventHandler
        
        Public Event AsentajanTunnitRowChanged As AsentajanTunnitRowChangeEventHandler
        
        Public Event AsentajanTunnitRowDeleting As AsentajanTunnitRowChangeEventHandler
        
        Public Event AsentajanTunnitRowDeleted As AsentajanTunnitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAsentajanTunnitRow(ByVal row As AsentajanTunnitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAsentajanTunnitRow(ByVal Laskunpvm As Date, ByVal AsentajaTunnus As String, ByVal Määrä As Decimal, ByVal Yksikkö As String, ByVal Yhteensä As Decimal, ByVal Kuu As Short, ByVal Vuosi As Short) As AsentajanTunnitRow
            Dim rowAsentajanTunnitRow As AsentajanTunnitRow = CType(Me.NewRow,AsentajanTunnitRow)
            Dim columnValuesArray() As Object = New Object() {Laskunpvm, AsentajaTunnus, Määrä, Yksikkö, Yhteensä, Kuu, Vuosi}
            rowAsentajanTunnitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAsentajanTunnitRow)
            Return rowAsentajanTunnitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AsentajanTunnitDataTable = CType(MyBase.Clone,AsentajanTunnitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AsentajanTunnitDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLaskunpvm = MyBase.Columns("Laskunpvm")
            Me.columnAsentajaTunnus = MyBase.Columns("AsentajaTunnus")
            Me.columnMäärä = MyBase.Columns("Määrä")
            Me.columnYksikkö = MyBase.Columns("Yksikkö")
            Me.columnYhteensä = MyBase.Columns("Yhteensä")
            Me.columnKuu = MyBase.Columns("Kuu")
            Me.columnVuosi = MyBase.Columns("Vuosi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLaskunpvm = New Global.System.Data.DataColumn("Laskunpvm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaskunpvm)
            Me.columnAsentajaTunnus = New Global.System.Data.DataColumn("AsentajaTunnus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsentajaTunnus)
            Me.columnMäärä = New Global.System.Data.DataColumn("Määrä", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMäärä)
            Me.columnYksikkö = New Global.System.Data.DataColumn("Yksikkö", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYksikkö)
            Me.columnYhteensä = New Global.System.Data.DataColumn("Yhteensä", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYhteensä)
            Me.columnKuu = New Global.System.Data.DataColumn("Kuu", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuu)
            Me.columnVuosi = New Global.System.Data.DataColumn("Vuosi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVuosi)
            Me.columnAsentajaTunnus.MaxLength = 255
            Me.columnYksikkö.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAsentajanTunnitRow() As AsentajanTunnitRow
            Return CType(Me.NewRow,AsentajanTunnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AsentajanTunnitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AsentajanTunnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AsentajanTunnitRowChangedEvent) Is Nothing) Then
                RaiseEvent AsentajanTunnitRowChanged(Me, New AsentajanTunnitRowChangeEvent(CType(e.Row,AsentajanTunnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AsentajanTunnitRowChangingEvent) Is Nothing) Then
                RaiseEvent AsentajanTunnitRowChanging(Me, New AsentajanTunnitRowChangeEvent(CType(e.Row,AsentajanTunnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AsentajanTunnitRowDeletedEvent) Is Nothing) Then
                RaiseEvent AsentajanTunnitRowDeleted(Me, New AsentajanTunnitRowChangeEvent(CType(e.Row,AsentajanTunnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AsentajanTunnitRowDeletingEvent) Is Nothing) Then
                RaiseEvent AsentajanTunnitRowDeleting(Me, New AsentajanTunnitRowChangeEvent(CType(e.Row,AsentajanTunnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAsentajanTunnitRow(ByVal row As AsentajanTunnitRow)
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
            attribute2.FixedValue = "AsentajanTunnitDataTable"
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
    Partial Public Class qryMyyntiraporttiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMaksutapa As Global.System.Data.DataColumn
        
        Private columnKaikkiYhteensä As Global.System.Data.DataColumn
        
        Private columnALV As Global.System.Data.DataColumn
        
        Private columnVeroton As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryMyyntiraportti"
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
        Public ReadOnly Property MaksutapaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaksutapa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaikkiYhteensäColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaikkiYhteensä
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VerotonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVeroton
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryMyyntiraporttiRow
            Get
                Return CType(Me.Rows(index),qryMyyntiraporttiRow)
            End Get
        End Property
        
        Public Event qryMyyntiraporttiRowChanging As qryMyyntiraporttiRowChangeEventHandler
        
        Public Event qryMyyntiraporttiRowChanged As qryMyyntiraporttiRowChangeEventHandler
        
        Public Event qryMyyntiraporttiRowDeleting As qryMyyntiraporttiRowChangeEventHandler
        
        Public Event qryMyyntiraporttiRowDeleted As qryMyyntiraporttiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryMyyntiraporttiRow(ByVal row As qryMyyntiraporttiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryMyyntiraporttiRow(ByVal Maksutapa As String, ByVal KaikkiYhteensä As Decimal, ByVal ALV As Decimal, ByVal Veroton As Decimal) As qryMyyntiraporttiRow
            Dim rowqryMyyntiraporttiRow As qryMyyntiraporttiRow = CType(Me.NewRow,qryMyyntiraporttiRow)
            Dim columnValuesArray() As Object = New Object() {Maksutapa, KaikkiYhteensä, ALV, Veroton}
            rowqryMyyntiraporttiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryMyyntiraporttiRow)
            Return rowqryMyyntiraporttiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryMyyntiraporttiDataTable = CType(MyBase.Clone,qryMyyntiraporttiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryMyyntiraporttiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMaksutapa = MyBase.Columns("Maksutapa")
            Me.columnKaikkiYhteensä = MyBase.Columns("KaikkiYhteensä")
            Me.columnALV = MyBase.Columns("ALV")
            Me.columnVeroton = MyBase.Columns("Veroton")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMaksutapa = New Global.System.Data.DataColumn("Maksutapa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaksutapa)
            Me.columnKaikkiYhteensä = New Global.System.Data.DataColumn("KaikkiYhteensä", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaikkiYhteensä)
            Me.columnALV = New Global.System.Data.DataColumn("ALV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALV)
            Me.columnVeroton = New Global.System.Data.DataColumn("Veroton", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeroton)
            Me.columnMaksutapa.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryMyyntiraporttiRow() As qryMyyntiraporttiRow
            Return CType(Me.NewRow,qryMyyntiraporttiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryMyyntiraporttiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryMyyntiraporttiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryMyyntiraporttiRowChangedEvent) Is Nothing) Then
                RaiseEvent qryMyyntiraporttiRowChanged(Me, New qryMyyntiraporttiRowChangeEvent(CType(e.Row,qryMyyntiraporttiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryMyyntiraporttiRowChangingEvent) Is Nothing) Then
                RaiseEvent qryMyyntiraporttiRowChanging(Me, New qryMyyntiraporttiRowChangeEvent(CType(e.Row,qryMyyntiraporttiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryMyyntiraporttiRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryMyyntiraporttiRowDeleted(Me, New qryMyyntiraporttiRowChangeEvent(CType(e.Row,qryMyyntiraporttiRow), e.Action))
            End If
        End Sub
        
    End Class
End Class
