Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsLager"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsLager
    Inherits Global.System.Data.DataSet
    
    Private tablegrartikel As grartikelDataTable
    
    Private _tablegrartikel_lagerbestand As _grartikel_lagerbestandDataTable
    
    Private _tablegrartikel_lagerbewegung As _grartikel_lagerbewegungDataTable
    
    Private _tablegrartikel_lagerort As _grartikel_lagerortDataTable
    
    Private tablelagerlagerbuchung As lagerlagerbuchungDataTable
    
    Private _tablegrartikel_itemtrackinghistory As _grartikel_itemtrackinghistoryDataTable
    
    Private tablelagerArtikelLagerbestand As lagerArtikelLagerbestandDataTable
    
    Private _relationgrartikel_lagerbestand_ibfk_2 As Global.System.Data.DataRelation
    
    Private _relationgrartikel_lagerbewegung_ibfk_2 As Global.System.Data.DataRelation
    
    Private _relationgrartikel_lagerbestand_ibfk_1 As Global.System.Data.DataRelation
    
    Private _relationgrartikel_lagerbewegung_ibfk_1 As Global.System.Data.DataRelation
    
    Private relationlagerlagerbuchung_ibfk_2 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("grartikel-lagerbestand")) Is Nothing) Then
                MyBase.Tables.Add(New _grartikel_lagerbestandDataTable(ds.Tables("grartikel-lagerbestand")))
            End If
            If (Not (ds.Tables("grartikel-lagerbewegung")) Is Nothing) Then
                MyBase.Tables.Add(New _grartikel_lagerbewegungDataTable(ds.Tables("grartikel-lagerbewegung")))
            End If
            If (Not (ds.Tables("grartikel-lagerort")) Is Nothing) Then
                MyBase.Tables.Add(New _grartikel_lagerortDataTable(ds.Tables("grartikel-lagerort")))
            End If
            If (Not (ds.Tables("lagerlagerbuchung")) Is Nothing) Then
                MyBase.Tables.Add(New lagerlagerbuchungDataTable(ds.Tables("lagerlagerbuchung")))
            End If
            If (Not (ds.Tables("grartikel-itemtrackinghistory")) Is Nothing) Then
                MyBase.Tables.Add(New _grartikel_itemtrackinghistoryDataTable(ds.Tables("grartikel-itemtrackinghistory")))
            End If
            If (Not (ds.Tables("lagerArtikelLagerbestand")) Is Nothing) Then
                MyBase.Tables.Add(New lagerArtikelLagerbestandDataTable(ds.Tables("lagerArtikelLagerbestand")))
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
    Public ReadOnly Property _grartikel_lagerbestand() As _grartikel_lagerbestandDataTable
        Get
            Return Me._tablegrartikel_lagerbestand
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _grartikel_lagerbewegung() As _grartikel_lagerbewegungDataTable
        Get
            Return Me._tablegrartikel_lagerbewegung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _grartikel_lagerort() As _grartikel_lagerortDataTable
        Get
            Return Me._tablegrartikel_lagerort
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lagerlagerbuchung() As lagerlagerbuchungDataTable
        Get
            Return Me.tablelagerlagerbuchung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _grartikel_itemtrackinghistory() As _grartikel_itemtrackinghistoryDataTable
        Get
            Return Me._tablegrartikel_itemtrackinghistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lagerArtikelLagerbestand() As lagerArtikelLagerbestandDataTable
        Get
            Return Me.tablelagerArtikelLagerbestand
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
        Dim cln As dsLager = CType(MyBase.Clone,dsLager)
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
            If (Not (ds.Tables("grartikel-lagerbestand")) Is Nothing) Then
                MyBase.Tables.Add(New _grartikel_lagerbestandDataTable(ds.Tables("grartikel-lagerbestand")))
            End If
            If (Not (ds.Tables("grartikel-lagerbewegung")) Is Nothing) Then
                MyBase.Tables.Add(New _grartikel_lagerbewegungDataTable(ds.Tables("grartikel-lagerbewegung")))
            End If
            If (Not (ds.Tables("grartikel-lagerort")) Is Nothing) Then
                MyBase.Tables.Add(New _grartikel_lagerortDataTable(ds.Tables("grartikel-lagerort")))
            End If
            If (Not (ds.Tables("lagerlagerbuchung")) Is Nothing) Then
                MyBase.Tables.Add(New lagerlagerbuchungDataTable(ds.Tables("lagerlagerbuchung")))
            End If
            If (Not (ds.Tables("grartikel-itemtrackinghistory")) Is Nothing) Then
                MyBase.Tables.Add(New _grartikel_itemtrackinghistoryDataTable(ds.Tables("grartikel-itemtrackinghistory")))
            End If
            If (Not (ds.Tables("lagerArtikelLagerbestand")) Is Nothing) Then
                MyBase.Tables.Add(New lagerArtikelLagerbestandDataTable(ds.Tables("lagerArtikelLagerbestand")))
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
        Me._tablegrartikel_lagerbestand = CType(MyBase.Tables("grartikel-lagerbestand"),_grartikel_lagerbestandDataTable)
        If (initTable = true) Then
            If (Not (Me._tablegrartikel_lagerbestand) Is Nothing) Then
                Me._tablegrartikel_lagerbestand.InitVars
            End If
        End If
        Me._tablegrartikel_lagerbewegung = CType(MyBase.Tables("grartikel-lagerbewegung"),_grartikel_lagerbewegungDataTable)
        If (initTable = true) Then
            If (Not (Me._tablegrartikel_lagerbewegung) Is Nothing) Then
                Me._tablegrartikel_lagerbewegung.InitVars
            End If
        End If
        Me._tablegrartikel_lagerort = CType(MyBase.Tables("grartikel-lagerort"),_grartikel_lagerortDataTable)
        If (initTable = true) Then
            If (Not (Me._tablegrartikel_lagerort) Is Nothing) Then
                Me._tablegrartikel_lagerort.InitVars
            End If
        End If
        Me.tablelagerlagerbuchung = CType(MyBase.Tables("lagerlagerbuchung"),lagerlagerbuchungDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelagerlagerbuchung) Is Nothing) Then
                Me.tablelagerlagerbuchung.InitVars
            End If
        End If
        Me._tablegrartikel_itemtrackinghistory = CType(MyBase.Tables("grartikel-itemtrackinghistory"),_grartikel_itemtrackinghistoryDataTable)
        If (initTable = true) Then
            If (Not (Me._tablegrartikel_itemtrackinghistory) Is Nothing) Then
                Me._tablegrartikel_itemtrackinghistory.InitVars
            End If
        End If
        Me.tablelagerArtikelLagerbestand = CType(MyBase.Tables("lagerArtikelLagerbestand"),lagerArtikelLagerbestandDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelagerArtikelLagerbestand) Is Nothing) Then
                Me.tablelagerArtikelLagerbestand.InitVars
            End If
        End If
        Me._relationgrartikel_lagerbestand_ibfk_2 = Me.Relations("grartikel-lagerbestand_ibfk_2")
        Me._relationgrartikel_lagerbewegung_ibfk_2 = Me.Relations("grartikel-lagerbewegung_ibfk_2")
        Me._relationgrartikel_lagerbestand_ibfk_1 = Me.Relations("grartikel-lagerbestand_ibfk_1")
        Me._relationgrartikel_lagerbewegung_ibfk_1 = Me.Relations("grartikel-lagerbewegung_ibfk_1")
        Me.relationlagerlagerbuchung_ibfk_2 = Me.Relations("lagerlagerbuchung_ibfk_2")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsLager"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsLager.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablegrartikel = New grartikelDataTable()
        MyBase.Tables.Add(Me.tablegrartikel)
        Me._tablegrartikel_lagerbestand = New _grartikel_lagerbestandDataTable()
        MyBase.Tables.Add(Me._tablegrartikel_lagerbestand)
        Me._tablegrartikel_lagerbewegung = New _grartikel_lagerbewegungDataTable()
        MyBase.Tables.Add(Me._tablegrartikel_lagerbewegung)
        Me._tablegrartikel_lagerort = New _grartikel_lagerortDataTable()
        MyBase.Tables.Add(Me._tablegrartikel_lagerort)
        Me.tablelagerlagerbuchung = New lagerlagerbuchungDataTable()
        MyBase.Tables.Add(Me.tablelagerlagerbuchung)
        Me._tablegrartikel_itemtrackinghistory = New _grartikel_itemtrackinghistoryDataTable()
        MyBase.Tables.Add(Me._tablegrartikel_itemtrackinghistory)
        Me.tablelagerArtikelLagerbestand = New lagerArtikelLagerbestandDataTable()
        MyBase.Tables.Add(Me.tablelagerArtikelLagerbestand)
        Me._relationgrartikel_lagerbestand_ibfk_2 = New Global.System.Data.DataRelation("grartikel-lagerbestand_ibfk_2", New Global.System.Data.DataColumn() {Me.tablegrartikel.ArtNrColumn}, New Global.System.Data.DataColumn() {Me._tablegrartikel_lagerbestand.ArtNrColumn}, false)
        Me.Relations.Add(Me._relationgrartikel_lagerbestand_ibfk_2)
        Me._relationgrartikel_lagerbewegung_ibfk_2 = New Global.System.Data.DataRelation("grartikel-lagerbewegung_ibfk_2", New Global.System.Data.DataColumn() {Me.tablegrartikel.ArtNrColumn}, New Global.System.Data.DataColumn() {Me._tablegrartikel_lagerbewegung.ArtNrColumn}, false)
        Me.Relations.Add(Me._relationgrartikel_lagerbewegung_ibfk_2)
        Me._relationgrartikel_lagerbestand_ibfk_1 = New Global.System.Data.DataRelation("grartikel-lagerbestand_ibfk_1", New Global.System.Data.DataColumn() {Me._tablegrartikel_lagerort.LagerNrColumn}, New Global.System.Data.DataColumn() {Me._tablegrartikel_lagerbestand.LagerOrtColumn}, false)
        Me.Relations.Add(Me._relationgrartikel_lagerbestand_ibfk_1)
        Me._relationgrartikel_lagerbewegung_ibfk_1 = New Global.System.Data.DataRelation("grartikel-lagerbewegung_ibfk_1", New Global.System.Data.DataColumn() {Me._tablegrartikel_lagerort.LagerNrColumn}, New Global.System.Data.DataColumn() {Me._tablegrartikel_lagerbewegung.LagerortColumn}, false)
        Me.Relations.Add(Me._relationgrartikel_lagerbewegung_ibfk_1)
        Me.relationlagerlagerbuchung_ibfk_2 = New Global.System.Data.DataRelation("lagerlagerbuchung_ibfk_2", New Global.System.Data.DataColumn() {Me._tablegrartikel_lagerort.LagerNrColumn}, New Global.System.Data.DataColumn() {Me.tablelagerlagerbuchung.LagerOrtColumn}, false)
        Me.Relations.Add(Me.relationlagerlagerbuchung_ibfk_2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializegrartikel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_grartikel_lagerbestand() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_grartikel_lagerbewegung() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_grartikel_lagerort() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelagerlagerbuchung() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_grartikel_itemtrackinghistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelagerArtikelLagerbestand() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsLager = New dsLager()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class grartikelDataTable
        Inherits Global.System.Data.TypedTableBase(Of grartikelRow)
        
        Private columnArtNr As Global.System.Data.DataColumn
        
        Private columnEAN As Global.System.Data.DataColumn
        
        Private columnBarcode As Global.System.Data.DataColumn
        
        Private columnBezeichnung As Global.System.Data.DataColumn
        
        Private columnBezeichnung1 As Global.System.Data.DataColumn
        
        Private columnBeschreibung As Global.System.Data.DataColumn
        
        Private columnEinheit As Global.System.Data.DataColumn
        
        Private columnPreisATS As Global.System.Data.DataColumn
        
        Private columnPreisEuro As Global.System.Data.DataColumn
        
        Private columnPreisATS_Brutto As Global.System.Data.DataColumn
        
        Private columnLagerArtikel As Global.System.Data.DataColumn
        
        Private columnEKPreis As Global.System.Data.DataColumn
        
        Private columnLEKPreis As Global.System.Data.DataColumn
        
        Private columnSeriennummer As Global.System.Data.DataColumn
        
        Private columnLieferantNR As Global.System.Data.DataColumn
        
        Private columnSetArtikel As Global.System.Data.DataColumn
        
        Private columnArtKatNr As Global.System.Data.DataColumn
        
        Private columnMWST As Global.System.Data.DataColumn
        
        Private columnGewicht As Global.System.Data.DataColumn
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnHerstellerNr As Global.System.Data.DataColumn
        
        Private columnProduktAktiv As Global.System.Data.DataColumn
        
        Private columnShopURL As Global.System.Data.DataColumn
        
        Private columnHerstellerURL As Global.System.Data.DataColumn
        
        Private columnModifikationen As Global.System.Data.DataColumn
        
        Private columnHerstellerRabatt As Global.System.Data.DataColumn
        
        Private columnHerstellerRabattText As Global.System.Data.DataColumn
        
        Private columnAngelegtAn As Global.System.Data.DataColumn
        
        Private columnBruttoGewicht As Global.System.Data.DataColumn
        
        Private columnNettoGewicht As Global.System.Data.DataColumn
        
        Private columnTaraGewicht As Global.System.Data.DataColumn
        
        Private columnAngelegtAm As Global.System.Data.DataColumn
        
        Private columnNichtBestellbar As Global.System.Data.DataColumn
        
        Private columnProduktAktivOnline As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event grartikelRowChanging As grartikelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event grartikelRowChanged As grartikelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event grartikelRowDeleting As grartikelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event grartikelRowDeleted As grartikelRowChangeEventHandler
        
    End Class
    
End Class
