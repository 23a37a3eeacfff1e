Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_BrauG3"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet_BrauG3
    Inherits Global.System.Data.DataSet
    
    Private tableT_Database As T_DatabaseDataTable
    
    Private tableT_KeyConv As T_KeyConvDataTable
    
    Private tableT_MixerVentile As T_MixerVentileDataTable
    
    Private tableT_Par As T_ParDataTable
    
    Private tableT_Price As T_PriceDataTable
    
    Private tableT_ProduktMotoren As T_ProduktMotorenDataTable
    
    Private tableT_Tastaturen As T_TastaturenDataTable
    
    Private tableT_TimeControl As T_TimeControlDataTable
    
    Private tableT_Touch_Direktwahl As T_Touch_DirektwahlDataTable
    
    Private tableT_Touch_Layout As T_Touch_LayoutDataTable
    
    Private tableT_Touch_Seiten As T_Touch_SeitenDataTable
    
    Private tableT_Touch_Vorwahl As T_Touch_VorwahlDataTable
    
    Private tableT_Coins As T_CoinsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Touch_Direktwahl() As T_Touch_DirektwahlDataTable
        Get
            Return Me.tableT_Touch_Direktwahl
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_BrauG3"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_BrauG3.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_Database = New T_DatabaseDataTable()
        MyBase.Tables.Add(Me.tableT_Database)
        Me.tableT_KeyConv = New T_KeyConvDataTable()
        MyBase.Tables.Add(Me.tableT_KeyConv)
        Me.tableT_MixerVentile = New T_MixerVentileDataTable()
        MyBase.Tables.Add(Me.tableT_MixerVentile)
        Me.tableT_Par = New T_ParDataTable()
        MyBase.Tables.Add(Me.tableT_Par)
        Me.tableT_Price = New T_PriceDataTable()
        MyBase.Tables.Add(Me.tableT_Price)
        Me.tableT_ProduktMotoren = New T_ProduktMotorenDataTable()
        MyBase.Tables.Add(Me.tableT_ProduktMotoren)
        Me.tableT_Tastaturen = New T_TastaturenDataTable()
        MyBase.Tables.Add(Me.tableT_Tastaturen)
        Me.tableT_TimeControl = New T_TimeControlDataTable()
        MyBase.Tables.Add(Me.tableT_TimeControl)
        Me.tableT_Touch_Direktwahl = New T_Touch_DirektwahlDataTable()
        MyBase.Tables.Add(Me.tableT_Touch_Direktwahl)
        Me.tableT_Touch_Layout = New T_Touch_LayoutDataTable()
        MyBase.Tables.Add(Me.tableT_Touch_Layout)
        Me.tableT_Touch_Seiten = New T_Touch_SeitenDataTable()
        MyBase.Tables.Add(Me.tableT_Touch_Seiten)
        Me.tableT_Touch_Vorwahl = New T_Touch_VorwahlDataTable()
        MyBase.Tables.Add(Me.tableT_Touch_Vorwahl)
        Me.tableT_Coins = New T_CoinsDataTable()
        MyBase.Tables.Add(Me.tableT_Coins)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_DatabaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_DatabaseRow)
        
        Private columnKey As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnBeschreibung As Global.System.Data.DataColumn
        
        Private columnVersion As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnZeit As Global.System.Data.DataColumn
        
        Private columnInfoFile As Global.System.Data.DataColumn
        
        Private columnLocked As Global.System.Data.DataColumn
        
        Private columnTyp As Global.System.Data.DataColumn
        
        Private columnStandort As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Database"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnBeschreibung = New Global.System.Data.DataColumn("Beschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeschreibung)
            Me.columnVersion = New Global.System.Data.DataColumn("Version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnZeit = New Global.System.Data.DataColumn("Zeit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeit)
            Me.columnInfoFile = New Global.System.Data.DataColumn("InfoFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfoFile)
            Me.columnLocked = New Global.System.Data.DataColumn("Locked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocked)
            Me.columnTyp = New Global.System.Data.DataColumn("Typ", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyp)
            Me.columnStandort = New Global.System.Data.DataColumn("Standort", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandort)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_DatabaseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_DatabaseRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_KeyConvDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_KeyConvRow)
        
        Private columnKey As Global.System.Data.DataColumn
        
        Private columnOptionDir As Global.System.Data.DataColumn
        
        Private columnOptionDec As Global.System.Data.DataColumn
        
        Private columnDecimalVal As Global.System.Data.DataColumn
        
        Private columnSpecialKey As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_KeyConv"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnOptionDir = New Global.System.Data.DataColumn("OptionDir", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionDir)
            Me.columnOptionDec = New Global.System.Data.DataColumn("OptionDec", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionDec)
            Me.columnDecimalVal = New Global.System.Data.DataColumn("DecimalVal", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimalVal)
            Me.columnSpecialKey = New Global.System.Data.DataColumn("SpecialKey", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialKey)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_KeyConvRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_KeyConvRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_MixerVentileDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_MixerVentileRow)
        
        Private columnMixer As Global.System.Data.DataColumn
        
        Private columnZutat1 As Global.System.Data.DataColumn
        
        Private columnZutat2 As Global.System.Data.DataColumn
        
        Private columnZutat3 As Global.System.Data.DataColumn
        
        Private columnVentilHeiss As Global.System.Data.DataColumn
        
        Private columnVentilKalt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_MixerVentile"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMixer = New Global.System.Data.DataColumn("Mixer", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixer)
            Me.columnZutat1 = New Global.System.Data.DataColumn("Zutat1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZutat1)
            Me.columnZutat2 = New Global.System.Data.DataColumn("Zutat2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZutat2)
            Me.columnZutat3 = New Global.System.Data.DataColumn("Zutat3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZutat3)
            Me.columnVentilHeiss = New Global.System.Data.DataColumn("VentilHeiss", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVentilHeiss)
            Me.columnVentilKalt = New Global.System.Data.DataColumn("VentilKalt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVentilKalt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMixer}, true))
            Me.columnMixer.AllowDBNull = false
            Me.columnMixer.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_MixerVentileRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_MixerVentileRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_ParDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ParRow)
        
        Private columnKey As Global.System.Data.DataColumn
        
        Private columnParNb As Global.System.Data.DataColumn
        
        Private columnParVal As Global.System.Data.DataColumn
        
        Private columnParMin As Global.System.Data.DataColumn
        
        Private columnParMax As Global.System.Data.DataColumn
        
        Private columnParClass As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Par"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ParRow
            Get
                Return CType(Me.Rows(index),T_ParRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnParNb = New Global.System.Data.DataColumn("ParNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParNb)
            Me.columnParVal = New Global.System.Data.DataColumn("ParVal", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParVal)
            Me.columnParMin = New Global.System.Data.DataColumn("ParMin", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParMin)
            Me.columnParMax = New Global.System.Data.DataColumn("ParMax", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParMax)
            Me.columnParClass = New Global.System.Data.DataColumn("ParClass", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParClass)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ParRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ParRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_PriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_PriceRow)
        
        Private columnPriceNb As Global.System.Data.DataColumn
        
        Private columnBar As Global.System.Data.DataColumn
        
        Private columnCashless1 As Global.System.Data.DataColumn
        
        Private columnCashless2 As Global.System.Data.DataColumn
        
        Private columnRabattNoCup As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Price"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cashless1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashless1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cashless2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashless2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RabattNoCupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRabattNoCup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_PriceRow
            Get
                Return CType(Me.Rows(index),T_PriceRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPriceNb = New Global.System.Data.DataColumn("PriceNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceNb)
            Me.columnBar = New Global.System.Data.DataColumn("Bar", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBar)
            Me.columnCashless1 = New Global.System.Data.DataColumn("Cashless1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashless1)
            Me.columnCashless2 = New Global.System.Data.DataColumn("Cashless2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashless2)
            Me.columnRabattNoCup = New Global.System.Data.DataColumn("RabattNoCup", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRabattNoCup)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPriceNb}, true))
            Me.columnPriceNb.AllowDBNull = false
            Me.columnPriceNb.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_PriceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_PriceRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_ProduktMotorenDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ProduktMotorenRow)
        
        Private columnNr As Global.System.Data.DataColumn
        
        Private columnZutat As Global.System.Data.DataColumn
        
        Private columnHeizung As Global.System.Data.DataColumn
        
        Private columnMassenstrom As Global.System.Data.DataColumn
        
        Private columnText_1 As Global.System.Data.DataColumn
        
        Private columnText_2 As Global.System.Data.DataColumn
        
        Private columnText_3 As Global.System.Data.DataColumn
        
        Private columnText_4 As Global.System.Data.DataColumn
        
        Private columnText_5 As Global.System.Data.DataColumn
        
        Private columnText_6 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ProduktMotoren"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNr = New Global.System.Data.DataColumn("Nr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNr)
            Me.columnZutat = New Global.System.Data.DataColumn("Zutat", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZutat)
            Me.columnHeizung = New Global.System.Data.DataColumn("Heizung", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeizung)
            Me.columnMassenstrom = New Global.System.Data.DataColumn("Massenstrom", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassenstrom)
            Me.columnText_1 = New Global.System.Data.DataColumn("Text_1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_1)
            Me.columnText_2 = New Global.System.Data.DataColumn("Text_2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_2)
            Me.columnText_3 = New Global.System.Data.DataColumn("Text_3", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_3)
            Me.columnText_4 = New Global.System.Data.DataColumn("Text_4", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_4)
            Me.columnText_5 = New Global.System.Data.DataColumn("Text_5", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_5)
            Me.columnText_6 = New Global.System.Data.DataColumn("Text_6", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_6)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNr}, true))
            Me.columnNr.AllowDBNull = false
            Me.columnNr.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ProduktMotorenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ProduktMotorenRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_TastaturenDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_TastaturenRow)
        
        Private columnKey As Global.System.Data.DataColumn
        
        Private columnKeyCode As Global.System.Data.DataColumn
        
        Private columnProdNb As Global.System.Data.DataColumn
        
        Private columnMuehle As Global.System.Data.DataColumn
        
        Private columnSugar As Global.System.Data.DataColumn
        
        Private columnMilk As Global.System.Data.DataColumn
        
        Private columnCoffee As Global.System.Data.DataColumn
        
        Private columnZaehler As Global.System.Data.DataColumn
        
        Private columnPortionen As Global.System.Data.DataColumn
        
        Private columnPriceNb As Global.System.Data.DataColumn
        
        Private columnOptionEn As Global.System.Data.DataColumn
        
        Private columnText_1 As Global.System.Data.DataColumn
        
        Private columnText_2 As Global.System.Data.DataColumn
        
        Private columnText_3 As Global.System.Data.DataColumn
        
        Private columnText_4 As Global.System.Data.DataColumn
        
        Private columnText_5 As Global.System.Data.DataColumn
        
        Private columnBecher As Global.System.Data.DataColumn
        
        Private columnText_6 As Global.System.Data.DataColumn
        
        Private columnISternKaffee As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Tastaturen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnKeyCode = New Global.System.Data.DataColumn("KeyCode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyCode)
            Me.columnProdNb = New Global.System.Data.DataColumn("ProdNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdNb)
            Me.columnMuehle = New Global.System.Data.DataColumn("Muehle", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMuehle)
            Me.columnSugar = New Global.System.Data.DataColumn("Sugar", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSugar)
            Me.columnMilk = New Global.System.Data.DataColumn("Milk", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMilk)
            Me.columnCoffee = New Global.System.Data.DataColumn("Coffee", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoffee)
            Me.columnZaehler = New Global.System.Data.DataColumn("Zaehler", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaehler)
            Me.columnPortionen = New Global.System.Data.DataColumn("Portionen", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortionen)
            Me.columnPriceNb = New Global.System.Data.DataColumn("PriceNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceNb)
            Me.columnOptionEn = New Global.System.Data.DataColumn("OptionEn", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionEn)
            Me.columnText_1 = New Global.System.Data.DataColumn("Text_1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_1)
            Me.columnText_2 = New Global.System.Data.DataColumn("Text_2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_2)
            Me.columnText_3 = New Global.System.Data.DataColumn("Text_3", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_3)
            Me.columnText_4 = New Global.System.Data.DataColumn("Text_4", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_4)
            Me.columnText_5 = New Global.System.Data.DataColumn("Text_5", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_5)
            Me.columnBecher = New Global.System.Data.DataColumn("Becher", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBecher)
            Me.columnText_6 = New Global.System.Data.DataColumn("Text_6", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_6)
            Me.columnISternKaffee = New Global.System.Data.DataColumn("ISternKaffee", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISternKaffee)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_TastaturenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_TastaturenRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_TimeControlDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_TimeControlRow)
        
        Private columnDayNb As Global.System.Data.DataColumn
        
        Private columnTimeOn As Global.System.Data.DataColumn
        
        Private columnTimeOff As Global.System.Data.DataColumn
        
        Private columnSpuelungOn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_TimeControl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDayNb = New Global.System.Data.DataColumn("DayNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayNb)
            Me.columnTimeOn = New Global.System.Data.DataColumn("TimeOn", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeOn)
            Me.columnTimeOff = New Global.System.Data.DataColumn("TimeOff", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeOff)
            Me.columnSpuelungOn = New Global.System.Data.DataColumn("SpuelungOn", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpuelungOn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDayNb}, true))
            Me.columnDayNb.AllowDBNull = false
            Me.columnDayNb.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_TimeControlRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_TimeControlRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_Touch_DirektwahlDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Touch_DirektwahlRow)
        
        Private columnKey As Global.System.Data.DataColumn
        
        Private columnSiteNb As Global.System.Data.DataColumn
        
        Private columnPlaceNb As Global.System.Data.DataColumn
        
        Private columnWahlNb As Global.System.Data.DataColumn
        
        Private columnProdNb As Global.System.Data.DataColumn
        
        Private columnMuehle As Global.System.Data.DataColumn
        
        Private columnPortionen As Global.System.Data.DataColumn
        
        Private columnZaehler As Global.System.Data.DataColumn
        
        Private columnPresetNb As Global.System.Data.DataColumn
        
        Private columnZucker As Global.System.Data.DataColumn
        
        Private columnMilch As Global.System.Data.DataColumn
        
        Private columnKaffee As Global.System.Data.DataColumn
        
        Private columnISternKaffee As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Touch_Direktwahl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnSiteNb = New Global.System.Data.DataColumn("SiteNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteNb)
            Me.columnPlaceNb = New Global.System.Data.DataColumn("PlaceNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceNb)
            Me.columnWahlNb = New Global.System.Data.DataColumn("WahlNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWahlNb)
            Me.columnProdNb = New Global.System.Data.DataColumn("ProdNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdNb)
            Me.columnMuehle = New Global.System.Data.DataColumn("Muehle", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMuehle)
            Me.columnPortionen = New Global.System.Data.DataColumn("Portionen", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortionen)
            Me.columnZaehler = New Global.System.Data.DataColumn("Zaehler", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaehler)
            Me.columnPresetNb = New Global.System.Data.DataColumn("PresetNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPresetNb)
            Me.columnZucker = New Global.System.Data.DataColumn("Zucker", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZucker)
            Me.columnMilch = New Global.System.Data.DataColumn("Milch", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMilch)
            Me.columnKaffee = New Global.System.Data.DataColumn("Kaffee", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaffee)
            Me.columnISternKaffee = New Global.System.Data.DataColumn("ISternKaffee", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISternKaffee)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Touch_DirektwahlRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Touch_DirektwahlRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_Touch_LayoutDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Touch_LayoutRow)
        
        Private columnKey As Global.System.Data.DataColumn
        
        Private columnSiteNb As Global.System.Data.DataColumn
        
        Private columnPlaceNb As Global.System.Data.DataColumn
        
        Private columnBildname As Global.System.Data.DataColumn
        
        Private columnPriceNb As Global.System.Data.DataColumn
        
        Private columnNoCup As Global.System.Data.DataColumn
        
        Private columnText_1 As Global.System.Data.DataColumn
        
        Private columnText_2 As Global.System.Data.DataColumn
        
        Private columnText_3 As Global.System.Data.DataColumn
        
        Private columnText_4 As Global.System.Data.DataColumn
        
        Private columnText_5 As Global.System.Data.DataColumn
        
        Private columnText_6 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Touch_Layout"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Touch_LayoutRow
            Get
                Return CType(Me.Rows(index),T_Touch_LayoutRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnSiteNb = New Global.System.Data.DataColumn("SiteNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteNb)
            Me.columnPlaceNb = New Global.System.Data.DataColumn("PlaceNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceNb)
            Me.columnBildname = New Global.System.Data.DataColumn("Bildname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBildname)
            Me.columnPriceNb = New Global.System.Data.DataColumn("PriceNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceNb)
            Me.columnNoCup = New Global.System.Data.DataColumn("NoCup", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoCup)
            Me.columnText_1 = New Global.System.Data.DataColumn("Text_1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_1)
            Me.columnText_2 = New Global.System.Data.DataColumn("Text_2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_2)
            Me.columnText_3 = New Global.System.Data.DataColumn("Text_3", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_3)
            Me.columnText_4 = New Global.System.Data.DataColumn("Text_4", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_4)
            Me.columnText_5 = New Global.System.Data.DataColumn("Text_5", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_5)
            Me.columnText_6 = New Global.System.Data.DataColumn("Text_6", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_6)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Touch_LayoutRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Touch_LayoutRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_Touch_SeitenDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Touch_SeitenRow)
        
        Private columnSiteNb As Global.System.Data.DataColumn
        
        Private columnText_1 As Global.System.Data.DataColumn
        
        Private columnText_2 As Global.System.Data.DataColumn
        
        Private columnText_3 As Global.System.Data.DataColumn
        
        Private columnText_4 As Global.System.Data.DataColumn
        
        Private columnText_5 As Global.System.Data.DataColumn
        
        Private columnFarbe As Global.System.Data.DataColumn
        
        Private columnBild As Global.System.Data.DataColumn
        
        Private columnText_6 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Touch_Seiten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSiteNb = New Global.System.Data.DataColumn("SiteNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteNb)
            Me.columnText_1 = New Global.System.Data.DataColumn("Text_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_1)
            Me.columnText_2 = New Global.System.Data.DataColumn("Text_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_2)
            Me.columnText_3 = New Global.System.Data.DataColumn("Text_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_3)
            Me.columnText_4 = New Global.System.Data.DataColumn("Text_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_4)
            Me.columnText_5 = New Global.System.Data.DataColumn("Text_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_5)
            Me.columnFarbe = New Global.System.Data.DataColumn("Farbe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFarbe)
            Me.columnBild = New Global.System.Data.DataColumn("Bild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBild)
            Me.columnText_6 = New Global.System.Data.DataColumn("Text_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_6)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSiteNb}, true))
            Me.columnSiteNb.AllowDBNull = false
            Me.columnSiteNb.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Touch_SeitenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Touch_SeitenRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_Touch_VorwahlDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Touch_VorwahlRow)
        
        Private columnKey As Global.System.Data.DataColumn
        
        Private columnSiteNb As Global.System.Data.DataColumn
        
        Private columnPlaceNb As Global.System.Data.DataColumn
        
        Private columnZu_En As Global.System.Data.DataColumn
        
        Private columnMi_En As Global.System.Data.DataColumn
        
        Private columnKa_En As Global.System.Data.DataColumn
        
        Private columnPort_En As Global.System.Data.DataColumn
        
        Private columnXL_En As Global.System.Data.DataColumn
        
        Private columnSmall_En As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Touch_Vorwahl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnSiteNb = New Global.System.Data.DataColumn("SiteNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteNb)
            Me.columnPlaceNb = New Global.System.Data.DataColumn("PlaceNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceNb)
            Me.columnZu_En = New Global.System.Data.DataColumn("Zu En", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZu_En)
            Me.columnMi_En = New Global.System.Data.DataColumn("Mi En", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMi_En)
            Me.columnKa_En = New Global.System.Data.DataColumn("Ka En", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKa_En)
            Me.columnPort_En = New Global.System.Data.DataColumn("Port En", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPort_En)
            Me.columnXL_En = New Global.System.Data.DataColumn("XL En", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXL_En)
            Me.columnSmall_En = New Global.System.Data.DataColumn("Small En", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmall_En)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Touch_VorwahlRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Touch_VorwahlRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_CoinsDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_CoinsRow)
        
        Private columnCoinNb As Global.System.Data.DataColumn
        
        Private columnCoinVal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Coins"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCoinNb = New Global.System.Data.DataColumn("CoinNb", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoinNb)
            Me.columnCoinVal = New Global.System.Data.DataColumn("CoinVal", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoinVal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCoinNb}, true))
            Me.columnCoinNb.AllowDBNull = false
            Me.columnCoinNb.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_CoinsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_CoinsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_DatabaseRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Database As T_DatabaseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Database = CType(Me.Table,T_DatabaseDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_KeyConvRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_KeyConv As T_KeyConvDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_KeyConv = CType(Me.Table,T_KeyConvDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_MixerVentileRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_MixerVentile As T_MixerVentileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_MixerVentile = CType(Me.Table,T_MixerVentileDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ParRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Par As T_ParDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Par = CType(Me.Table,T_ParDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParVal() As Long
            Get
                Try 
                    Return CType(Me(Me.tableT_Par.ParValColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ParVal in Tabelle T_Par ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Par.ParValColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_PriceRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Price As T_PriceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Price = CType(Me.Table,T_PriceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bar() As Long
            Get
                Try 
                    Return CType(Me(Me.tableT_Price.BarColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bar in Tabelle T_Price ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Price.BarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cashless1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableT_Price.Cashless1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Cashless1 in Tabelle T_Price ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Price.Cashless1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cashless2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableT_Price.Cashless2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Cashless2 in Tabelle T_Price ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Price.Cashless2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RabattNoCup() As Long
            Get
                Try 
                    Return CType(Me(Me.tableT_Price.RabattNoCupColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RabattNoCup in Tabelle T_Price ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Price.RabattNoCupColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ProduktMotorenRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ProduktMotoren As T_ProduktMotorenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ProduktMotoren = CType(Me.Table,T_ProduktMotorenDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_TastaturenRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Tastaturen As T_TastaturenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Tastaturen = CType(Me.Table,T_TastaturenDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_TimeControlRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_TimeControl As T_TimeControlDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_TimeControl = CType(Me.Table,T_TimeControlDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Touch_DirektwahlRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Touch_Direktwahl As T_Touch_DirektwahlDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Touch_Direktwahl = CType(Me.Table,T_Touch_DirektwahlDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Touch_LayoutRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Touch_Layout As T_Touch_LayoutDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Touch_Layout = CType(Me.Table,T_Touch_LayoutDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Touch_SeitenRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Touch_Seiten As T_Touch_SeitenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Touch_Seiten = CType(Me.Table,T_Touch_SeitenDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Touch_VorwahlRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Touch_Vorwahl As T_Touch_VorwahlDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Touch_Vorwahl = CType(Me.Table,T_Touch_VorwahlDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_CoinsRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Coins As T_CoinsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Coins = CType(Me.Table,T_CoinsDataTable)
        End Sub
        
    End Class
    
End Class
