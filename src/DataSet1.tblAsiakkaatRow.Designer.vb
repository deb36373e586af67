Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryMyyntiraporttiDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryMyyntiraporttiRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryMyyntiraporttiRowDeleting(Me, New qryMyyntiraporttiRowChangeEvent(CType(e.Row,qryMyyntiraporttiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryMyyntiraporttiRow(ByVal row As qryMyyntiraporttiRow)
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
            attribute2.FixedValue = "qryMyyntiraporttiDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblAsentajatRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAsentajat As tblAsentajatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAsentajat = CType(Me.Table,tblAsentajatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tunnus() As String
            Get
                Return CType(Me(Me.tabletblAsentajat.TunnusColumn),String)
            End Get
            Set
                Me(Me.tabletblAsentajat.TunnusColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblAsiakkaatRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAsiakkaat As tblAsiakkaatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAsiakkaat = CType(Me.Table,tblAsiakkaatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rivi() As Integer
            Get
                Return CType(Me(Me.tabletblAsiakkaat.RiviColumn),Integer)
            End Get
            Set
                Me(Me.tabletblAsiakkaat.RiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AsiakkaanNimi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAsiakkaat.AsiakkaanNimiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsiakkaanNimi' in table 'tblAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAsiakkaat.AsiakkaanNimiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laskutusosoite() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAsiakkaat.LaskutusosoiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laskutusosoite' in table 'tblAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAsiakkaat.LaskutusosoiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postinumero() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAsiakkaat.PostinumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postinumero' in table 'tblAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAsiakkaat.PostinumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postitoimipaikka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAsiakkaat.PostitoimipaikkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postitoimipaikka' in table 'tblAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAsiakkaat.PostitoimipaikkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Puhelin() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAsiakkaat.PuhelinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puhelin' in table 'tblAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAsiakkaat.PuhelinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAsiakkaat.GSMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSM' in table 'tblAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAsiakkaat.GSMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sähköpostiosoite() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAsiakkaat.SähköpostiosoiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sähköpostiosoite' in table 'tblAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAsiakkaat.SähköpostiosoiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ytunnus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAsiakkaat.YtunnusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ytunnus' in table 'tblAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAsiakkaat.YtunnusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAsiakkaanNimiNull() As Boolean
            Return Me.IsNull(Me.tabletblAsiakkaat.AsiakkaanNimiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAsiakkaanNimiNull()
            Me(Me.tabletblAsiakkaat.AsiakkaanNimiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskutusosoiteNull() As Boolean
            Return Me.IsNull(Me.tabletblAsiakkaat.LaskutusosoiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskutusosoiteNull()
            Me(Me.tabletblAsiakkaat.LaskutusosoiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostinumeroNull() As Boolean
            Return Me.IsNull(Me.tabletblAsiakkaat.PostinumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostinumeroNull()
            Me(Me.tabletblAsiakkaat.PostinumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostitoimipaikkaNull() As Boolean
            Return Me.IsNull(Me.tabletblAsiakkaat.PostitoimipaikkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostitoimipaikkaNull()
            Me(Me.tabletblAsiakkaat.PostitoimipaikkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuhelinNull() As Boolean
            Return Me.IsNull(Me.tabletblAsiakkaat.PuhelinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuhelinNull()
            Me(Me.tabletblAsiakkaat.PuhelinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSMNull() As Boolean
            Return Me.IsNull(Me.tabletblAsiakkaat.GSMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSMNull()
            Me(Me.tabletblAsiakkaat.GSMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSähköpostiosoiteNull() As Boolean
            Return Me.IsNull(Me.tabletblAsiakkaat.SähköpostiosoiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSähköpostiosoiteNull()
            Me(Me.tabletblAsiakkaat.SähköpostiosoiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYtunnusNull() As Boolean
            Return Me.IsNull(Me.tabletblAsiakkaat.YtunnusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYtunnusNull()
            Me(Me.tabletblAsiakkaat.YtunnusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLaskunbAsiakkaatRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLaskunbAsiakkaat As tblLaskunbAsiakkaatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLaskunbAsiakkaat = CType(Me.Table,tblLaskunbAsiakkaatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LaskuRivi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskunbAsiakkaat.LaskuRiviColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LaskuRivi' in table 'tblLaskunbAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskunbAsiakkaat.LaskuRiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AsiakasRivi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskunbAsiakkaat.AsiakasRiviColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsiakasRivi' in table 'tblLaskunbAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskunbAsiakkaat.AsiakasRiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rooli() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskunbAsiakkaat.RooliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rooli' in table 'tblLaskunbAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskunbAsiakkaat.RooliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AsiakkaanNimi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskunbAsiakkaat.AsiakkaanNimiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsiakkaanNimi' in table 'tblLaskunbAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskunbAsiakkaat.AsiakkaanNimiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Laskutusosoite() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskunbAsiakkaat.LaskutusosoiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laskutusosoite' in table 'tblLaskunbAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskunbAsiakkaat.LaskutusosoiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postinumero() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskunbAsiakkaat.PostinumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postinumero' in table 'tblLaskunbAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskunbAsiakkaat.PostinumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postitoimipaikka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskunbAsiakkaat.PostitoimipaikkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postitoimipaikka' in table 'tblLaskunbAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskunbAsiakkaat.PostitoimipaikkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Puhelin() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskunbAsiakkaat.PuhelinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puhelin' in table 'tblLaskunbAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskunbAsiakkaat.PuhelinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskunbAsiakkaat.GSMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSM' in table 'tblLaskunbAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskunbAsiakkaat.GSMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sähköposti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskunbAsiakkaat.SähköpostiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sähköposti' in table 'tblLaskunbAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskunbAsiakkaat.SähköpostiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ytunnus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskunbAsiakkaat.YtunnusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ytunnus' in table 'tblLaskunbAsiakkaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskunbAsiakkaat.YtunnusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskuRiviNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskunbAsiakkaat.LaskuRiviColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskuRiviNull()
            Me(Me.tabletblLaskunbAsiakkaat.LaskuRiviColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAsiakasRiviNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskunbAsiakkaat.AsiakasRiviColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAsiakasRiviNull()
            Me(Me.tabletblLaskunbAsiakkaat.AsiakasRiviColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRooliNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskunbAsiakkaat.RooliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRooliNull()
            Me(Me.tabletblLaskunbAsiakkaat.RooliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAsiakkaanNimiNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskunbAsiakkaat.AsiakkaanNimiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAsiakkaanNimiNull()
            Me(Me.tabletblLaskunbAsiakkaat.AsiakkaanNimiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaskutusosoiteNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskunbAsiakkaat.LaskutusosoiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaskutusosoiteNull()
            Me(Me.tabletblLaskunbAsiakkaat.LaskutusosoiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostinumeroNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskunbAsiakkaat.PostinumeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostinumeroNull()
            Me(Me.tabletblLaskunbAsiakkaat.PostinumeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostitoimipaikkaNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskunbAsiakkaat.PostitoimipaikkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostitoimipaikkaNull()
            Me(Me.tabletblLaskunbAsiakkaat.PostitoimipaikkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuhelinNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskunbAsiakkaat.PuhelinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuhelinNull()
            Me(Me.tabletblLaskunbAsiakkaat.PuhelinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSMNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskunbAsiakkaat.GSMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSMNull()
            Me(Me.tabletblLaskunbAsiakkaat.GSMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSähköpostiNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskunbAsiakkaat.SähköpostiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSähköpostiNull()
            Me(Me.tabletblLaskunbAsiakkaat.SähköpostiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYtunnusNull() As Boolean
            Return Me.IsNull(Me.tabletblLaskunbAsiakkaat.YtunnusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYtunnusNull()
            Me(Me.tabletblLaskunbAsiakkaat.YtunnusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblLaskutRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLaskut As tblLaskutDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLaskut = CType(Me.Table,tblLaskutDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rivi() As Integer
            Get
                Return CType(Me(Me.tabletblLaskut.RiviColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLaskut.RiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Asiakasnumero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLaskut.AsiakasnumeroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Asiakasnumero' in table 'tblLaskut' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLaskut.AsiakasnumeroColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
