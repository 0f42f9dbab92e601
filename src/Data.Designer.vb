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
    
End Class
