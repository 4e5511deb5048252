Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsVorgaenge"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsVorgaenge
    Inherits Global.System.Data.DataSet
    
    Private tablegrartikel As grartikelDataTable
    
    Private tablebuchvorgaenge As buchvorgaengeDataTable
    
    Private tablebuchvorgaengeausdrucke As buchvorgaengeausdruckeDataTable
    
    Private tablebuchvorgaengeeigenschaften As buchvorgaengeeigenschaftenDataTable
    
    Private tablebuchvorgaengestatus As buchvorgaengestatusDataTable
    
    Private _tablebuchvorgang_artikeldetaillager As _buchvorgang_artikeldetaillagerDataTable
    
    Private tablebuchvorgangeigenschaft As buchvorgangeigenschaftDataTable
    
    Private tablebuchvorgang As buchvorgangDataTable
    
    Private _tablebuchvorgang_artikel As _buchvorgang_artikelDataTable
    
    Private tablebuchvorgangtyp As buchvorgangtypDataTable
    
    Private tablebuchVorgangListe As buchVorgangListeDataTable
    
    Private tablebuchVorgangArtikelVerkauf As buchVorgangArtikelVerkaufDataTable
    
    Private _relationbuchVorgang_artikel_ibfk_1 As Global.System.Data.DataRelation
    
    Private _relationbuchVorgang_artikel_ibfk_2 As Global.System.Data.DataRelation
    
    Private relationbuchVorgangTyp_ibfk_1 As Global.System.Data.DataRelation
    
    Private relationbuchvorgangtyp_buchvorgangeigenschaft As Global.System.Data.DataRelation
    
    Private relationbuchvorgangtyp_buchvorgaengestatus As Global.System.Data.DataRelation
    
    Private relationbuchvorgang_buchvorgaengeeigenschaften As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("grartikel")) Is Nothing) Then
                MyBase.Tables.Add(New grartikelDataTable(ds.Tables("grartikel")))
            End If
            If (Not (ds.Tables("buchvorgaenge")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgaengeDataTable(ds.Tables("buchvorgaenge")))
            End If
            If (Not (ds.Tables("buchvorgaengeausdrucke")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgaengeausdruckeDataTable(ds.Tables("buchvorgaengeausdrucke")))
            End If
            If (Not (ds.Tables("buchvorgaengeeigenschaften")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgaengeeigenschaftenDataTable(ds.Tables("buchvorgaengeeigenschaften")))
            End If
            If (Not (ds.Tables("buchvorgaengestatus")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgaengestatusDataTable(ds.Tables("buchvorgaengestatus")))
            End If
            If (Not (ds.Tables("buchvorgang-artikeldetaillager")) Is Nothing) Then
                MyBase.Tables.Add(New _buchvorgang_artikeldetaillagerDataTable(ds.Tables("buchvorgang-artikeldetaillager")))
            End If
            If (Not (ds.Tables("buchvorgangeigenschaft")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgangeigenschaftDataTable(ds.Tables("buchvorgangeigenschaft")))
            End If
            If (Not (ds.Tables("buchvorgang")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgangDataTable(ds.Tables("buchvorgang")))
            End If
            If (Not (ds.Tables("buchvorgang-artikel")) Is Nothing) Then
                MyBase.Tables.Add(New _buchvorgang_artikelDataTable(ds.Tables("buchvorgang-artikel")))
            End If
            If (Not (ds.Tables("buchvorgangtyp")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgangtypDataTable(ds.Tables("buchvorgangtyp")))
            End If
            If (Not (ds.Tables("buchVorgangListe")) Is Nothing) Then
                MyBase.Tables.Add(New buchVorgangListeDataTable(ds.Tables("buchVorgangListe")))
            End If
            If (Not (ds.Tables("buchVorgangArtikelVerkauf")) Is Nothing) Then
                MyBase.Tables.Add(New buchVorgangArtikelVerkaufDataTable(ds.Tables("buchVorgangArtikelVerkauf")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property grartikel() As grartikelDataTable
        Get
            Return Me.tablegrartikel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property buchvorgaenge() As buchvorgaengeDataTable
        Get
            Return Me.tablebuchvorgaenge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property buchvorgaengeausdrucke() As buchvorgaengeausdruckeDataTable
        Get
            Return Me.tablebuchvorgaengeausdrucke
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property buchvorgaengeeigenschaften() As buchvorgaengeeigenschaftenDataTable
        Get
            Return Me.tablebuchvorgaengeeigenschaften
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property buchvorgaengestatus() As buchvorgaengestatusDataTable
        Get
            Return Me.tablebuchvorgaengestatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _buchvorgang_artikeldetaillager() As _buchvorgang_artikeldetaillagerDataTable
        Get
            Return Me._tablebuchvorgang_artikeldetaillager
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property buchvorgangeigenschaft() As buchvorgangeigenschaftDataTable
        Get
            Return Me.tablebuchvorgangeigenschaft
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property buchvorgang() As buchvorgangDataTable
        Get
            Return Me.tablebuchvorgang
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _buchvorgang_artikel() As _buchvorgang_artikelDataTable
        Get
            Return Me._tablebuchvorgang_artikel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property buchvorgangtyp() As buchvorgangtypDataTable
        Get
            Return Me.tablebuchvorgangtyp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property buchVorgangListe() As buchVorgangListeDataTable
        Get
            Return Me.tablebuchVorgangListe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property buchVorgangArtikelVerkauf() As buchVorgangArtikelVerkaufDataTable
        Get
            Return Me.tablebuchVorgangArtikelVerkauf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsVorgaenge = CType(MyBase.Clone,dsVorgaenge)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("grartikel")) Is Nothing) Then
                MyBase.Tables.Add(New grartikelDataTable(ds.Tables("grartikel")))
            End If
            If (Not (ds.Tables("buchvorgaenge")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgaengeDataTable(ds.Tables("buchvorgaenge")))
            End If
            If (Not (ds.Tables("buchvorgaengeausdrucke")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgaengeausdruckeDataTable(ds.Tables("buchvorgaengeausdrucke")))
            End If
            If (Not (ds.Tables("buchvorgaengeeigenschaften")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgaengeeigenschaftenDataTable(ds.Tables("buchvorgaengeeigenschaften")))
            End If
            If (Not (ds.Tables("buchvorgaengestatus")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgaengestatusDataTable(ds.Tables("buchvorgaengestatus")))
            End If
            If (Not (ds.Tables("buchvorgang-artikeldetaillager")) Is Nothing) Then
                MyBase.Tables.Add(New _buchvorgang_artikeldetaillagerDataTable(ds.Tables("buchvorgang-artikeldetaillager")))
            End If
            If (Not (ds.Tables("buchvorgangeigenschaft")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgangeigenschaftDataTable(ds.Tables("buchvorgangeigenschaft")))
            End If
            If (Not (ds.Tables("buchvorgang")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgangDataTable(ds.Tables("buchvorgang")))
            End If
            If (Not (ds.Tables("buchvorgang-artikel")) Is Nothing) Then
                MyBase.Tables.Add(New _buchvorgang_artikelDataTable(ds.Tables("buchvorgang-artikel")))
            End If
            If (Not (ds.Tables("buchvorgangtyp")) Is Nothing) Then
                MyBase.Tables.Add(New buchvorgangtypDataTable(ds.Tables("buchvorgangtyp")))
            End If
            If (Not (ds.Tables("buchVorgangListe")) Is Nothing) Then
                MyBase.Tables.Add(New buchVorgangListeDataTable(ds.Tables("buchVorgangListe")))
            End If
            If (Not (ds.Tables("buchVorgangArtikelVerkauf")) Is Nothing) Then
                MyBase.Tables.Add(New buchVorgangArtikelVerkaufDataTable(ds.Tables("buchVorgangArtikelVerkauf")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablegrartikel = CType(MyBase.Tables("grartikel"),grartikelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegrartikel) Is Nothing) Then
                Me.tablegrartikel.InitVars
            End If
        End If
        Me.tablebuchvorgaenge = CType(MyBase.Tables("buchvorgaenge"),buchvorgaengeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebuchvorgaenge) Is Nothing) Then
                Me.tablebuchvorgaenge.InitVars
            End If
        End If
        Me.tablebuchvorgaengeausdrucke = CType(MyBase.Tables("buchvorgaengeausdrucke"),buchvorgaengeausdruckeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebuchvorgaengeausdrucke) Is Nothing) Then
                Me.tablebuchvorgaengeausdrucke.InitVars
            End If
        End If
        Me.tablebuchvorgaengeeigenschaften = CType(MyBase.Tables("buchvorgaengeeigenschaften"),buchvorgaengeeigenschaftenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebuchvorgaengeeigenschaften) Is Nothing) Then
                Me.tablebuchvorgaengeeigenschaften.InitVars
            End If
        End If
        Me.tablebuchvorgaengestatus = CType(MyBase.Tables("buchvorgaengestatus"),buchvorgaengestatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebuchvorgaengestatus) Is Nothing) Then
                Me.tablebuchvorgaengestatus.InitVars
            End If
        End If
        Me._tablebuchvorgang_artikeldetaillager = CType(MyBase.Tables("buchvorgang-artikeldetaillager"),_buchvorgang_artikeldetaillagerDataTable)
        If (initTable = true) Then
            If (Not (Me._tablebuchvorgang_artikeldetaillager) Is Nothing) Then
                Me._tablebuchvorgang_artikeldetaillager.InitVars
            End If
        End If
        Me.tablebuchvorgangeigenschaft = CType(MyBase.Tables("buchvorgangeigenschaft"),buchvorgangeigenschaftDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebuchvorgangeigenschaft) Is Nothing) Then
                Me.tablebuchvorgangeigenschaft.InitVars
            End If
        End If
        Me.tablebuchvorgang = CType(MyBase.Tables("buchvorgang"),buchvorgangDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebuchvorgang) Is Nothing) Then
                Me.tablebuchvorgang.InitVars
            End If
        End If
        Me._tablebuchvorgang_artikel = CType(MyBase.Tables("buchvorgang-artikel"),_buchvorgang_artikelDataTable)
        If (initTable = true) Then
            If (Not (Me._tablebuchvorgang_artikel) Is Nothing) Then
                Me._tablebuchvorgang_artikel.InitVars
            End If
        End If
        Me.tablebuchvorgangtyp = CType(MyBase.Tables("buchvorgangtyp"),buchvorgangtypDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebuchvorgangtyp) Is Nothing) Then
                Me.tablebuchvorgangtyp.InitVars
            End If
        End If
        Me.tablebuchVorgangListe = CType(MyBase.Tables("buchVorgangListe"),buchVorgangListeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebuchVorgangListe) Is Nothing) Then
                Me.tablebuchVorgangListe.InitVars
            End If
        End If
        Me.tablebuchVorgangArtikelVerkauf = CType(MyBase.Tables("buchVorgangArtikelVerkauf"),buchVorgangArtikelVerkaufDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebuchVorgangArtikelVerkauf) Is Nothing) Then
                Me.tablebuchVorgangArtikelVerkauf.InitVars
            End If
        End If
        Me._relationbuchVorgang_artikel_ibfk_1 = Me.Relations("buchVorgang-artikel_ibfk_1")
        Me._relationbuchVorgang_artikel_ibfk_2 = Me.Relations("buchVorgang-artikel_ibfk_2")
        Me.relationbuchVorgangTyp_ibfk_1 = Me.Relations("buchVorgangTyp_ibfk_1")
        Me.relationbuchvorgangtyp_buchvorgangeigenschaft = Me.Relations("buchvorgangtyp_buchvorgangeigenschaft")
        Me.relationbuchvorgangtyp_buchvorgaengestatus = Me.Relations("buchvorgangtyp_buchvorgaengestatus")
        Me.relationbuchvorgang_buchvorgaengeeigenschaften = Me.Relations("buchvorgang_buchvorgaengeeigenschaften")
    End Sub
    
End Class
