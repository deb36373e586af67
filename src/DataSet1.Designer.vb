Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tabletblAsentajat As tblAsentajatDataTable
    
    Private tabletblAsiakkaat As tblAsiakkaatDataTable
    
    Private tabletblLaskunbAsiakkaat As tblLaskunbAsiakkaatDataTable
    
    Private tabletblLaskut As tblLaskutDataTable
    
    Private tabletblMaksutavat As tblMaksutavatDataTable
    
    Private tabletblPostinumerot As tblPostinumerotDataTable
    
    Private tabletblTyöerittely As tblTyöerittelyDataTable
    
    Private tabletblYritys As tblYritysDataTable
    
    Private tabletaHallinta As taHallintaDataTable
    
    Private tableqryAsiakkaanTyöt As qryAsiakkaanTyötDataTable
    
    Private tableAsentajanTunnit As AsentajanTunnitDataTable
    
    Private tableqryMyyntiraportti As qryMyyntiraporttiDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblAsentajat")) Is Nothing) Then
                MyBase.Tables.Add(New tblAsentajatDataTable(ds.Tables("tblAsentajat")))
            End If
            If (Not (ds.Tables("tblAsiakkaat")) Is Nothing) Then
                MyBase.Tables.Add(New tblAsiakkaatDataTable(ds.Tables("tblAsiakkaat")))
            End If
            If (Not (ds.Tables("tblLaskunbAsiakkaat")) Is Nothing) Then
                MyBase.Tables.Add(New tblLaskunbAsiakkaatDataTable(ds.Tables("tblLaskunbAsiakkaat")))
            End If
            If (Not (ds.Tables("tblLaskut")) Is Nothing) Then
                MyBase.Tables.Add(New tblLaskutDataTable(ds.Tables("tblLaskut")))
            End If
            If (Not (ds.Tables("tblMaksutavat")) Is Nothing) Then
                MyBase.Tables.Add(New tblMaksutavatDataTable(ds.Tables("tblMaksutavat")))
            End If
            If (Not (ds.Tables("tblPostinumerot")) Is Nothing) Then
                MyBase.Tables.Add(New tblPostinumerotDataTable(ds.Tables("tblPostinumerot")))
            End If
            If (Not (ds.Tables("tblTyöerittely")) Is Nothing) Then
                MyBase.Tables.Add(New tblTyöerittelyDataTable(ds.Tables("tblTyöerittely")))
            End If
            If (Not (ds.Tables("tblYritys")) Is Nothing) Then
                MyBase.Tables.Add(New tblYritysDataTable(ds.Tables("tblYritys")))
            End If
            If (Not (ds.Tables("taHallinta")) Is Nothing) Then
                MyBase.Tables.Add(New taHallintaDataTable(ds.Tables("taHallinta")))
            End If
            If (Not (ds.Tables("qryAsiakkaanTyöt")) Is Nothing) Then
                MyBase.Tables.Add(New qryAsiakkaanTyötDataTable(ds.Tables("qryAsiakkaanTyöt")))
            End If
            If (Not (ds.Tables("AsentajanTunnit")) Is Nothing) Then
                MyBase.Tables.Add(New AsentajanTunnitDataTable(ds.Tables("AsentajanTunnit")))
            End If
            If (Not (ds.Tables("qryMyyntiraportti")) Is Nothing) Then
                MyBase.Tables.Add(New qryMyyntiraporttiDataTable(ds.Tables("qryMyyntiraportti")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAsentajat() As tblAsentajatDataTable
        Get
            Return Me.tabletblAsentajat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAsiakkaat() As tblAsiakkaatDataTable
        Get
            Return Me.tabletblAsiakkaat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLaskunbAsiakkaat() As tblLaskunbAsiakkaatDataTable
        Get
            Return Me.tabletblLaskunbAsiakkaat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLaskut() As tblLaskutDataTable
        Get
            Return Me.tabletblLaskut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMaksutavat() As tblMaksutavatDataTable
        Get
            Return Me.tabletblMaksutavat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPostinumerot() As tblPostinumerotDataTable
        Get
            Return Me.tabletblPostinumerot
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTyöerittely() As tblTyöerittelyDataTable
        Get
            Return Me.tabletblTyöerittely
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblYritys() As tblYritysDataTable
        Get
            Return Me.tabletblYritys
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property taHallinta() As taHallintaDataTable
        Get
            Return Me.tabletaHallinta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryAsiakkaanTyöt() As qryAsiakkaanTyötDataTable
        Get
            Return Me.tableqryAsiakkaanTyöt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AsentajanTunnit() As AsentajanTunnitDataTable
        Get
            Return Me.tableAsentajanTunnit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryMyyntiraportti() As qryMyyntiraporttiDataTable
        Get
            Return Me.tableqryMyyntiraportti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblAsentajat")) Is Nothing) Then
                MyBase.Tables.Add(New tblAsentajatDataTable(ds.Tables("tblAsentajat")))
            End If
            If (Not (ds.Tables("tblAsiakkaat")) Is Nothing) Then
                MyBase.Tables.Add(New tblAsiakkaatDataTable(ds.Tables("tblAsiakkaat")))
            End If
            If (Not (ds.Tables("tblLaskunbAsiakkaat")) Is Nothing) Then
                MyBase.Tables.Add(New tblLaskunbAsiakkaatDataTable(ds.Tables("tblLaskunbAsiakkaat")))
            End If
            If (Not (ds.Tables("tblLaskut")) Is Nothing) Then
                MyBase.Tables.Add(New tblLaskutDataTable(ds.Tables("tblLaskut")))
            End If
            If (Not (ds.Tables("tblMaksutavat")) Is Nothing) Then
                MyBase.Tables.Add(New tblMaksutavatDataTable(ds.Tables("tblMaksutavat")))
            End If
            If (Not (ds.Tables("tblPostinumerot")) Is Nothing) Then
                MyBase.Tables.Add(New tblPostinumerotDataTable(ds.Tables("tblPostinumerot")))
            End If
            If (Not (ds.Tables("tblTyöerittely")) Is Nothing) Then
                MyBase.Tables.Add(New tblTyöerittelyDataTable(ds.Tables("tblTyöerittely")))
            End If
            If (Not (ds.Tables("tblYritys")) Is Nothing) Then
                MyBase.Tables.Add(New tblYritysDataTable(ds.Tables("tblYritys")))
            End If
            If (Not (ds.Tables("taHallinta")) Is Nothing) Then
                MyBase.Tables.Add(New taHallintaDataTable(ds.Tables("taHallinta")))
            End If
            If (Not (ds.Tables("qryAsiakkaanTyöt")) Is Nothing) Then
                MyBase.Tables.Add(New qryAsiakkaanTyötDataTable(ds.Tables("qryAsiakkaanTyöt")))
            End If
            If (Not (ds.Tables("AsentajanTunnit")) Is Nothing) Then
                MyBase.Tables.Add(New AsentajanTunnitDataTable(ds.Tables("AsentajanTunnit")))
            End If
            If (Not (ds.Tables("qryMyyntiraportti")) Is Nothing) Then
                MyBase.Tables.Add(New qryMyyntiraporttiDataTable(ds.Tables("qryMyyntiraportti")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblAsentajat = CType(MyBase.Tables("tblAsentajat"),tblAsentajatDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAsentajat) Is Nothing) Then
                Me.tabletblAsentajat.InitVars
            End If
        End If
        Me.tabletblAsiakkaat = CType(MyBase.Tables("tblAsiakkaat"),tblAsiakkaatDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAsiakkaat) Is Nothing) Then
                Me.tabletblAsiakkaat.InitVars
            End If
        End If
        Me.tabletblLaskunbAsiakkaat = CType(MyBase.Tables("tblLaskunbAsiakkaat"),tblLaskunbAsiakkaatDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLaskunbAsiakkaat) Is Nothing) Then
                Me.tabletblLaskunbAsiakkaat.InitVars
            End If
        End If
        Me.tabletblLaskut = CType(MyBase.Tables("tblLaskut"),tblLaskutDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLaskut) Is Nothing) Then
                Me.tabletblLaskut.InitVars
            End If
        End If
        Me.tabletblMaksutavat = CType(MyBase.Tables("tblMaksutavat"),tblMaksutavatDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMaksutavat) Is Nothing) Then
                Me.tabletblMaksutavat.InitVars
            End If
        End If
        Me.tabletblPostinumerot = CType(MyBase.Tables("tblPostinumerot"),tblPostinumerotDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPostinumerot) Is Nothing) Then
                Me.tabletblPostinumerot.InitVars
            End If
        End If
        Me.tabletblTyöerittely = CType(MyBase.Tables("tblTyöerittely"),tblTyöerittelyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTyöerittely) Is Nothing) Then
                Me.tabletblTyöerittely.InitVars
            End If
        End If
        Me.tabletblYritys = CType(MyBase.Tables("tblYritys"),tblYritysDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblYritys) Is Nothing) Then
                Me.tabletblYritys.InitVars
            End If
        End If
        Me.tabletaHallinta = CType(MyBase.Tables("taHallinta"),taHallintaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletaHallinta) Is Nothing) Then
                Me.tabletaHallinta.InitVars
            End If
        End If
        Me.tableqryAsiakkaanTyöt = CType(MyBase.Tables("qryAsiakkaanTyöt"),qryAsiakkaanTyötDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryAsiakkaanTyöt) Is Nothing) Then
                Me.tableqryAsiakkaanTyöt.InitVars
            End If
        End If
        Me.tableAsentajanTunnit = CType(MyBase.Tables("AsentajanTunnit"),AsentajanTunnitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAsentajanTunnit) Is Nothing) Then
                Me.tableAsentajanTunnit.InitVars
            End If
        End If
        Me.tableqryMyyntiraportti = CType(MyBase.Tables("qryMyyntiraportti"),qryMyyntiraporttiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryMyyntiraportti) Is Nothing) Then
                Me.tableqryMyyntiraportti.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblAsentajat = New tblAsentajatDataTable()
        MyBase.Tables.Add(Me.tabletblAsentajat)
        Me.tabletblAsiakkaat = New tblAsiakkaatDataTable()
        MyBase.Tables.Add(Me.tabletblAsiakkaat)
        Me.tabletblLaskunbAsiakkaat = New tblLaskunbAsiakkaatDataTable()
        MyBase.Tables.Add(Me.tabletblLaskunbAsiakkaat)
        Me.tabletblLaskut = New tblLaskutDataTable()
        MyBase.Tables.Add(Me.tabletblLaskut)
        Me.tabletblMaksutavat = New tblMaksutavatDataTable()
        MyBase.Tables.Add(Me.tabletblMaksutavat)
        Me.tabletblPostinumerot = New tblPostinumerotDataTable()
        MyBase.Tables.Add(Me.tabletblPostinumerot)
        Me.tabletblTyöerittely = New tblTyöerittelyDataTable()
        MyBase.Tables.Add(Me.tabletblTyöerittely)
        Me.tabletblYritys = New tblYritysDataTable()
        MyBase.Tables.Add(Me.tabletblYritys)
        Me.tabletaHallinta = New taHallintaDataTable()
        MyBase.Tables.Add(Me.tabletaHallinta)
        Me.tableqryAsiakkaanTyöt = New qryAsiakkaanTyötDataTable()
        MyBase.Tables.Add(Me.tableqryAsiakkaanTyöt)
        Me.tableAsentajanTunnit = New AsentajanTunnitDataTable()
        MyBase.Tables.Add(Me.tableAsentajanTunnit)
        Me.tableqryMyyntiraportti = New qryMyyntiraporttiDataTable()
        MyBase.Tables.Add(Me.tableqryMyyntiraportti)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblAsentajat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblAsiakkaat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLaskunbAsiakkaat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLaskut() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMaksutavat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPostinumerot() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTyöerittely() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblYritys() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetaHallinta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryAsiakkaanTyöt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAsentajanTunnit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryMyyntiraportti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblAsentajatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTunnus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAsentajat"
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
        Public ReadOnly Property TunnusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTunnus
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblAsentajatRow
            Get
                Return CType(Me.Rows(index),tblAsentajatRow)
            End Get
        End Property
        
        Public Event tblAsentajatRowChanging As tblAsentajatRowChangeEventHandler
        
        Public Event tblAsentajatRowChanged As tblAsentajatRowChangeEventHandler
        
        Public Event tblAsentajatRowDeleting As tblAsentajatRowChangeEventHandler
        
        Public Event tblAsentajatRowDeleted As tblAsentajatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblAsentajatRow(ByVal row As tblAsentajatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblAsentajatRow(ByVal Tunnus As String) As tblAsentajatRow
            Dim rowtblAsentajatRow As tblAsentajatRow = CType(Me.NewRow,tblAsentajatRow)
            Dim columnValuesArray() As Object = New Object() {Tunnus}
            rowtblAsentajatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblAsentajatRow)
            Return rowtblAsentajatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTunnus(ByVal Tunnus As String) As tblAsentajatRow
            Return CType(Me.Rows.Find(New Object() {Tunnus}),tblAsentajatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
End Class
