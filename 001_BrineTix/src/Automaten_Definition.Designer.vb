Partial Class Automaten_Definition
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle135 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle136 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle137 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle138 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl_AutomatenDefinition = New System.Windows.Forms.TabControl()
        Me.Tab_Automatentyp = New System.Windows.Forms.TabPage()
        Me.Groupbox_Automatentyp_bearbeiten = New System.Windows.Forms.GroupBox()
        Me.DataGrid_MengenBohne = New System.Windows.Forms.DataGridView()
        Me.ME_Bohnen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_BohnProz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_Massenstrom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label_small = New System.Windows.Forms.Label()
        Me.ComboBox_small = New System.Windows.Forms.ComboBox()
        Me.Label_large = New System.Windows.Forms.Label()
        Me.ComboBox_large = New System.Windows.Forms.ComboBox()
        Me.Label_medium = New System.Windows.Forms.Label()
        Me.ComboBox_Vorspuelen = New System.Windows.Forms.ComboBox()
        Me.Label_Vorspuelen = New System.Windows.Forms.Label()
        Me.DataGrid_MengenInstant = New System.Windows.Forms.DataGridView()
        Me.ME_Instant = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ME_InstProz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label_AnfahrtZuckerstop = New System.Windows.Forms.Label()
        Me.ComboBox_AnfahrtZuckerstop = New System.Windows.Forms.ComboBox()
        Me.Label_Mengen = New System.Windows.Forms.Label()
        Me.ComboBox_Sprache = New System.Windows.Forms.ComboBox()
        Me.Label_Sprache = New System.Windows.Forms.Label()
        Me.Panel_Picture = New System.Windows.Forms.Panel()
        Me.Label_v1 = New System.Windows.Forms.Label()
        Me.Label_v2 = New System.Windows.Forms.Label()
        Me.Label_M4 = New System.Windows.Forms.Label()
        Me.Label_P7 = New System.Windows.Forms.Label()
        Me.Label_M3 = New System.Windows.Forms.Label()
        Me.Label_P1 = New System.Windows.Forms.Label()
        Me.Label_M2 = New System.Windows.Forms.Label()
        Me.Label_P6 = New System.Windows.Forms.Label()
        Me.Label_M1 = New System.Windows.Forms.Label()
        Me.Label_P2 = New System.Windows.Forms.Label()
        Me.Label_P5 = New System.Windows.Forms.Label()
        Me.Label_P3 = New System.Windows.Forms.Label()
        Me.Label_P4 = New System.Windows.Forms.Label()
        Me.ComboBox_medium = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Zuckerausgabe = New System.Windows.Forms.ComboBox()
        Me.Label_Zuckerausgabe = New System.Windows.Forms.Label()
        Me.ComboBox_TastaturTyp = New System.Windows.Forms.ComboBox()
        Me.Label_Tastaturtyp = New System.Windows.Forms.Label()
        Me.Label_Boiler = New System.Windows.Forms.Label()
        Me.ComboBox_Automatentyp = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Bildauswahl = New System.Windows.Forms.ComboBox()
        Me.Label_Bild = New System.Windows.Forms.Label()
        Me.Label_ZuordnungMixerUndVentile = New System.Windows.Forms.Label()
        Me.DataGrid_Mixer = New System.Windows.Forms.DataGridView()
        Me.MI_Nr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MI_1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.MI_2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.MI_3 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.MI_VH = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.MI_VK = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGrid_Produktmotor = New System.Windows.Forms.DataGridView()
        Me.PM_Nr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PM_Motor = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PM_Massenstrom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PM_Heizung = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Label_Zuordnung_Motoren = New System.Windows.Forms.Label()
        Me.Tab_Becherwerk = New System.Windows.Forms.TabPage()
        Me.GroupBox_becherschieber_2 = New System.Windows.Forms.GroupBox()
        Me.Label_val_par106 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par106 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par106 = New System.Windows.Forms.Label()
        Me.Label_val_par100 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par100 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par100 = New System.Windows.Forms.Label()
        Me.Label_val_par101 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par101 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par101 = New System.Windows.Forms.Label()
        Me.Label_val_par119 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par119 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par119 = New System.Windows.Forms.Label()
        Me.GroupBox_becherschieber_1 = New System.Windows.Forms.GroupBox()
        Me.Label_val_par15 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par15 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par15 = New System.Windows.Forms.Label()
        Me.GroupBox_becherwerk = New System.Windows.Forms.GroupBox()
        Me.ComboBox_par146 = New System.Windows.Forms.ComboBox()
        Me.Label_par146 = New System.Windows.Forms.Label()
        Me.ComboBox_par143 = New System.Windows.Forms.ComboBox()
        Me.Label_par143 = New System.Windows.Forms.Label()
        Me.ComboBox_par48 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_par9 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par9 = New System.Windows.Forms.Label()
        Me.Label_val_par7 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par7 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par7 = New System.Windows.Forms.Label()
        Me.Label_val_par12 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par12 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par12 = New System.Windows.Forms.Label()
        Me.Label_val_par16 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par16 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par16 = New System.Windows.Forms.Label()
        Me.Label_par48 = New System.Windows.Forms.Label()
        Me.Label_val_par8 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par8 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par8 = New System.Windows.Forms.Label()
        Me.Label_val_par5 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par5 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par5 = New System.Windows.Forms.Label()
        Me.Label_val_par4 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par4 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par4 = New System.Windows.Forms.Label()
        Me.ComboBox_par81 = New System.Windows.Forms.ComboBox()
        Me.Label_par81 = New System.Windows.Forms.Label()
        Me.ComboBox_par80 = New System.Windows.Forms.ComboBox()
        Me.Label_par80 = New System.Windows.Forms.Label()
        Me.Tab_Mahlwerk = New System.Windows.Forms.TabPage()
        Me.GroupBox_kolben = New System.Windows.Forms.GroupBox()
        Me.Label_val_par123 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par123 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par123 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par122 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par122 = New System.Windows.Forms.Label()
        Me.Label_val_par121 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par121 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par121 = New System.Windows.Forms.Label()
        Me.Label_val_par38 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par38 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par38 = New System.Windows.Forms.Label()
        Me.Label_val_par37 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par37 = New System.Windows.Forms.NumericUpDown()
        Me.Label_par37 = New System.Windows.Forms.Label()
        Me.GroupBox_muehle = New System.Windows.Forms.GroupBox()
        Me.Label_val_par39 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par39 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox_par64 = New System.Windows.Forms.ComboBox()
        Me.Label_par39 = New System.Windows.Forms.Label()
        Me.Label_par64 = New System.Windows.Forms.Label()
        Me.Tab_Heizparameter = New System.Windows.Forms.TabPage()
        Me.GroupBox_Bohnen = New System.Windows.Forms.GroupBox()
        Me.Label_par_getraenk_blockade = New System.Windows.Forms.Label()
        Me.ComboBox_par_getraenk_blockade = New System.Windows.Forms.ComboBox()
        Me.Label_heiz_komp_delta = New System.Windows.Forms.Label()
        Me.Label_heiz_komp_flow = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_heiz_komp_delta = New System.Windows.Forms.NumericUpDown()
        Me.Label_par_heiz_komp_delta = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_heiz_komp_flow = New System.Windows.Forms.NumericUpDown()
        Me.Label_par_heiz_komp_flow = New System.Windows.Forms.Label()
        Me.Label_temp_120s = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_temp_120s = New System.Windows.Forms.NumericUpDown()
        Me.Label_par_temp_120s = New System.Windows.Forms.Label()
        Me.Label_temp_60s = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_temp_60s = New System.Windows.Forms.NumericUpDown()
        Me.Label_par_temp_60s = New System.Windows.Forms.Label()
        Me.Label_temp_30s = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_temp_30s = New System.Windows.Forms.NumericUpDown()
        Me.Label_par_temp_30s = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label_boiler_e_ueberhitzt = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_komp_e = New System.Windows.Forms.NumericUpDown()
        Me.Label_par_komp_e = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_boiler_e_ueberhitzt = New System.Windows.Forms.NumericUpDown()
        Me.Label_par_boiler_e_ueberhitzt = New System.Windows.Forms.Label()
        Me.Label_heizt_auf = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_heizt_auf = New System.Windows.Forms.NumericUpDown()
        Me.Label_heizung_aus = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_heizung_aus = New System.Windows.Forms.NumericUpDown()
        Me.Label_par_heizung_aus = New System.Windows.Forms.Label()
        Me.Label_temp_e = New System.Windows.Forms.Label()
        Me.Label_par_heizt_auf = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_temp_e = New System.Windows.Forms.NumericUpDown()
        Me.Label_par_temp_e = New System.Windows.Forms.Label()
        Me.GroupBox_Instant = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_komp_i = New System.Windows.Forms.NumericUpDown()
        Me.Label_par_komp_i = New System.Windows.Forms.Label()
        Me.Label_boiler_i_ueberhitzt = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_boiler_i_ueberhitzt = New System.Windows.Forms.NumericUpDown()
        Me.Label_par_boiler_i_ueberhitzt = New System.Windows.Forms.Label()
        Me.Label_temp_i = New System.Windows.Forms.Label()
        Me.NumericUpDown_par_temp_i = New System.Windows.Forms.NumericUpDown()
        Me.Label_par_temp_i = New System.Windows.Forms.Label()
        Me.Tab_Externe_SPI = New System.Windows.Forms.TabPage()
        Me.GroupBox_liddispenser = New System.Windows.Forms.GroupBox()
        Me.Label_par_timeout_liddispenser = New System.Windows.Forms.Label()
        Me.NumericUpDown_liddispenser_timeout = New System.Windows.Forms.NumericUpDown()
        Me.Label_liddispenser_timeout = New System.Windows.Forms.Label()
        Me.ComboBox_liddispenser2 = New System.Windows.Forms.ComboBox()
        Me.Label_liddispenser2 = New System.Windows.Forms.Label()
        Me.ComboBox_liddispenser1 = New System.Windows.Forms.ComboBox()
        Me.Label_liddispenser1 = New System.Windows.Forms.Label()
        Me.GroupBox_schiebetuer = New System.Windows.Forms.GroupBox()
        Me.Label_par_timeout_schiebetor = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown_schiebetuer_timeout = New System.Windows.Forms.NumericUpDown()
        Me.Label_schiebetuer_timeout = New System.Windows.Forms.Label()
        Me.NumericUpDown_kraft = New System.Windows.Forms.NumericUpDown()
        Me.Label_kraft = New System.Windows.Forms.Label()
        Me.NumericUpDown_abbremsung = New System.Windows.Forms.NumericUpDown()
        Me.Label_abbremsung = New System.Windows.Forms.Label()
        Me.NumericUpDown_beschleunigung = New System.Windows.Forms.NumericUpDown()
        Me.Label_beschleunigung = New System.Windows.Forms.Label()
        Me.NumericUpDown_geschwindigkeit = New System.Windows.Forms.NumericUpDown()
        Me.Label_geschwindigkeit = New System.Windows.Forms.Label()
        Me.NumericUpDown_position_offen = New System.Windows.Forms.NumericUpDown()
        Me.Label_position_offen = New System.Windows.Forms.Label()
        Me.ComboBox_schiebetuer_led = New System.Windows.Forms.ComboBox()
        Me.Label_schiebetuer_led = New System.Windows.Forms.Label()
        Me.ComboBox_schiebetuer = New System.Windows.Forms.ComboBox()
        Me.Label_schiebetuer = New System.Windows.Forms.Label()
        Me.GroupBox_beschaltung = New System.Windows.Forms.GroupBox()
        Me.ComboBox_spi3 = New System.Windows.Forms.ComboBox()
        Me.Label_spi3 = New System.Windows.Forms.Label()
        Me.ComboBox_spi2 = New System.Windows.Forms.ComboBox()
        Me.Label_spi2 = New System.Windows.Forms.Label()
        Me.ComboBox_spi1 = New System.Windows.Forms.ComboBox()
        Me.Label_spi1 = New System.Windows.Forms.Label()
        Me.Tab_Systemparameter = New System.Windows.Forms.TabPage()
        Me.GroupBox_Systemparameter = New System.Windows.Forms.GroupBox()
        Me.TextBox_Wert = New System.Windows.Forms.TextBox()
        Me.ListBox_Auswahl = New System.Windows.Forms.ListBox()
        Me.Label_Werteingabe = New System.Windows.Forms.Label()
        Me.DataGrid_Parameter = New System.Windows.Forms.DataGridView()
        Me.PAR_Nb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAR_Beschreibung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAR_Klasse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAR_Wert = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAR_Default = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAR_Einheit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataSet_BrauG3 = New BrineTix.DataSet_BrauG3()
        Me.T_ProduktMotorenTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_ProduktMotorenTableAdapter()
        Me.T_MixerVentileTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_MixerVentileTableAdapter()
        Me.T_ParTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter()
        Me.T_DatabaseTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter()
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator()
        Me.T_ProdBehaelterTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter()
        Me.T_ParValsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter()
        Me.T_ParTextsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ParTextsTableAdapter()
        Me.T_ParClassesTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ParClassesTableAdapter()
        Me.DataSet_Konfigurator1 = New BrineTix.DataSet_Konfigurator()
        Me.T_PictureLabelsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_PictureLabelsTableAdapter()
        Me.TabControl_AutomatenDefinition.SuspendLayout()
        Me.Tab_Automatentyp.SuspendLayout()
        Me.Groupbox_Automatentyp_bearbeiten.SuspendLayout()
        CType(Me.DataGrid_MengenBohne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid_MengenInstant, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Picture.SuspendLayout()
        CType(Me.DataGrid_Mixer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid_Produktmotor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Becherwerk.SuspendLayout()
        Me.GroupBox_becherschieber_2.SuspendLayout()
        CType(Me.NumericUpDown_par106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par119, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_becherschieber_1.SuspendLayout()
        CType(Me.NumericUpDown_par15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_becherwerk.SuspendLayout()
        CType(Me.NumericUpDown_par9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Mahlwerk.SuspendLayout()
        Me.GroupBox_kolben.SuspendLayout()
        CType(Me.NumericUpDown_par123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_muehle.SuspendLayout()
        CType(Me.NumericUpDown_par39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Heizparameter.SuspendLayout()
        Me.GroupBox_Bohnen.SuspendLayout()
        CType(Me.NumericUpDown_par_heiz_komp_delta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par_heiz_komp_flow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par_temp_120s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par_temp_60s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par_temp_30s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par_komp_e, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par_boiler_e_ueberhitzt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par_heizt_auf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par_heizung_aus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par_temp_e, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Instant.SuspendLayout()
        CType(Me.NumericUpDown_par_komp_i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par_boiler_i_ueberhitzt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_par_temp_i, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Externe_SPI.SuspendLayout()
        Me.GroupBox_liddispenser.SuspendLayout()
        CType(Me.NumericUpDown_liddispenser_timeout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_schiebetuer.SuspendLayout()
        CType(Me.NumericUpDown_schiebetuer_timeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_kraft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_abbremsung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_beschleunigung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_geschwindigkeit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_position_offen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_beschaltung.SuspendLayout()
        Me.Tab_Systemparameter.SuspendLayout()
        Me.GroupBox_Systemparameter.SuspendLayout()
        CType(Me.DataGrid_Parameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl_AutomatenDefinition
        '
        Me.TabControl_AutomatenDefinition.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_AutomatenDefinition.Controls.Add(Me.Tab_Automatentyp)
        Me.TabControl_AutomatenDefinition.Controls.Add(Me.Tab_Becherwerk)
        Me.TabControl_AutomatenDefinition.Controls.Add(Me.Tab_Mahlwerk)
        Me.TabControl_AutomatenDefinition.Controls.Add(Me.Tab_Heizparameter)
        Me.TabControl_AutomatenDefinition.Controls.Add(Me.Tab_Externe_SPI)
        Me.TabControl_AutomatenDefinition.Controls.Add(Me.Tab_Systemparameter)
        Me.TabControl_AutomatenDefinition.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl_AutomatenDefinition.HotTrack = True
        Me.TabControl_AutomatenDefinition.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_AutomatenDefinition.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl_AutomatenDefinition.Name = "TabControl_AutomatenDefinition"
        Me.TabControl_AutomatenDefinition.SelectedIndex = 0
        Me.TabControl_AutomatenDefinition.Size = New System.Drawing.Size(1872, 1258)
        Me.TabControl_AutomatenDefinition.TabIndex = 21
        Me.TabControl_AutomatenDefinition.TabStop = False
        '
        'Tab_Automatentyp
        '
        Me.Tab_Automatentyp.Controls.Add(Me.Groupbox_Automatentyp_bearbeiten)
        Me.Tab_Automatentyp.Location = New System.Drawing.Point(8, 41)
        Me.Tab_Automatentyp.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Tab_Automatentyp.Name = "Tab_Automatentyp"
        Me.Tab_Automatentyp.Size = New System.Drawing.Size(1856, 1209)
        Me.Tab_Automatentyp.TabIndex = 2
        Me.Tab_Automatentyp.Text = "Automatentyp"
        Me.Tab_Automatentyp.UseVisualStyleBackColor = True
        '
        'Groupbox_Automatentyp_bearbeiten
        '
        Me.Groupbox_Automatentyp_bearbeiten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.DataGrid_MengenBohne)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_small)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.ComboBox_small)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_large)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.ComboBox_large)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_medium)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.ComboBox_Vorspuelen)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_Vorspuelen)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.DataGrid_MengenInstant)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_AnfahrtZuckerstop)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.ComboBox_AnfahrtZuckerstop)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_Mengen)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.ComboBox_Sprache)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_Sprache)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Panel_Picture)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.ComboBox_medium)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.ComboBox_Zuckerausgabe)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_Zuckerausgabe)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.ComboBox_TastaturTyp)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_Tastaturtyp)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_Boiler)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.ComboBox_Automatentyp)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.ComboBox_Bildauswahl)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_Bild)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_ZuordnungMixerUndVentile)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.DataGrid_Mixer)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.DataGrid_Produktmotor)
        Me.Groupbox_Automatentyp_bearbeiten.Controls.Add(Me.Label_Zuordnung_Motoren)
        Me.Groupbox_Automatentyp_bearbeiten.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Groupbox_Automatentyp_bearbeiten.Location = New System.Drawing.Point(6, 6)
        Me.Groupbox_Automatentyp_bearbeiten.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Groupbox_Automatentyp_bearbeiten.Name = "Groupbox_Automatentyp_bearbeiten"
        Me.Groupbox_Automatentyp_bearbeiten.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Groupbox_Automatentyp_bearbeiten.Size = New System.Drawing.Size(1844, 1192)
        Me.Groupbox_Automatentyp_bearbeiten.TabIndex = 3
        Me.Groupbox_Automatentyp_bearbeiten.TabStop = False
        Me.Groupbox_Automatentyp_bearbeiten.Text = "Automatentyp bearbeiten"
        '
        'DataGrid_MengenBohne
        '
        Me.DataGrid_MengenBohne.AllowUserToAddRows = False
        Me.DataGrid_MengenBohne.AllowUserToDeleteRows = False
        Me.DataGrid_MengenBohne.AllowUserToResizeRows = False
        DataGridViewCellStyle135.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle135.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle135.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_MengenBohne.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle135
        Me.DataGrid_MengenBohne.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_MengenBohne.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_MengenBohne.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_MengenBohne.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle136.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle136.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle136.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle136.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle136.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle136.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle136.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_MengenBohne.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle136
        Me.DataGrid_MengenBohne.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_MengenBohne.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ME_Bohnen, Me.ME_BohnProz, Me.ME_Massenstrom})
        DataGridViewCellStyle137.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle137.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle137.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle137.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle137.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle137.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle137.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_MengenBohne.DefaultCellStyle = DataGridViewCellStyle137
        Me.DataGrid_MengenBohne.Location = New System.Drawing.Point(554, 392)
        Me.DataGrid_MengenBohne.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.DataGrid_MengenBohne.MultiSelect = False
        Me.DataGrid_MengenBohne.Name = "DataGrid_MengenBohne"
        DataGridViewCellStyle138.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle138.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle138.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle138.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle138.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle138.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle138.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_MengenBohne.RowHeadersDefaultCellStyle = DataGridViewCellStyle138
        Me.DataGrid_MengenBohne.RowHeadersVisible = False
        Me.DataGrid_MengenBohne.RowHeadersWidth = 20
        Me.DataGrid_MengenBohne.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_MengenBohne.RowTemplate.Height = 18
        Me.DataGrid_MengenBohne.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_MengenBohne.Size = New System.Drawing.Size(500, 110)
        Me.DataGrid_MengenBohne.TabIndex = 80
        '
        'ME_Bohnen
        '
        Me.ME_Bohnen.DataPropertyName = "ME_Bohnen"
        Me.ME_Bohnen.HeaderText = "Bohnen"
        Me.ME_Bohnen.Name = "ME_Bohnen"
        Me.ME_Bohnen.ReadOnly = True
        Me.ME_Bohnen.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ME_BohnProz
        '
        Me.ME_BohnProz.DataPropertyName = "ME_BohnProz"
        Me.ME_BohnProz.FillWeight = 40.0!
        Me.ME_BohnProz.HeaderText = "%"
        Me.ME_BohnProz.Name = "ME_BohnProz"
        Me.ME_BohnProz.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ME_Massenstrom
        '
        Me.ME_Massenstrom.DataPropertyName = "ME_Massenstrom"
        Me.ME_Massenstrom.FillWeight = 45.0!
        Me.ME_Massenstrom.HeaderText = "mg/s"
        Me.ME_Massenstrom.Name = "ME_Massenstrom"
        Me.ME_Massenstrom.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Label_small
        '
        Me.Label_small.AutoSize = True
        Me.Label_small.Location = New System.Drawing.Point(727, 41)
        Me.Label_small.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_small.Name = "Label_small"
        Me.Label_small.Size = New System.Drawing.Size(158, 26)
        Me.Label_small.TabIndex = 79
        Me.Label_small.Text = "Kleine Portion:"
        '
        'ComboBox_small
        '
        Me.ComboBox_small.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_small.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_small.FormattingEnabled = True
        Me.ComboBox_small.Location = New System.Drawing.Point(916, 37)
        Me.ComboBox_small.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_small.Name = "ComboBox_small"
        Me.ComboBox_small.Size = New System.Drawing.Size(138, 35)
        Me.ComboBox_small.TabIndex = 78
        '
        'Label_large
        '
        Me.Label_large.AutoSize = True
        Me.Label_large.Location = New System.Drawing.Point(727, 143)
        Me.Label_large.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_large.Name = "Label_large"
        Me.Label_large.Size = New System.Drawing.Size(160, 26)
        Me.Label_large.TabIndex = 77
        Me.Label_large.Text = "Becher Gross:"
        '
        'ComboBox_large
        '
        Me.ComboBox_large.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_large.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_large.FormattingEnabled = True
        Me.ComboBox_large.Location = New System.Drawing.Point(916, 139)
        Me.ComboBox_large.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_large.Name = "ComboBox_large"
        Me.ComboBox_large.Size = New System.Drawing.Size(138, 35)
        Me.ComboBox_large.TabIndex = 76
        '
        'Label_medium
        '
        Me.Label_medium.AutoSize = True
        Me.Label_medium.Location = New System.Drawing.Point(727, 92)
        Me.Label_medium.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_medium.Name = "Label_medium"
        Me.Label_medium.Size = New System.Drawing.Size(170, 26)
        Me.Label_medium.TabIndex = 75
        Me.Label_medium.Text = "Becher Normal:"
        '
        'ComboBox_Vorspuelen
        '
        Me.ComboBox_Vorspuelen.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Vorspuelen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Vorspuelen.FormattingEnabled = True
        Me.ComboBox_Vorspuelen.Location = New System.Drawing.Point(284, 292)
        Me.ComboBox_Vorspuelen.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_Vorspuelen.Name = "ComboBox_Vorspuelen"
        Me.ComboBox_Vorspuelen.Size = New System.Drawing.Size(424, 35)
        Me.ComboBox_Vorspuelen.TabIndex = 73
        '
        'Label_Vorspuelen
        '
        Me.Label_Vorspuelen.AutoSize = True
        Me.Label_Vorspuelen.Location = New System.Drawing.Point(38, 296)
        Me.Label_Vorspuelen.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_Vorspuelen.Name = "Label_Vorspuelen"
        Me.Label_Vorspuelen.Size = New System.Drawing.Size(214, 26)
        Me.Label_Vorspuelen.TabIndex = 72
        Me.Label_Vorspuelen.Text = "Vorspülen zulassen:"
        '
        'DataGrid_MengenInstant
        '
        Me.DataGrid_MengenInstant.AllowUserToAddRows = False
        Me.DataGrid_MengenInstant.AllowUserToDeleteRows = False
        Me.DataGrid_MengenInstant.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_MengenInstant.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGrid_MengenInstant.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_MengenInstant.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_MengenInstant.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_MengenInstant.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_MengenInstant.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGrid_MengenInstant.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_MengenInstant.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ME_Instant, Me.ME_InstProz})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_MengenInstant.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGrid_MengenInstant.Location = New System.Drawing.Point(44, 392)
        Me.DataGrid_MengenInstant.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.DataGrid_MengenInstant.MultiSelect = False
        Me.DataGrid_MengenInstant.Name = "DataGrid_MengenInstant"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_MengenInstant.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGrid_MengenInstant.RowHeadersVisible = False
        Me.DataGrid_MengenInstant.RowHeadersWidth = 20
        Me.DataGrid_MengenInstant.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_MengenInstant.RowTemplate.Height = 18
        Me.DataGrid_MengenInstant.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_MengenInstant.Size = New System.Drawing.Size(500, 179)
        Me.DataGrid_MengenInstant.TabIndex = 65
        '
        'ME_Instant
        '
        Me.ME_Instant.DataPropertyName = "ME_Instant"
        Me.ME_Instant.HeaderText = "Instant"
        Me.ME_Instant.Name = "ME_Instant"
        Me.ME_Instant.ReadOnly = True
        Me.ME_Instant.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ME_InstProz
        '
        Me.ME_InstProz.DataPropertyName = "ME_InstProz"
        Me.ME_InstProz.FillWeight = 40.0!
        Me.ME_InstProz.HeaderText = "%"
        Me.ME_InstProz.Name = "ME_InstProz"
        Me.ME_InstProz.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Label_AnfahrtZuckerstop
        '
        Me.Label_AnfahrtZuckerstop.AutoSize = True
        Me.Label_AnfahrtZuckerstop.Location = New System.Drawing.Point(40, 245)
        Me.Label_AnfahrtZuckerstop.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_AnfahrtZuckerstop.Name = "Label_AnfahrtZuckerstop"
        Me.Label_AnfahrtZuckerstop.Size = New System.Drawing.Size(210, 26)
        Me.Label_AnfahrtZuckerstop.TabIndex = 64
        Me.Label_AnfahrtZuckerstop.Text = "Anfahrt Zuckerstop:"
        '
        'ComboBox_AnfahrtZuckerstop
        '
        Me.ComboBox_AnfahrtZuckerstop.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_AnfahrtZuckerstop.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_AnfahrtZuckerstop.FormattingEnabled = True
        Me.ComboBox_AnfahrtZuckerstop.Location = New System.Drawing.Point(284, 241)
        Me.ComboBox_AnfahrtZuckerstop.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_AnfahrtZuckerstop.Name = "ComboBox_AnfahrtZuckerstop"
        Me.ComboBox_AnfahrtZuckerstop.Size = New System.Drawing.Size(424, 35)
        Me.ComboBox_AnfahrtZuckerstop.TabIndex = 63
        '
        'Label_Mengen
        '
        Me.Label_Mengen.AutoSize = True
        Me.Label_Mengen.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_Mengen.Location = New System.Drawing.Point(38, 356)
        Me.Label_Mengen.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_Mengen.Name = "Label_Mengen"
        Me.Label_Mengen.Size = New System.Drawing.Size(99, 26)
        Me.Label_Mengen.TabIndex = 62
        Me.Label_Mengen.Text = "Mengen:"
        '
        'ComboBox_Sprache
        '
        Me.ComboBox_Sprache.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Sprache.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Sprache.FormattingEnabled = True
        Me.ComboBox_Sprache.Location = New System.Drawing.Point(284, 88)
        Me.ComboBox_Sprache.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_Sprache.Name = "ComboBox_Sprache"
        Me.ComboBox_Sprache.Size = New System.Drawing.Size(424, 35)
        Me.ComboBox_Sprache.TabIndex = 61
        '
        'Label_Sprache
        '
        Me.Label_Sprache.AutoSize = True
        Me.Label_Sprache.Location = New System.Drawing.Point(40, 92)
        Me.Label_Sprache.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_Sprache.Name = "Label_Sprache"
        Me.Label_Sprache.Size = New System.Drawing.Size(103, 26)
        Me.Label_Sprache.TabIndex = 60
        Me.Label_Sprache.Text = "Sprache:"
        '
        'Panel_Picture
        '
        Me.Panel_Picture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Picture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Picture.Controls.Add(Me.Label_v1)
        Me.Panel_Picture.Controls.Add(Me.Label_v2)
        Me.Panel_Picture.Controls.Add(Me.Label_M4)
        Me.Panel_Picture.Controls.Add(Me.Label_P7)
        Me.Panel_Picture.Controls.Add(Me.Label_M3)
        Me.Panel_Picture.Controls.Add(Me.Label_P1)
        Me.Panel_Picture.Controls.Add(Me.Label_M2)
        Me.Panel_Picture.Controls.Add(Me.Label_P6)
        Me.Panel_Picture.Controls.Add(Me.Label_M1)
        Me.Panel_Picture.Controls.Add(Me.Label_P2)
        Me.Panel_Picture.Controls.Add(Me.Label_P5)
        Me.Panel_Picture.Controls.Add(Me.Label_P3)
        Me.Panel_Picture.Controls.Add(Me.Label_P4)
        Me.Panel_Picture.Location = New System.Drawing.Point(1088, 40)
        Me.Panel_Picture.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Panel_Picture.Name = "Panel_Picture"
        Me.Panel_Picture.Size = New System.Drawing.Size(724, 864)
        Me.Panel_Picture.TabIndex = 52
        '
        'Label_v1
        '
        Me.Label_v1.AutoSize = True
        Me.Label_v1.BackColor = System.Drawing.Color.White
        Me.Label_v1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_v1.Location = New System.Drawing.Point(536, 765)
        Me.Label_v1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_v1.Name = "Label_v1"
        Me.Label_v1.Size = New System.Drawing.Size(39, 29)
        Me.Label_v1.TabIndex = 60
        Me.Label_v1.Text = "v1"
        '
        'Label_v2
        '
        Me.Label_v2.AutoSize = True
        Me.Label_v2.BackColor = System.Drawing.Color.White
        Me.Label_v2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_v2.Location = New System.Drawing.Point(586, 765)
        Me.Label_v2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_v2.Name = "Label_v2"
        Me.Label_v2.Size = New System.Drawing.Size(39, 29)
        Me.Label_v2.TabIndex = 59
        Me.Label_v2.Text = "v2"
        '
        'Label_M4
        '
        Me.Label_M4.AutoSize = True
        Me.Label_M4.BackColor = System.Drawing.Color.White
        Me.Label_M4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_M4.Location = New System.Drawing.Point(606, 544)
        Me.Label_M4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_M4.Name = "Label_M4"
        Me.Label_M4.Size = New System.Drawing.Size(47, 29)
        Me.Label_M4.TabIndex = 56
        Me.Label_M4.Text = "M4"
        Me.Label_M4.Visible = False
        '
        'Label_P7
        '
        Me.Label_P7.AutoSize = True
        Me.Label_P7.BackColor = System.Drawing.Color.White
        Me.Label_P7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P7.Location = New System.Drawing.Point(600, 106)
        Me.Label_P7.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_P7.Name = "Label_P7"
        Me.Label_P7.Size = New System.Drawing.Size(42, 29)
        Me.Label_P7.TabIndex = 58
        Me.Label_P7.Text = "P7"
        Me.Label_P7.Visible = False
        '
        'Label_M3
        '
        Me.Label_M3.AutoSize = True
        Me.Label_M3.BackColor = System.Drawing.Color.White
        Me.Label_M3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_M3.Location = New System.Drawing.Point(520, 500)
        Me.Label_M3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_M3.Name = "Label_M3"
        Me.Label_M3.Size = New System.Drawing.Size(47, 29)
        Me.Label_M3.TabIndex = 55
        Me.Label_M3.Text = "M3"
        Me.Label_M3.Visible = False
        '
        'Label_P1
        '
        Me.Label_P1.AutoSize = True
        Me.Label_P1.BackColor = System.Drawing.Color.White
        Me.Label_P1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P1.Location = New System.Drawing.Point(124, 58)
        Me.Label_P1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_P1.Name = "Label_P1"
        Me.Label_P1.Size = New System.Drawing.Size(42, 29)
        Me.Label_P1.TabIndex = 48
        Me.Label_P1.Text = "P1"
        Me.Label_P1.Visible = False
        '
        'Label_M2
        '
        Me.Label_M2.AutoSize = True
        Me.Label_M2.BackColor = System.Drawing.Color.White
        Me.Label_M2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_M2.Location = New System.Drawing.Point(374, 500)
        Me.Label_M2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_M2.Name = "Label_M2"
        Me.Label_M2.Size = New System.Drawing.Size(47, 29)
        Me.Label_M2.TabIndex = 54
        Me.Label_M2.Text = "M2"
        '
        'Label_P6
        '
        Me.Label_P6.AutoSize = True
        Me.Label_P6.BackColor = System.Drawing.Color.White
        Me.Label_P6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P6.Location = New System.Drawing.Point(530, 106)
        Me.Label_P6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_P6.Name = "Label_P6"
        Me.Label_P6.Size = New System.Drawing.Size(42, 29)
        Me.Label_P6.TabIndex = 57
        Me.Label_P6.Text = "P6"
        Me.Label_P6.Visible = False
        '
        'Label_M1
        '
        Me.Label_M1.AutoSize = True
        Me.Label_M1.BackColor = System.Drawing.Color.White
        Me.Label_M1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_M1.Location = New System.Drawing.Point(222, 500)
        Me.Label_M1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_M1.Name = "Label_M1"
        Me.Label_M1.Size = New System.Drawing.Size(47, 29)
        Me.Label_M1.TabIndex = 53
        Me.Label_M1.Text = "M1"
        '
        'Label_P2
        '
        Me.Label_P2.AutoSize = True
        Me.Label_P2.BackColor = System.Drawing.Color.White
        Me.Label_P2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P2.Location = New System.Drawing.Point(224, 58)
        Me.Label_P2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_P2.Name = "Label_P2"
        Me.Label_P2.Size = New System.Drawing.Size(42, 29)
        Me.Label_P2.TabIndex = 53
        Me.Label_P2.Text = "P2"
        Me.Label_P2.Visible = False
        '
        'Label_P5
        '
        Me.Label_P5.AutoSize = True
        Me.Label_P5.BackColor = System.Drawing.Color.White
        Me.Label_P5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P5.Location = New System.Drawing.Point(520, 58)
        Me.Label_P5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_P5.Name = "Label_P5"
        Me.Label_P5.Size = New System.Drawing.Size(42, 29)
        Me.Label_P5.TabIndex = 56
        Me.Label_P5.Text = "P5"
        Me.Label_P5.Visible = False
        '
        'Label_P3
        '
        Me.Label_P3.AutoSize = True
        Me.Label_P3.BackColor = System.Drawing.Color.White
        Me.Label_P3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P3.Location = New System.Drawing.Point(322, 58)
        Me.Label_P3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_P3.Name = "Label_P3"
        Me.Label_P3.Size = New System.Drawing.Size(42, 29)
        Me.Label_P3.TabIndex = 54
        Me.Label_P3.Text = "P3"
        Me.Label_P3.Visible = False
        '
        'Label_P4
        '
        Me.Label_P4.AutoSize = True
        Me.Label_P4.BackColor = System.Drawing.Color.White
        Me.Label_P4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P4.Location = New System.Drawing.Point(424, 58)
        Me.Label_P4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_P4.Name = "Label_P4"
        Me.Label_P4.Size = New System.Drawing.Size(42, 29)
        Me.Label_P4.TabIndex = 55
        Me.Label_P4.Text = "P4"
        Me.Label_P4.Visible = False
        '
        'ComboBox_medium
        '
        Me.ComboBox_medium.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_medium.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_medium.FormattingEnabled = True
        Me.ComboBox_medium.Location = New System.Drawing.Point(916, 88)
        Me.ComboBox_medium.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_medium.Name = "ComboBox_medium"
        Me.ComboBox_medium.Size = New System.Drawing.Size(138, 35)
        Me.ComboBox_medium.TabIndex = 47
        '
        'ComboBox_Zuckerausgabe
        '
        Me.ComboBox_Zuckerausgabe.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Zuckerausgabe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Zuckerausgabe.FormattingEnabled = True
        Me.ComboBox_Zuckerausgabe.Location = New System.Drawing.Point(284, 190)
        Me.ComboBox_Zuckerausgabe.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_Zuckerausgabe.Name = "ComboBox_Zuckerausgabe"
        Me.ComboBox_Zuckerausgabe.Size = New System.Drawing.Size(424, 35)
        Me.ComboBox_Zuckerausgabe.TabIndex = 45
        '
        'Label_Zuckerausgabe
        '
        Me.Label_Zuckerausgabe.AutoSize = True
        Me.Label_Zuckerausgabe.Location = New System.Drawing.Point(40, 194)
        Me.Label_Zuckerausgabe.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_Zuckerausgabe.Name = "Label_Zuckerausgabe"
        Me.Label_Zuckerausgabe.Size = New System.Drawing.Size(175, 26)
        Me.Label_Zuckerausgabe.TabIndex = 44
        Me.Label_Zuckerausgabe.Text = "Zuckerausgabe:"
        '
        'ComboBox_TastaturTyp
        '
        Me.ComboBox_TastaturTyp.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_TastaturTyp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_TastaturTyp.FormattingEnabled = True
        Me.ComboBox_TastaturTyp.Location = New System.Drawing.Point(284, 139)
        Me.ComboBox_TastaturTyp.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_TastaturTyp.Name = "ComboBox_TastaturTyp"
        Me.ComboBox_TastaturTyp.Size = New System.Drawing.Size(424, 35)
        Me.ComboBox_TastaturTyp.TabIndex = 43
        '
        'Label_Tastaturtyp
        '
        Me.Label_Tastaturtyp.AutoSize = True
        Me.Label_Tastaturtyp.Location = New System.Drawing.Point(40, 143)
        Me.Label_Tastaturtyp.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_Tastaturtyp.Name = "Label_Tastaturtyp"
        Me.Label_Tastaturtyp.Size = New System.Drawing.Size(99, 26)
        Me.Label_Tastaturtyp.TabIndex = 42
        Me.Label_Tastaturtyp.Text = "Tastatur:"
        '
        'Label_Boiler
        '
        Me.Label_Boiler.AutoSize = True
        Me.Label_Boiler.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_Boiler.Location = New System.Drawing.Point(40, 41)
        Me.Label_Boiler.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_Boiler.Name = "Label_Boiler"
        Me.Label_Boiler.Size = New System.Drawing.Size(76, 26)
        Me.Label_Boiler.TabIndex = 32
        Me.Label_Boiler.Text = "Boiler:"
        '
        'ComboBox_Automatentyp
        '
        Me.ComboBox_Automatentyp.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Automatentyp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Automatentyp.FormattingEnabled = True
        Me.ComboBox_Automatentyp.Location = New System.Drawing.Point(284, 37)
        Me.ComboBox_Automatentyp.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_Automatentyp.Name = "ComboBox_Automatentyp"
        Me.ComboBox_Automatentyp.Size = New System.Drawing.Size(424, 35)
        Me.ComboBox_Automatentyp.TabIndex = 31
        '
        'ComboBox_Bildauswahl
        '
        Me.ComboBox_Bildauswahl.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Bildauswahl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Bildauswahl.FormattingEnabled = True
        Me.ComboBox_Bildauswahl.Location = New System.Drawing.Point(1294, 917)
        Me.ComboBox_Bildauswahl.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_Bildauswahl.Name = "ComboBox_Bildauswahl"
        Me.ComboBox_Bildauswahl.Size = New System.Drawing.Size(516, 35)
        Me.ComboBox_Bildauswahl.TabIndex = 30
        '
        'Label_Bild
        '
        Me.Label_Bild.AutoSize = True
        Me.Label_Bild.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_Bild.Location = New System.Drawing.Point(1084, 923)
        Me.Label_Bild.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_Bild.Name = "Label_Bild"
        Me.Label_Bild.Size = New System.Drawing.Size(135, 26)
        Me.Label_Bild.TabIndex = 29
        Me.Label_Bild.Text = "Bildauswahl:"
        '
        'Label_ZuordnungMixerUndVentile
        '
        Me.Label_ZuordnungMixerUndVentile.AutoSize = True
        Me.Label_ZuordnungMixerUndVentile.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_ZuordnungMixerUndVentile.Location = New System.Drawing.Point(40, 963)
        Me.Label_ZuordnungMixerUndVentile.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_ZuordnungMixerUndVentile.Name = "Label_ZuordnungMixerUndVentile"
        Me.Label_ZuordnungMixerUndVentile.Size = New System.Drawing.Size(302, 26)
        Me.Label_ZuordnungMixerUndVentile.TabIndex = 27
        Me.Label_ZuordnungMixerUndVentile.Text = "Zuordnung Mixer und Ventile:"
        '
        'DataGrid_Mixer
        '
        Me.DataGrid_Mixer.AllowUserToAddRows = False
        Me.DataGrid_Mixer.AllowUserToDeleteRows = False
        Me.DataGrid_Mixer.AllowUserToResizeRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Mixer.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGrid_Mixer.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Mixer.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Mixer.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Mixer.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Mixer.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGrid_Mixer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Mixer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MI_Nr, Me.MI_1, Me.MI_2, Me.MI_3, Me.MI_VH, Me.MI_VK})
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Mixer.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGrid_Mixer.Location = New System.Drawing.Point(46, 996)
        Me.DataGrid_Mixer.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.DataGrid_Mixer.MultiSelect = False
        Me.DataGrid_Mixer.Name = "DataGrid_Mixer"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Mixer.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGrid_Mixer.RowHeadersVisible = False
        Me.DataGrid_Mixer.RowHeadersWidth = 20
        Me.DataGrid_Mixer.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Mixer.RowTemplate.Height = 18
        Me.DataGrid_Mixer.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Mixer.Size = New System.Drawing.Size(1768, 181)
        Me.DataGrid_Mixer.TabIndex = 26
        '
        'MI_Nr
        '
        Me.MI_Nr.DataPropertyName = "MI_Nr"
        Me.MI_Nr.FillWeight = 40.0!
        Me.MI_Nr.HeaderText = "Mixer"
        Me.MI_Nr.Name = "MI_Nr"
        Me.MI_Nr.ReadOnly = True
        Me.MI_Nr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MI_1
        '
        Me.MI_1.DataPropertyName = "MI_1"
        Me.MI_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MI_1.HeaderText = "Zutat 1"
        Me.MI_1.MaxDropDownItems = 15
        Me.MI_1.Name = "MI_1"
        Me.MI_1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'MI_2
        '
        Me.MI_2.DataPropertyName = "MI_2"
        Me.MI_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MI_2.HeaderText = "Zutat 2"
        Me.MI_2.MaxDropDownItems = 15
        Me.MI_2.Name = "MI_2"
        '
        'MI_3
        '
        Me.MI_3.DataPropertyName = "MI_3"
        Me.MI_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MI_3.HeaderText = "Zutat 3"
        Me.MI_3.MaxDropDownItems = 15
        Me.MI_3.Name = "MI_3"
        '
        'MI_VH
        '
        Me.MI_VH.DataPropertyName = "MI_VH"
        Me.MI_VH.FillWeight = 80.0!
        Me.MI_VH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MI_VH.HeaderText = "Ventil heiss"
        Me.MI_VH.Name = "MI_VH"
        '
        'MI_VK
        '
        Me.MI_VK.DataPropertyName = "MI_VK"
        Me.MI_VK.FillWeight = 80.0!
        Me.MI_VK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MI_VK.HeaderText = "Ventil kalt"
        Me.MI_VK.Name = "MI_VK"
        '
        'DataGrid_Produktmotor
        '
        Me.DataGrid_Produktmotor.AllowUserToAddRows = False
        Me.DataGrid_Produktmotor.AllowUserToDeleteRows = False
        Me.DataGrid_Produktmotor.AllowUserToResizeRows = False
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Produktmotor.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGrid_Produktmotor.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Produktmotor.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Produktmotor.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Produktmotor.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Produktmotor.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGrid_Produktmotor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Produktmotor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PM_Nr, Me.PM_Motor, Me.PM_Massenstrom, Me.PM_Heizung})
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Produktmotor.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGrid_Produktmotor.Location = New System.Drawing.Point(44, 621)
        Me.DataGrid_Produktmotor.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.DataGrid_Produktmotor.MultiSelect = False
        Me.DataGrid_Produktmotor.Name = "DataGrid_Produktmotor"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Produktmotor.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGrid_Produktmotor.RowHeadersVisible = False
        Me.DataGrid_Produktmotor.RowHeadersWidth = 20
        Me.DataGrid_Produktmotor.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Produktmotor.RowTemplate.Height = 18
        Me.DataGrid_Produktmotor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Produktmotor.Size = New System.Drawing.Size(1006, 285)
        Me.DataGrid_Produktmotor.TabIndex = 25
        '
        'PM_Nr
        '
        Me.PM_Nr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PM_Nr.DataPropertyName = "PM_Nr"
        Me.PM_Nr.FillWeight = 30.0!
        Me.PM_Nr.HeaderText = "Motor"
        Me.PM_Nr.Name = "PM_Nr"
        Me.PM_Nr.ReadOnly = True
        Me.PM_Nr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PM_Motor
        '
        Me.PM_Motor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PM_Motor.DataPropertyName = "PM_Motor"
        Me.PM_Motor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PM_Motor.HeaderText = "Zutat"
        Me.PM_Motor.MaxDropDownItems = 15
        Me.PM_Motor.Name = "PM_Motor"
        Me.PM_Motor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'PM_Massenstrom
        '
        Me.PM_Massenstrom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PM_Massenstrom.DataPropertyName = "PM_Massenstrom"
        Me.PM_Massenstrom.FillWeight = 27.0!
        Me.PM_Massenstrom.HeaderText = "mg/s"
        Me.PM_Massenstrom.Name = "PM_Massenstrom"
        Me.PM_Massenstrom.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PM_Heizung
        '
        Me.PM_Heizung.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PM_Heizung.DataPropertyName = "PM_Heizung"
        Me.PM_Heizung.FillWeight = 40.0!
        Me.PM_Heizung.HeaderText = "Heizung"
        Me.PM_Heizung.Name = "PM_Heizung"
        '
        'Label_Zuordnung_Motoren
        '
        Me.Label_Zuordnung_Motoren.AutoSize = True
        Me.Label_Zuordnung_Motoren.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.Label_Zuordnung_Motoren.Location = New System.Drawing.Point(38, 587)
        Me.Label_Zuordnung_Motoren.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_Zuordnung_Motoren.Name = "Label_Zuordnung_Motoren"
        Me.Label_Zuordnung_Motoren.Size = New System.Drawing.Size(215, 26)
        Me.Label_Zuordnung_Motoren.TabIndex = 24
        Me.Label_Zuordnung_Motoren.Text = "Zuordnung Motoren:"
        '
        'Tab_Becherwerk
        '
        Me.Tab_Becherwerk.Controls.Add(Me.GroupBox_becherschieber_2)
        Me.Tab_Becherwerk.Controls.Add(Me.GroupBox_becherschieber_1)
        Me.Tab_Becherwerk.Controls.Add(Me.GroupBox_becherwerk)
        Me.Tab_Becherwerk.Location = New System.Drawing.Point(8, 41)
        Me.Tab_Becherwerk.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Tab_Becherwerk.Name = "Tab_Becherwerk"
        Me.Tab_Becherwerk.Size = New System.Drawing.Size(1856, 1209)
        Me.Tab_Becherwerk.TabIndex = 4
        Me.Tab_Becherwerk.Text = "Becherwerk"
        Me.Tab_Becherwerk.UseVisualStyleBackColor = True
        '
        'GroupBox_becherschieber_2
        '
        Me.GroupBox_becherschieber_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_becherschieber_2.Controls.Add(Me.Label_val_par106)
        Me.GroupBox_becherschieber_2.Controls.Add(Me.NumericUpDown_par106)
        Me.GroupBox_becherschieber_2.Controls.Add(Me.Label_par106)
        Me.GroupBox_becherschieber_2.Controls.Add(Me.Label_val_par100)
        Me.GroupBox_becherschieber_2.Controls.Add(Me.NumericUpDown_par100)
        Me.GroupBox_becherschieber_2.Controls.Add(Me.Label_par100)
        Me.GroupBox_becherschieber_2.Controls.Add(Me.Label_val_par101)
        Me.GroupBox_becherschieber_2.Controls.Add(Me.NumericUpDown_par101)
        Me.GroupBox_becherschieber_2.Controls.Add(Me.Label_par101)
        Me.GroupBox_becherschieber_2.Controls.Add(Me.Label_val_par119)
        Me.GroupBox_becherschieber_2.Controls.Add(Me.NumericUpDown_par119)
        Me.GroupBox_becherschieber_2.Controls.Add(Me.Label_par119)
        Me.GroupBox_becherschieber_2.Location = New System.Drawing.Point(8, 921)
        Me.GroupBox_becherschieber_2.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_becherschieber_2.Name = "GroupBox_becherschieber_2"
        Me.GroupBox_becherschieber_2.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_becherschieber_2.Size = New System.Drawing.Size(1842, 285)
        Me.GroupBox_becherschieber_2.TabIndex = 2
        Me.GroupBox_becherschieber_2.TabStop = False
        Me.GroupBox_becherschieber_2.Text = "Becherschieber 2"
        '
        'Label_val_par106
        '
        Me.Label_val_par106.AutoSize = True
        Me.Label_val_par106.Location = New System.Drawing.Point(924, 192)
        Me.Label_val_par106.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par106.Name = "Label_val_par106"
        Me.Label_val_par106.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par106.TabIndex = 116
        Me.Label_val_par106.Text = "= xy°C"
        '
        'NumericUpDown_par106
        '
        Me.NumericUpDown_par106.Location = New System.Drawing.Point(770, 188)
        Me.NumericUpDown_par106.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par106.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_par106.Name = "NumericUpDown_par106"
        Me.NumericUpDown_par106.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par106.TabIndex = 115
        '
        'Label_par106
        '
        Me.Label_par106.AutoSize = True
        Me.Label_par106.Location = New System.Drawing.Point(30, 192)
        Me.Label_par106.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par106.Name = "Label_par106"
        Me.Label_par106.Size = New System.Drawing.Size(386, 27)
        Me.Label_par106.TabIndex = 114
        Me.Label_par106.Text = "Zeit bis Becher 2 leer erkannt wird:"
        '
        'Label_val_par100
        '
        Me.Label_val_par100.AutoSize = True
        Me.Label_val_par100.Location = New System.Drawing.Point(924, 146)
        Me.Label_val_par100.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par100.Name = "Label_val_par100"
        Me.Label_val_par100.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par100.TabIndex = 113
        Me.Label_val_par100.Text = "= xy°C"
        '
        'NumericUpDown_par100
        '
        Me.NumericUpDown_par100.Location = New System.Drawing.Point(770, 142)
        Me.NumericUpDown_par100.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par100.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown_par100.Name = "NumericUpDown_par100"
        Me.NumericUpDown_par100.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par100.TabIndex = 112
        '
        'Label_par100
        '
        Me.Label_par100.AutoSize = True
        Me.Label_par100.Location = New System.Drawing.Point(30, 146)
        Me.Label_par100.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par100.Name = "Label_par100"
        Me.Label_par100.Size = New System.Drawing.Size(364, 27)
        Me.Label_par100.TabIndex = 111
        Me.Label_par100.Text = "Becherschieber 2 Einfüllposition:"
        '
        'Label_val_par101
        '
        Me.Label_val_par101.AutoSize = True
        Me.Label_val_par101.Location = New System.Drawing.Point(924, 100)
        Me.Label_val_par101.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par101.Name = "Label_val_par101"
        Me.Label_val_par101.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par101.TabIndex = 110
        Me.Label_val_par101.Text = "= xy°C"
        '
        'NumericUpDown_par101
        '
        Me.NumericUpDown_par101.Location = New System.Drawing.Point(770, 96)
        Me.NumericUpDown_par101.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par101.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown_par101.Name = "NumericUpDown_par101"
        Me.NumericUpDown_par101.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par101.TabIndex = 109
        '
        'Label_par101
        '
        Me.Label_par101.AutoSize = True
        Me.Label_par101.Location = New System.Drawing.Point(30, 100)
        Me.Label_par101.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par101.Name = "Label_par101"
        Me.Label_par101.Size = New System.Drawing.Size(416, 27)
        Me.Label_par101.TabIndex = 108
        Me.Label_par101.Text = "Becherschieber 2 Zuckerstopposition:"
        '
        'Label_val_par119
        '
        Me.Label_val_par119.AutoSize = True
        Me.Label_val_par119.Location = New System.Drawing.Point(924, 54)
        Me.Label_val_par119.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par119.Name = "Label_val_par119"
        Me.Label_val_par119.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par119.TabIndex = 107
        Me.Label_val_par119.Text = "= xy°C"
        '
        'NumericUpDown_par119
        '
        Me.NumericUpDown_par119.Location = New System.Drawing.Point(770, 50)
        Me.NumericUpDown_par119.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par119.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.NumericUpDown_par119.Name = "NumericUpDown_par119"
        Me.NumericUpDown_par119.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par119.TabIndex = 106
        '
        'Label_par119
        '
        Me.Label_par119.AutoSize = True
        Me.Label_par119.Location = New System.Drawing.Point(30, 54)
        Me.Label_par119.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par119.Name = "Label_par119"
        Me.Label_par119.Size = New System.Drawing.Size(506, 27)
        Me.Label_par119.TabIndex = 105
        Me.Label_par119.Text = "Becherschieber 2 Position wo der Becher fällt:"
        '
        'GroupBox_becherschieber_1
        '
        Me.GroupBox_becherschieber_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_becherschieber_1.Controls.Add(Me.Label_val_par15)
        Me.GroupBox_becherschieber_1.Controls.Add(Me.NumericUpDown_par15)
        Me.GroupBox_becherschieber_1.Controls.Add(Me.Label_par15)
        Me.GroupBox_becherschieber_1.Location = New System.Drawing.Point(6, 731)
        Me.GroupBox_becherschieber_1.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_becherschieber_1.Name = "GroupBox_becherschieber_1"
        Me.GroupBox_becherschieber_1.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_becherschieber_1.Size = New System.Drawing.Size(1842, 177)
        Me.GroupBox_becherschieber_1.TabIndex = 1
        Me.GroupBox_becherschieber_1.TabStop = False
        Me.GroupBox_becherschieber_1.Text = "Becherschieber 1"
        '
        'Label_val_par15
        '
        Me.Label_val_par15.AutoSize = True
        Me.Label_val_par15.Location = New System.Drawing.Point(924, 54)
        Me.Label_val_par15.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par15.Name = "Label_val_par15"
        Me.Label_val_par15.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par15.TabIndex = 104
        Me.Label_val_par15.Text = "= xy°C"
        '
        'NumericUpDown_par15
        '
        Me.NumericUpDown_par15.Location = New System.Drawing.Point(770, 50)
        Me.NumericUpDown_par15.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par15.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_par15.Name = "NumericUpDown_par15"
        Me.NumericUpDown_par15.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par15.TabIndex = 103
        '
        'Label_par15
        '
        Me.Label_par15.AutoSize = True
        Me.Label_par15.Location = New System.Drawing.Point(30, 54)
        Me.Label_par15.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par15.Name = "Label_par15"
        Me.Label_par15.Size = New System.Drawing.Size(416, 27)
        Me.Label_par15.TabIndex = 102
        Me.Label_par15.Text = "Becherschieber 1 Zuckerstopposition:"
        '
        'GroupBox_becherwerk
        '
        Me.GroupBox_becherwerk.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_becherwerk.Controls.Add(Me.ComboBox_par146)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_par146)
        Me.GroupBox_becherwerk.Controls.Add(Me.ComboBox_par143)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_par143)
        Me.GroupBox_becherwerk.Controls.Add(Me.ComboBox_par48)
        Me.GroupBox_becherwerk.Controls.Add(Me.NumericUpDown_par9)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_par9)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_val_par7)
        Me.GroupBox_becherwerk.Controls.Add(Me.NumericUpDown_par7)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_par7)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_val_par12)
        Me.GroupBox_becherwerk.Controls.Add(Me.NumericUpDown_par12)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_par12)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_val_par16)
        Me.GroupBox_becherwerk.Controls.Add(Me.NumericUpDown_par16)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_par16)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_par48)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_val_par8)
        Me.GroupBox_becherwerk.Controls.Add(Me.NumericUpDown_par8)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_par8)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_val_par5)
        Me.GroupBox_becherwerk.Controls.Add(Me.NumericUpDown_par5)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_par5)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_val_par4)
        Me.GroupBox_becherwerk.Controls.Add(Me.NumericUpDown_par4)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_par4)
        Me.GroupBox_becherwerk.Controls.Add(Me.ComboBox_par81)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_par81)
        Me.GroupBox_becherwerk.Controls.Add(Me.ComboBox_par80)
        Me.GroupBox_becherwerk.Controls.Add(Me.Label_par80)
        Me.GroupBox_becherwerk.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox_becherwerk.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_becherwerk.Name = "GroupBox_becherwerk"
        Me.GroupBox_becherwerk.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_becherwerk.Size = New System.Drawing.Size(1842, 712)
        Me.GroupBox_becherwerk.TabIndex = 0
        Me.GroupBox_becherwerk.TabStop = False
        Me.GroupBox_becherwerk.Text = "Becherwerk"
        '
        'ComboBox_par146
        '
        Me.ComboBox_par146.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_par146.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_par146.FormattingEnabled = True
        Me.ComboBox_par146.Location = New System.Drawing.Point(770, 438)
        Me.ComboBox_par146.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_par146.Name = "ComboBox_par146"
        Me.ComboBox_par146.Size = New System.Drawing.Size(138, 35)
        Me.ComboBox_par146.TabIndex = 106
        '
        'Label_par146
        '
        Me.Label_par146.AutoSize = True
        Me.Label_par146.Location = New System.Drawing.Point(30, 446)
        Me.Label_par146.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par146.Name = "Label_par146"
        Me.Label_par146.Size = New System.Drawing.Size(360, 27)
        Me.Label_par146.TabIndex = 105
        Me.Label_par146.Text = "Bei Becher leer Schieber öffnen:"
        '
        'ComboBox_par143
        '
        Me.ComboBox_par143.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_par143.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_par143.FormattingEnabled = True
        Me.ComboBox_par143.Location = New System.Drawing.Point(770, 158)
        Me.ComboBox_par143.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_par143.Name = "ComboBox_par143"
        Me.ComboBox_par143.Size = New System.Drawing.Size(138, 35)
        Me.ComboBox_par143.TabIndex = 104
        '
        'Label_par143
        '
        Me.Label_par143.AutoSize = True
        Me.Label_par143.Location = New System.Drawing.Point(30, 162)
        Me.Label_par143.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par143.Name = "Label_par143"
        Me.Label_par143.Size = New System.Drawing.Size(485, 27)
        Me.Label_par143.TabIndex = 103
        Me.Label_par143.Text = "Schieber bewegt nicht wenn ""ohne Becher"":"
        '
        'ComboBox_par48
        '
        Me.ComboBox_par48.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_par48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_par48.FormattingEnabled = True
        Me.ComboBox_par48.Location = New System.Drawing.Point(770, 387)
        Me.ComboBox_par48.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_par48.Name = "ComboBox_par48"
        Me.ComboBox_par48.Size = New System.Drawing.Size(138, 35)
        Me.ComboBox_par48.TabIndex = 102
        '
        'NumericUpDown_par9
        '
        Me.NumericUpDown_par9.Location = New System.Drawing.Point(770, 652)
        Me.NumericUpDown_par9.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par9.Name = "NumericUpDown_par9"
        Me.NumericUpDown_par9.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par9.TabIndex = 101
        '
        'Label_par9
        '
        Me.Label_par9.AutoSize = True
        Me.Label_par9.Location = New System.Drawing.Point(30, 658)
        Me.Label_par9.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par9.Name = "Label_par9"
        Me.Label_par9.Size = New System.Drawing.Size(433, 27)
        Me.Label_par9.TabIndex = 100
        Me.Label_par9.Text = "Anzahl Warntöne bis Becherentnahme:"
        '
        'Label_val_par7
        '
        Me.Label_val_par7.AutoSize = True
        Me.Label_val_par7.Location = New System.Drawing.Point(924, 610)
        Me.Label_val_par7.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par7.Name = "Label_val_par7"
        Me.Label_val_par7.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par7.TabIndex = 99
        Me.Label_val_par7.Text = "= xy°C"
        '
        'NumericUpDown_par7
        '
        Me.NumericUpDown_par7.Location = New System.Drawing.Point(770, 604)
        Me.NumericUpDown_par7.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_par7.Name = "NumericUpDown_par7"
        Me.NumericUpDown_par7.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par7.TabIndex = 98
        '
        'Label_par7
        '
        Me.Label_par7.AutoSize = True
        Me.Label_par7.Location = New System.Drawing.Point(30, 610)
        Me.Label_par7.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par7.Name = "Label_par7"
        Me.Label_par7.Size = New System.Drawing.Size(381, 27)
        Me.Label_par7.TabIndex = 97
        Me.Label_par7.Text = "Dauer Becherentnahme bis Alarm:"
        '
        'Label_val_par12
        '
        Me.Label_val_par12.AutoSize = True
        Me.Label_val_par12.Location = New System.Drawing.Point(924, 544)
        Me.Label_val_par12.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par12.Name = "Label_val_par12"
        Me.Label_val_par12.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par12.TabIndex = 96
        Me.Label_val_par12.Text = "= xy°C"
        '
        'NumericUpDown_par12
        '
        Me.NumericUpDown_par12.Location = New System.Drawing.Point(770, 538)
        Me.NumericUpDown_par12.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par12.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_par12.Name = "NumericUpDown_par12"
        Me.NumericUpDown_par12.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par12.TabIndex = 95
        '
        'Label_par12
        '
        Me.Label_par12.AutoSize = True
        Me.Label_par12.Location = New System.Drawing.Point(30, 544)
        Me.Label_par12.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par12.Name = "Label_par12"
        Me.Label_par12.Size = New System.Drawing.Size(427, 27)
        Me.Label_par12.TabIndex = 94
        Me.Label_par12.Text = "Zeit bis Becherschieber Fehler meldet:"
        '
        'Label_val_par16
        '
        Me.Label_val_par16.AutoSize = True
        Me.Label_val_par16.Location = New System.Drawing.Point(924, 498)
        Me.Label_val_par16.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par16.Name = "Label_val_par16"
        Me.Label_val_par16.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par16.TabIndex = 93
        Me.Label_val_par16.Text = "= xy°C"
        '
        'NumericUpDown_par16
        '
        Me.NumericUpDown_par16.Location = New System.Drawing.Point(770, 490)
        Me.NumericUpDown_par16.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par16.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_par16.Name = "NumericUpDown_par16"
        Me.NumericUpDown_par16.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par16.TabIndex = 92
        '
        'Label_par16
        '
        Me.Label_par16.AutoSize = True
        Me.Label_par16.Location = New System.Drawing.Point(30, 496)
        Me.Label_par16.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par16.Name = "Label_par16"
        Me.Label_par16.Size = New System.Drawing.Size(278, 27)
        Me.Label_par16.TabIndex = 91
        Me.Label_par16.Text = "Timeout Becherschieber:"
        '
        'Label_par48
        '
        Me.Label_par48.AutoSize = True
        Me.Label_par48.Location = New System.Drawing.Point(30, 394)
        Me.Label_par48.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par48.Name = "Label_par48"
        Me.Label_par48.Size = New System.Drawing.Size(395, 27)
        Me.Label_par48.TabIndex = 88
        Me.Label_par48.Text = "Bei Becherstörung Schieber öffnen:"
        '
        'Label_val_par8
        '
        Me.Label_val_par8.AutoSize = True
        Me.Label_val_par8.Location = New System.Drawing.Point(924, 279)
        Me.Label_val_par8.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par8.Name = "Label_val_par8"
        Me.Label_val_par8.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par8.TabIndex = 87
        Me.Label_val_par8.Text = "= xy°C"
        '
        'NumericUpDown_par8
        '
        Me.NumericUpDown_par8.Location = New System.Drawing.Point(770, 273)
        Me.NumericUpDown_par8.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_par8.Name = "NumericUpDown_par8"
        Me.NumericUpDown_par8.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par8.TabIndex = 86
        '
        'Label_par8
        '
        Me.Label_par8.AutoSize = True
        Me.Label_par8.Location = New System.Drawing.Point(30, 277)
        Me.Label_par8.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par8.Name = "Label_par8"
        Me.Label_par8.Size = New System.Drawing.Size(385, 27)
        Me.Label_par8.TabIndex = 85
        Me.Label_par8.Text = "Zeit bis Becherturm Fehler meldet:"
        '
        'Label_val_par5
        '
        Me.Label_val_par5.AutoSize = True
        Me.Label_val_par5.Location = New System.Drawing.Point(924, 325)
        Me.Label_val_par5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par5.Name = "Label_val_par5"
        Me.Label_val_par5.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par5.TabIndex = 84
        Me.Label_val_par5.Text = "= xy°C"
        '
        'NumericUpDown_par5
        '
        Me.NumericUpDown_par5.Location = New System.Drawing.Point(770, 319)
        Me.NumericUpDown_par5.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_par5.Name = "NumericUpDown_par5"
        Me.NumericUpDown_par5.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par5.TabIndex = 83
        '
        'Label_par5
        '
        Me.Label_par5.AutoSize = True
        Me.Label_par5.Location = New System.Drawing.Point(30, 321)
        Me.Label_par5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par5.Name = "Label_par5"
        Me.Label_par5.Size = New System.Drawing.Size(381, 27)
        Me.Label_par5.TabIndex = 82
        Me.Label_par5.Text = "Wartezeit bis Becher untergestellt:"
        '
        'Label_val_par4
        '
        Me.Label_val_par4.AutoSize = True
        Me.Label_val_par4.Location = New System.Drawing.Point(924, 233)
        Me.Label_val_par4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par4.Name = "Label_val_par4"
        Me.Label_val_par4.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par4.TabIndex = 81
        Me.Label_val_par4.Text = "= xy°C"
        '
        'NumericUpDown_par4
        '
        Me.NumericUpDown_par4.Location = New System.Drawing.Point(770, 227)
        Me.NumericUpDown_par4.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_par4.Name = "NumericUpDown_par4"
        Me.NumericUpDown_par4.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par4.TabIndex = 80
        '
        'Label_par4
        '
        Me.Label_par4.AutoSize = True
        Me.Label_par4.Location = New System.Drawing.Point(30, 229)
        Me.Label_par4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par4.Name = "Label_par4"
        Me.Label_par4.Size = New System.Drawing.Size(379, 27)
        Me.Label_par4.TabIndex = 79
        Me.Label_par4.Text = "Wartezeit, wenn Becher nicht fällt:"
        '
        'ComboBox_par81
        '
        Me.ComboBox_par81.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_par81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_par81.FormattingEnabled = True
        Me.ComboBox_par81.Location = New System.Drawing.Point(770, 106)
        Me.ComboBox_par81.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_par81.Name = "ComboBox_par81"
        Me.ComboBox_par81.Size = New System.Drawing.Size(138, 35)
        Me.ComboBox_par81.TabIndex = 78
        '
        'Label_par81
        '
        Me.Label_par81.AutoSize = True
        Me.Label_par81.Location = New System.Drawing.Point(30, 112)
        Me.Label_par81.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par81.Name = "Label_par81"
        Me.Label_par81.Size = New System.Drawing.Size(238, 27)
        Me.Label_par81.TabIndex = 77
        Me.Label_par81.Text = "Fotozelle vorhanden:"
        '
        'ComboBox_par80
        '
        Me.ComboBox_par80.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_par80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_par80.FormattingEnabled = True
        Me.ComboBox_par80.Location = New System.Drawing.Point(770, 54)
        Me.ComboBox_par80.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_par80.Name = "ComboBox_par80"
        Me.ComboBox_par80.Size = New System.Drawing.Size(138, 35)
        Me.ComboBox_par80.TabIndex = 76
        '
        'Label_par80
        '
        Me.Label_par80.AutoSize = True
        Me.Label_par80.Location = New System.Drawing.Point(30, 62)
        Me.Label_par80.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par80.Name = "Label_par80"
        Me.Label_par80.Size = New System.Drawing.Size(307, 27)
        Me.Label_par80.TabIndex = 75
        Me.Label_par80.Text = "Becherschieber vorhanden:"
        '
        'Tab_Mahlwerk
        '
        Me.Tab_Mahlwerk.Controls.Add(Me.GroupBox_kolben)
        Me.Tab_Mahlwerk.Controls.Add(Me.GroupBox_muehle)
        Me.Tab_Mahlwerk.Location = New System.Drawing.Point(8, 41)
        Me.Tab_Mahlwerk.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Tab_Mahlwerk.Name = "Tab_Mahlwerk"
        Me.Tab_Mahlwerk.Size = New System.Drawing.Size(1856, 1209)
        Me.Tab_Mahlwerk.TabIndex = 5
        Me.Tab_Mahlwerk.Text = "Mühle & Kolben"
        Me.Tab_Mahlwerk.UseVisualStyleBackColor = True
        '
        'GroupBox_kolben
        '
        Me.GroupBox_kolben.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_kolben.Controls.Add(Me.Label_val_par123)
        Me.GroupBox_kolben.Controls.Add(Me.NumericUpDown_par123)
        Me.GroupBox_kolben.Controls.Add(Me.Label_par123)
        Me.GroupBox_kolben.Controls.Add(Me.Label1)
        Me.GroupBox_kolben.Controls.Add(Me.NumericUpDown_par122)
        Me.GroupBox_kolben.Controls.Add(Me.Label_par122)
        Me.GroupBox_kolben.Controls.Add(Me.Label_val_par121)
        Me.GroupBox_kolben.Controls.Add(Me.NumericUpDown_par121)
        Me.GroupBox_kolben.Controls.Add(Me.Label_par121)
        Me.GroupBox_kolben.Controls.Add(Me.Label_val_par38)
        Me.GroupBox_kolben.Controls.Add(Me.NumericUpDown_par38)
        Me.GroupBox_kolben.Controls.Add(Me.Label_par38)
        Me.GroupBox_kolben.Controls.Add(Me.Label_val_par37)
        Me.GroupBox_kolben.Controls.Add(Me.NumericUpDown_par37)
        Me.GroupBox_kolben.Controls.Add(Me.Label_par37)
        Me.GroupBox_kolben.Location = New System.Drawing.Point(6, 204)
        Me.GroupBox_kolben.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_kolben.Name = "GroupBox_kolben"
        Me.GroupBox_kolben.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_kolben.Size = New System.Drawing.Size(1842, 323)
        Me.GroupBox_kolben.TabIndex = 4
        Me.GroupBox_kolben.TabStop = False
        Me.GroupBox_kolben.Text = "Kolben"
        '
        'Label_val_par123
        '
        Me.Label_val_par123.AutoSize = True
        Me.Label_val_par123.Location = New System.Drawing.Point(924, 198)
        Me.Label_val_par123.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par123.Name = "Label_val_par123"
        Me.Label_val_par123.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par123.TabIndex = 119
        Me.Label_val_par123.Text = "= xy°C"
        '
        'NumericUpDown_par123
        '
        Me.NumericUpDown_par123.Location = New System.Drawing.Point(770, 196)
        Me.NumericUpDown_par123.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par123.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_par123.Name = "NumericUpDown_par123"
        Me.NumericUpDown_par123.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par123.TabIndex = 118
        '
        'Label_par123
        '
        Me.Label_par123.AutoSize = True
        Me.Label_par123.Location = New System.Drawing.Point(32, 198)
        Me.Label_par123.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par123.Name = "Label_par123"
        Me.Label_par123.Size = New System.Drawing.Size(455, 27)
        Me.Label_par123.TabIndex = 117
        Me.Label_par123.Text = "Zeit Kolben runter bis zur Strommessung"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(924, 250)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 27)
        Me.Label1.TabIndex = 116
        Me.Label1.Text = "%"
        '
        'NumericUpDown_par122
        '
        Me.NumericUpDown_par122.Location = New System.Drawing.Point(770, 246)
        Me.NumericUpDown_par122.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par122.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_par122.Name = "NumericUpDown_par122"
        Me.NumericUpDown_par122.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par122.TabIndex = 115
        '
        'Label_par122
        '
        Me.Label_par122.AutoSize = True
        Me.Label_par122.Location = New System.Drawing.Point(30, 250)
        Me.Label_par122.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par122.Name = "Label_par122"
        Me.Label_par122.Size = New System.Drawing.Size(405, 27)
        Me.Label_par122.TabIndex = 114
        Me.Label_par122.Text = "Pressdruck Wischer: Abwurf Kuchen"
        '
        'Label_val_par121
        '
        Me.Label_val_par121.AutoSize = True
        Me.Label_val_par121.Location = New System.Drawing.Point(924, 146)
        Me.Label_val_par121.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par121.Name = "Label_val_par121"
        Me.Label_val_par121.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par121.TabIndex = 113
        Me.Label_val_par121.Text = "= xy°C"
        '
        'NumericUpDown_par121
        '
        Me.NumericUpDown_par121.Location = New System.Drawing.Point(770, 144)
        Me.NumericUpDown_par121.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par121.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_par121.Name = "NumericUpDown_par121"
        Me.NumericUpDown_par121.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par121.TabIndex = 112
        '
        'Label_par121
        '
        Me.Label_par121.AutoSize = True
        Me.Label_par121.Location = New System.Drawing.Point(30, 146)
        Me.Label_par121.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par121.Name = "Label_par121"
        Me.Label_par121.Size = New System.Drawing.Size(377, 27)
        Me.Label_par121.TabIndex = 111
        Me.Label_par121.Text = "Haltezeit Wischer: Abwurf Kuchen"
        '
        'Label_val_par38
        '
        Me.Label_val_par38.AutoSize = True
        Me.Label_val_par38.Location = New System.Drawing.Point(924, 100)
        Me.Label_val_par38.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par38.Name = "Label_val_par38"
        Me.Label_val_par38.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par38.TabIndex = 110
        Me.Label_val_par38.Text = "= xy°C"
        '
        'NumericUpDown_par38
        '
        Me.NumericUpDown_par38.Location = New System.Drawing.Point(770, 96)
        Me.NumericUpDown_par38.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par38.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_par38.Name = "NumericUpDown_par38"
        Me.NumericUpDown_par38.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par38.TabIndex = 109
        '
        'Label_par38
        '
        Me.Label_par38.AutoSize = True
        Me.Label_par38.Location = New System.Drawing.Point(30, 100)
        Me.Label_par38.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par38.Name = "Label_par38"
        Me.Label_par38.Size = New System.Drawing.Size(487, 27)
        Me.Label_par38.TabIndex = 108
        Me.Label_par38.Text = "Max. Presszeit, falls Strommessung versagt:"
        '
        'Label_val_par37
        '
        Me.Label_val_par37.AutoSize = True
        Me.Label_val_par37.Location = New System.Drawing.Point(924, 54)
        Me.Label_val_par37.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par37.Name = "Label_val_par37"
        Me.Label_val_par37.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par37.TabIndex = 107
        Me.Label_val_par37.Text = "= xy°C"
        '
        'NumericUpDown_par37
        '
        Me.NumericUpDown_par37.Location = New System.Drawing.Point(770, 50)
        Me.NumericUpDown_par37.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par37.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_par37.Name = "NumericUpDown_par37"
        Me.NumericUpDown_par37.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par37.TabIndex = 106
        '
        'Label_par37
        '
        Me.Label_par37.AutoSize = True
        Me.Label_par37.Location = New System.Drawing.Point(30, 54)
        Me.Label_par37.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par37.Name = "Label_par37"
        Me.Label_par37.Size = New System.Drawing.Size(314, 27)
        Me.Label_par37.TabIndex = 105
        Me.Label_par37.Text = "Max. Kolbenbewegungszeit:"
        '
        'GroupBox_muehle
        '
        Me.GroupBox_muehle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_muehle.Controls.Add(Me.Label_val_par39)
        Me.GroupBox_muehle.Controls.Add(Me.NumericUpDown_par39)
        Me.GroupBox_muehle.Controls.Add(Me.ComboBox_par64)
        Me.GroupBox_muehle.Controls.Add(Me.Label_par39)
        Me.GroupBox_muehle.Controls.Add(Me.Label_par64)
        Me.GroupBox_muehle.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox_muehle.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_muehle.Name = "GroupBox_muehle"
        Me.GroupBox_muehle.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_muehle.Size = New System.Drawing.Size(1842, 185)
        Me.GroupBox_muehle.TabIndex = 3
        Me.GroupBox_muehle.TabStop = False
        Me.GroupBox_muehle.Text = "Mühle"
        '
        'Label_val_par39
        '
        Me.Label_val_par39.AutoSize = True
        Me.Label_val_par39.Location = New System.Drawing.Point(924, 100)
        Me.Label_val_par39.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_val_par39.Name = "Label_val_par39"
        Me.Label_val_par39.Size = New System.Drawing.Size(83, 27)
        Me.Label_val_par39.TabIndex = 120
        Me.Label_val_par39.Text = "= xy°C"
        '
        'NumericUpDown_par39
        '
        Me.NumericUpDown_par39.Location = New System.Drawing.Point(770, 96)
        Me.NumericUpDown_par39.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par39.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par39.Name = "NumericUpDown_par39"
        Me.NumericUpDown_par39.Size = New System.Drawing.Size(142, 35)
        Me.NumericUpDown_par39.TabIndex = 119
        '
        'ComboBox_par64
        '
        Me.ComboBox_par64.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_par64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_par64.FormattingEnabled = True
        Me.ComboBox_par64.Location = New System.Drawing.Point(770, 48)
        Me.ComboBox_par64.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_par64.Name = "ComboBox_par64"
        Me.ComboBox_par64.Size = New System.Drawing.Size(138, 35)
        Me.ComboBox_par64.TabIndex = 114
        '
        'Label_par39
        '
        Me.Label_par39.AutoSize = True
        Me.Label_par39.Location = New System.Drawing.Point(30, 100)
        Me.Label_par39.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par39.Name = "Label_par39"
        Me.Label_par39.Size = New System.Drawing.Size(370, 27)
        Me.Label_par39.TabIndex = 108
        Me.Label_par39.Text = "Schwellwert keine Kaffeebohnen:"
        '
        'Label_par64
        '
        Me.Label_par64.AutoSize = True
        Me.Label_par64.Location = New System.Drawing.Point(30, 54)
        Me.Label_par64.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par64.Name = "Label_par64"
        Me.Label_par64.Size = New System.Drawing.Size(427, 27)
        Me.Label_par64.TabIndex = 105
        Me.Label_par64.Text = "Mühle umschalten, wenn Bohnen leer:"
        '
        'Tab_Heizparameter
        '
        Me.Tab_Heizparameter.Controls.Add(Me.GroupBox_Bohnen)
        Me.Tab_Heizparameter.Controls.Add(Me.GroupBox_Instant)
        Me.Tab_Heizparameter.Location = New System.Drawing.Point(8, 41)
        Me.Tab_Heizparameter.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Tab_Heizparameter.Name = "Tab_Heizparameter"
        Me.Tab_Heizparameter.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Tab_Heizparameter.Size = New System.Drawing.Size(1856, 1209)
        Me.Tab_Heizparameter.TabIndex = 3
        Me.Tab_Heizparameter.Text = "Heizparameter"
        Me.Tab_Heizparameter.UseVisualStyleBackColor = True
        '
        'GroupBox_Bohnen
        '
        Me.GroupBox_Bohnen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_par_getraenk_blockade)
        Me.GroupBox_Bohnen.Controls.Add(Me.ComboBox_par_getraenk_blockade)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_heiz_komp_delta)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_heiz_komp_flow)
        Me.GroupBox_Bohnen.Controls.Add(Me.NumericUpDown_par_heiz_komp_delta)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_par_heiz_komp_delta)
        Me.GroupBox_Bohnen.Controls.Add(Me.NumericUpDown_par_heiz_komp_flow)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_par_heiz_komp_flow)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_temp_120s)
        Me.GroupBox_Bohnen.Controls.Add(Me.NumericUpDown_par_temp_120s)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_par_temp_120s)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_temp_60s)
        Me.GroupBox_Bohnen.Controls.Add(Me.NumericUpDown_par_temp_60s)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_par_temp_60s)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_temp_30s)
        Me.GroupBox_Bohnen.Controls.Add(Me.NumericUpDown_par_temp_30s)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_par_temp_30s)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label5)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_boiler_e_ueberhitzt)
        Me.GroupBox_Bohnen.Controls.Add(Me.NumericUpDown_par_komp_e)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_par_komp_e)
        Me.GroupBox_Bohnen.Controls.Add(Me.NumericUpDown_par_boiler_e_ueberhitzt)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_par_boiler_e_ueberhitzt)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_heizt_auf)
        Me.GroupBox_Bohnen.Controls.Add(Me.NumericUpDown_par_heizt_auf)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_heizung_aus)
        Me.GroupBox_Bohnen.Controls.Add(Me.NumericUpDown_par_heizung_aus)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_par_heizung_aus)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_temp_e)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_par_heizt_auf)
        Me.GroupBox_Bohnen.Controls.Add(Me.NumericUpDown_par_temp_e)
        Me.GroupBox_Bohnen.Controls.Add(Me.Label_par_temp_e)
        Me.GroupBox_Bohnen.Location = New System.Drawing.Point(14, 263)
        Me.GroupBox_Bohnen.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_Bohnen.Name = "GroupBox_Bohnen"
        Me.GroupBox_Bohnen.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_Bohnen.Size = New System.Drawing.Size(1830, 646)
        Me.GroupBox_Bohnen.TabIndex = 1
        Me.GroupBox_Bohnen.TabStop = False
        Me.GroupBox_Bohnen.Text = "Bohnen"
        '
        'Label_par_getraenk_blockade
        '
        Me.Label_par_getraenk_blockade.AutoSize = True
        Me.Label_par_getraenk_blockade.Location = New System.Drawing.Point(30, 281)
        Me.Label_par_getraenk_blockade.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_getraenk_blockade.Name = "Label_par_getraenk_blockade"
        Me.Label_par_getraenk_blockade.Size = New System.Drawing.Size(541, 27)
        Me.Label_par_getraenk_blockade.TabIndex = 106
        Me.Label_par_getraenk_blockade.Text = "Keine Getränkausgabe solange Boiler E aufheizt:"
        '
        'ComboBox_par_getraenk_blockade
        '
        Me.ComboBox_par_getraenk_blockade.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_par_getraenk_blockade.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_par_getraenk_blockade.FormattingEnabled = True
        Me.ComboBox_par_getraenk_blockade.Location = New System.Drawing.Point(770, 275)
        Me.ComboBox_par_getraenk_blockade.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_par_getraenk_blockade.Name = "ComboBox_par_getraenk_blockade"
        Me.ComboBox_par_getraenk_blockade.Size = New System.Drawing.Size(110, 35)
        Me.ComboBox_par_getraenk_blockade.TabIndex = 105
        '
        'Label_heiz_komp_delta
        '
        Me.Label_heiz_komp_delta.AutoSize = True
        Me.Label_heiz_komp_delta.Location = New System.Drawing.Point(896, 552)
        Me.Label_heiz_komp_delta.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_heiz_komp_delta.Name = "Label_heiz_komp_delta"
        Me.Label_heiz_komp_delta.Size = New System.Drawing.Size(39, 27)
        Me.Label_heiz_komp_delta.TabIndex = 104
        Me.Label_heiz_komp_delta.Text = "=?"
        '
        'Label_heiz_komp_flow
        '
        Me.Label_heiz_komp_flow.AutoSize = True
        Me.Label_heiz_komp_flow.Location = New System.Drawing.Point(896, 508)
        Me.Label_heiz_komp_flow.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_heiz_komp_flow.Name = "Label_heiz_komp_flow"
        Me.Label_heiz_komp_flow.Size = New System.Drawing.Size(39, 27)
        Me.Label_heiz_komp_flow.TabIndex = 103
        Me.Label_heiz_komp_flow.Text = "=?"
        '
        'NumericUpDown_par_heiz_komp_delta
        '
        Me.NumericUpDown_par_heiz_komp_delta.Location = New System.Drawing.Point(770, 548)
        Me.NumericUpDown_par_heiz_komp_delta.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_heiz_komp_delta.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_heiz_komp_delta.Name = "NumericUpDown_par_heiz_komp_delta"
        Me.NumericUpDown_par_heiz_komp_delta.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_heiz_komp_delta.TabIndex = 102
        '
        'Label_par_heiz_komp_delta
        '
        Me.Label_par_heiz_komp_delta.AutoSize = True
        Me.Label_par_heiz_komp_delta.Location = New System.Drawing.Point(30, 552)
        Me.Label_par_heiz_komp_delta.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_heiz_komp_delta.Name = "Label_par_heiz_komp_delta"
        Me.Label_par_heiz_komp_delta.Size = New System.Drawing.Size(386, 27)
        Me.Label_par_heiz_komp_delta.TabIndex = 101
        Me.Label_par_heiz_komp_delta.Text = "Heizung: Kompensation Delta Zeit:"
        '
        'NumericUpDown_par_heiz_komp_flow
        '
        Me.NumericUpDown_par_heiz_komp_flow.Location = New System.Drawing.Point(770, 504)
        Me.NumericUpDown_par_heiz_komp_flow.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_heiz_komp_flow.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_heiz_komp_flow.Name = "NumericUpDown_par_heiz_komp_flow"
        Me.NumericUpDown_par_heiz_komp_flow.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_heiz_komp_flow.TabIndex = 99
        '
        'Label_par_heiz_komp_flow
        '
        Me.Label_par_heiz_komp_flow.AutoSize = True
        Me.Label_par_heiz_komp_flow.Location = New System.Drawing.Point(30, 508)
        Me.Label_par_heiz_komp_flow.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_heiz_komp_flow.Name = "Label_par_heiz_komp_flow"
        Me.Label_par_heiz_komp_flow.Size = New System.Drawing.Size(334, 27)
        Me.Label_par_heiz_komp_flow.TabIndex = 98
        Me.Label_par_heiz_komp_flow.Text = "Heizung: Kompensation Flow:"
        '
        'Label_temp_120s
        '
        Me.Label_temp_120s.AutoSize = True
        Me.Label_temp_120s.Location = New System.Drawing.Point(896, 463)
        Me.Label_temp_120s.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_temp_120s.Name = "Label_temp_120s"
        Me.Label_temp_120s.Size = New System.Drawing.Size(39, 27)
        Me.Label_temp_120s.TabIndex = 97
        Me.Label_temp_120s.Text = "=?"
        '
        'NumericUpDown_par_temp_120s
        '
        Me.NumericUpDown_par_temp_120s.Location = New System.Drawing.Point(770, 460)
        Me.NumericUpDown_par_temp_120s.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_temp_120s.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_temp_120s.Name = "NumericUpDown_par_temp_120s"
        Me.NumericUpDown_par_temp_120s.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_temp_120s.TabIndex = 96
        '
        'Label_par_temp_120s
        '
        Me.Label_par_temp_120s.AutoSize = True
        Me.Label_par_temp_120s.Location = New System.Drawing.Point(30, 463)
        Me.Label_par_temp_120s.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_temp_120s.Name = "Label_par_temp_120s"
        Me.Label_par_temp_120s.Size = New System.Drawing.Size(323, 27)
        Me.Label_par_temp_120s.TabIndex = 95
        Me.Label_par_temp_120s.Text = "Temp. Überhögung >120sec:"
        '
        'Label_temp_60s
        '
        Me.Label_temp_60s.AutoSize = True
        Me.Label_temp_60s.Location = New System.Drawing.Point(896, 419)
        Me.Label_temp_60s.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_temp_60s.Name = "Label_temp_60s"
        Me.Label_temp_60s.Size = New System.Drawing.Size(39, 27)
        Me.Label_temp_60s.TabIndex = 94
        Me.Label_temp_60s.Text = "=?"
        '
        'NumericUpDown_par_temp_60s
        '
        Me.NumericUpDown_par_temp_60s.Location = New System.Drawing.Point(770, 415)
        Me.NumericUpDown_par_temp_60s.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_temp_60s.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_temp_60s.Name = "NumericUpDown_par_temp_60s"
        Me.NumericUpDown_par_temp_60s.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_temp_60s.TabIndex = 93
        '
        'Label_par_temp_60s
        '
        Me.Label_par_temp_60s.AutoSize = True
        Me.Label_par_temp_60s.Location = New System.Drawing.Point(30, 419)
        Me.Label_par_temp_60s.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_temp_60s.Name = "Label_par_temp_60s"
        Me.Label_par_temp_60s.Size = New System.Drawing.Size(310, 27)
        Me.Label_par_temp_60s.TabIndex = 92
        Me.Label_par_temp_60s.Text = "Temp. Überhögung >60sec:"
        '
        'Label_temp_30s
        '
        Me.Label_temp_30s.AutoSize = True
        Me.Label_temp_30s.Location = New System.Drawing.Point(896, 375)
        Me.Label_temp_30s.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_temp_30s.Name = "Label_temp_30s"
        Me.Label_temp_30s.Size = New System.Drawing.Size(39, 27)
        Me.Label_temp_30s.TabIndex = 91
        Me.Label_temp_30s.Text = "=?"
        '
        'NumericUpDown_par_temp_30s
        '
        Me.NumericUpDown_par_temp_30s.Location = New System.Drawing.Point(770, 371)
        Me.NumericUpDown_par_temp_30s.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_temp_30s.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_temp_30s.Name = "NumericUpDown_par_temp_30s"
        Me.NumericUpDown_par_temp_30s.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_temp_30s.TabIndex = 90
        '
        'Label_par_temp_30s
        '
        Me.Label_par_temp_30s.AutoSize = True
        Me.Label_par_temp_30s.Location = New System.Drawing.Point(30, 375)
        Me.Label_par_temp_30s.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_temp_30s.Name = "Label_par_temp_30s"
        Me.Label_par_temp_30s.Size = New System.Drawing.Size(310, 27)
        Me.Label_par_temp_30s.TabIndex = 89
        Me.Label_par_temp_30s.Text = "Temp. Überhögung >30sec:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(896, 233)
        Me.Label5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 27)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "°C"
        '
        'Label_boiler_e_ueberhitzt
        '
        Me.Label_boiler_e_ueberhitzt.AutoSize = True
        Me.Label_boiler_e_ueberhitzt.Location = New System.Drawing.Point(896, 187)
        Me.Label_boiler_e_ueberhitzt.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_boiler_e_ueberhitzt.Name = "Label_boiler_e_ueberhitzt"
        Me.Label_boiler_e_ueberhitzt.Size = New System.Drawing.Size(83, 27)
        Me.Label_boiler_e_ueberhitzt.TabIndex = 83
        Me.Label_boiler_e_ueberhitzt.Text = "= xy°C"
        '
        'NumericUpDown_par_komp_e
        '
        Me.NumericUpDown_par_komp_e.Location = New System.Drawing.Point(770, 229)
        Me.NumericUpDown_par_komp_e.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_komp_e.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_komp_e.Name = "NumericUpDown_par_komp_e"
        Me.NumericUpDown_par_komp_e.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_komp_e.TabIndex = 87
        '
        'Label_par_komp_e
        '
        Me.Label_par_komp_e.AutoSize = True
        Me.Label_par_komp_e.Location = New System.Drawing.Point(30, 233)
        Me.Label_par_komp_e.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_komp_e.Name = "Label_par_komp_e"
        Me.Label_par_komp_e.Size = New System.Drawing.Size(580, 27)
        Me.Label_par_komp_e.TabIndex = 86
        Me.Label_par_komp_e.Text = "Korrekturwert Diagnoseanzeige -> Temp. Im Boiler E:"
        '
        'NumericUpDown_par_boiler_e_ueberhitzt
        '
        Me.NumericUpDown_par_boiler_e_ueberhitzt.Location = New System.Drawing.Point(770, 183)
        Me.NumericUpDown_par_boiler_e_ueberhitzt.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_boiler_e_ueberhitzt.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_boiler_e_ueberhitzt.Name = "NumericUpDown_par_boiler_e_ueberhitzt"
        Me.NumericUpDown_par_boiler_e_ueberhitzt.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_boiler_e_ueberhitzt.TabIndex = 82
        '
        'Label_par_boiler_e_ueberhitzt
        '
        Me.Label_par_boiler_e_ueberhitzt.AutoSize = True
        Me.Label_par_boiler_e_ueberhitzt.Location = New System.Drawing.Point(30, 187)
        Me.Label_par_boiler_e_ueberhitzt.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_boiler_e_ueberhitzt.Name = "Label_par_boiler_e_ueberhitzt"
        Me.Label_par_boiler_e_ueberhitzt.Size = New System.Drawing.Size(308, 27)
        Me.Label_par_boiler_e_ueberhitzt.TabIndex = 81
        Me.Label_par_boiler_e_ueberhitzt.Text = "Schwelle Boiler E überhitzt:"
        '
        'Label_heizt_auf
        '
        Me.Label_heizt_auf.AutoSize = True
        Me.Label_heizt_auf.Location = New System.Drawing.Point(896, 54)
        Me.Label_heizt_auf.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_heizt_auf.Name = "Label_heizt_auf"
        Me.Label_heizt_auf.Size = New System.Drawing.Size(83, 27)
        Me.Label_heizt_auf.TabIndex = 80
        Me.Label_heizt_auf.Text = "= xy°C"
        '
        'NumericUpDown_par_heizt_auf
        '
        Me.NumericUpDown_par_heizt_auf.Location = New System.Drawing.Point(770, 50)
        Me.NumericUpDown_par_heizt_auf.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_heizt_auf.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_heizt_auf.Name = "NumericUpDown_par_heizt_auf"
        Me.NumericUpDown_par_heizt_auf.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_heizt_auf.TabIndex = 79
        '
        'Label_heizung_aus
        '
        Me.Label_heizung_aus.AutoSize = True
        Me.Label_heizung_aus.Location = New System.Drawing.Point(896, 142)
        Me.Label_heizung_aus.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_heizung_aus.Name = "Label_heizung_aus"
        Me.Label_heizung_aus.Size = New System.Drawing.Size(83, 27)
        Me.Label_heizung_aus.TabIndex = 77
        Me.Label_heizung_aus.Text = "= xy°C"
        '
        'NumericUpDown_par_heizung_aus
        '
        Me.NumericUpDown_par_heizung_aus.Location = New System.Drawing.Point(770, 138)
        Me.NumericUpDown_par_heizung_aus.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_heizung_aus.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_heizung_aus.Name = "NumericUpDown_par_heizung_aus"
        Me.NumericUpDown_par_heizung_aus.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_heizung_aus.TabIndex = 76
        '
        'Label_par_heizung_aus
        '
        Me.Label_par_heizung_aus.AutoSize = True
        Me.Label_par_heizung_aus.Location = New System.Drawing.Point(30, 142)
        Me.Label_par_heizung_aus.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_heizung_aus.Name = "Label_par_heizung_aus"
        Me.Label_par_heizung_aus.Size = New System.Drawing.Size(258, 27)
        Me.Label_par_heizung_aus.TabIndex = 75
        Me.Label_par_heizung_aus.Text = "Schwelle Heizung aus:"
        '
        'Label_temp_e
        '
        Me.Label_temp_e.AutoSize = True
        Me.Label_temp_e.Location = New System.Drawing.Point(896, 98)
        Me.Label_temp_e.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_temp_e.Name = "Label_temp_e"
        Me.Label_temp_e.Size = New System.Drawing.Size(83, 27)
        Me.Label_temp_e.TabIndex = 74
        Me.Label_temp_e.Text = "= xy°C"
        '
        'Label_par_heizt_auf
        '
        Me.Label_par_heizt_auf.AutoSize = True
        Me.Label_par_heizt_auf.Location = New System.Drawing.Point(30, 54)
        Me.Label_par_heizt_auf.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_heizt_auf.Name = "Label_par_heizt_auf"
        Me.Label_par_heizt_auf.Size = New System.Drawing.Size(301, 27)
        Me.Label_par_heizt_auf.TabIndex = 78
        Me.Label_par_heizt_auf.Text = "Schwelle ""Boiler heizt auf"":"
        '
        'NumericUpDown_par_temp_e
        '
        Me.NumericUpDown_par_temp_e.Location = New System.Drawing.Point(770, 94)
        Me.NumericUpDown_par_temp_e.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_temp_e.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_temp_e.Name = "NumericUpDown_par_temp_e"
        Me.NumericUpDown_par_temp_e.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_temp_e.TabIndex = 73
        '
        'Label_par_temp_e
        '
        Me.Label_par_temp_e.AutoSize = True
        Me.Label_par_temp_e.Location = New System.Drawing.Point(30, 98)
        Me.Label_par_temp_e.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_temp_e.Name = "Label_par_temp_e"
        Me.Label_par_temp_e.Size = New System.Drawing.Size(231, 27)
        Me.Label_par_temp_e.TabIndex = 72
        Me.Label_par_temp_e.Text = "Temperatur E Boiler:"
        '
        'GroupBox_Instant
        '
        Me.GroupBox_Instant.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Instant.Controls.Add(Me.Label4)
        Me.GroupBox_Instant.Controls.Add(Me.NumericUpDown_par_komp_i)
        Me.GroupBox_Instant.Controls.Add(Me.Label_par_komp_i)
        Me.GroupBox_Instant.Controls.Add(Me.Label_boiler_i_ueberhitzt)
        Me.GroupBox_Instant.Controls.Add(Me.NumericUpDown_par_boiler_i_ueberhitzt)
        Me.GroupBox_Instant.Controls.Add(Me.Label_par_boiler_i_ueberhitzt)
        Me.GroupBox_Instant.Controls.Add(Me.Label_temp_i)
        Me.GroupBox_Instant.Controls.Add(Me.NumericUpDown_par_temp_i)
        Me.GroupBox_Instant.Controls.Add(Me.Label_par_temp_i)
        Me.GroupBox_Instant.Location = New System.Drawing.Point(14, 8)
        Me.GroupBox_Instant.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_Instant.Name = "GroupBox_Instant"
        Me.GroupBox_Instant.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_Instant.Size = New System.Drawing.Size(1830, 244)
        Me.GroupBox_Instant.TabIndex = 0
        Me.GroupBox_Instant.TabStop = False
        Me.GroupBox_Instant.Text = "Instant"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(896, 146)
        Me.Label4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 27)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "°C"
        '
        'NumericUpDown_par_komp_i
        '
        Me.NumericUpDown_par_komp_i.Location = New System.Drawing.Point(770, 142)
        Me.NumericUpDown_par_komp_i.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_komp_i.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_komp_i.Name = "NumericUpDown_par_komp_i"
        Me.NumericUpDown_par_komp_i.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_komp_i.TabIndex = 84
        '
        'Label_par_komp_i
        '
        Me.Label_par_komp_i.AutoSize = True
        Me.Label_par_komp_i.Location = New System.Drawing.Point(30, 146)
        Me.Label_par_komp_i.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_komp_i.Name = "Label_par_komp_i"
        Me.Label_par_komp_i.Size = New System.Drawing.Size(570, 27)
        Me.Label_par_komp_i.TabIndex = 83
        Me.Label_par_komp_i.Text = "Korrekturwert Diagnoseanzeige -> Temp. Im Boiler I:"
        '
        'Label_boiler_i_ueberhitzt
        '
        Me.Label_boiler_i_ueberhitzt.AutoSize = True
        Me.Label_boiler_i_ueberhitzt.Location = New System.Drawing.Point(896, 100)
        Me.Label_boiler_i_ueberhitzt.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_boiler_i_ueberhitzt.Name = "Label_boiler_i_ueberhitzt"
        Me.Label_boiler_i_ueberhitzt.Size = New System.Drawing.Size(83, 27)
        Me.Label_boiler_i_ueberhitzt.TabIndex = 74
        Me.Label_boiler_i_ueberhitzt.Text = "= xy°C"
        '
        'NumericUpDown_par_boiler_i_ueberhitzt
        '
        Me.NumericUpDown_par_boiler_i_ueberhitzt.Location = New System.Drawing.Point(770, 96)
        Me.NumericUpDown_par_boiler_i_ueberhitzt.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_boiler_i_ueberhitzt.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_boiler_i_ueberhitzt.Name = "NumericUpDown_par_boiler_i_ueberhitzt"
        Me.NumericUpDown_par_boiler_i_ueberhitzt.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_boiler_i_ueberhitzt.TabIndex = 73
        '
        'Label_par_boiler_i_ueberhitzt
        '
        Me.Label_par_boiler_i_ueberhitzt.AutoSize = True
        Me.Label_par_boiler_i_ueberhitzt.Location = New System.Drawing.Point(30, 100)
        Me.Label_par_boiler_i_ueberhitzt.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_boiler_i_ueberhitzt.Name = "Label_par_boiler_i_ueberhitzt"
        Me.Label_par_boiler_i_ueberhitzt.Size = New System.Drawing.Size(365, 27)
        Me.Label_par_boiler_i_ueberhitzt.TabIndex = 72
        Me.Label_par_boiler_i_ueberhitzt.Text = "Schwelle Boiler Instant überhitzt:"
        '
        'Label_temp_i
        '
        Me.Label_temp_i.AutoSize = True
        Me.Label_temp_i.Location = New System.Drawing.Point(896, 56)
        Me.Label_temp_i.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_temp_i.Name = "Label_temp_i"
        Me.Label_temp_i.Size = New System.Drawing.Size(83, 27)
        Me.Label_temp_i.TabIndex = 71
        Me.Label_temp_i.Text = "= xy°C"
        '
        'NumericUpDown_par_temp_i
        '
        Me.NumericUpDown_par_temp_i.Location = New System.Drawing.Point(770, 52)
        Me.NumericUpDown_par_temp_i.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.NumericUpDown_par_temp_i.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_par_temp_i.Name = "NumericUpDown_par_temp_i"
        Me.NumericUpDown_par_temp_i.Size = New System.Drawing.Size(114, 35)
        Me.NumericUpDown_par_temp_i.TabIndex = 70
        '
        'Label_par_temp_i
        '
        Me.Label_par_temp_i.AutoSize = True
        Me.Label_par_temp_i.Location = New System.Drawing.Point(30, 56)
        Me.Label_par_temp_i.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_temp_i.Name = "Label_par_temp_i"
        Me.Label_par_temp_i.Size = New System.Drawing.Size(279, 27)
        Me.Label_par_temp_i.TabIndex = 69
        Me.Label_par_temp_i.Text = "Temperatur Instantboiler:"
        '
        'Tab_Externe_SPI
        '
        Me.Tab_Externe_SPI.Controls.Add(Me.GroupBox_liddispenser)
        Me.Tab_Externe_SPI.Controls.Add(Me.GroupBox_schiebetuer)
        Me.Tab_Externe_SPI.Controls.Add(Me.GroupBox_beschaltung)
        Me.Tab_Externe_SPI.Location = New System.Drawing.Point(8, 41)
        Me.Tab_Externe_SPI.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tab_Externe_SPI.Name = "Tab_Externe_SPI"
        Me.Tab_Externe_SPI.Size = New System.Drawing.Size(1856, 1209)
        Me.Tab_Externe_SPI.TabIndex = 6
        Me.Tab_Externe_SPI.Text = "Externe SPI"
        Me.Tab_Externe_SPI.UseVisualStyleBackColor = True
        '
        'GroupBox_liddispenser
        '
        Me.GroupBox_liddispenser.Controls.Add(Me.Label_par_timeout_liddispenser)
        Me.GroupBox_liddispenser.Controls.Add(Me.NumericUpDown_liddispenser_timeout)
        Me.GroupBox_liddispenser.Controls.Add(Me.Label_liddispenser_timeout)
        Me.GroupBox_liddispenser.Controls.Add(Me.ComboBox_liddispenser2)
        Me.GroupBox_liddispenser.Controls.Add(Me.Label_liddispenser2)
        Me.GroupBox_liddispenser.Controls.Add(Me.ComboBox_liddispenser1)
        Me.GroupBox_liddispenser.Controls.Add(Me.Label_liddispenser1)
        Me.GroupBox_liddispenser.Location = New System.Drawing.Point(4, 710)
        Me.GroupBox_liddispenser.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_liddispenser.Name = "GroupBox_liddispenser"
        Me.GroupBox_liddispenser.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_liddispenser.Size = New System.Drawing.Size(1850, 217)
        Me.GroupBox_liddispenser.TabIndex = 2
        Me.GroupBox_liddispenser.TabStop = False
        Me.GroupBox_liddispenser.Text = "Liddispenser"
        '
        'Label_par_timeout_liddispenser
        '
        Me.Label_par_timeout_liddispenser.AutoSize = True
        Me.Label_par_timeout_liddispenser.Location = New System.Drawing.Point(968, 154)
        Me.Label_par_timeout_liddispenser.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_timeout_liddispenser.Name = "Label_par_timeout_liddispenser"
        Me.Label_par_timeout_liddispenser.Size = New System.Drawing.Size(39, 27)
        Me.Label_par_timeout_liddispenser.TabIndex = 136
        Me.Label_par_timeout_liddispenser.Text = "=?"
        '
        'NumericUpDown_liddispenser_timeout
        '
        Me.NumericUpDown_liddispenser_timeout.Location = New System.Drawing.Point(760, 150)
        Me.NumericUpDown_liddispenser_timeout.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown_liddispenser_timeout.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.NumericUpDown_liddispenser_timeout.Name = "NumericUpDown_liddispenser_timeout"
        Me.NumericUpDown_liddispenser_timeout.Size = New System.Drawing.Size(196, 35)
        Me.NumericUpDown_liddispenser_timeout.TabIndex = 131
        '
        'Label_liddispenser_timeout
        '
        Me.Label_liddispenser_timeout.AutoSize = True
        Me.Label_liddispenser_timeout.Location = New System.Drawing.Point(20, 154)
        Me.Label_liddispenser_timeout.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_liddispenser_timeout.Name = "Label_liddispenser_timeout"
        Me.Label_liddispenser_timeout.Size = New System.Drawing.Size(248, 27)
        Me.Label_liddispenser_timeout.TabIndex = 119
        Me.Label_liddispenser_timeout.Text = "Timeout Liddispenser:"
        '
        'ComboBox_liddispenser2
        '
        Me.ComboBox_liddispenser2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_liddispenser2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_liddispenser2.FormattingEnabled = True
        Me.ComboBox_liddispenser2.Location = New System.Drawing.Point(760, 96)
        Me.ComboBox_liddispenser2.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_liddispenser2.Name = "ComboBox_liddispenser2"
        Me.ComboBox_liddispenser2.Size = New System.Drawing.Size(194, 35)
        Me.ComboBox_liddispenser2.TabIndex = 118
        '
        'Label_liddispenser2
        '
        Me.Label_liddispenser2.AutoSize = True
        Me.Label_liddispenser2.Location = New System.Drawing.Point(20, 102)
        Me.Label_liddispenser2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_liddispenser2.Name = "Label_liddispenser2"
        Me.Label_liddispenser2.Size = New System.Drawing.Size(176, 27)
        Me.Label_liddispenser2.TabIndex = 117
        Me.Label_liddispenser2.Text = "Liddispenser 2:"
        '
        'ComboBox_liddispenser1
        '
        Me.ComboBox_liddispenser1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_liddispenser1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_liddispenser1.FormattingEnabled = True
        Me.ComboBox_liddispenser1.Location = New System.Drawing.Point(760, 46)
        Me.ComboBox_liddispenser1.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_liddispenser1.Name = "ComboBox_liddispenser1"
        Me.ComboBox_liddispenser1.Size = New System.Drawing.Size(194, 35)
        Me.ComboBox_liddispenser1.TabIndex = 116
        '
        'Label_liddispenser1
        '
        Me.Label_liddispenser1.AutoSize = True
        Me.Label_liddispenser1.Location = New System.Drawing.Point(20, 50)
        Me.Label_liddispenser1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_liddispenser1.Name = "Label_liddispenser1"
        Me.Label_liddispenser1.Size = New System.Drawing.Size(176, 27)
        Me.Label_liddispenser1.TabIndex = 115
        Me.Label_liddispenser1.Text = "Liddispenser 1:"
        '
        'GroupBox_schiebetuer
        '
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label_par_timeout_schiebetor)
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label7)
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label6)
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label3)
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label2)
        Me.GroupBox_schiebetuer.Controls.Add(Me.NumericUpDown_schiebetuer_timeout)
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label_schiebetuer_timeout)
        Me.GroupBox_schiebetuer.Controls.Add(Me.NumericUpDown_kraft)
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label_kraft)
        Me.GroupBox_schiebetuer.Controls.Add(Me.NumericUpDown_abbremsung)
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label_abbremsung)
        Me.GroupBox_schiebetuer.Controls.Add(Me.NumericUpDown_beschleunigung)
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label_beschleunigung)
        Me.GroupBox_schiebetuer.Controls.Add(Me.NumericUpDown_geschwindigkeit)
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label_geschwindigkeit)
        Me.GroupBox_schiebetuer.Controls.Add(Me.NumericUpDown_position_offen)
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label_position_offen)
        Me.GroupBox_schiebetuer.Controls.Add(Me.ComboBox_schiebetuer_led)
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label_schiebetuer_led)
        Me.GroupBox_schiebetuer.Controls.Add(Me.ComboBox_schiebetuer)
        Me.GroupBox_schiebetuer.Controls.Add(Me.Label_schiebetuer)
        Me.GroupBox_schiebetuer.Location = New System.Drawing.Point(6, 233)
        Me.GroupBox_schiebetuer.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_schiebetuer.Name = "GroupBox_schiebetuer"
        Me.GroupBox_schiebetuer.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_schiebetuer.Size = New System.Drawing.Size(1850, 467)
        Me.GroupBox_schiebetuer.TabIndex = 1
        Me.GroupBox_schiebetuer.TabStop = False
        Me.GroupBox_schiebetuer.Text = "Schiebetür"
        '
        'Label_par_timeout_schiebetor
        '
        Me.Label_par_timeout_schiebetor.AutoSize = True
        Me.Label_par_timeout_schiebetor.Location = New System.Drawing.Point(968, 396)
        Me.Label_par_timeout_schiebetor.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_par_timeout_schiebetor.Name = "Label_par_timeout_schiebetor"
        Me.Label_par_timeout_schiebetor.Size = New System.Drawing.Size(39, 27)
        Me.Label_par_timeout_schiebetor.TabIndex = 135
        Me.Label_par_timeout_schiebetor.Text = "=?"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(968, 298)
        Me.Label7.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 27)
        Me.Label7.TabIndex = 134
        Me.Label7.Text = "step/s^2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(968, 250)
        Me.Label6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 27)
        Me.Label6.TabIndex = 133
        Me.Label6.Text = "step/s^2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(968, 202)
        Me.Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 27)
        Me.Label3.TabIndex = 132
        Me.Label3.Text = "step/s"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(968, 154)
        Me.Label2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 27)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "step"
        '
        'NumericUpDown_schiebetuer_timeout
        '
        Me.NumericUpDown_schiebetuer_timeout.Location = New System.Drawing.Point(760, 392)
        Me.NumericUpDown_schiebetuer_timeout.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown_schiebetuer_timeout.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.NumericUpDown_schiebetuer_timeout.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_schiebetuer_timeout.Name = "NumericUpDown_schiebetuer_timeout"
        Me.NumericUpDown_schiebetuer_timeout.Size = New System.Drawing.Size(196, 35)
        Me.NumericUpDown_schiebetuer_timeout.TabIndex = 130
        Me.NumericUpDown_schiebetuer_timeout.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_schiebetuer_timeout
        '
        Me.Label_schiebetuer_timeout.AutoSize = True
        Me.Label_schiebetuer_timeout.Location = New System.Drawing.Point(20, 396)
        Me.Label_schiebetuer_timeout.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_schiebetuer_timeout.Name = "Label_schiebetuer_timeout"
        Me.Label_schiebetuer_timeout.Size = New System.Drawing.Size(227, 27)
        Me.Label_schiebetuer_timeout.TabIndex = 129
        Me.Label_schiebetuer_timeout.Text = "Schiebetür Timeout:"
        '
        'NumericUpDown_kraft
        '
        Me.NumericUpDown_kraft.Location = New System.Drawing.Point(760, 344)
        Me.NumericUpDown_kraft.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown_kraft.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_kraft.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_kraft.Name = "NumericUpDown_kraft"
        Me.NumericUpDown_kraft.Size = New System.Drawing.Size(196, 35)
        Me.NumericUpDown_kraft.TabIndex = 128
        Me.NumericUpDown_kraft.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_kraft
        '
        Me.Label_kraft.AutoSize = True
        Me.Label_kraft.Location = New System.Drawing.Point(20, 346)
        Me.Label_kraft.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_kraft.Name = "Label_kraft"
        Me.Label_kraft.Size = New System.Drawing.Size(193, 27)
        Me.Label_kraft.TabIndex = 127
        Me.Label_kraft.Text = "Schiebetür Kraft:"
        '
        'NumericUpDown_abbremsung
        '
        Me.NumericUpDown_abbremsung.Location = New System.Drawing.Point(760, 296)
        Me.NumericUpDown_abbremsung.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown_abbremsung.Maximum = New Decimal(New Integer() {59590, 0, 0, 0})
        Me.NumericUpDown_abbremsung.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_abbremsung.Name = "NumericUpDown_abbremsung"
        Me.NumericUpDown_abbremsung.Size = New System.Drawing.Size(196, 35)
        Me.NumericUpDown_abbremsung.TabIndex = 126
        Me.NumericUpDown_abbremsung.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_abbremsung
        '
        Me.Label_abbremsung.AutoSize = True
        Me.Label_abbremsung.Location = New System.Drawing.Point(20, 298)
        Me.Label_abbremsung.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_abbremsung.Name = "Label_abbremsung"
        Me.Label_abbremsung.Size = New System.Drawing.Size(279, 27)
        Me.Label_abbremsung.TabIndex = 125
        Me.Label_abbremsung.Text = "Schiebetür Abbremsung:"
        '
        'NumericUpDown_beschleunigung
        '
        Me.NumericUpDown_beschleunigung.Location = New System.Drawing.Point(760, 246)
        Me.NumericUpDown_beschleunigung.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown_beschleunigung.Maximum = New Decimal(New Integer() {59590, 0, 0, 0})
        Me.NumericUpDown_beschleunigung.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_beschleunigung.Name = "NumericUpDown_beschleunigung"
        Me.NumericUpDown_beschleunigung.Size = New System.Drawing.Size(196, 35)
        Me.NumericUpDown_beschleunigung.TabIndex = 124
        Me.NumericUpDown_beschleunigung.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_beschleunigung
        '
        Me.Label_beschleunigung.AutoSize = True
        Me.Label_beschleunigung.Location = New System.Drawing.Point(20, 250)
        Me.Label_beschleunigung.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_beschleunigung.Name = "Label_beschleunigung"
        Me.Label_beschleunigung.Size = New System.Drawing.Size(317, 27)
        Me.Label_beschleunigung.TabIndex = 123
        Me.Label_beschleunigung.Text = "Schiebetür Beschleunigung:"
        '
        'NumericUpDown_geschwindigkeit
        '
        Me.NumericUpDown_geschwindigkeit.Location = New System.Drawing.Point(760, 198)
        Me.NumericUpDown_geschwindigkeit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown_geschwindigkeit.Maximum = New Decimal(New Integer() {15625, 0, 0, 0})
        Me.NumericUpDown_geschwindigkeit.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_geschwindigkeit.Name = "NumericUpDown_geschwindigkeit"
        Me.NumericUpDown_geschwindigkeit.Size = New System.Drawing.Size(196, 35)
        Me.NumericUpDown_geschwindigkeit.TabIndex = 122
        Me.NumericUpDown_geschwindigkeit.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_geschwindigkeit
        '
        Me.Label_geschwindigkeit.AutoSize = True
        Me.Label_geschwindigkeit.Location = New System.Drawing.Point(20, 202)
        Me.Label_geschwindigkeit.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_geschwindigkeit.Name = "Label_geschwindigkeit"
        Me.Label_geschwindigkeit.Size = New System.Drawing.Size(318, 27)
        Me.Label_geschwindigkeit.TabIndex = 121
        Me.Label_geschwindigkeit.Text = "Schiebetür Geschwindigkeit:"
        '
        'NumericUpDown_position_offen
        '
        Me.NumericUpDown_position_offen.Location = New System.Drawing.Point(760, 150)
        Me.NumericUpDown_position_offen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown_position_offen.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_position_offen.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_position_offen.Name = "NumericUpDown_position_offen"
        Me.NumericUpDown_position_offen.Size = New System.Drawing.Size(196, 35)
        Me.NumericUpDown_position_offen.TabIndex = 120
        Me.NumericUpDown_position_offen.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_position_offen
        '
        Me.Label_position_offen.AutoSize = True
        Me.Label_position_offen.Location = New System.Drawing.Point(20, 154)
        Me.Label_position_offen.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_position_offen.Name = "Label_position_offen"
        Me.Label_position_offen.Size = New System.Drawing.Size(294, 27)
        Me.Label_position_offen.TabIndex = 119
        Me.Label_position_offen.Text = "Schiebetür Position Offen:"
        '
        'ComboBox_schiebetuer_led
        '
        Me.ComboBox_schiebetuer_led.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_schiebetuer_led.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_schiebetuer_led.FormattingEnabled = True
        Me.ComboBox_schiebetuer_led.Location = New System.Drawing.Point(760, 96)
        Me.ComboBox_schiebetuer_led.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_schiebetuer_led.Name = "ComboBox_schiebetuer_led"
        Me.ComboBox_schiebetuer_led.Size = New System.Drawing.Size(194, 35)
        Me.ComboBox_schiebetuer_led.TabIndex = 118
        '
        'Label_schiebetuer_led
        '
        Me.Label_schiebetuer_led.AutoSize = True
        Me.Label_schiebetuer_led.Location = New System.Drawing.Point(20, 102)
        Me.Label_schiebetuer_led.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_schiebetuer_led.Name = "Label_schiebetuer_led"
        Me.Label_schiebetuer_led.Size = New System.Drawing.Size(188, 27)
        Me.Label_schiebetuer_led.TabIndex = 117
        Me.Label_schiebetuer_led.Text = "Schiebetür LED:"
        '
        'ComboBox_schiebetuer
        '
        Me.ComboBox_schiebetuer.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_schiebetuer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_schiebetuer.FormattingEnabled = True
        Me.ComboBox_schiebetuer.Location = New System.Drawing.Point(760, 46)
        Me.ComboBox_schiebetuer.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_schiebetuer.Name = "ComboBox_schiebetuer"
        Me.ComboBox_schiebetuer.Size = New System.Drawing.Size(194, 35)
        Me.ComboBox_schiebetuer.TabIndex = 116
        '
        'Label_schiebetuer
        '
        Me.Label_schiebetuer.AutoSize = True
        Me.Label_schiebetuer.Location = New System.Drawing.Point(20, 50)
        Me.Label_schiebetuer.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_schiebetuer.Name = "Label_schiebetuer"
        Me.Label_schiebetuer.Size = New System.Drawing.Size(135, 27)
        Me.Label_schiebetuer.TabIndex = 115
        Me.Label_schiebetuer.Text = "Schiebetür:"
        '
        'GroupBox_beschaltung
        '
        Me.GroupBox_beschaltung.Controls.Add(Me.ComboBox_spi3)
        Me.GroupBox_beschaltung.Controls.Add(Me.Label_spi3)
        Me.GroupBox_beschaltung.Controls.Add(Me.ComboBox_spi2)
        Me.GroupBox_beschaltung.Controls.Add(Me.Label_spi2)
        Me.GroupBox_beschaltung.Controls.Add(Me.ComboBox_spi1)
        Me.GroupBox_beschaltung.Controls.Add(Me.Label_spi1)
        Me.GroupBox_beschaltung.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_beschaltung.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_beschaltung.Name = "GroupBox_beschaltung"
        Me.GroupBox_beschaltung.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox_beschaltung.Size = New System.Drawing.Size(1850, 217)
        Me.GroupBox_beschaltung.TabIndex = 0
        Me.GroupBox_beschaltung.TabStop = False
        Me.GroupBox_beschaltung.Text = "Verdrahtung"
        '
        'ComboBox_spi3
        '
        Me.ComboBox_spi3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_spi3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_spi3.FormattingEnabled = True
        Me.ComboBox_spi3.Location = New System.Drawing.Point(760, 146)
        Me.ComboBox_spi3.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_spi3.Name = "ComboBox_spi3"
        Me.ComboBox_spi3.Size = New System.Drawing.Size(194, 35)
        Me.ComboBox_spi3.TabIndex = 120
        '
        'Label_spi3
        '
        Me.Label_spi3.AutoSize = True
        Me.Label_spi3.Location = New System.Drawing.Point(20, 154)
        Me.Label_spi3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_spi3.Name = "Label_spi3"
        Me.Label_spi3.Size = New System.Drawing.Size(115, 27)
        Me.Label_spi3.TabIndex = 119
        Me.Label_spi3.Text = "SPI Nr. 3:"
        '
        'ComboBox_spi2
        '
        Me.ComboBox_spi2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_spi2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_spi2.FormattingEnabled = True
        Me.ComboBox_spi2.Location = New System.Drawing.Point(760, 96)
        Me.ComboBox_spi2.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_spi2.Name = "ComboBox_spi2"
        Me.ComboBox_spi2.Size = New System.Drawing.Size(194, 35)
        Me.ComboBox_spi2.TabIndex = 118
        '
        'Label_spi2
        '
        Me.Label_spi2.AutoSize = True
        Me.Label_spi2.Location = New System.Drawing.Point(20, 104)
        Me.Label_spi2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_spi2.Name = "Label_spi2"
        Me.Label_spi2.Size = New System.Drawing.Size(115, 27)
        Me.Label_spi2.TabIndex = 117
        Me.Label_spi2.Text = "SPI Nr. 2:"
        '
        'ComboBox_spi1
        '
        Me.ComboBox_spi1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_spi1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_spi1.FormattingEnabled = True
        Me.ComboBox_spi1.Location = New System.Drawing.Point(760, 46)
        Me.ComboBox_spi1.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ComboBox_spi1.Name = "ComboBox_spi1"
        Me.ComboBox_spi1.Size = New System.Drawing.Size(194, 35)
        Me.ComboBox_spi1.TabIndex = 116
        '
        'Label_spi1
        '
        Me.Label_spi1.AutoSize = True
        Me.Label_spi1.Location = New System.Drawing.Point(20, 54)
        Me.Label_spi1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_spi1.Name = "Label_spi1"
        Me.Label_spi1.Size = New System.Drawing.Size(115, 27)
        Me.Label_spi1.TabIndex = 115
        Me.Label_spi1.Text = "SPI Nr. 1:"
        '
        'Tab_Systemparameter
        '
        Me.Tab_Systemparameter.Controls.Add(Me.GroupBox_Systemparameter)
        Me.Tab_Systemparameter.Location = New System.Drawing.Point(8, 41)
        Me.Tab_Systemparameter.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Tab_Systemparameter.Name = "Tab_Systemparameter"
        Me.Tab_Systemparameter.Size = New System.Drawing.Size(1856, 1209)
        Me.Tab_Systemparameter.TabIndex = 1
        Me.Tab_Systemparameter.Text = "Systemparameter"
        Me.Tab_Systemparameter.UseVisualStyleBackColor = True
        '
        'GroupBox_Systemparameter
        '
        Me.GroupBox_Systemparameter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Systemparameter.Controls.Add(Me.TextBox_Wert)
        Me.GroupBox_Systemparameter.Controls.Add(Me.ListBox_Auswahl)
        Me.GroupBox_Systemparameter.Controls.Add(Me.Label_Werteingabe)
        Me.GroupBox_Systemparameter.Controls.Add(Me.DataGrid_Parameter)
        Me.GroupBox_Systemparameter.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Systemparameter.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_Systemparameter.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_Systemparameter.Name = "GroupBox_Systemparameter"
        Me.GroupBox_Systemparameter.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox_Systemparameter.Size = New System.Drawing.Size(1844, 1192)
        Me.GroupBox_Systemparameter.TabIndex = 13
        Me.GroupBox_Systemparameter.TabStop = False
        Me.GroupBox_Systemparameter.Text = "Systemparameter"
        '
        'TextBox_Wert
        '
        Me.TextBox_Wert.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Wert.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Wert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Wert.Location = New System.Drawing.Point(1550, 304)
        Me.TextBox_Wert.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.TextBox_Wert.Name = "TextBox_Wert"
        Me.TextBox_Wert.Size = New System.Drawing.Size(280, 35)
        Me.TextBox_Wert.TabIndex = 23
        '
        'ListBox_Auswahl
        '
        Me.ListBox_Auswahl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_Auswahl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox_Auswahl.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ListBox_Auswahl.FormattingEnabled = True
        Me.ListBox_Auswahl.HorizontalScrollbar = True
        Me.ListBox_Auswahl.ItemHeight = 14
        Me.ListBox_Auswahl.Location = New System.Drawing.Point(1550, 96)
        Me.ListBox_Auswahl.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.ListBox_Auswahl.Name = "ListBox_Auswahl"
        Me.ListBox_Auswahl.Size = New System.Drawing.Size(280, 156)
        Me.ListBox_Auswahl.TabIndex = 17
        '
        'Label_Werteingabe
        '
        Me.Label_Werteingabe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Werteingabe.AutoSize = True
        Me.Label_Werteingabe.Location = New System.Drawing.Point(1544, 62)
        Me.Label_Werteingabe.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label_Werteingabe.Name = "Label_Werteingabe"
        Me.Label_Werteingabe.Size = New System.Drawing.Size(148, 26)
        Me.Label_Werteingabe.TabIndex = 16
        Me.Label_Werteingabe.Text = "Werteingabe:"
        '
        'DataGrid_Parameter
        '
        Me.DataGrid_Parameter.AllowUserToAddRows = False
        Me.DataGrid_Parameter.AllowUserToDeleteRows = False
        Me.DataGrid_Parameter.AllowUserToResizeRows = False
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Parameter.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGrid_Parameter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Parameter.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Parameter.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Parameter.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Parameter.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Parameter.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGrid_Parameter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Parameter.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PAR_Nb, Me.PAR_Beschreibung, Me.PAR_Klasse, Me.PAR_Wert, Me.PAR_Default, Me.PAR_Einheit})
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Parameter.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGrid_Parameter.Location = New System.Drawing.Point(42, 62)
        Me.DataGrid_Parameter.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.DataGrid_Parameter.MultiSelect = False
        Me.DataGrid_Parameter.Name = "DataGrid_Parameter"
        Me.DataGrid_Parameter.ReadOnly = True
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Parameter.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.DataGrid_Parameter.RowHeadersVisible = False
        Me.DataGrid_Parameter.RowHeadersWidth = 20
        Me.DataGrid_Parameter.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Parameter.RowTemplate.Height = 18
        Me.DataGrid_Parameter.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Parameter.Size = New System.Drawing.Size(1478, 1090)
        Me.DataGrid_Parameter.TabIndex = 14
        '
        'PAR_Nb
        '
        Me.PAR_Nb.DataPropertyName = "PAR_Nb"
        Me.PAR_Nb.FillWeight = 26.0!
        Me.PAR_Nb.HeaderText = "Nr."
        Me.PAR_Nb.Name = "PAR_Nb"
        Me.PAR_Nb.ReadOnly = True
        '
        'PAR_Beschreibung
        '
        Me.PAR_Beschreibung.DataPropertyName = "PAR_Beschreibung"
        Me.PAR_Beschreibung.FillWeight = 210.0!
        Me.PAR_Beschreibung.HeaderText = "Beschreibung"
        Me.PAR_Beschreibung.Name = "PAR_Beschreibung"
        Me.PAR_Beschreibung.ReadOnly = True
        '
        'PAR_Klasse
        '
        Me.PAR_Klasse.DataPropertyName = "PAR_Klasse"
        Me.PAR_Klasse.FillWeight = 80.0!
        Me.PAR_Klasse.HeaderText = "Klasse"
        Me.PAR_Klasse.Name = "PAR_Klasse"
        Me.PAR_Klasse.ReadOnly = True
        '
        'PAR_Wert
        '
        Me.PAR_Wert.DataPropertyName = "PAR_Wert"
        Me.PAR_Wert.FillWeight = 95.72173!
        Me.PAR_Wert.HeaderText = "Wert"
        Me.PAR_Wert.Name = "PAR_Wert"
        Me.PAR_Wert.ReadOnly = True
        '
        'PAR_Default
        '
        Me.PAR_Default.DataPropertyName = "PAR_Default"
        Me.PAR_Default.HeaderText = "Standard"
        Me.PAR_Default.Name = "PAR_Default"
        Me.PAR_Default.ReadOnly = True
        '
        'PAR_Einheit
        '
        Me.PAR_Einheit.DataPropertyName = "PAR_Einheit"
        Me.PAR_Einheit.FillWeight = 48.68554!
        Me.PAR_Einheit.HeaderText = "Einheit"
        Me.PAR_Einheit.Name = "PAR_Einheit"
        Me.PAR_Einheit.ReadOnly = True
        '
        'DataSet_BrauG3
        '
        Me.DataSet_BrauG3.DataSetName = "DataSet_BrauG3"
        Me.DataSet_BrauG3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_ProduktMotorenTableAdapter
        '
        Me.T_ProduktMotorenTableAdapter.ClearBeforeFill = True
        '
        'T_MixerVentileTableAdapter
        '
        Me.T_MixerVentileTableAdapter.ClearBeforeFill = True
        '
        'T_ParTableAdapter
        '
        Me.T_ParTableAdapter.ClearBeforeFill = True
        '
        'T_DatabaseTableAdapter
        '
        Me.T_DatabaseTableAdapter.ClearBeforeFill = True
        '
        'DataSet_Konfigurator
        '
        Me.DataSet_Konfigurator.DataSetName = "DataSet_Konfigurator"
        Me.DataSet_Konfigurator.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_ProdBehaelterTableAdapter
        '
        Me.T_ProdBehaelterTableAdapter.ClearBeforeFill = True
        '
        'T_ParValsTableAdapter
        '
        Me.T_ParValsTableAdapter.ClearBeforeFill = True
        '
        'T_ParTextsTableAdapter
        '
        Me.T_ParTextsTableAdapter.ClearBeforeFill = True
        '
        'T_ParClassesTableAdapter
        '
        Me.T_ParClassesTableAdapter.ClearBeforeFill = True
        '
        'DataSet_Konfigurator1
        '
        Me.DataSet_Konfigurator1.DataSetName = "DataSet_Konfigurator"
        Me.DataSet_Konfigurator1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_PictureLabelsTableAdapter
        '
        Me.T_PictureLabelsTableAdapter.ClearBeforeFill = True
        '
        'Automaten_Definition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(936, 654)
        Me.Controls.Add(Me.TabControl_AutomatenDefinition)
        Me.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Name = "Automaten_Definition"
        Me.Size = New System.Drawing.Size(1872, 1258)
        Me.TabControl_AutomatenDefinition.ResumeLayout(False)
        Me.Tab_Automatentyp.ResumeLayout(False)
        Me.Groupbox_Automatentyp_bearbeiten.ResumeLayout(False)
        Me.Groupbox_Automatentyp_bearbeiten.PerformLayout()
        CType(Me.DataGrid_MengenBohne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid_MengenInstant, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Picture.ResumeLayout(False)
        Me.Panel_Picture.PerformLayout()
        CType(Me.DataGrid_Mixer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid_Produktmotor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Becherwerk.ResumeLayout(False)
        Me.GroupBox_becherschieber_2.ResumeLayout(False)
        Me.GroupBox_becherschieber_2.PerformLayout()
        CType(Me.NumericUpDown_par106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par119, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_becherschieber_1.ResumeLayout(False)
        Me.GroupBox_becherschieber_1.PerformLayout()
        CType(Me.NumericUpDown_par15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_becherwerk.ResumeLayout(False)
        Me.GroupBox_becherwerk.PerformLayout()
        CType(Me.NumericUpDown_par9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Mahlwerk.ResumeLayout(False)
        Me.GroupBox_kolben.ResumeLayout(False)
        Me.GroupBox_kolben.PerformLayout()
        CType(Me.NumericUpDown_par123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_muehle.ResumeLayout(False)
        Me.GroupBox_muehle.PerformLayout()
        CType(Me.NumericUpDown_par39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Heizparameter.ResumeLayout(False)
        Me.GroupBox_Bohnen.ResumeLayout(False)
        Me.GroupBox_Bohnen.PerformLayout()
        CType(Me.NumericUpDown_par_heiz_komp_delta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par_heiz_komp_flow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par_temp_120s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par_temp_60s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par_temp_30s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par_komp_e, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par_boiler_e_ueberhitzt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par_heizt_auf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par_heizung_aus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par_temp_e, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Instant.ResumeLayout(False)
        Me.GroupBox_Instant.PerformLayout()
        CType(Me.NumericUpDown_par_komp_i, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par_boiler_i_ueberhitzt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_par_temp_i, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Externe_SPI.ResumeLayout(False)
        Me.GroupBox_liddispenser.ResumeLayout(False)
        Me.GroupBox_liddispenser.PerformLayout()
        CType(Me.NumericUpDown_liddispenser_timeout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_schiebetuer.ResumeLayout(False)
        Me.GroupBox_schiebetuer.PerformLayout()
        CType(Me.NumericUpDown_schiebetuer_timeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_kraft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_abbremsung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_beschleunigung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_geschwindigkeit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_position_offen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_beschaltung.ResumeLayout(False)
        Me.GroupBox_beschaltung.PerformLayout()
        Me.Tab_Systemparameter.ResumeLayout(False)
        Me.GroupBox_Systemparameter.ResumeLayout(False)
        Me.GroupBox_Systemparameter.PerformLayout()
        CType(Me.DataGrid_Parameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
