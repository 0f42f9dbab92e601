Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Data
    Inherits Global.System.Data.DataSet
    
    Private tableSprachen As SprachenDataTable
    
    Private tableSprache As SpracheDataTable
    
    Private tableSprachkombinationen As SprachkombinationenDataTable
    
    Private tableSprachkombination As SprachkombinationDataTable
    
    Private tableLinienarten As LinienartenDataTable
    
    Private tableLinienart As LinienartDataTable
    
    Private tableGenerell As GenerellDataTable
    
    Private tableGenerelleAttribute As GenerelleAttributeDataTable
    
    Private tableÜbersetzungen As ÜbersetzungenDataTable
    
    Private tableÜbersetzung As ÜbersetzungDataTable
    
    Private tableFormate As FormateDataTable
    
    Private tableFormat As FormatDataTable
    
    Private tableFormatAttribute As FormatAttributeDataTable
    
    Private tableTabelle As TabelleDataTable
    
    Private tableTabellenAttribute As TabellenAttributeDataTable
    
    Private relationSprachen_Sprache As Global.System.Data.DataRelation
    
    Private relationSprachkombinationen_Sprachkombination As Global.System.Data.DataRelation
    
    Private relationLinienarten_Linienart As Global.System.Data.DataRelation
    
    Private relationGenerell_GenerelleAttribute As Global.System.Data.DataRelation
    
    Private relationÜbersetzungen_Übersetzung As Global.System.Data.DataRelation
    
    Private relationFormate_Format As Global.System.Data.DataRelation
    
    Private relationFormat_FormatAttribute As Global.System.Data.DataRelation
    
    Private relationFormat_Tabelle As Global.System.Data.DataRelation
    
    Private relationTabelle_TabellenAttribute As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            If (Not (ds.Tables("Sprachen")) Is Nothing) Then
                MyBase.Tables.Add(New SprachenDataTable(ds.Tables("Sprachen")))
            End If
            If (Not (ds.Tables("Sprache")) Is Nothing) Then
                MyBase.Tables.Add(New SpracheDataTable(ds.Tables("Sprache")))
            End If
            If (Not (ds.Tables("Sprachkombinationen")) Is Nothing) Then
                MyBase.Tables.Add(New SprachkombinationenDataTable(ds.Tables("Sprachkombinationen")))
            End If
            If (Not (ds.Tables("Sprachkombination")) Is Nothing) Then
                MyBase.Tables.Add(New SprachkombinationDataTable(ds.Tables("Sprachkombination")))
            End If
            If (Not (ds.Tables("Linienarten")) Is Nothing) Then
                MyBase.Tables.Add(New LinienartenDataTable(ds.Tables("Linienarten")))
            End If
            If (Not (ds.Tables("Linienart")) Is Nothing) Then
                MyBase.Tables.Add(New LinienartDataTable(ds.Tables("Linienart")))
            End If
            If (Not (ds.Tables("Generell")) Is Nothing) Then
                MyBase.Tables.Add(New GenerellDataTable(ds.Tables("Generell")))
            End If
            If (Not (ds.Tables("GenerelleAttribute")) Is Nothing) Then
                MyBase.Tables.Add(New GenerelleAttributeDataTable(ds.Tables("GenerelleAttribute")))
            End If
            If (Not (ds.Tables("Übersetzungen")) Is Nothing) Then
                MyBase.Tables.Add(New ÜbersetzungenDataTable(ds.Tables("Übersetzungen")))
            End If
            If (Not (ds.Tables("Übersetzung")) Is Nothing) Then
                MyBase.Tables.Add(New ÜbersetzungDataTable(ds.Tables("Übersetzung")))
            End If
            If (Not (ds.Tables("Formate")) Is Nothing) Then
                MyBase.Tables.Add(New FormateDataTable(ds.Tables("Formate")))
            End If
            If (Not (ds.Tables("Format")) Is Nothing) Then
                MyBase.Tables.Add(New FormatDataTable(ds.Tables("Format")))
            End If
            If (Not (ds.Tables("FormatAttribute")) Is Nothing) Then
                MyBase.Tables.Add(New FormatAttributeDataTable(ds.Tables("FormatAttribute")))
            End If
            If (Not (ds.Tables("Tabelle")) Is Nothing) Then
                MyBase.Tables.Add(New TabelleDataTable(ds.Tables("Tabelle")))
            End If
            If (Not (ds.Tables("TabellenAttribute")) Is Nothing) Then
                MyBase.Tables.Add(New TabellenAttributeDataTable(ds.Tables("TabellenAttribute")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sprachen() As SprachenDataTable
        Get
            Return Me.tableSprachen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sprache() As SpracheDataTable
        Get
            Return Me.tableSprache
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sprachkombinationen() As SprachkombinationenDataTable
        Get
            Return Me.tableSprachkombinationen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sprachkombination() As SprachkombinationDataTable
        Get
            Return Me.tableSprachkombination
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Linienarten() As LinienartenDataTable
        Get
            Return Me.tableLinienarten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Linienart() As LinienartDataTable
        Get
            Return Me.tableLinienart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Generell() As GenerellDataTable
        Get
            Return Me.tableGenerell
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GenerelleAttribute() As GenerelleAttributeDataTable
        Get
            Return Me.tableGenerelleAttribute
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Übersetzungen() As ÜbersetzungenDataTable
        Get
            Return Me.tableÜbersetzungen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Übersetzung() As ÜbersetzungDataTable
        Get
            Return Me.tableÜbersetzung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Formate() As FormateDataTable
        Get
            Return Me.tableFormate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Format() As FormatDataTable
        Get
            Return Me.tableFormat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FormatAttribute() As FormatAttributeDataTable
        Get
            Return Me.tableFormatAttribute
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tabelle() As TabelleDataTable
        Get
            Return Me.tableTabelle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabellenAttribute() As TabellenAttributeDataTable
        Get
            Return Me.tableTabellenAttribute
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Data = CType(MyBase.Clone,Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Sprachen")) Is Nothing) Then
                MyBase.Tables.Add(New SprachenDataTable(ds.Tables("Sprachen")))
            End If
            If (Not (ds.Tables("Sprache")) Is Nothing) Then
                MyBase.Tables.Add(New SpracheDataTable(ds.Tables("Sprache")))
            End If
            If (Not (ds.Tables("Sprachkombinationen")) Is Nothing) Then
                MyBase.Tables.Add(New SprachkombinationenDataTable(ds.Tables("Sprachkombinationen")))
            End If
            If (Not (ds.Tables("Sprachkombination")) Is Nothing) Then
                MyBase.Tables.Add(New SprachkombinationDataTable(ds.Tables("Sprachkombination")))
            End If
            If (Not (ds.Tables("Linienarten")) Is Nothing) Then
                MyBase.Tables.Add(New LinienartenDataTable(ds.Tables("Linienarten")))
            End If
            If (Not (ds.Tables("Linienart")) Is Nothing) Then
                MyBase.Tables.Add(New LinienartDataTable(ds.Tables("Linienart")))
            End If
            If (Not (ds.Tables("Generell")) Is Nothing) Then
                MyBase.Tables.Add(New GenerellDataTable(ds.Tables("Generell")))
            End If
            If (Not (ds.Tables("GenerelleAttribute")) Is Nothing) Then
                MyBase.Tables.Add(New GenerelleAttributeDataTable(ds.Tables("GenerelleAttribute")))
            End If
            If (Not (ds.Tables("Übersetzungen")) Is Nothing) Then
                MyBase.Tables.Add(New ÜbersetzungenDataTable(ds.Tables("Übersetzungen")))
            End If
            If (Not (ds.Tables("Übersetzung")) Is Nothing) Then
                MyBase.Tables.Add(New ÜbersetzungDataTable(ds.Tables("Übersetzung")))
            End If
            If (Not (ds.Tables("Formate")) Is Nothing) Then
                MyBase.Tables.Add(New FormateDataTable(ds.Tables("Formate")))
            End If
            If (Not (ds.Tables("Format")) Is Nothing) Then
                MyBase.Tables.Add(New FormatDataTable(ds.Tables("Format")))
            End If
            If (Not (ds.Tables("FormatAttribute")) Is Nothing) Then
                MyBase.Tables.Add(New FormatAttributeDataTable(ds.Tables("FormatAttribute")))
            End If
            If (Not (ds.Tables("Tabelle")) Is Nothing) Then
                MyBase.Tables.Add(New TabelleDataTable(ds.Tables("Tabelle")))
            End If
            If (Not (ds.Tables("TabellenAttribute")) Is Nothing) Then
                MyBase.Tables.Add(New TabellenAttributeDataTable(ds.Tables("TabellenAttribute")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSprachen = CType(MyBase.Tables("Sprachen"),SprachenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSprachen) Is Nothing) Then
                Me.tableSprachen.InitVars
            End If
        End If
        Me.tableSprache = CType(MyBase.Tables("Sprache"),SpracheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSprache) Is Nothing) Then
                Me.tableSprache.InitVars
            End If
        End If
        Me.tableSprachkombinationen = CType(MyBase.Tables("Sprachkombinationen"),SprachkombinationenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSprachkombinationen) Is Nothing) Then
                Me.tableSprachkombinationen.InitVars
            End If
        End If
        Me.tableSprachkombination = CType(MyBase.Tables("Sprachkombination"),SprachkombinationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSprachkombination) Is Nothing) Then
                Me.tableSprachkombination.InitVars
            End If
        End If
        Me.tableLinienarten = CType(MyBase.Tables("Linienarten"),LinienartenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLinienarten) Is Nothing) Then
                Me.tableLinienarten.InitVars
            End If
        End If
        Me.tableLinienart = CType(MyBase.Tables("Linienart"),LinienartDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLinienart) Is Nothing) Then
                Me.tableLinienart.InitVars
            End If
        End If
        Me.tableGenerell = CType(MyBase.Tables("Generell"),GenerellDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenerell) Is Nothing) Then
                Me.tableGenerell.InitVars
            End If
        End If
        Me.tableGenerelleAttribute = CType(MyBase.Tables("GenerelleAttribute"),GenerelleAttributeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenerelleAttribute) Is Nothing) Then
                Me.tableGenerelleAttribute.InitVars
            End If
        End If
        Me.tableÜbersetzungen = CType(MyBase.Tables("Übersetzungen"),ÜbersetzungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableÜbersetzungen) Is Nothing) Then
                Me.tableÜbersetzungen.InitVars
            End If
        End If
        Me.tableÜbersetzung = CType(MyBase.Tables("Übersetzung"),ÜbersetzungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableÜbersetzung) Is Nothing) Then
                Me.tableÜbersetzung.InitVars
            End If
        End If
        Me.tableFormate = CType(MyBase.Tables("Formate"),FormateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormate) Is Nothing) Then
                Me.tableFormate.InitVars
            End If
        End If
        Me.tableFormat = CType(MyBase.Tables("Format"),FormatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormat) Is Nothing) Then
                Me.tableFormat.InitVars
            End If
        End If
        Me.tableFormatAttribute = CType(MyBase.Tables("FormatAttribute"),FormatAttributeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormatAttribute) Is Nothing) Then
                Me.tableFormatAttribute.InitVars
            End If
        End If
        Me.tableTabelle = CType(MyBase.Tables("Tabelle"),TabelleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabelle) Is Nothing) Then
                Me.tableTabelle.InitVars
            End If
        End If
        Me.tableTabellenAttribute = CType(MyBase.Tables("TabellenAttribute"),TabellenAttributeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabellenAttribute) Is Nothing) Then
                Me.tableTabellenAttribute.InitVars
            End If
        End If
        Me.relationSprachen_Sprache = Me.Relations("Sprachen_Sprache")
        Me.relationSprachkombinationen_Sprachkombination = Me.Relations("Sprachkombinationen_Sprachkombination")
        Me.relationLinienarten_Linienart = Me.Relations("Linienarten_Linienart")
        Me.relationGenerell_GenerelleAttribute = Me.Relations("Generell_GenerelleAttribute")
        Me.relationÜbersetzungen_Übersetzung = Me.Relations("Übersetzungen_Übersetzung")
        Me.relationFormate_Format = Me.Relations("Formate_Format")
        Me.relationFormat_FormatAttribute = Me.Relations("Format_FormatAttribute")
        Me.relationFormat_Tabelle = Me.Relations("Format_Tabelle")
        Me.relationTabelle_TabellenAttribute = Me.Relations("Tabelle_TabellenAttribute")
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSprachen = New SprachenDataTable()
        MyBase.Tables.Add(Me.tableSprachen)
        Me.tableSprache = New SpracheDataTable()
        MyBase.Tables.Add(Me.tableSprache)
        Me.tableSprachkombinationen = New SprachkombinationenDataTable()
        MyBase.Tables.Add(Me.tableSprachkombinationen)
        Me.tableSprachkombination = New SprachkombinationDataTable()
        MyBase.Tables.Add(Me.tableSprachkombination)
        Me.tableLinienarten = New LinienartenDataTable()
        MyBase.Tables.Add(Me.tableLinienarten)
        Me.tableLinienart = New LinienartDataTable()
        MyBase.Tables.Add(Me.tableLinienart)
        Me.tableGenerell = New GenerellDataTable()
        MyBase.Tables.Add(Me.tableGenerell)
        Me.tableGenerelleAttribute = New GenerelleAttributeDataTable()
        MyBase.Tables.Add(Me.tableGenerelleAttribute)
        Me.tableÜbersetzungen = New ÜbersetzungenDataTable()
        MyBase.Tables.Add(Me.tableÜbersetzungen)
        Me.tableÜbersetzung = New ÜbersetzungDataTable()
        MyBase.Tables.Add(Me.tableÜbersetzung)
        Me.tableFormate = New FormateDataTable()
        MyBase.Tables.Add(Me.tableFormate)
        Me.tableFormat = New FormatDataTable()
        MyBase.Tables.Add(Me.tableFormat)
        Me.tableFormatAttribute = New FormatAttributeDataTable()
        MyBase.Tables.Add(Me.tableFormatAttribute)
        Me.tableTabelle = New TabelleDataTable()
        MyBase.Tables.Add(Me.tableTabelle)
        Me.tableTabellenAttribute = New TabellenAttributeDataTable()
        MyBase.Tables.Add(Me.tableTabellenAttribute)
        Me.relationSprachen_Sprache = New Global.System.Data.DataRelation("Sprachen_Sprache", New Global.System.Data.DataColumn() {Me.tableSprachen.Columns("Sprachen_Id")}, New Global.System.Data.DataColumn() {Me.tableSprache.Columns("Sprachen_Id")}, false)
        Me.relationSprachen_Sprache.Nested = true
        Me.Relations.Add(Me.relationSprachen_Sprache)
        Me.relationSprachkombinationen_Sprachkombination = New Global.System.Data.DataRelation("Sprachkombinationen_Sprachkombination", New Global.System.Data.DataColumn() {Me.tableSprachkombinationen.Columns("Sprachkombinationen_Id")}, New Global.System.Data.DataColumn() {Me.tableSprachkombination.Columns("Sprachkombinationen_Id")}, false)
        Me.relationSprachkombinationen_Sprachkombination.Nested = true
        Me.Relations.Add(Me.relationSprachkombinationen_Sprachkombination)
        Me.relationLinienarten_Linienart = New Global.System.Data.DataRelation("Linienarten_Linienart", New Global.System.Data.DataColumn() {Me.tableLinienarten.Columns("Linienarten_Id")}, New Global.System.Data.DataColumn() {Me.tableLinienart.Columns("Linienarten_Id")}, false)
        Me.relationLinienarten_Linienart.Nested = true
        Me.Relations.Add(Me.relationLinienarten_Linienart)
        Me.relationGenerell_GenerelleAttribute = New Global.System.Data.DataRelation("Generell_GenerelleAttribute", New Global.System.Data.DataColumn() {Me.tableGenerell.Columns("Generell_Id")}, New Global.System.Data.DataColumn() {Me.tableGenerelleAttribute.Columns("Generell_Id")}, false)
        Me.relationGenerell_GenerelleAttribute.Nested = true
        Me.Relations.Add(Me.relationGenerell_GenerelleAttribute)
        Me.relationÜbersetzungen_Übersetzung = New Global.System.Data.DataRelation("Übersetzungen_Übersetzung", New Global.System.Data.DataColumn() {Me.tableÜbersetzungen.Columns("Übersetzungen_Id")}, New Global.System.Data.DataColumn() {Me.tableÜbersetzung.Columns("Übersetzungen_Id")}, false)
        Me.relationÜbersetzungen_Übersetzung.Nested = true
        Me.Relations.Add(Me.relationÜbersetzungen_Übersetzung)
        Me.relationFormate_Format = New Global.System.Data.DataRelation("Formate_Format", New Global.System.Data.DataColumn() {Me.tableFormate.Columns("Formate_Id")}, New Global.System.Data.DataColumn() {Me.tableFormat.Columns("Formate_Id")}, false)
        Me.relationFormate_Format.Nested = true
        Me.Relations.Add(Me.relationFormate_Format)
        Me.relationFormat_FormatAttribute = New Global.System.Data.DataRelation("Format_FormatAttribute", New Global.System.Data.DataColumn() {Me.tableFormat.Columns("Format_Id")}, New Global.System.Data.DataColumn() {Me.tableFormatAttribute.Columns("Format_Id")}, false)
        Me.relationFormat_FormatAttribute.Nested = true
        Me.Relations.Add(Me.relationFormat_FormatAttribute)
        Me.relationFormat_Tabelle = New Global.System.Data.DataRelation("Format_Tabelle", New Global.System.Data.DataColumn() {Me.tableFormat.Columns("Format_Id")}, New Global.System.Data.DataColumn() {Me.tableTabelle.Columns("Format_Id")}, false)
        Me.relationFormat_Tabelle.Nested = true
        Me.Relations.Add(Me.relationFormat_Tabelle)
        Me.relationTabelle_TabellenAttribute = New Global.System.Data.DataRelation("Tabelle_TabellenAttribute", New Global.System.Data.DataColumn() {Me.tableTabelle.Columns("Tabelle_Id")}, New Global.System.Data.DataColumn() {Me.tableTabellenAttribute.Columns("Tabelle_Id")}, false)
        Me.relationTabelle_TabellenAttribute.Nested = true
        Me.Relations.Add(Me.relationTabelle_TabellenAttribute)
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub TabellenAttributeRowChangeEventHandler(ByVal sender As Object, ByVal e As TabellenAttributeRowChangeEvent)
    
    Partial Public Class SprachenDataTable
        Inherits Global.System.Data.TypedTableBase(Of SprachenRow)
        
        Private columnSprachen_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Sprachen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnSprachen_Id = MyBase.Columns("Sprachen_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnSprachen_Id = New Global.System.Data.DataColumn("Sprachen_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnSprachen_Id)
            Me.columnSprachen_Id.AutoIncrement = true
            Me.columnSprachen_Id.AllowDBNull = false
            Me.columnSprachen_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SprachenRow(builder)
        End Function
    End Class
    
    Partial Public Class SpracheDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpracheRow)
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnSprachen_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Sprache"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnSprachen_Id = MyBase.Columns("Sprachen_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSprachen_Id = New Global.System.Data.DataColumn("Sprachen_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnSprachen_Id)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpracheRow(builder)
        End Function
    End Class
    
    Partial Public Class SprachkombinationenDataTable
        Inherits Global.System.Data.TypedTableBase(Of SprachkombinationenRow)
        
        Private columnSprachkombinationen_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Sprachkombinationen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnSprachkombinationen_Id = MyBase.Columns("Sprachkombinationen_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnSprachkombinationen_Id = New Global.System.Data.DataColumn("Sprachkombinationen_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnSprachkombinationen_Id)
            Me.columnSprachkombinationen_Id.AutoIncrement = true
            Me.columnSprachkombinationen_Id.AllowDBNull = false
            Me.columnSprachkombinationen_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SprachkombinationenRow(builder)
        End Function
    End Class
    
    Partial Public Class SprachkombinationDataTable
        Inherits Global.System.Data.TypedTableBase(Of SprachkombinationRow)
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnSprache1 As Global.System.Data.DataColumn
        
        Private columnSprache2 As Global.System.Data.DataColumn
        
        Private columnSprachkombinationen_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Sprachkombination"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnSprache1 = MyBase.Columns("Sprache1")
            Me.columnSprache2 = MyBase.Columns("Sprache2")
            Me.columnSprachkombinationen_Id = MyBase.Columns("Sprachkombinationen_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSprache1 = New Global.System.Data.DataColumn("Sprache1", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSprache1)
            Me.columnSprache2 = New Global.System.Data.DataColumn("Sprache2", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSprache2)
            Me.columnSprachkombinationen_Id = New Global.System.Data.DataColumn("Sprachkombinationen_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnSprachkombinationen_Id)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SprachkombinationRow(builder)
        End Function
    End Class
    
    Partial Public Class LinienartenDataTable
        Inherits Global.System.Data.TypedTableBase(Of LinienartenRow)
        
        Private columnLinienarten_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Linienarten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnLinienarten_Id = MyBase.Columns("Linienarten_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnLinienarten_Id = New Global.System.Data.DataColumn("Linienarten_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnLinienarten_Id)
            Me.columnLinienarten_Id.AutoIncrement = true
            Me.columnLinienarten_Id.AllowDBNull = false
            Me.columnLinienarten_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LinienartenRow(builder)
        End Function
    End Class
    
    Partial Public Class LinienartDataTable
        Inherits Global.System.Data.TypedTableBase(Of LinienartRow)
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnWert As Global.System.Data.DataColumn
        
        Private columnLinienarten_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Linienart"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnWert = MyBase.Columns("Wert")
            Me.columnLinienarten_Id = MyBase.Columns("Linienarten_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnName)
            Me.columnWert = New Global.System.Data.DataColumn("Wert", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnWert)
            Me.columnLinienarten_Id = New Global.System.Data.DataColumn("Linienarten_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnLinienarten_Id)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LinienartRow(builder)
        End Function
    End Class
    
    Partial Public Class GenerellDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenerellRow)
        
        Private columnGenerell_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Generell"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnGenerell_Id = MyBase.Columns("Generell_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnGenerell_Id = New Global.System.Data.DataColumn("Generell_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnGenerell_Id)
            Me.columnGenerell_Id.AutoIncrement = true
            Me.columnGenerell_Id.AllowDBNull = false
            Me.columnGenerell_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenerellRow(builder)
        End Function
    End Class
    
    Partial Public Class GenerelleAttributeDataTable
        Inherits Global.System.Data.TypedTableBase(Of GenerelleAttributeRow)
        
        Private columnNachkommastellen As Global.System.Data.DataColumn
        
        Private columnVorbearbeitungszugabe As Global.System.Data.DataColumn
        
        Private columnGenerell_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "GenerelleAttribute"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnNachkommastellen = MyBase.Columns("Nachkommastellen")
            Me.columnVorbearbeitungszugabe = MyBase.Columns("Vorbearbeitungszugabe")
            Me.columnGenerell_Id = MyBase.Columns("Generell_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnNachkommastellen = New Global.System.Data.DataColumn("Nachkommastellen", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNachkommastellen)
            Me.columnVorbearbeitungszugabe = New Global.System.Data.DataColumn("Vorbearbeitungszugabe", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnVorbearbeitungszugabe)
            Me.columnGenerell_Id = New Global.System.Data.DataColumn("Generell_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnGenerell_Id)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GenerelleAttributeRow(builder)
        End Function
    End Class
    
    Partial Public Class ÜbersetzungenDataTable
        Inherits Global.System.Data.TypedTableBase(Of ÜbersetzungenRow)
        
        Private columnÜbersetzungen_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Übersetzungen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnÜbersetzungen_Id = MyBase.Columns("Übersetzungen_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnÜbersetzungen_Id = New Global.System.Data.DataColumn("Übersetzungen_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnÜbersetzungen_Id)
            Me.columnÜbersetzungen_Id.AutoIncrement = true
            Me.columnÜbersetzungen_Id.AllowDBNull = false
            Me.columnÜbersetzungen_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ÜbersetzungenRow(builder)
        End Function
    End Class
    
    Partial Public Class ÜbersetzungDataTable
        Inherits Global.System.Data.TypedTableBase(Of ÜbersetzungRow)
        
        Private columnSpalte As Global.System.Data.DataColumn
        
        Private columnSprache As Global.System.Data.DataColumn
        
        Private columnText As Global.System.Data.DataColumn
        
        Private columnÜbersetzungen_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Übersetzung"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnSpalte = MyBase.Columns("Spalte")
            Me.columnSprache = MyBase.Columns("Sprache")
            Me.columnText = MyBase.Columns("Text")
            Me.columnÜbersetzungen_Id = MyBase.Columns("Übersetzungen_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnSpalte = New Global.System.Data.DataColumn("Spalte", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSpalte)
            Me.columnSprache = New Global.System.Data.DataColumn("Sprache", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSprache)
            Me.columnText = New Global.System.Data.DataColumn("Text", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnText)
            Me.columnÜbersetzungen_Id = New Global.System.Data.DataColumn("Übersetzungen_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnÜbersetzungen_Id)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ÜbersetzungRow(builder)
        End Function
    End Class
    
    Partial Public Class FormateDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormateRow)
        
        Private columnFormate_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Formate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnFormate_Id = MyBase.Columns("Formate_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnFormate_Id = New Global.System.Data.DataColumn("Formate_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnFormate_Id)
            Me.columnFormate_Id.AutoIncrement = true
            Me.columnFormate_Id.AllowDBNull = false
            Me.columnFormate_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FormateRow(builder)
        End Function
    End Class
    
    Partial Public Class FormatDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormatRow)
        
        Private columnFormat_Id As Global.System.Data.DataColumn
        
        Private columnFormate_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Format"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnFormat_Id = MyBase.Columns("Format_Id")
            Me.columnFormate_Id = MyBase.Columns("Formate_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnFormat_Id = New Global.System.Data.DataColumn("Format_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnFormat_Id)
            Me.columnFormate_Id = New Global.System.Data.DataColumn("Formate_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnFormate_Id)
            Me.columnFormat_Id.AutoIncrement = true
            Me.columnFormat_Id.AllowDBNull = false
            Me.columnFormat_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FormatRow(builder)
        End Function
    End Class
    
    Partial Public Class FormatAttributeDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormatAttributeRow)
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnX As Global.System.Data.DataColumn
        
        Private columnY As Global.System.Data.DataColumn
        
        Private columnAnker As Global.System.Data.DataColumn
        
        Private columnFormat_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "FormatAttribute"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnX = MyBase.Columns("X")
            Me.columnY = MyBase.Columns("Y")
            Me.columnAnker = MyBase.Columns("Anker")
            Me.columnFormat_Id = MyBase.Columns("Format_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnName)
            Me.columnX = New Global.System.Data.DataColumn("X", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnX)
            Me.columnY = New Global.System.Data.DataColumn("Y", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnY)
            Me.columnAnker = New Global.System.Data.DataColumn("Anker", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnAnker)
            Me.columnFormat_Id = New Global.System.Data.DataColumn("Format_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnFormat_Id)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FormatAttributeRow(builder)
        End Function
    End Class
    
    Partial Public Class TabelleDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabelleRow)
        
        Private columnTabelle_Id As Global.System.Data.DataColumn
        
        Private columnFormat_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Tabelle"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        Friend Sub InitVars()
            Me.columnTabelle_Id = MyBase.Columns("Tabelle_Id")
            Me.columnFormat_Id = MyBase.Columns("Format_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnTabelle_Id = New Global.System.Data.DataColumn("Tabelle_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTabelle_Id)
            Me.columnFormat_Id = New Global.System.Data.DataColumn("Format_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnFormat_Id)
            Me.columnTabelle_Id.AutoIncrement = true
            Me.columnTabelle_Id.AllowDBNull = false
            Me.columnTabelle_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabelleRow(builder)
        End Function
    End Class
    
    Partial Public Class TabellenAttributeDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabellenAttributeRow)
        
        Private columnHeaderOben As Global.System.Data.DataColumn
        
        Private columnHeaderUnten As Global.System.Data.DataColumn
        
        Private columnHeaderLanguage As Global.System.Data.DataColumn
        
        Private columnSchriftartZeile As Global.System.Data.DataColumn
        
        Private columnSchriftstilZeile As Global.System.Data.DataColumn
        
        Private columnUnterstrichenZeile As Global.System.Data.DataColumn
        
        Private columnDurchgestrichenZeile As Global.System.Data.DataColumn
        
        Private columnFettZeile As Global.System.Data.DataColumn
        
        Private columnTexthöheZeile As Global.System.Data.DataColumn
        
        Private columnFarbeZeile As Global.System.Data.DataColumn
        
        Private columnKursivZeile As Global.System.Data.DataColumn
        
        Private columnSchriftartKopfZeile As Global.System.Data.DataColumn
        
        Private columnSchriftstilKopfZeile As Global.System.Data.DataColumn
        
        Private columnUnterstrichenKopfZeile As Global.System.Data.DataColumn
        
        Private columnDurchgestrichenKopfZeile As Global.System.Data.DataColumn
        
        Private columnFettKopfZeile As Global.System.Data.DataColumn
        
        Private columnTexthöheKopfZeile As Global.System.Data.DataColumn
        
        Private columnFarbeKopfZeile As Global.System.Data.DataColumn
        
        Private columnKursivKopfZeile As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteMaß As Global.System.Data.DataColumn
        
        Private columnBreiteSpaltePassung As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteMaßePassung As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteToleranz As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteAbmaß As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteAbmaßToleranzMitte As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteVorbearbeitungsAbmaße As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteVorbearbeitungsToleranzMitte As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteAnzahl As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteZone As Global.System.Data.DataColumn
        
        Private columnRasterStrichStärke As Global.System.Data.DataColumn
        
        Private columnRahmenStrichStärke As Global.System.Data.DataColumn
        
        Private columnSpaltenBreiteAutomatisch As Global.System.Data.DataColumn
        
        Private columnTabSpalteMaß As Global.System.Data.DataColumn
        
        Private columnTabSpaltePassung As Global.System.Data.DataColumn
        
        Private columnTabSpalteMaßePassung As Global.System.Data.DataColumn
        
        Private columnTabSpalteToleranz As Global.System.Data.DataColumn
        
        Private columnTabSpalteAbmaß As Global.System.Data.DataColumn
        
        Private columnTabSpalteAbmaßToleranzMitte As Global.System.Data.DataColumn
        
        Private columnTabSpalteVorbearbeitungsAbmaße As Global.System.Data.DataColumn
        
        Private columnTabSpalteVorbearbeitungsToleranzMitte As Global.System.Data.DataColumn
        
        Private columnTabSpalteAnzahl As Global.System.Data.DataColumn
        
        Private columnTabSpalteZone As Global.System.Data.DataColumn
        
        Private columnTabelle_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TabellenAttribute"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event TabellenAttributeRowChanging As TabellenAttributeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event TabellenAttributeRowChanged As TabellenAttributeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event TabellenAttributeRowDeleting As TabellenAttributeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event TabellenAttributeRowDeleted As TabellenAttributeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddTabellenAttributeRow(ByVal row As TabellenAttributeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddTabellenAttributeRow( _
                    ByVal HeaderOben As String,  _
                    ByVal HeaderUnten As String,  _
                    ByVal HeaderLanguage As String,  _
                    ByVal SchriftartZeile As String,  _
                    ByVal SchriftstilZeile As String,  _
                    ByVal UnterstrichenZeile As String,  _
                    ByVal DurchgestrichenZeile As String,  _
                    ByVal FettZeile As String,  _
                    ByVal TexthöheZeile As String,  _
                    ByVal FarbeZeile As String,  _
                    ByVal KursivZeile As String,  _
                    ByVal SchriftartKopfZeile As String,  _
                    ByVal SchriftstilKopfZeile As String,  _
                    ByVal UnterstrichenKopfZeile As String,  _
                    ByVal DurchgestrichenKopfZeile As String,  _
                    ByVal FettKopfZeile As String,  _
                    ByVal TexthöheKopfZeile As String,  _
                    ByVal FarbeKopfZeile As String,  _
                    ByVal KursivKopfZeile As String,  _
                    ByVal BreiteSpalteMaß As String,  _
                    ByVal BreiteSpaltePassung As String,  _
                    ByVal BreiteSpalteMaßePassung As String,  _
                    ByVal BreiteSpalteToleranz As String,  _
                    ByVal BreiteSpalteAbmaß As String,  _
                    ByVal BreiteSpalteAbmaßToleranzMitte As String,  _
                    ByVal BreiteSpalteVorbearbeitungsAbmaße As String,  _
                    ByVal BreiteSpalteVorbearbeitungsToleranzMitte As String,  _
                    ByVal BreiteSpalteAnzahl As String,  _
                    ByVal BreiteSpalteZone As String,  _
                    ByVal RasterStrichStärke As String,  _
                    ByVal RahmenStrichStärke As String,  _
                    ByVal SpaltenBreiteAutomatisch As String,  _
                    ByVal TabSpalteMaß As String,  _
                    ByVal TabSpaltePassung As String,  _
                    ByVal TabSpalteMaßePassung As String,  _
                    ByVal TabSpalteToleranz As String,  _
                    ByVal TabSpalteAbmaß As String,  _
                    ByVal TabSpalteAbmaßToleranzMitte As String,  _
                    ByVal TabSpalteVorbearbeitungsAbmaße As String,  _
                    ByVal TabSpalteVorbearbeitungsToleranzMitte As String,  _
                    ByVal TabSpalteAnzahl As String,  _
                    ByVal TabSpalteZone As String,  _
                    ByVal parentTabelleRowByTabelle_TabellenAttribute As TabelleRow) As TabellenAttributeRow
            Dim rowTabellenAttributeRow As TabellenAttributeRow = CType(Me.NewRow,TabellenAttributeRow)
            Dim columnValuesArray() As Object = New Object() {HeaderOben, HeaderUnten, HeaderLanguage, SchriftartZeile, SchriftstilZeile, UnterstrichenZeile, DurchgestrichenZeile, FettZeile, TexthöheZeile, FarbeZeile, KursivZeile, SchriftartKopfZeile, SchriftstilKopfZeile, UnterstrichenKopfZeile, DurchgestrichenKopfZeile, FettKopfZeile, TexthöheKopfZeile, FarbeKopfZeile, KursivKopfZeile, BreiteSpalteMaß, BreiteSpaltePassung, BreiteSpalteMaßePassung, BreiteSpalteToleranz, BreiteSpalteAbmaß, BreiteSpalteAbmaßToleranzMitte, BreiteSpalteVorbearbeitungsAbmaße, BreiteSpalteVorbearbeitungsToleranzMitte, BreiteSpalteAnzahl, BreiteSpalteZone, RasterStrichStärke, RahmenStrichStärke, SpaltenBreiteAutomatisch, TabSpalteMaß, TabSpaltePassung, TabSpalteMaßePassung, TabSpalteToleranz, TabSpalteAbmaß, TabSpalteAbmaßToleranzMitte, TabSpalteVorbearbeitungsAbmaße, TabSpalteVorbearbeitungsToleranzMitte, TabSpalteAnzahl, TabSpalteZone, Nothing}
            If (Not (parentTabelleRowByTabelle_TabellenAttribute) Is Nothing) Then
                columnValuesArray(42) = parentTabelleRowByTabelle_TabellenAttribute(0)
            End If
            rowTabellenAttributeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabellenAttributeRow)
            Return rowTabellenAttributeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabellenAttributeDataTable = CType(MyBase.Clone,TabellenAttributeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabellenAttributeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHeaderOben = MyBase.Columns("HeaderOben")
            Me.columnHeaderUnten = MyBase.Columns("HeaderUnten")
            Me.columnHeaderLanguage = MyBase.Columns("HeaderLanguage")
            Me.columnSchriftartZeile = MyBase.Columns("SchriftartZeile")
            Me.columnSchriftstilZeile = MyBase.Columns("SchriftstilZeile")
            Me.columnUnterstrichenZeile = MyBase.Columns("UnterstrichenZeile")
            Me.columnDurchgestrichenZeile = MyBase.Columns("DurchgestrichenZeile")
            Me.columnFettZeile = MyBase.Columns("FettZeile")
            Me.columnTexthöheZeile = MyBase.Columns("TexthöheZeile")
            Me.columnFarbeZeile = MyBase.Columns("FarbeZeile")
            Me.columnKursivZeile = MyBase.Columns("KursivZeile")
            Me.columnSchriftartKopfZeile = MyBase.Columns("SchriftartKopfZeile")
            Me.columnSchriftstilKopfZeile = MyBase.Columns("SchriftstilKopfZeile")
            Me.columnUnterstrichenKopfZeile = MyBase.Columns("UnterstrichenKopfZeile")
            Me.columnDurchgestrichenKopfZeile = MyBase.Columns("DurchgestrichenKopfZeile")
            Me.columnFettKopfZeile = MyBase.Columns("FettKopfZeile")
            Me.columnTexthöheKopfZeile = MyBase.Columns("TexthöheKopfZeile")
            Me.columnFarbeKopfZeile = MyBase.Columns("FarbeKopfZeile")
            Me.columnKursivKopfZeile = MyBase.Columns("KursivKopfZeile")
            Me.columnBreiteSpalteMaß = MyBase.Columns("BreiteSpalteMaß")
            Me.columnBreiteSpaltePassung = MyBase.Columns("BreiteSpaltePassung")
            Me.columnBreiteSpalteMaßePassung = MyBase.Columns("BreiteSpalteMaßePassung")
            Me.columnBreiteSpalteToleranz = MyBase.Columns("BreiteSpalteToleranz")
            Me.columnBreiteSpalteAbmaß = MyBase.Columns("BreiteSpalteAbmaß")
            Me.columnBreiteSpalteAbmaßToleranzMitte = MyBase.Columns("BreiteSpalteAbmaßToleranzMitte")
            Me.columnBreiteSpalteVorbearbeitungsAbmaße = MyBase.Columns("BreiteSpalteVorbearbeitungsAbmaße")
            Me.columnBreiteSpalteVorbearbeitungsToleranzMitte = MyBase.Columns("BreiteSpalteVorbearbeitungsToleranzMitte")
            Me.columnBreiteSpalteAnzahl = MyBase.Columns("BreiteSpalteAnzahl")
            Me.columnBreiteSpalteZone = MyBase.Columns("BreiteSpalteZone")
            Me.columnRasterStrichStärke = MyBase.Columns("RasterStrichStärke")
            Me.columnRahmenStrichStärke = MyBase.Columns("RahmenStrichStärke")
            Me.columnSpaltenBreiteAutomatisch = MyBase.Columns("SpaltenBreiteAutomatisch")
            Me.columnTabSpalteMaß = MyBase.Columns("TabSpalteMaß")
            Me.columnTabSpaltePassung = MyBase.Columns("TabSpaltePassung")
            Me.columnTabSpalteMaßePassung = MyBase.Columns("TabSpalteMaßePassung")
            Me.columnTabSpalteToleranz = MyBase.Columns("TabSpalteToleranz")
            Me.columnTabSpalteAbmaß = MyBase.Columns("TabSpalteAbmaß")
            Me.columnTabSpalteAbmaßToleranzMitte = MyBase.Columns("TabSpalteAbmaßToleranzMitte")
            Me.columnTabSpalteVorbearbeitungsAbmaße = MyBase.Columns("TabSpalteVorbearbeitungsAbmaße")
            Me.columnTabSpalteVorbearbeitungsToleranzMitte = MyBase.Columns("TabSpalteVorbearbeitungsToleranzMitte")
            Me.columnTabSpalteAnzahl = MyBase.Columns("TabSpalteAnzahl")
            Me.columnTabSpalteZone = MyBase.Columns("TabSpalteZone")
            Me.columnTabelle_Id = MyBase.Columns("Tabelle_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHeaderOben = New Global.System.Data.DataColumn("HeaderOben", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnHeaderOben)
            Me.columnHeaderUnten = New Global.System.Data.DataColumn("HeaderUnten", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnHeaderUnten)
            Me.columnHeaderLanguage = New Global.System.Data.DataColumn("HeaderLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnHeaderLanguage)
            Me.columnSchriftartZeile = New Global.System.Data.DataColumn("SchriftartZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSchriftartZeile)
            Me.columnSchriftstilZeile = New Global.System.Data.DataColumn("SchriftstilZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSchriftstilZeile)
            Me.columnUnterstrichenZeile = New Global.System.Data.DataColumn("UnterstrichenZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnUnterstrichenZeile)
            Me.columnDurchgestrichenZeile = New Global.System.Data.DataColumn("DurchgestrichenZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnDurchgestrichenZeile)
            Me.columnFettZeile = New Global.System.Data.DataColumn("FettZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnFettZeile)
            Me.columnTexthöheZeile = New Global.System.Data.DataColumn("TexthöheZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTexthöheZeile)
            Me.columnFarbeZeile = New Global.System.Data.DataColumn("FarbeZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnFarbeZeile)
            Me.columnKursivZeile = New Global.System.Data.DataColumn("KursivZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnKursivZeile)
            Me.columnSchriftartKopfZeile = New Global.System.Data.DataColumn("SchriftartKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSchriftartKopfZeile)
            Me.columnSchriftstilKopfZeile = New Global.System.Data.DataColumn("SchriftstilKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSchriftstilKopfZeile)
            Me.columnUnterstrichenKopfZeile = New Global.System.Data.DataColumn("UnterstrichenKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnUnterstrichenKopfZeile)
            Me.columnDurchgestrichenKopfZeile = New Global.System.Data.DataColumn("DurchgestrichenKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnDurchgestrichenKopfZeile)
            Me.columnFettKopfZeile = New Global.System.Data.DataColumn("FettKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnFettKopfZeile)
            Me.columnTexthöheKopfZeile = New Global.System.Data.DataColumn("TexthöheKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTexthöheKopfZeile)
            Me.columnFarbeKopfZeile = New Global.System.Data.DataColumn("FarbeKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnFarbeKopfZeile)
            Me.columnKursivKopfZeile = New Global.System.Data.DataColumn("KursivKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnKursivKopfZeile)
            Me.columnBreiteSpalteMaß = New Global.System.Data.DataColumn("BreiteSpalteMaß", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteMaß)
            Me.columnBreiteSpaltePassung = New Global.System.Data.DataColumn("BreiteSpaltePassung", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpaltePassung)
            Me.columnBreiteSpalteMaßePassung = New Global.System.Data.DataColumn("BreiteSpalteMaßePassung", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteMaßePassung)
            Me.columnBreiteSpalteToleranz = New Global.System.Data.DataColumn("BreiteSpalteToleranz", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteToleranz)
            Me.columnBreiteSpalteAbmaß = New Global.System.Data.DataColumn("BreiteSpalteAbmaß", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteAbmaß)
            Me.columnBreiteSpalteAbmaßToleranzMitte = New Global.System.Data.DataColumn("BreiteSpalteAbmaßToleranzMitte", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteAbmaßToleranzMitte)
            Me.columnBreiteSpalteVorbearbeitungsAbmaße = New Global.System.Data.DataColumn("BreiteSpalteVorbearbeitungsAbmaße", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteVorbearbeitungsAbmaße)
            Me.columnBreiteSpalteVorbearbeitungsToleranzMitte = New Global.System.Data.DataColumn("BreiteSpalteVorbearbeitungsToleranzMitte", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteVorbearbeitungsToleranzMitte)
            Me.columnBreiteSpalteAnzahl = New Global.System.Data.DataColumn("BreiteSpalteAnzahl", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            Me.columnBreiteSpalteAnzahl.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "BreiteSpalteAnzahl")
            Me.columnBreiteSpalteAnzahl.ExtendedProperties.Add("Generator_UserColumnName", "BreiteSpalteAnzahl")
            MyBase.Columns.Add(Me.columnBreiteSpalteAnzahl)
            Me.columnBreiteSpalteZone = New Global.System.Data.DataColumn("BreiteSpalteZone", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            Me.columnBreiteSpalteZone.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "BreiteSpalteZone")
            Me.columnBreiteSpalteZone.ExtendedProperties.Add("Generator_UserColumnName", "BreiteSpalteZone")
            MyBase.Columns.Add(Me.columnBreiteSpalteZone)
            Me.columnRasterStrichStärke = New Global.System.Data.DataColumn("RasterStrichStärke", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnRasterStrichStärke)
            Me.columnRahmenStrichStärke = New Global.System.Data.DataColumn("RahmenStrichStärke", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnRahmenStrichStärke)
            Me.columnSpaltenBreiteAutomatisch = New Global.System.Data.DataColumn("SpaltenBreiteAutomatisch", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSpaltenBreiteAutomatisch)
            Me.columnTabSpalteMaß = New Global.System.Data.DataColumn("TabSpalteMaß", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteMaß)
            Me.columnTabSpaltePassung = New Global.System.Data.DataColumn("TabSpaltePassung", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpaltePassung)
            Me.columnTabSpalteMaßePassung = New Global.System.Data.DataColumn("TabSpalteMaßePassung", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteMaßePassung)
            Me.columnTabSpalteToleranz = New Global.System.Data.DataColumn("TabSpalteToleranz", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteToleranz)
            Me.columnTabSpalteAbmaß = New Global.System.Data.DataColumn("TabSpalteAbmaß", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteAbmaß)
            Me.columnTabSpalteAbmaßToleranzMitte = New Global.System.Data.DataColumn("TabSpalteAbmaßToleranzMitte", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteAbmaßToleranzMitte)
            Me.columnTabSpalteVorbearbeitungsAbmaße = New Global.System.Data.DataColumn("TabSpalteVorbearbeitungsAbmaße", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteVorbearbeitungsAbmaße)
            Me.columnTabSpalteVorbearbeitungsToleranzMitte = New Global.System.Data.DataColumn("TabSpalteVorbearbeitungsToleranzMitte", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteVorbearbeitungsToleranzMitte)
            Me.columnTabSpalteAnzahl = New Global.System.Data.DataColumn("TabSpalteAnzahl", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteAnzahl)
            Me.columnTabSpalteZone = New Global.System.Data.DataColumn("TabSpalteZone", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteZone)
            Me.columnTabelle_Id = New Global.System.Data.DataColumn("Tabelle_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTabelle_Id)
            Me.columnHeaderOben.Namespace = ""
            Me.columnHeaderUnten.Namespace = ""
            Me.columnHeaderLanguage.Namespace = ""
            Me.columnSchriftartZeile.Namespace = ""
            Me.columnSchriftstilZeile.Namespace = ""
            Me.columnUnterstrichenZeile.Namespace = ""
            Me.columnDurchgestrichenZeile.Namespace = ""
            Me.columnFettZeile.Namespace = ""
            Me.columnTexthöheZeile.Namespace = ""
            Me.columnFarbeZeile.Namespace = ""
            Me.columnKursivZeile.Namespace = ""
            Me.columnSchriftartKopfZeile.Namespace = ""
            Me.columnSchriftstilKopfZeile.Namespace = ""
            Me.columnUnterstrichenKopfZeile.Namespace = ""
            Me.columnDurchgestrichenKopfZeile.Namespace = ""
            Me.columnFettKopfZeile.Namespace = ""
            Me.columnTexthöheKopfZeile.Namespace = ""
            Me.columnFarbeKopfZeile.Namespace = ""
            Me.columnKursivKopfZeile.Namespace = ""
            Me.columnBreiteSpalteMaß.Namespace = ""
            Me.columnBreiteSpaltePassung.Namespace = ""
            Me.columnBreiteSpalteMaßePassung.Namespace = ""
            Me.columnBreiteSpalteToleranz.Namespace = ""
            Me.columnBreiteSpalteAbmaß.Namespace = ""
            Me.columnBreiteSpalteAbmaßToleranzMitte.Namespace = ""
            Me.columnBreiteSpalteVorbearbeitungsAbmaße.Namespace = ""
            Me.columnBreiteSpalteVorbearbeitungsToleranzMitte.Namespace = ""
            Me.columnBreiteSpalteAnzahl.Namespace = ""
            Me.columnBreiteSpalteZone.Namespace = ""
            Me.columnRasterStrichStärke.Namespace = ""
            Me.columnRahmenStrichStärke.Namespace = ""
            Me.columnSpaltenBreiteAutomatisch.Namespace = ""
            Me.columnTabSpalteMaß.Namespace = ""
            Me.columnTabSpaltePassung.Namespace = ""
            Me.columnTabSpalteMaßePassung.Namespace = ""
            Me.columnTabSpalteToleranz.Namespace = ""
            Me.columnTabSpalteAbmaß.Namespace = ""
            Me.columnTabSpalteAbmaßToleranzMitte.Namespace = ""
            Me.columnTabSpalteVorbearbeitungsAbmaße.Namespace = ""
            Me.columnTabSpalteVorbearbeitungsToleranzMitte.Namespace = ""
            Me.columnTabSpalteAnzahl.Namespace = ""
            Me.columnTabSpalteZone.Namespace = ""
            Me.columnTabelle_Id.Namespace = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewTabellenAttributeRow() As TabellenAttributeRow
            Return CType(Me.NewRow,TabellenAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabellenAttributeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabellenAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabellenAttributeRowChangedEvent) Is Nothing) Then
                RaiseEvent TabellenAttributeRowChanged(Me, New TabellenAttributeRowChangeEvent(CType(e.Row,TabellenAttributeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabellenAttributeRowChangingEvent) Is Nothing) Then
                RaiseEvent TabellenAttributeRowChanging(Me, New TabellenAttributeRowChangeEvent(CType(e.Row,TabellenAttributeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabellenAttributeRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabellenAttributeRowDeleted(Me, New TabellenAttributeRowChangeEvent(CType(e.Row,TabellenAttributeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabellenAttributeRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabellenAttributeRowDeleting(Me, New TabellenAttributeRowChangeEvent(CType(e.Row,TabellenAttributeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveTabellenAttributeRow(ByVal row As TabellenAttributeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class SprachenRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class SpracheRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class SprachkombinationenRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class SprachkombinationRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class LinienartenRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class LinienartRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class GenerellRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class GenerelleAttributeRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class ÜbersetzungenRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class ÜbersetzungRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class FormateRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class FormatRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class FormatAttributeRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class TabelleRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class TabellenAttributeRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Public Class TabellenAttributeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TabellenAttributeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TabellenAttributeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
End Class
