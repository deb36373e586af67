' Plain stand-in for the Windows-only ReportViewer control (Microsoft.Reporting.WinForms). It has
' no layout engine: it loads the embedded report (RDL) the code names and shows, as text, the
' parameters and each data set of the report as rows of the fields the report declares, taken
' from the data source of the same name. Render gives the same text as a PDF file.
Imports System.Xml

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ReportParameter
        Public Property Name As String
        Public Property Value As String

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
        ''' <summary>
        ''' Stored but never read by this stub.
        ''' </summary>
        Public Property EnableExternalImages As Boolean
        Friend ReadOnly Parametrit As New List(Of ReportParameter)

        ''' <summary>
        ''' Names the report does not declare are kept without complaint, where the real LocalReport
        ''' raises an error for them.
        ''' </summary>
        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                Parametrit.RemoveAll(Function(q) q.Name = p.Name)
                Parametrit.Add(p)
            Next
        End Sub

        ''' <summary>The report as lines of text; a missing report gives an error line.</summary>
        Friend Function Rivit() As List(Of String)
            Dim tulos As New List(Of String)
            Dim virta As IO.Stream = Nothing
            For Each kokoonpano As Global.System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If Not kokoonpano.IsDynamic Then virta = kokoonpano.GetManifestResourceStream(ReportEmbeddedResource)
                If virta IsNot Nothing Then Exit For
            Next
            If virta Is Nothing Then
                tulos.Add("Virhe: raporttia " & ReportEmbeddedResource & " ei löydy.")
                Return tulos
            End If
            Dim rdl As New XmlDocument
            rdl.Load(virta)
            Dim ns As New XmlNamespaceManager(rdl.NameTable)
            ns.AddNamespace("r", rdl.DocumentElement.NamespaceURI)
            Dim otsikko As XmlNode = rdl.SelectSingleNode("//r:Description", ns)
            If otsikko IsNot Nothing Then tulos.Add(otsikko.InnerText)
            For Each p As ReportParameter In Parametrit
                tulos.Add(p.Name & ": " & p.Value)
            Next
            For Each joukko As XmlNode In rdl.SelectNodes("//r:DataSets/r:DataSet", ns)
                Dim nimi As String = joukko.Attributes("Name").Value
                Dim kentät As New List(Of String)
                For Each kenttä As XmlNode In joukko.SelectNodes("r:Fields/r:Field/r:DataField", ns)
                    kentät.Add(kenttä.InnerText)
                Next
                tulos.Add("")
                tulos.Add("[" & nimi & "]")
                tulos.Add(String.Join(vbTab, kentät))
                Dim lähde As ReportDataSource = DataSources.Find(Function(d) d.Name = nimi)
                If lähde Is Nothing Then Continue For
                Dim lista As IEnumerable = TryCast(lähde.Value, IEnumerable)
                If TypeOf lähde.Value Is ComponentModel.IListSource Then lista = CType(lähde.Value, ComponentModel.IListSource).GetList()
                If lista Is Nothing Then Continue For
                For Each alkio As Object In lista
                    Dim näkymä As DataRowView = TryCast(alkio, DataRowView)
                    Dim rivi As DataRow = If(näkymä IsNot Nothing, näkymä.Row, TryCast(alkio, DataRow))
                    If rivi Is Nothing Then Continue For
                    Dim arvot As New List(Of String)
                    For Each k As String In kentät
                        arvot.Add(If(rivi.Table.Columns.Contains(k), Convert.ToString(rivi(k)), ""))
                    Next
                    tulos.Add(String.Join(vbTab, arvot))
                Next
            Next
            Return tulos
        End Function

        ''' <summary>"PDF" gives the report's text as a PDF file of A4 pages.</summary>
        Public Function Render(ByVal format As String) As Byte()
            ' The format is ignored, so any name gives this PDF. The real Render also produces
            ' Excel, Word or image output and throws for a format it does not know.
            Return Pdf.Tee(Rivit())
        End Function
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _näyttö As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            Controls.Add(_näyttö)
        End Sub

        ''' <summary>
        ''' The text is built at once on the calling thread, where the real viewer processes the
        ''' report in the background.
        ''' </summary>
        Public Sub RefreshReport()
            If String.IsNullOrEmpty(LocalReport.ReportEmbeddedResource) Then Return
            _näyttö.Text = String.Join(Environment.NewLine, LocalReport.Rivit())
        End Sub

        Public Overrides Property Text As String
            Get
                Return _näyttö.Text
            End Get
            Set(ByVal value As String)
                _näyttö.Text = value
            End Set
        End Property
    End Class

    ''' <summary>Writes lines of text as a plain PDF file (Helvetica, 60 lines an A4 page).</summary>
    Friend Module Pdf
        Function Tee(ByVal rivit As List(Of String)) As Byte()
            Dim sivut As New List(Of String)
            For alku As Integer = 0 To Math.Max(rivit.Count - 1, 0) Step 60
                Dim sisältö As New Text.StringBuilder("BT /F1 9 Tf 40 800 Td 12 TL" & vbLf)
                For i As Integer = alku To Math.Min(alku + 59, rivit.Count - 1)
                    Dim t As String = rivit(i).Replace("\", "\\").Replace("(", "\(").Replace(")", "\)").Replace(vbTab, "    ")
                    sisältö.Append("(" & t & ") Tj T*" & vbLf)
                Next
                sisältö.Append("ET")
                sivut.Add(sisältö.ToString())
            Next
            Dim oliot As New List(Of String)
            oliot.Add("<< /Type /Catalog /Pages 2 0 R >>")
            Dim lapset As New List(Of String)
            For i As Integer = 0 To sivut.Count - 1
                lapset.Add((4 + i * 2) & " 0 R")
            Next
            oliot.Add("<< /Type /Pages /Kids [" & String.Join(" ", lapset) & "] /Count " & sivut.Count & " >>")
            oliot.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
            Dim koodaus As Text.Encoding = Text.Encoding.GetEncoding(28591)
            For i As Integer = 0 To sivut.Count - 1
                oliot.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + i * 2) & " 0 R >>")
                oliot.Add("<< /Length " & koodaus.GetByteCount(sivut(i)) & " >>" & vbLf & "stream" & vbLf & sivut(i) & vbLf & "endstream")
            Next
            Dim tiedosto As New IO.MemoryStream
            Dim kirjoita = Sub(s As String)
                               Dim b() As Byte = koodaus.GetBytes(s)
                               tiedosto.Write(b, 0, b.Length)
                           End Sub
            kirjoita("%PDF-1.4" & vbLf)
            Dim kohdat As New List(Of Long)
            For i As Integer = 0 To oliot.Count - 1
                kohdat.Add(tiedosto.Position)
                kirjoita((i + 1) & " 0 obj" & vbLf & oliot(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Long = tiedosto.Position
            kirjoita("xref" & vbLf & "0 " & (oliot.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each k As Long In kohdat
                kirjoita(k.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            kirjoita("trailer" & vbLf & "<< /Size " & (oliot.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return tiedosto.ToArray()
        End Function
    End Module

End Namespace
