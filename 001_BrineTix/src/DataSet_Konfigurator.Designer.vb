Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_Konfigurator"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet_Konfigurator
    Inherits Global.System.Data.DataSet
    
    Private tableT_KonfTexte As T_KonfTexteDataTable
    
    Private tableT_ParVals As T_ParValsDataTable
    
    Private tableT_Functions As T_FunctionsDataTable
    
    Private tableT_ProdBehaelter As T_ProdBehaelterDataTable
    
    Private tableT_ParClasses As T_ParClassesDataTable
    
    Private tableT_ParTexts As T_ParTextsDataTable
    
    Private tableT_FuncPars As T_FuncParsDataTable
    
    Private tableT_Konfigurator_Property As T_Konfigurator_PropertyDataTable
    
    Private tableT_Archiv_Konfiguration As T_Archiv_KonfigurationDataTable
    
    Private tableT_FuncParType As T_FuncParTypeDataTable
    
    Private tableT_Auswahl As T_AuswahlDataTable
    
    Private tableT_PictureLabels As T_PictureLabelsDataTable
    
    Private tableT_Update As T_UpdateDataTable
    
    Private tableT_Colors As T_ColorsDataTable
    
    Private tableT_Touch_Presets As T_Touch_PresetsDataTable
    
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
            If (Not (ds.Tables("T_KonfTexte")) Is Nothing) Then
                MyBase.Tables.Add(New T_KonfTexteDataTable(ds.Tables("T_KonfTexte")))
            End If
            If (Not (ds.Tables("T_ParVals")) Is Nothing) Then
                MyBase.Tables.Add(New T_ParValsDataTable(ds.Tables("T_ParVals")))
            End If
            If (Not (ds.Tables("T_Functions")) Is Nothing) Then
                MyBase.Tables.Add(New T_FunctionsDataTable(ds.Tables("T_Functions")))
            End If
            If (Not (ds.Tables("T_ProdBehaelter")) Is Nothing) Then
                MyBase.Tables.Add(New T_ProdBehaelterDataTable(ds.Tables("T_ProdBehaelter")))
            End If
            If (Not (ds.Tables("T_ParClasses")) Is Nothing) Then
                MyBase.Tables.Add(New T_ParClassesDataTable(ds.Tables("T_ParClasses")))
            End If
            If (Not (ds.Tables("T_ParTexts")) Is Nothing) Then
                MyBase.Tables.Add(New T_ParTextsDataTable(ds.Tables("T_ParTexts")))
            End If
            If (Not (ds.Tables("T_FuncPars")) Is Nothing) Then
                MyBase.Tables.Add(New T_FuncParsDataTable(ds.Tables("T_FuncPars")))
            End If
            If (Not (ds.Tables("T_Konfigurator_Property")) Is Nothing) Then
                MyBase.Tables.Add(New T_Konfigurator_PropertyDataTable(ds.Tables("T_Konfigurator_Property")))
            End If
            If (Not (ds.Tables("T_Archiv_Konfiguration")) Is Nothing) Then
                MyBase.Tables.Add(New T_Archiv_KonfigurationDataTable(ds.Tables("T_Archiv_Konfiguration")))
            End If
            If (Not (ds.Tables("T_FuncParType")) Is Nothing) Then
                MyBase.Tables.Add(New T_FuncParTypeDataTable(ds.Tables("T_FuncParType")))
            End If
            If (Not (ds.Tables("T_Auswahl")) Is Nothing) Then
                MyBase.Tables.Add(New T_AuswahlDataTable(ds.Tables("T_Auswahl")))
            End If
            If (Not (ds.Tables("T_PictureLabels")) Is Nothing) Then
                MyBase.Tables.Add(New T_PictureLabelsDataTable(ds.Tables("T_PictureLabels")))
            End If
            If (Not (ds.Tables("T_Update")) Is Nothing) Then
                MyBase.Tables.Add(New T_UpdateDataTable(ds.Tables("T_Update")))
            End If
            If (Not (ds.Tables("T_Colors")) Is Nothing) Then
                MyBase.Tables.Add(New T_ColorsDataTable(ds.Tables("T_Colors")))
            End If
            If (Not (ds.Tables("T_Touch_Presets")) Is Nothing) Then
                MyBase.Tables.Add(New T_Touch_PresetsDataTable(ds.Tables("T_Touch_Presets")))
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
    Public ReadOnly Property T_KonfTexte() As T_KonfTexteDataTable
        Get
            Return Me.tableT_KonfTexte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_ParVals() As T_ParValsDataTable
        Get
            Return Me.tableT_ParVals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Functions() As T_FunctionsDataTable
        Get
            Return Me.tableT_Functions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_ProdBehaelter() As T_ProdBehaelterDataTable
        Get
            Return Me.tableT_ProdBehaelter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_ParClasses() As T_ParClassesDataTable
        Get
            Return Me.tableT_ParClasses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_ParTexts() As T_ParTextsDataTable
        Get
            Return Me.tableT_ParTexts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_FuncPars() As T_FuncParsDataTable
        Get
            Return Me.tableT_FuncPars
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Konfigurator_Property() As T_Konfigurator_PropertyDataTable
        Get
            Return Me.tableT_Konfigurator_Property
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Archiv_Konfiguration() As T_Archiv_KonfigurationDataTable
        Get
            Return Me.tableT_Archiv_Konfiguration
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_FuncParType() As T_FuncParTypeDataTable
        Get
            Return Me.tableT_FuncParType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Auswahl() As T_AuswahlDataTable
        Get
            Return Me.tableT_Auswahl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_PictureLabels() As T_PictureLabelsDataTable
        Get
            Return Me.tableT_PictureLabels
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Update() As T_UpdateDataTable
        Get
            Return Me.tableT_Update
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Colors() As T_ColorsDataTable
        Get
            Return Me.tableT_Colors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Touch_Presets() As T_Touch_PresetsDataTable
        Get
            Return Me.tableT_Touch_Presets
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
        Dim cln As DataSet_Konfigurator = CType(MyBase.Clone,DataSet_Konfigurator)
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
            If (Not (ds.Tables("T_KonfTexte")) Is Nothing) Then
                MyBase.Tables.Add(New T_KonfTexteDataTable(ds.Tables("T_KonfTexte")))
            End If
            If (Not (ds.Tables("T_ParVals")) Is Nothing) Then
                MyBase.Tables.Add(New T_ParValsDataTable(ds.Tables("T_ParVals")))
            End If
            If (Not (ds.Tables("T_Functions")) Is Nothing) Then
                MyBase.Tables.Add(New T_FunctionsDataTable(ds.Tables("T_Functions")))
            End If
            If (Not (ds.Tables("T_ProdBehaelter")) Is Nothing) Then
                MyBase.Tables.Add(New T_ProdBehaelterDataTable(ds.Tables("T_ProdBehaelter")))
            End If
            If (Not (ds.Tables("T_ParClasses")) Is Nothing) Then
                MyBase.Tables.Add(New T_ParClassesDataTable(ds.Tables("T_ParClasses")))
            End If
            If (Not (ds.Tables("T_ParTexts")) Is Nothing) Then
                MyBase.Tables.Add(New T_ParTextsDataTable(ds.Tables("T_ParTexts")))
            End If
            If (Not (ds.Tables("T_FuncPars")) Is Nothing) Then
                MyBase.Tables.Add(New T_FuncParsDataTable(ds.Tables("T_FuncPars")))
            End If
            If (Not (ds.Tables("T_Konfigurator_Property")) Is Nothing) Then
                MyBase.Tables.Add(New T_Konfigurator_PropertyDataTable(ds.Tables("T_Konfigurator_Property")))
            End If
            If (Not (ds.Tables("T_Archiv_Konfiguration")) Is Nothing) Then
                MyBase.Tables.Add(New T_Archiv_KonfigurationDataTable(ds.Tables("T_Archiv_Konfiguration")))
            End If
            If (Not (ds.Tables("T_FuncParType")) Is Nothing) Then
                MyBase.Tables.Add(New T_FuncParTypeDataTable(ds.Tables("T_FuncParType")))
            End If
            If (Not (ds.Tables("T_Auswahl")) Is Nothing) Then
                MyBase.Tables.Add(New T_AuswahlDataTable(ds.Tables("T_Auswahl")))
            End If
            If (Not (ds.Tables("T_PictureLabels")) Is Nothing) Then
                MyBase.Tables.Add(New T_PictureLabelsDataTable(ds.Tables("T_PictureLabels")))
            End If
            If (Not (ds.Tables("T_Update")) Is Nothing) Then
                MyBase.Tables.Add(New T_UpdateDataTable(ds.Tables("T_Update")))
            End If
            If (Not (ds.Tables("T_Colors")) Is Nothing) Then
                MyBase.Tables.Add(New T_ColorsDataTable(ds.Tables("T_Colors")))
            End If
            If (Not (ds.Tables("T_Touch_Presets")) Is Nothing) Then
                MyBase.Tables.Add(New T_Touch_PresetsDataTable(ds.Tables("T_Touch_Presets")))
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
        Me.tableT_KonfTexte = CType(MyBase.Tables("T_KonfTexte"),T_KonfTexteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_KonfTexte) Is Nothing) Then
                Me.tableT_KonfTexte.InitVars
            End If
        End If
        Me.tableT_ParVals = CType(MyBase.Tables("T_ParVals"),T_ParValsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ParVals) Is Nothing) Then
                Me.tableT_ParVals.InitVars
            End If
        End If
        Me.tableT_Functions = CType(MyBase.Tables("T_Functions"),T_FunctionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Functions) Is Nothing) Then
                Me.tableT_Functions.InitVars
            End If
        End If
        Me.tableT_ProdBehaelter = CType(MyBase.Tables("T_ProdBehaelter"),T_ProdBehaelterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ProdBehaelter) Is Nothing) Then
                Me.tableT_ProdBehaelter.InitVars
            End If
        End If
        Me.tableT_ParClasses = CType(MyBase.Tables("T_ParClasses"),T_ParClassesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ParClasses) Is Nothing) Then
                Me.tableT_ParClasses.InitVars
            End If
        End If
        Me.tableT_ParTexts = CType(MyBase.Tables("T_ParTexts"),T_ParTextsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ParTexts) Is Nothing) Then
                Me.tableT_ParTexts.InitVars
            End If
        End If
        Me.tableT_FuncPars = CType(MyBase.Tables("T_FuncPars"),T_FuncParsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_FuncPars) Is Nothing) Then
                Me.tableT_FuncPars.InitVars
            End If
        End If
        Me.tableT_Konfigurator_Property = CType(MyBase.Tables("T_Konfigurator_Property"),T_Konfigurator_PropertyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Konfigurator_Property) Is Nothing) Then
                Me.tableT_Konfigurator_Property.InitVars
            End If
        End If
        Me.tableT_Archiv_Konfiguration = CType(MyBase.Tables("T_Archiv_Konfiguration"),T_Archiv_KonfigurationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Archiv_Konfiguration) Is Nothing) Then
                Me.tableT_Archiv_Konfiguration.InitVars
            End If
        End If
        Me.tableT_FuncParType = CType(MyBase.Tables("T_FuncParType"),T_FuncParTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_FuncParType) Is Nothing) Then
                Me.tableT_FuncParType.InitVars
            End If
        End If
        Me.tableT_Auswahl = CType(MyBase.Tables("T_Auswahl"),T_AuswahlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Auswahl) Is Nothing) Then
                Me.tableT_Auswahl.InitVars
            End If
        End If
        Me.tableT_PictureLabels = CType(MyBase.Tables("T_PictureLabels"),T_PictureLabelsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_PictureLabels) Is Nothing) Then
                Me.tableT_PictureLabels.InitVars
            End If
        End If
        Me.tableT_Update = CType(MyBase.Tables("T_Update"),T_UpdateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Update) Is Nothing) Then
                Me.tableT_Update.InitVars
            End If
        End If
        Me.tableT_Colors = CType(MyBase.Tables("T_Colors"),T_ColorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Colors) Is Nothing) Then
                Me.tableT_Colors.InitVars
            End If
        End If
        Me.tableT_Touch_Presets = CType(MyBase.Tables("T_Touch_Presets"),T_Touch_PresetsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Touch_Presets) Is Nothing) Then
                Me.tableT_Touch_Presets.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_Konfigurator"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_Konfigurator.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_KonfTexte = New T_KonfTexteDataTable()
        MyBase.Tables.Add(Me.tableT_KonfTexte)
        Me.tableT_ParVals = New T_ParValsDataTable()
        MyBase.Tables.Add(Me.tableT_ParVals)
        Me.tableT_Functions = New T_FunctionsDataTable()
        MyBase.Tables.Add(Me.tableT_Functions)
        Me.tableT_ProdBehaelter = New T_ProdBehaelterDataTable()
        MyBase.Tables.Add(Me.tableT_ProdBehaelter)
        Me.tableT_ParClasses = New T_ParClassesDataTable()
        MyBase.Tables.Add(Me.tableT_ParClasses)
        Me.tableT_ParTexts = New T_ParTextsDataTable()
        MyBase.Tables.Add(Me.tableT_ParTexts)
        Me.tableT_FuncPars = New T_FuncParsDataTable()
        MyBase.Tables.Add(Me.tableT_FuncPars)
        Me.tableT_Konfigurator_Property = New T_Konfigurator_PropertyDataTable()
        MyBase.Tables.Add(Me.tableT_Konfigurator_Property)
        Me.tableT_Archiv_Konfiguration = New T_Archiv_KonfigurationDataTable()
        MyBase.Tables.Add(Me.tableT_Archiv_Konfiguration)
        Me.tableT_FuncParType = New T_FuncParTypeDataTable()
        MyBase.Tables.Add(Me.tableT_FuncParType)
        Me.tableT_Auswahl = New T_AuswahlDataTable()
        MyBase.Tables.Add(Me.tableT_Auswahl)
        Me.tableT_PictureLabels = New T_PictureLabelsDataTable()
        MyBase.Tables.Add(Me.tableT_PictureLabels)
        Me.tableT_Update = New T_UpdateDataTable()
        MyBase.Tables.Add(Me.tableT_Update)
        Me.tableT_Colors = New T_ColorsDataTable()
        MyBase.Tables.Add(Me.tableT_Colors)
        Me.tableT_Touch_Presets = New T_Touch_PresetsDataTable()
        MyBase.Tables.Add(Me.tableT_Touch_Presets)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_KonfTexte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ParVals() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_Functions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ProdBehaelter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ParClasses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ParTexts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_FuncPars() As Boolean
        Return false
    End Function
    
End Class
