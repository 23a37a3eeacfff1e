Partial Class Zahlungssystem
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.Tab_Einstellungen = New System.Windows.Forms.TabPage()
        Me.GroupBox_Cashless = New System.Windows.Forms.GroupBox()
        Me.ComboBox_AlwaysIdle = New System.Windows.Forms.ComboBox()
        Me.Label_AlwaysIdle = New System.Windows.Forms.Label()
        Me.GroupBox_Muenzpruefer_Parallel = New System.Windows.Forms.GroupBox()
        Me.DataGrid_Muenzwertigkeiten = New System.Windows.Forms.DataGridView()
        Me.CoinNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoinVal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TCoinsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_BrauG3 = New BrineTix.DataSet_BrauG3()
        Me.Label_Muenzwertigkeiten = New System.Windows.Forms.Label()
        Me.GroupBox_Muenzpruefer = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Multivend = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Geldwechsel = New System.Windows.Forms.ComboBox()
        Me.Label_Muenzsperre = New System.Windows.Forms.Label()
        Me.DataGrid_Muenzsperre = New System.Windows.Forms.DataGridView()
        Me.MP_Zustand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MP_1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MP_14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Label_Multivend = New System.Windows.Forms.Label()
        Me.Label_Geldwechsel = New System.Windows.Forms.Label()
        Me.ComboBox_Muenzformel = New System.Windows.Forms.ComboBox()
        Me.Label_Muenzformel = New System.Windows.Forms.Label()
        Me.TextBox_Muenzoffset = New System.Windows.Forms.TextBox()
        Me.Label_Muenzoffset = New System.Windows.Forms.Label()
        Me.TextBox_Max_Rueckgabe = New System.Windows.Forms.TextBox()
        Me.Label_Max_Rueckgabe = New System.Windows.Forms.Label()
        Me.TextBox_Max_Kredit = New System.Windows.Forms.TextBox()
        Me.Label_Max_BarKredit = New System.Windows.Forms.Label()
        Me.GroupBox_Zahlungssystem = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_timeout_mp = New System.Windows.Forms.NumericUpDown()
        Me.Label_val_timeout_mp = New System.Windows.Forms.Label()
        Me.Label_timeout_mp = New System.Windows.Forms.Label()
        Me.ComboBox_ErweiterteProdNb = New System.Windows.Forms.ComboBox()
        Me.Label_ErweiterteProdNb = New System.Windows.Forms.Label()
        Me.ComboBox_CommGateway = New System.Windows.Forms.ComboBox()
        Me.Label_CommGateway = New System.Windows.Forms.Label()
        Me.ComboBox_Nachkommastellen = New System.Windows.Forms.ComboBox()
        Me.Label_Nachkommastellen = New System.Windows.Forms.Label()
        Me.ComboBox_Waehrung = New System.Windows.Forms.ComboBox()
        Me.Label_Waehrung = New System.Windows.Forms.Label()
        Me.ComboBox_Zahlungssystem = New System.Windows.Forms.ComboBox()
        Me.Label_Zahlungssystem = New System.Windows.Forms.Label()
        Me.Tab_Preise = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox_Preise = New System.Windows.Forms.GroupBox()
        Me.TextBox_Kreditlimite_Jeton = New System.Windows.Forms.TextBox()
        Me.Label_Kreditlimite_Jeton = New System.Windows.Forms.Label()
        Me.Label_Kein_Zuschlag_Wasser = New System.Windows.Forms.Label()
        Me.TextBox_Zuschlag_Zucker = New System.Windows.Forms.TextBox()
        Me.Label_Zuschlag_Zucker = New System.Windows.Forms.Label()
        Me.TextBox_Rabatt_Becher_S = New System.Windows.Forms.TextBox()
        Me.Label_Rabatt_Becher_S = New System.Windows.Forms.Label()
        Me.TextBox_Zuschlag_Becher_L = New System.Windows.Forms.TextBox()
        Me.Label_Zuschlag_Becher_L = New System.Windows.Forms.Label()
        Me.TextBox_Rabatt = New System.Windows.Forms.TextBox()
        Me.DataGrid_Preise = New System.Windows.Forms.DataGridView()
        Me.PR_PriceNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_Bar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_CH1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_CH2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TPriceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label_Rabatt_Becherstorno = New System.Windows.Forms.Label()
        Me.GroupBox_PreisProdukt = New System.Windows.Forms.GroupBox()
        Me.GroupBox_Legende = New System.Windows.Forms.GroupBox()
        Me.Label_Preisleitung = New System.Windows.Forms.Label()
        Me.PictureBox_Seite4 = New System.Windows.Forms.PictureBox()
        Me.Label_Seite3 = New System.Windows.Forms.Label()
        Me.Label_PRL = New System.Windows.Forms.Label()
        Me.Label_Seite4 = New System.Windows.Forms.Label()
        Me.PictureBox_Seite3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Seite2 = New System.Windows.Forms.PictureBox()
        Me.Label_Seite1 = New System.Windows.Forms.Label()
        Me.Label_Seite2 = New System.Windows.Forms.Label()
        Me.PictureBox_Seite1 = New System.Windows.Forms.PictureBox()
        Me.DataGrid_PreisProdukt = New System.Windows.Forms.DataGridView()
        Me.PR_Nr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_Key = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_Produkt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_PriceNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_Bar_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_CH1_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PR_CH2_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TParValsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator()
        Me.T_ParTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter()
        Me.T_ParValsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter()
        Me.T_KeyConvTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_KeyConvTableAdapter()
        Me.T_TastaturenTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_TastaturenTableAdapter()
        Me.T_Touch_LayoutTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter()
        Me.T_PriceTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_PriceTableAdapter()
        Me.T_CoinsTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_CoinsTableAdapter()
        Me.TParBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TKeyConvBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TTastaturenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TTouchLayoutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_Touch_SeitenTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_SeitenTableAdapter()
        Me.TTouchSeitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl.SuspendLayout()
        Me.Tab_Einstellungen.SuspendLayout()
        Me.GroupBox_Cashless.SuspendLayout()
        Me.GroupBox_Muenzpruefer_Parallel.SuspendLayout()
        CType(Me.DataGrid_Muenzwertigkeiten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCoinsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Muenzpruefer.SuspendLayout()
        CType(Me.DataGrid_Muenzsperre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Zahlungssystem.SuspendLayout()
        CType(Me.NumericUpDown_timeout_mp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Preise.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox_Preise.SuspendLayout()
        CType(Me.DataGrid_Preise, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPriceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_PreisProdukt.SuspendLayout()
        Me.GroupBox_Legende.SuspendLayout()
        CType(Me.PictureBox_Seite4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Seite3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Seite2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Seite1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid_PreisProdukt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TKeyConvBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTastaturenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchLayoutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchSeitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl.Controls.Add(Me.Tab_Einstellungen)
        Me.TabControl.Controls.Add(Me.Tab_Preise)
        Me.TabControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.HotTrack = True
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(936, 654)
        Me.TabControl.TabIndex = 22
        Me.TabControl.TabStop = False
        '
        'Tab_Einstellungen
        '
        Me.Tab_Einstellungen.Controls.Add(Me.GroupBox_Cashless)
        Me.Tab_Einstellungen.Controls.Add(Me.GroupBox_Muenzpruefer_Parallel)
        Me.Tab_Einstellungen.Controls.Add(Me.GroupBox_Muenzpruefer)
        Me.Tab_Einstellungen.Controls.Add(Me.GroupBox_Zahlungssystem)
        Me.Tab_Einstellungen.Location = New System.Drawing.Point(4, 24)
        Me.Tab_Einstellungen.Name = "Tab_Einstellungen"
        Me.Tab_Einstellungen.Size = New System.Drawing.Size(928, 626)
        Me.Tab_Einstellungen.TabIndex = 1
        Me.Tab_Einstellungen.Text = "Einstellungen"
        Me.Tab_Einstellungen.UseVisualStyleBackColor = True
        '
        'GroupBox_Cashless
        '
        Me.GroupBox_Cashless.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Cashless.Controls.Add(Me.ComboBox_AlwaysIdle)
        Me.GroupBox_Cashless.Controls.Add(Me.Label_AlwaysIdle)
        Me.GroupBox_Cashless.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Cashless.Location = New System.Drawing.Point(3, 117)
        Me.GroupBox_Cashless.Name = "GroupBox_Cashless"
        Me.GroupBox_Cashless.Size = New System.Drawing.Size(922, 57)
        Me.GroupBox_Cashless.TabIndex = 9
        Me.GroupBox_Cashless.TabStop = False
        Me.GroupBox_Cashless.Text = "Cashless"
        '
        'ComboBox_AlwaysIdle
        '
        Me.ComboBox_AlwaysIdle.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_AlwaysIdle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_AlwaysIdle.FormattingEnabled = True
        Me.ComboBox_AlwaysIdle.Location = New System.Drawing.Point(178, 24)
        Me.ComboBox_AlwaysIdle.Name = "ComboBox_AlwaysIdle"
        Me.ComboBox_AlwaysIdle.Size = New System.Drawing.Size(74, 23)
        Me.ComboBox_AlwaysIdle.TabIndex = 12
        '
        'Label_AlwaysIdle
        '
        Me.Label_AlwaysIdle.AutoSize = True
        Me.Label_AlwaysIdle.Location = New System.Drawing.Point(18, 27)
        Me.Label_AlwaysIdle.Name = "Label_AlwaysIdle"
        Me.Label_AlwaysIdle.Size = New System.Drawing.Size(124, 15)
        Me.Label_AlwaysIdle.TabIndex = 20
        Me.Label_AlwaysIdle.Text = "Always idle zulassen:"
        '
        'GroupBox_Muenzpruefer_Parallel
        '
        Me.GroupBox_Muenzpruefer_Parallel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Muenzpruefer_Parallel.Controls.Add(Me.DataGrid_Muenzwertigkeiten)
        Me.GroupBox_Muenzpruefer_Parallel.Controls.Add(Me.Label_Muenzwertigkeiten)
        Me.GroupBox_Muenzpruefer_Parallel.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Muenzpruefer_Parallel.Location = New System.Drawing.Point(3, 384)
        Me.GroupBox_Muenzpruefer_Parallel.Name = "GroupBox_Muenzpruefer_Parallel"
        Me.GroupBox_Muenzpruefer_Parallel.Size = New System.Drawing.Size(922, 240)
        Me.GroupBox_Muenzpruefer_Parallel.TabIndex = 8
        Me.GroupBox_Muenzpruefer_Parallel.TabStop = False
        Me.GroupBox_Muenzpruefer_Parallel.Text = "Münzprüfer Parallel"
        '
        'DataGrid_Muenzwertigkeiten
        '
        Me.DataGrid_Muenzwertigkeiten.AllowUserToAddRows = False
        Me.DataGrid_Muenzwertigkeiten.AllowUserToDeleteRows = False
        Me.DataGrid_Muenzwertigkeiten.AllowUserToResizeRows = False
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Muenzwertigkeiten.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle58
        Me.DataGrid_Muenzwertigkeiten.AutoGenerateColumns = False
        Me.DataGrid_Muenzwertigkeiten.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Muenzwertigkeiten.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Muenzwertigkeiten.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Muenzwertigkeiten.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle59.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Muenzwertigkeiten.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle59
        Me.DataGrid_Muenzwertigkeiten.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Muenzwertigkeiten.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CoinNb, Me.CoinVal})
        Me.DataGrid_Muenzwertigkeiten.DataSource = Me.TCoinsBindingSource
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle78.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle78.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle78.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle78.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle78.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle78.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Muenzwertigkeiten.DefaultCellStyle = DataGridViewCellStyle78
        Me.DataGrid_Muenzwertigkeiten.Location = New System.Drawing.Point(21, 45)
        Me.DataGrid_Muenzwertigkeiten.MultiSelect = False
        Me.DataGrid_Muenzwertigkeiten.Name = "DataGrid_Muenzwertigkeiten"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle60.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Muenzwertigkeiten.RowHeadersDefaultCellStyle = DataGridViewCellStyle60
        Me.DataGrid_Muenzwertigkeiten.RowHeadersVisible = False
        Me.DataGrid_Muenzwertigkeiten.RowHeadersWidth = 20
        Me.DataGrid_Muenzwertigkeiten.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Muenzwertigkeiten.RowTemplate.Height = 18
        Me.DataGrid_Muenzwertigkeiten.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Muenzwertigkeiten.Size = New System.Drawing.Size(144, 165)
        Me.DataGrid_Muenzwertigkeiten.TabIndex = 33
        '
        'CoinNb
        '
        Me.CoinNb.DataPropertyName = "CoinNb"
        Me.CoinNb.HeaderText = "Nr."
        Me.CoinNb.Name = "CoinNb"
        Me.CoinNb.ReadOnly = True
        Me.CoinNb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CoinVal
        '
        Me.CoinVal.DataPropertyName = "CoinVal"
        Me.CoinVal.HeaderText = "Wert"
        Me.CoinVal.Name = "CoinVal"
        Me.CoinVal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TCoinsBindingSource
        '
        Me.TCoinsBindingSource.DataMember = "T_Coins"
        Me.TCoinsBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'DataSet_BrauG3
        '
        Me.DataSet_BrauG3.DataSetName = "DataSet_BrauG3"
        Me.DataSet_BrauG3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label_Muenzwertigkeiten
        '
        Me.Label_Muenzwertigkeiten.AutoSize = True
        Me.Label_Muenzwertigkeiten.Location = New System.Drawing.Point(18, 27)
        Me.Label_Muenzwertigkeiten.Name = "Label_Muenzwertigkeiten"
        Me.Label_Muenzwertigkeiten.Size = New System.Drawing.Size(104, 15)
        Me.Label_Muenzwertigkeiten.TabIndex = 20
        Me.Label_Muenzwertigkeiten.Text = "Münzwertigkeiten:"
        '
        'GroupBox_Muenzpruefer
        '
        Me.GroupBox_Muenzpruefer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.ComboBox_Multivend)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.ComboBox_Geldwechsel)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.Label_Muenzsperre)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.DataGrid_Muenzsperre)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.Label_Multivend)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.Label_Geldwechsel)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.ComboBox_Muenzformel)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.Label_Muenzformel)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.TextBox_Muenzoffset)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.Label_Muenzoffset)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.TextBox_Max_Rueckgabe)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.Label_Max_Rueckgabe)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.TextBox_Max_Kredit)
        Me.GroupBox_Muenzpruefer.Controls.Add(Me.Label_Max_BarKredit)
        Me.GroupBox_Muenzpruefer.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Muenzpruefer.Location = New System.Drawing.Point(3, 180)
        Me.GroupBox_Muenzpruefer.Name = "GroupBox_Muenzpruefer"
        Me.GroupBox_Muenzpruefer.Size = New System.Drawing.Size(922, 198)
        Me.GroupBox_Muenzpruefer.TabIndex = 7
        Me.GroupBox_Muenzpruefer.TabStop = False
        Me.GroupBox_Muenzpruefer.Text = "Münzprüfer / Münzwechsler"
        '
        'ComboBox_Multivend
        '
        Me.ComboBox_Multivend.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Multivend.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Multivend.FormattingEnabled = True
        Me.ComboBox_Multivend.Location = New System.Drawing.Point(570, 77)
        Me.ComboBox_Multivend.Name = "ComboBox_Multivend"
        Me.ComboBox_Multivend.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox_Multivend.TabIndex = 35
        '
        'ComboBox_Geldwechsel
        '
        Me.ComboBox_Geldwechsel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Geldwechsel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Geldwechsel.FormattingEnabled = True
        Me.ComboBox_Geldwechsel.Location = New System.Drawing.Point(570, 51)
        Me.ComboBox_Geldwechsel.Name = "ComboBox_Geldwechsel"
        Me.ComboBox_Geldwechsel.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox_Geldwechsel.TabIndex = 34
        '
        'Label_Muenzsperre
        '
        Me.Label_Muenzsperre.AutoSize = True
        Me.Label_Muenzsperre.Location = New System.Drawing.Point(18, 107)
        Me.Label_Muenzsperre.Name = "Label_Muenzsperre"
        Me.Label_Muenzsperre.Size = New System.Drawing.Size(74, 15)
        Me.Label_Muenzsperre.TabIndex = 33
        Me.Label_Muenzsperre.Text = "Münzsperre:"
        '
        'DataGrid_Muenzsperre
        '
        Me.DataGrid_Muenzsperre.AllowUserToAddRows = False
        Me.DataGrid_Muenzsperre.AllowUserToDeleteRows = False
        Me.DataGrid_Muenzsperre.AllowUserToResizeRows = False
        DataGridViewCellStyle79.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle79.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle79.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle79.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle79.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid_Muenzsperre.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle79
        Me.DataGrid_Muenzsperre.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Muenzsperre.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Muenzsperre.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle80.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle80.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle80.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle80.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle80.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle80.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Muenzsperre.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle80
        Me.DataGrid_Muenzsperre.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Muenzsperre.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MP_Zustand, Me.MP_1, Me.MP_2, Me.MP_3, Me.MP_4, Me.MP_5, Me.MP_6, Me.MP_7, Me.MP_8, Me.MP_9, Me.MP_10, Me.MP_11, Me.MP_12, Me.MP_13, Me.MP_14})
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle81.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle81.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle81.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle81.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle81.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle81.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Muenzsperre.DefaultCellStyle = DataGridViewCellStyle81
        Me.DataGrid_Muenzsperre.Location = New System.Drawing.Point(21, 125)
        Me.DataGrid_Muenzsperre.MultiSelect = False
        Me.DataGrid_Muenzsperre.Name = "DataGrid_Muenzsperre"
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle82.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle82.Font = New System.Drawing.Font("Arial", 8.5!)
        DataGridViewCellStyle82.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle82.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle82.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle82.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Muenzsperre.RowHeadersDefaultCellStyle = DataGridViewCellStyle82
        Me.DataGrid_Muenzsperre.RowHeadersVisible = False
        Me.DataGrid_Muenzsperre.RowHeadersWidth = 20
        Me.DataGrid_Muenzsperre.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Muenzsperre.RowTemplate.Height = 18
        Me.DataGrid_Muenzsperre.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Muenzsperre.Size = New System.Drawing.Size(684, 57)
        Me.DataGrid_Muenzsperre.TabIndex = 32
        '
        'MP_Zustand
        '
        Me.MP_Zustand.DataPropertyName = "MP_Zustand"
        Me.MP_Zustand.FillWeight = 300.0!
        Me.MP_Zustand.HeaderText = "Münze sperren wenn"
        Me.MP_Zustand.Name = "MP_Zustand"
        Me.MP_Zustand.ReadOnly = True
        Me.MP_Zustand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MP_1
        '
        Me.MP_1.DataPropertyName = "MP_1"
        Me.MP_1.FalseValue = "0"
        Me.MP_1.FillWeight = 69.58278!
        Me.MP_1.HeaderText = "1"
        Me.MP_1.IndeterminateValue = "0"
        Me.MP_1.Name = "MP_1"
        Me.MP_1.TrueValue = "1"
        '
        'MP_2
        '
        Me.MP_2.DataPropertyName = "MP_2"
        Me.MP_2.FalseValue = "0"
        Me.MP_2.FillWeight = 69.945!
        Me.MP_2.HeaderText = "2"
        Me.MP_2.IndeterminateValue = "0"
        Me.MP_2.Name = "MP_2"
        Me.MP_2.TrueValue = "1"
        '
        'MP_3
        '
        Me.MP_3.DataPropertyName = "MP_3"
        Me.MP_3.FalseValue = "0"
        Me.MP_3.FillWeight = 70.32658!
        Me.MP_3.HeaderText = "3"
        Me.MP_3.IndeterminateValue = "0"
        Me.MP_3.Name = "MP_3"
        Me.MP_3.TrueValue = "1"
        '
        'MP_4
        '
        Me.MP_4.DataPropertyName = "MP_4"
        Me.MP_4.FalseValue = "0"
        Me.MP_4.FillWeight = 70.72858!
        Me.MP_4.HeaderText = "4"
        Me.MP_4.IndeterminateValue = "0"
        Me.MP_4.Name = "MP_4"
        Me.MP_4.TrueValue = "1"
        '
        'MP_5
        '
        Me.MP_5.DataPropertyName = "MP_5"
        Me.MP_5.FalseValue = "0"
        Me.MP_5.FillWeight = 71.15205!
        Me.MP_5.HeaderText = "5"
        Me.MP_5.IndeterminateValue = "0"
        Me.MP_5.Name = "MP_5"
        Me.MP_5.TrueValue = "1"
        '
        'MP_6
        '
        Me.MP_6.DataPropertyName = "MP_6"
        Me.MP_6.FalseValue = "0"
        Me.MP_6.FillWeight = 71.59816!
        Me.MP_6.HeaderText = "6"
        Me.MP_6.IndeterminateValue = "0"
        Me.MP_6.Name = "MP_6"
        Me.MP_6.TrueValue = "1"
        '
        'MP_7
        '
        Me.MP_7.DataPropertyName = "MP_7"
        Me.MP_7.FalseValue = "0"
        Me.MP_7.FillWeight = 72.06812!
        Me.MP_7.HeaderText = "7"
        Me.MP_7.IndeterminateValue = "0"
        Me.MP_7.Name = "MP_7"
        Me.MP_7.TrueValue = "1"
        '
        'MP_8
        '
        Me.MP_8.DataPropertyName = "MP_8"
        Me.MP_8.FalseValue = "0"
        Me.MP_8.FillWeight = 72.56323!
        Me.MP_8.HeaderText = "8"
        Me.MP_8.IndeterminateValue = "0"
        Me.MP_8.Name = "MP_8"
        Me.MP_8.TrueValue = "1"
        '
        'MP_9
        '
        Me.MP_9.DataPropertyName = "MP_9"
        Me.MP_9.FalseValue = "0"
        Me.MP_9.FillWeight = 73.08479!
        Me.MP_9.HeaderText = "9"
        Me.MP_9.IndeterminateValue = "0"
        Me.MP_9.Name = "MP_9"
        Me.MP_9.TrueValue = "1"
        '
        'MP_10
        '
        Me.MP_10.DataPropertyName = "MP_10"
        Me.MP_10.FalseValue = "0"
        Me.MP_10.FillWeight = 73.63426!
        Me.MP_10.HeaderText = "10"
        Me.MP_10.IndeterminateValue = "0"
        Me.MP_10.Name = "MP_10"
        Me.MP_10.TrueValue = "1"
        '
        'MP_11
        '
        Me.MP_11.DataPropertyName = "MP_11"
        Me.MP_11.FalseValue = "0"
        Me.MP_11.FillWeight = 74.21313!
        Me.MP_11.HeaderText = "11"
        Me.MP_11.IndeterminateValue = "0"
        Me.MP_11.Name = "MP_11"
        Me.MP_11.TrueValue = "1"
        '
        'MP_12
        '
        Me.MP_12.DataPropertyName = "MP_12"
        Me.MP_12.FalseValue = "0"
        Me.MP_12.FillWeight = 74.82294!
        Me.MP_12.HeaderText = "12"
        Me.MP_12.IndeterminateValue = "0"
        Me.MP_12.Name = "MP_12"
        Me.MP_12.TrueValue = "1"
        '
        'MP_13
        '
        Me.MP_13.DataPropertyName = "MP_13"
        Me.MP_13.FalseValue = "0"
        Me.MP_13.FillWeight = 75.46535!
        Me.MP_13.HeaderText = "13"
        Me.MP_13.IndeterminateValue = "0"
        Me.MP_13.Name = "MP_13"
        Me.MP_13.TrueValue = "1"
        '
        'MP_14
        '
        Me.MP_14.DataPropertyName = "MP_14"
        Me.MP_14.FalseValue = "0"
        Me.MP_14.FillWeight = 76.14213!
        Me.MP_14.HeaderText = "14"
        Me.MP_14.IndeterminateValue = "0"
        Me.MP_14.Name = "MP_14"
        Me.MP_14.TrueValue = "1"
        '
        'Label_Multivend
        '
        Me.Label_Multivend.AutoSize = True
        Me.Label_Multivend.Location = New System.Drawing.Point(434, 81)
        Me.Label_Multivend.Name = "Label_Multivend"
        Me.Label_Multivend.Size = New System.Drawing.Size(61, 15)
        Me.Label_Multivend.TabIndex = 31
        Me.Label_Multivend.Text = "Multivend:"
        '
        'Label_Geldwechsel
        '
        Me.Label_Geldwechsel.AutoSize = True
        Me.Label_Geldwechsel.Location = New System.Drawing.Point(434, 55)
        Me.Label_Geldwechsel.Name = "Label_Geldwechsel"
        Me.Label_Geldwechsel.Size = New System.Drawing.Size(82, 15)
        Me.Label_Geldwechsel.TabIndex = 30
        Me.Label_Geldwechsel.Text = "Geldwechsel:"
        '
        'ComboBox_Muenzformel
        '
        Me.ComboBox_Muenzformel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Muenzformel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Muenzformel.FormattingEnabled = True
        Me.ComboBox_Muenzformel.Location = New System.Drawing.Point(570, 26)
        Me.ComboBox_Muenzformel.Name = "ComboBox_Muenzformel"
        Me.ComboBox_Muenzformel.Size = New System.Drawing.Size(200, 23)
        Me.ComboBox_Muenzformel.TabIndex = 28
        '
        'Label_Muenzformel
        '
        Me.Label_Muenzformel.AutoSize = True
        Me.Label_Muenzformel.Location = New System.Drawing.Point(434, 30)
        Me.Label_Muenzformel.Name = "Label_Muenzformel"
        Me.Label_Muenzformel.Size = New System.Drawing.Size(73, 15)
        Me.Label_Muenzformel.TabIndex = 27
        Me.Label_Muenzformel.Text = "Münzformel:"
        '
        'TextBox_Muenzoffset
        '
        Me.TextBox_Muenzoffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Muenzoffset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Muenzoffset.Location = New System.Drawing.Point(178, 79)
        Me.TextBox_Muenzoffset.Name = "TextBox_Muenzoffset"
        Me.TextBox_Muenzoffset.Size = New System.Drawing.Size(74, 21)
        Me.TextBox_Muenzoffset.TabIndex = 26
        '
        'Label_Muenzoffset
        '
        Me.Label_Muenzoffset.AutoSize = True
        Me.Label_Muenzoffset.Location = New System.Drawing.Point(18, 81)
        Me.Label_Muenzoffset.Name = "Label_Muenzoffset"
        Me.Label_Muenzoffset.Size = New System.Drawing.Size(68, 15)
        Me.Label_Muenzoffset.TabIndex = 25
        Me.Label_Muenzoffset.Text = "Münzoffset:"
        '
        'TextBox_Max_Rueckgabe
        '
        Me.TextBox_Max_Rueckgabe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Max_Rueckgabe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Max_Rueckgabe.Location = New System.Drawing.Point(178, 53)
        Me.TextBox_Max_Rueckgabe.Name = "TextBox_Max_Rueckgabe"
        Me.TextBox_Max_Rueckgabe.Size = New System.Drawing.Size(74, 21)
        Me.TextBox_Max_Rueckgabe.TabIndex = 24
        '
        'Label_Max_Rueckgabe
        '
        Me.Label_Max_Rueckgabe.AutoSize = True
        Me.Label_Max_Rueckgabe.Location = New System.Drawing.Point(18, 55)
        Me.Label_Max_Rueckgabe.Name = "Label_Max_Rueckgabe"
        Me.Label_Max_Rueckgabe.Size = New System.Drawing.Size(121, 15)
        Me.Label_Max_Rueckgabe.TabIndex = 23
        Me.Label_Max_Rueckgabe.Text = "Maximale Rückgabe:"
        '
        'TextBox_Max_Kredit
        '
        Me.TextBox_Max_Kredit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Max_Kredit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Max_Kredit.Location = New System.Drawing.Point(178, 28)
        Me.TextBox_Max_Kredit.Name = "TextBox_Max_Kredit"
        Me.TextBox_Max_Kredit.Size = New System.Drawing.Size(74, 21)
        Me.TextBox_Max_Kredit.TabIndex = 22
        '
        'Label_Max_BarKredit
        '
        Me.Label_Max_BarKredit.AutoSize = True
        Me.Label_Max_BarKredit.Location = New System.Drawing.Point(18, 30)
        Me.Label_Max_BarKredit.Name = "Label_Max_BarKredit"
        Me.Label_Max_BarKredit.Size = New System.Drawing.Size(124, 15)
        Me.Label_Max_BarKredit.TabIndex = 21
        Me.Label_Max_BarKredit.Text = "Maximaler Bar-Kredit:"
        '
        'GroupBox_Zahlungssystem
        '
        Me.GroupBox_Zahlungssystem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.NumericUpDown_timeout_mp)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.Label_val_timeout_mp)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.Label_timeout_mp)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.ComboBox_ErweiterteProdNb)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.Label_ErweiterteProdNb)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.ComboBox_CommGateway)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.Label_CommGateway)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.ComboBox_Nachkommastellen)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.Label_Nachkommastellen)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.ComboBox_Waehrung)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.Label_Waehrung)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.ComboBox_Zahlungssystem)
        Me.GroupBox_Zahlungssystem.Controls.Add(Me.Label_Zahlungssystem)
        Me.GroupBox_Zahlungssystem.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.GroupBox_Zahlungssystem.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Zahlungssystem.Name = "GroupBox_Zahlungssystem"
        Me.GroupBox_Zahlungssystem.Size = New System.Drawing.Size(922, 108)
        Me.GroupBox_Zahlungssystem.TabIndex = 6
        Me.GroupBox_Zahlungssystem.TabStop = False
        Me.GroupBox_Zahlungssystem.Text = "Zahlungssystem"
        '
        'NumericUpDown_timeout_mp
        '
        Me.NumericUpDown_timeout_mp.Location = New System.Drawing.Point(706, 76)
        Me.NumericUpDown_timeout_mp.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_timeout_mp.Name = "NumericUpDown_timeout_mp"
        Me.NumericUpDown_timeout_mp.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown_timeout_mp.TabIndex = 82
        '
        'Label_val_timeout_mp
        '
        Me.Label_val_timeout_mp.AutoSize = True
        Me.Label_val_timeout_mp.Location = New System.Drawing.Point(775, 77)
        Me.Label_val_timeout_mp.Name = "Label_val_timeout_mp"
        Me.Label_val_timeout_mp.Size = New System.Drawing.Size(41, 15)
        Me.Label_val_timeout_mp.TabIndex = 37
        Me.Label_val_timeout_mp.Text = "= 0.0s"
        '
        'Label_timeout_mp
        '
        Me.Label_timeout_mp.AutoSize = True
        Me.Label_timeout_mp.Location = New System.Drawing.Point(434, 77)
        Me.Label_timeout_mp.Name = "Label_timeout_mp"
        Me.Label_timeout_mp.Size = New System.Drawing.Size(254, 15)
        Me.Label_timeout_mp.TabIndex = 35
        Me.Label_timeout_mp.Text = "Timeout Münzprüfer, Rückfall ""Automat bereit"""
        '
        'ComboBox_ErweiterteProdNb
        '
        Me.ComboBox_ErweiterteProdNb.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_ErweiterteProdNb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_ErweiterteProdNb.FormattingEnabled = True
        Me.ComboBox_ErweiterteProdNb.Location = New System.Drawing.Point(706, 49)
        Me.ComboBox_ErweiterteProdNb.Name = "ComboBox_ErweiterteProdNb"
        Me.ComboBox_ErweiterteProdNb.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox_ErweiterteProdNb.TabIndex = 30
        '
        'Label_ErweiterteProdNb
        '
        Me.Label_ErweiterteProdNb.AutoSize = True
        Me.Label_ErweiterteProdNb.Location = New System.Drawing.Point(434, 53)
        Me.Label_ErweiterteProdNb.Name = "Label_ErweiterteProdNb"
        Me.Label_ErweiterteProdNb.Size = New System.Drawing.Size(193, 15)
        Me.Label_ErweiterteProdNb.TabIndex = 29
        Me.Label_ErweiterteProdNb.Text = "MDB Erweiterte Produktnummern:"
        '
        'ComboBox_CommGateway
        '
        Me.ComboBox_CommGateway.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_CommGateway.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_CommGateway.FormattingEnabled = True
        Me.ComboBox_CommGateway.Location = New System.Drawing.Point(706, 24)
        Me.ComboBox_CommGateway.Name = "ComboBox_CommGateway"
        Me.ComboBox_CommGateway.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox_CommGateway.TabIndex = 28
        '
        'Label_CommGateway
        '
        Me.Label_CommGateway.AutoSize = True
        Me.Label_CommGateway.Location = New System.Drawing.Point(434, 27)
        Me.Label_CommGateway.Name = "Label_CommGateway"
        Me.Label_CommGateway.Size = New System.Drawing.Size(184, 15)
        Me.Label_CommGateway.TabIndex = 27
        Me.Label_CommGateway.Text = "MDB Communications Gateway:"
        '
        'ComboBox_Nachkommastellen
        '
        Me.ComboBox_Nachkommastellen.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Nachkommastellen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Nachkommastellen.FormattingEnabled = True
        Me.ComboBox_Nachkommastellen.Location = New System.Drawing.Point(178, 74)
        Me.ComboBox_Nachkommastellen.Name = "ComboBox_Nachkommastellen"
        Me.ComboBox_Nachkommastellen.Size = New System.Drawing.Size(146, 23)
        Me.ComboBox_Nachkommastellen.TabIndex = 26
        '
        'Label_Nachkommastellen
        '
        Me.Label_Nachkommastellen.AutoSize = True
        Me.Label_Nachkommastellen.Location = New System.Drawing.Point(18, 77)
        Me.Label_Nachkommastellen.Name = "Label_Nachkommastellen"
        Me.Label_Nachkommastellen.Size = New System.Drawing.Size(118, 15)
        Me.Label_Nachkommastellen.TabIndex = 25
        Me.Label_Nachkommastellen.Text = "Nachkommastellen:"
        '
        'ComboBox_Waehrung
        '
        Me.ComboBox_Waehrung.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Waehrung.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Waehrung.FormattingEnabled = True
        Me.ComboBox_Waehrung.Location = New System.Drawing.Point(178, 49)
        Me.ComboBox_Waehrung.Name = "ComboBox_Waehrung"
        Me.ComboBox_Waehrung.Size = New System.Drawing.Size(146, 23)
        Me.ComboBox_Waehrung.TabIndex = 24
        '
        'Label_Waehrung
        '
        Me.Label_Waehrung.AutoSize = True
        Me.Label_Waehrung.Location = New System.Drawing.Point(18, 52)
        Me.Label_Waehrung.Name = "Label_Waehrung"
        Me.Label_Waehrung.Size = New System.Drawing.Size(60, 15)
        Me.Label_Waehrung.TabIndex = 23
        Me.Label_Waehrung.Text = "Währung:"
        '
        'ComboBox_Zahlungssystem
        '
        Me.ComboBox_Zahlungssystem.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox_Zahlungssystem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Zahlungssystem.FormattingEnabled = True
        Me.ComboBox_Zahlungssystem.Location = New System.Drawing.Point(178, 24)
        Me.ComboBox_Zahlungssystem.Name = "ComboBox_Zahlungssystem"
        Me.ComboBox_Zahlungssystem.Size = New System.Drawing.Size(146, 23)
        Me.ComboBox_Zahlungssystem.TabIndex = 12
        '
        'Label_Zahlungssystem
        '
        Me.Label_Zahlungssystem.AutoSize = True
        Me.Label_Zahlungssystem.Location = New System.Drawing.Point(18, 27)
        Me.Label_Zahlungssystem.Name = "Label_Zahlungssystem"
        Me.Label_Zahlungssystem.Size = New System.Drawing.Size(102, 15)
        Me.Label_Zahlungssystem.TabIndex = 20
        Me.Label_Zahlungssystem.Text = "Zahlungssystem:"
        '
        'Tab_Preise
        '
        Me.Tab_Preise.AutoScroll = True
        Me.Tab_Preise.Controls.Add(Me.TableLayoutPanel1)
        Me.Tab_Preise.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Preise.Location = New System.Drawing.Point(4, 24)
        Me.Tab_Preise.Margin = New System.Windows.Forms.Padding(0)
        Me.Tab_Preise.Name = "Tab_Preise"
        Me.Tab_Preise.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Preise.Size = New System.Drawing.Size(928, 626)
        Me.Tab_Preise.TabIndex = 0
        Me.Tab_Preise.Text = "Preise"
        Me.Tab_Preise.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.25967!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61.74033!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox_Preise, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox_PreisProdukt, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 620.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(922, 620)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'GroupBox_Preise
        '
        Me.GroupBox_Preise.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Preise.Controls.Add(Me.TextBox_Kreditlimite_Jeton)
        Me.GroupBox_Preise.Controls.Add(Me.Label_Kreditlimite_Jeton)
        Me.GroupBox_Preise.Controls.Add(Me.Label_Kein_Zuschlag_Wasser)
        Me.GroupBox_Preise.Controls.Add(Me.TextBox_Zuschlag_Zucker)
        Me.GroupBox_Preise.Controls.Add(Me.Label_Zuschlag_Zucker)
        Me.GroupBox_Preise.Controls.Add(Me.TextBox_Rabatt_Becher_S)
        Me.GroupBox_Preise.Controls.Add(Me.Label_Rabatt_Becher_S)
        Me.GroupBox_Preise.Controls.Add(Me.TextBox_Zuschlag_Becher_L)
        Me.GroupBox_Preise.Controls.Add(Me.Label_Zuschlag_Becher_L)
        Me.GroupBox_Preise.Controls.Add(Me.TextBox_Rabatt)
        Me.GroupBox_Preise.Controls.Add(Me.DataGrid_Preise)
        Me.GroupBox_Preise.Controls.Add(Me.Label_Rabatt_Becherstorno)
        Me.GroupBox_Preise.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox_Preise.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Preise.Name = "GroupBox_Preise"
        Me.GroupBox_Preise.Size = New System.Drawing.Size(346, 614)
        Me.GroupBox_Preise.TabIndex = 2
        Me.GroupBox_Preise.TabStop = False
        Me.GroupBox_Preise.Text = "Preise"
        '
        'TextBox_Kreditlimite_Jeton
        '
        Me.TextBox_Kreditlimite_Jeton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Kreditlimite_Jeton.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Kreditlimite_Jeton.Location = New System.Drawing.Point(276, 448)
        Me.TextBox_Kreditlimite_Jeton.Name = "TextBox_Kreditlimite_Jeton"
        Me.TextBox_Kreditlimite_Jeton.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_Kreditlimite_Jeton.TabIndex = 31
        '
        'Label_Kreditlimite_Jeton
        '
        Me.Label_Kreditlimite_Jeton.AutoSize = True
        Me.Label_Kreditlimite_Jeton.Location = New System.Drawing.Point(18, 451)
        Me.Label_Kreditlimite_Jeton.Name = "Label_Kreditlimite_Jeton"
        Me.Label_Kreditlimite_Jeton.Size = New System.Drawing.Size(176, 15)
        Me.Label_Kreditlimite_Jeton.TabIndex = 30
        Me.Label_Kreditlimite_Jeton.Text = "Kreditlimite Wertmarke (Jeton):"
        '
        'Label_Kein_Zuschlag_Wasser
        '
        Me.Label_Kein_Zuschlag_Wasser.AutoSize = True
        Me.Label_Kein_Zuschlag_Wasser.Location = New System.Drawing.Point(18, 401)
        Me.Label_Kein_Zuschlag_Wasser.Name = "Label_Kein_Zuschlag_Wasser"
        Me.Label_Kein_Zuschlag_Wasser.Size = New System.Drawing.Size(157, 15)
        Me.Label_Kein_Zuschlag_Wasser.TabIndex = 29
        Me.Label_Kein_Zuschlag_Wasser.Text = "(Kein Zuschlag für Wasser)"
        '
        'TextBox_Zuschlag_Zucker
        '
        Me.TextBox_Zuschlag_Zucker.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Zuschlag_Zucker.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Zuschlag_Zucker.Location = New System.Drawing.Point(276, 422)
        Me.TextBox_Zuschlag_Zucker.Name = "TextBox_Zuschlag_Zucker"
        Me.TextBox_Zuschlag_Zucker.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_Zuschlag_Zucker.TabIndex = 28
        '
        'Label_Zuschlag_Zucker
        '
        Me.Label_Zuschlag_Zucker.AutoSize = True
        Me.Label_Zuschlag_Zucker.Location = New System.Drawing.Point(18, 424)
        Me.Label_Zuschlag_Zucker.Name = "Label_Zuschlag_Zucker"
        Me.Label_Zuschlag_Zucker.Size = New System.Drawing.Size(101, 15)
        Me.Label_Zuschlag_Zucker.TabIndex = 27
        Me.Label_Zuschlag_Zucker.Text = "Zuschlag Zucker:"
        '
        'TextBox_Rabatt_Becher_S
        '
        Me.TextBox_Rabatt_Becher_S.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Rabatt_Becher_S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Rabatt_Becher_S.Location = New System.Drawing.Point(276, 358)
        Me.TextBox_Rabatt_Becher_S.Name = "TextBox_Rabatt_Becher_S"
        Me.TextBox_Rabatt_Becher_S.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_Rabatt_Becher_S.TabIndex = 26
        '
        'Label_Rabatt_Becher_S
        '
        Me.Label_Rabatt_Becher_S.AutoSize = True
        Me.Label_Rabatt_Becher_S.Location = New System.Drawing.Point(18, 360)
        Me.Label_Rabatt_Becher_S.Name = "Label_Rabatt_Becher_S"
        Me.Label_Rabatt_Becher_S.Size = New System.Drawing.Size(124, 15)
        Me.Label_Rabatt_Becher_S.TabIndex = 25
        Me.Label_Rabatt_Becher_S.Text = "Rabatt kleine Portion:"
        '
        'TextBox_Zuschlag_Becher_L
        '
        Me.TextBox_Zuschlag_Becher_L.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Zuschlag_Becher_L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Zuschlag_Becher_L.Location = New System.Drawing.Point(276, 385)
        Me.TextBox_Zuschlag_Becher_L.Name = "TextBox_Zuschlag_Becher_L"
        Me.TextBox_Zuschlag_Becher_L.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_Zuschlag_Becher_L.TabIndex = 24
        '
        'Label_Zuschlag_Becher_L
        '
        Me.Label_Zuschlag_Becher_L.AutoSize = True
        Me.Label_Zuschlag_Becher_L.Location = New System.Drawing.Point(18, 387)
        Me.Label_Zuschlag_Becher_L.Name = "Label_Zuschlag_Becher_L"
        Me.Label_Zuschlag_Becher_L.Size = New System.Drawing.Size(145, 15)
        Me.Label_Zuschlag_Becher_L.TabIndex = 23
        Me.Label_Zuschlag_Becher_L.Text = "Zuschlag grosse Portion:"
        '
        'TextBox_Rabatt
        '
        Me.TextBox_Rabatt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Rabatt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Rabatt.Location = New System.Drawing.Point(276, 331)
        Me.TextBox_Rabatt.Name = "TextBox_Rabatt"
        Me.TextBox_Rabatt.Size = New System.Drawing.Size(52, 21)
        Me.TextBox_Rabatt.TabIndex = 22
        '
        'DataGrid_Preise
        '
        Me.DataGrid_Preise.AllowUserToAddRows = False
        Me.DataGrid_Preise.AllowUserToDeleteRows = False
        Me.DataGrid_Preise.AllowUserToResizeRows = False
        DataGridViewCellStyle83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle83.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle83.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Preise.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle83
        Me.DataGrid_Preise.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Preise.AutoGenerateColumns = False
        Me.DataGrid_Preise.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Preise.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Preise.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Preise.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle84.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle84.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle84.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Preise.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle84
        Me.DataGrid_Preise.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Preise.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PR_PriceNb, Me.PR_Bar, Me.PR_CH1, Me.PR_CH2})
        Me.DataGrid_Preise.DataSource = Me.TPriceBindingSource
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle85.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle85.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle85.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle85.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle85.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle85.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Preise.DefaultCellStyle = DataGridViewCellStyle85
        Me.DataGrid_Preise.Location = New System.Drawing.Point(21, 20)
        Me.DataGrid_Preise.MultiSelect = False
        Me.DataGrid_Preise.Name = "DataGrid_Preise"
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle86.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle86.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle86.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle86.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle86.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle86.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Preise.RowHeadersDefaultCellStyle = DataGridViewCellStyle86
        Me.DataGrid_Preise.RowHeadersVisible = False
        Me.DataGrid_Preise.RowHeadersWidth = 20
        Me.DataGrid_Preise.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Preise.RowTemplate.Height = 18
        Me.DataGrid_Preise.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Preise.Size = New System.Drawing.Size(307, 294)
        Me.DataGrid_Preise.TabIndex = 5
        '
        'PR_PriceNb
        '
        Me.PR_PriceNb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PR_PriceNb.DataPropertyName = "PriceNb"
        Me.PR_PriceNb.FillWeight = 57.06117!
        Me.PR_PriceNb.HeaderText = "Nr."
        Me.PR_PriceNb.Name = "PR_PriceNb"
        Me.PR_PriceNb.ReadOnly = True
        Me.PR_PriceNb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PR_PriceNb.Width = 25
        '
        'PR_Bar
        '
        Me.PR_Bar.DataPropertyName = "Bar"
        Me.PR_Bar.FillWeight = 81.21828!
        Me.PR_Bar.HeaderText = "Bar"
        Me.PR_Bar.Name = "PR_Bar"
        Me.PR_Bar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PR_CH1
        '
        Me.PR_CH1.DataPropertyName = "Cashless1"
        Me.PR_CH1.FillWeight = 130.8603!
        Me.PR_CH1.HeaderText = "Cashless1"
        Me.PR_CH1.Name = "PR_CH1"
        Me.PR_CH1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PR_CH2
        '
        Me.PR_CH2.DataPropertyName = "Cashless2"
        Me.PR_CH2.FillWeight = 130.8603!
        Me.PR_CH2.HeaderText = "Cashless2"
        Me.PR_CH2.Name = "PR_CH2"
        Me.PR_CH2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TPriceBindingSource
        '
        Me.TPriceBindingSource.DataMember = "T_Price"
        Me.TPriceBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'Label_Rabatt_Becherstorno
        '
        Me.Label_Rabatt_Becherstorno.AutoSize = True
        Me.Label_Rabatt_Becherstorno.Location = New System.Drawing.Point(18, 333)
        Me.Label_Rabatt_Becherstorno.Name = "Label_Rabatt_Becherstorno"
        Me.Label_Rabatt_Becherstorno.Size = New System.Drawing.Size(123, 15)
        Me.Label_Rabatt_Becherstorno.TabIndex = 21
        Me.Label_Rabatt_Becherstorno.Text = "Rabatt Becherstorno:"
        '
        'GroupBox_PreisProdukt
        '
        Me.GroupBox_PreisProdukt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_PreisProdukt.Controls.Add(Me.GroupBox_Legende)
        Me.GroupBox_PreisProdukt.Controls.Add(Me.DataGrid_PreisProdukt)
        Me.GroupBox_PreisProdukt.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox_PreisProdukt.Location = New System.Drawing.Point(355, 3)
        Me.GroupBox_PreisProdukt.Name = "GroupBox_PreisProdukt"
        Me.GroupBox_PreisProdukt.Size = New System.Drawing.Size(564, 614)
        Me.GroupBox_PreisProdukt.TabIndex = 4
        Me.GroupBox_PreisProdukt.TabStop = False
        Me.GroupBox_PreisProdukt.Text = "Preis + Produkt"
        '
        'GroupBox_Legende
        '
        Me.GroupBox_Legende.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Legende.Controls.Add(Me.Label_Preisleitung)
        Me.GroupBox_Legende.Controls.Add(Me.PictureBox_Seite4)
        Me.GroupBox_Legende.Controls.Add(Me.Label_Seite3)
        Me.GroupBox_Legende.Controls.Add(Me.Label_PRL)
        Me.GroupBox_Legende.Controls.Add(Me.Label_Seite4)
        Me.GroupBox_Legende.Controls.Add(Me.PictureBox_Seite3)
        Me.GroupBox_Legende.Controls.Add(Me.PictureBox_Seite2)
        Me.GroupBox_Legende.Controls.Add(Me.Label_Seite1)
        Me.GroupBox_Legende.Controls.Add(Me.Label_Seite2)
        Me.GroupBox_Legende.Controls.Add(Me.PictureBox_Seite1)
        Me.GroupBox_Legende.Location = New System.Drawing.Point(21, 493)
        Me.GroupBox_Legende.Name = "GroupBox_Legende"
        Me.GroupBox_Legende.Size = New System.Drawing.Size(525, 114)
        Me.GroupBox_Legende.TabIndex = 62
        Me.GroupBox_Legende.TabStop = False
        Me.GroupBox_Legende.Text = "Legende"
        '
        'Label_Preisleitung
        '
        Me.Label_Preisleitung.AutoSize = True
        Me.Label_Preisleitung.Location = New System.Drawing.Point(51, 20)
        Me.Label_Preisleitung.Name = "Label_Preisleitung"
        Me.Label_Preisleitung.Size = New System.Drawing.Size(89, 15)
        Me.Label_Preisleitung.TabIndex = 69
        Me.Label_Preisleitung.Text = "=   Preisleitung"
        '
        'PictureBox_Seite4
        '
        Me.PictureBox_Seite4.BackColor = System.Drawing.Color.Plum
        Me.PictureBox_Seite4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Seite4.InitialImage = Nothing
        Me.PictureBox_Seite4.Location = New System.Drawing.Point(17, 93)
        Me.PictureBox_Seite4.Name = "PictureBox_Seite4"
        Me.PictureBox_Seite4.Size = New System.Drawing.Size(24, 14)
        Me.PictureBox_Seite4.TabIndex = 61
        Me.PictureBox_Seite4.TabStop = False
        '
        'Label_Seite3
        '
        Me.Label_Seite3.AutoSize = True
        Me.Label_Seite3.Location = New System.Drawing.Point(51, 74)
        Me.Label_Seite3.Name = "Label_Seite3"
        Me.Label_Seite3.Size = New System.Drawing.Size(58, 15)
        Me.Label_Seite3.TabIndex = 66
        Me.Label_Seite3.Text = "=   Seite3"
        '
        'Label_PRL
        '
        Me.Label_PRL.AutoSize = True
        Me.Label_PRL.Location = New System.Drawing.Point(14, 20)
        Me.Label_PRL.Name = "Label_PRL"
        Me.Label_PRL.Size = New System.Drawing.Size(31, 15)
        Me.Label_PRL.TabIndex = 67
        Me.Label_PRL.Text = "PRL"
        '
        'Label_Seite4
        '
        Me.Label_Seite4.AutoSize = True
        Me.Label_Seite4.Location = New System.Drawing.Point(51, 93)
        Me.Label_Seite4.Name = "Label_Seite4"
        Me.Label_Seite4.Size = New System.Drawing.Size(58, 15)
        Me.Label_Seite4.TabIndex = 64
        Me.Label_Seite4.Text = "=   Seite4"
        '
        'PictureBox_Seite3
        '
        Me.PictureBox_Seite3.BackColor = System.Drawing.Color.Khaki
        Me.PictureBox_Seite3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Seite3.InitialImage = Nothing
        Me.PictureBox_Seite3.Location = New System.Drawing.Point(17, 75)
        Me.PictureBox_Seite3.Name = "PictureBox_Seite3"
        Me.PictureBox_Seite3.Size = New System.Drawing.Size(24, 14)
        Me.PictureBox_Seite3.TabIndex = 62
        Me.PictureBox_Seite3.TabStop = False
        '
        'PictureBox_Seite2
        '
        Me.PictureBox_Seite2.BackColor = System.Drawing.Color.LightSalmon
        Me.PictureBox_Seite2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Seite2.InitialImage = Nothing
        Me.PictureBox_Seite2.Location = New System.Drawing.Point(17, 57)
        Me.PictureBox_Seite2.Name = "PictureBox_Seite2"
        Me.PictureBox_Seite2.Size = New System.Drawing.Size(24, 14)
        Me.PictureBox_Seite2.TabIndex = 55
        Me.PictureBox_Seite2.TabStop = False
        '
        'Label_Seite1
        '
        Me.Label_Seite1.AutoSize = True
        Me.Label_Seite1.Location = New System.Drawing.Point(51, 38)
        Me.Label_Seite1.Name = "Label_Seite1"
        Me.Label_Seite1.Size = New System.Drawing.Size(58, 15)
        Me.Label_Seite1.TabIndex = 60
        Me.Label_Seite1.Text = "=   Seite1"
        '
        'Label_Seite2
        '
        Me.Label_Seite2.AutoSize = True
        Me.Label_Seite2.Location = New System.Drawing.Point(51, 56)
        Me.Label_Seite2.Name = "Label_Seite2"
        Me.Label_Seite2.Size = New System.Drawing.Size(58, 15)
        Me.Label_Seite2.TabIndex = 58
        Me.Label_Seite2.Text = "=   Seite2"
        '
        'PictureBox_Seite1
        '
        Me.PictureBox_Seite1.BackColor = System.Drawing.Color.LightGreen
        Me.PictureBox_Seite1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Seite1.InitialImage = Nothing
        Me.PictureBox_Seite1.Location = New System.Drawing.Point(17, 39)
        Me.PictureBox_Seite1.Name = "PictureBox_Seite1"
        Me.PictureBox_Seite1.Size = New System.Drawing.Size(24, 14)
        Me.PictureBox_Seite1.TabIndex = 56
        Me.PictureBox_Seite1.TabStop = False
        '
        'DataGrid_PreisProdukt
        '
        Me.DataGrid_PreisProdukt.AllowUserToAddRows = False
        Me.DataGrid_PreisProdukt.AllowUserToDeleteRows = False
        Me.DataGrid_PreisProdukt.AllowUserToResizeRows = False
        DataGridViewCellStyle87.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle87.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_PreisProdukt.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle87
        Me.DataGrid_PreisProdukt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_PreisProdukt.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_PreisProdukt.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_PreisProdukt.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_PreisProdukt.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle88.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle88.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle88.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle88.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle88.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle88.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_PreisProdukt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle88
        Me.DataGrid_PreisProdukt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_PreisProdukt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PR_Nr, Me.PR_Key, Me.PR_Produkt, Me.PR_PriceNr, Me.PR_Bar_2, Me.PR_CH1_2, Me.PR_CH2_2})
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle89.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle89.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle89.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle89.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle89.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle89.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_PreisProdukt.DefaultCellStyle = DataGridViewCellStyle89
        Me.DataGrid_PreisProdukt.Location = New System.Drawing.Point(21, 20)
        Me.DataGrid_PreisProdukt.MultiSelect = False
        Me.DataGrid_PreisProdukt.Name = "DataGrid_PreisProdukt"
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle90.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle90.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle90.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle90.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle90.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle90.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_PreisProdukt.RowHeadersDefaultCellStyle = DataGridViewCellStyle90
        Me.DataGrid_PreisProdukt.RowHeadersVisible = False
        Me.DataGrid_PreisProdukt.RowHeadersWidth = 20
        Me.DataGrid_PreisProdukt.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_PreisProdukt.RowTemplate.Height = 18
        Me.DataGrid_PreisProdukt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_PreisProdukt.Size = New System.Drawing.Size(525, 467)
        Me.DataGrid_PreisProdukt.TabIndex = 5
        '
        'PR_Nr
        '
        Me.PR_Nr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PR_Nr.DataPropertyName = "PR_Nr"
        Me.PR_Nr.FillWeight = 50.0!
        Me.PR_Nr.HeaderText = "PRL"
        Me.PR_Nr.Name = "PR_Nr"
        Me.PR_Nr.ReadOnly = True
        Me.PR_Nr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PR_Nr.ToolTipText = "Preisleitung"
        '
        'PR_Key
        '
        Me.PR_Key.DataPropertyName = "PR_Key"
        Me.PR_Key.HeaderText = "Key"
        Me.PR_Key.Name = "PR_Key"
        Me.PR_Key.ReadOnly = True
        Me.PR_Key.Visible = False
        '
        'PR_Produkt
        '
        Me.PR_Produkt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PR_Produkt.DataPropertyName = "PR_Produkt"
        Me.PR_Produkt.FillWeight = 170.0!
        Me.PR_Produkt.HeaderText = "Produkt"
        Me.PR_Produkt.Name = "PR_Produkt"
        Me.PR_Produkt.ReadOnly = True
        Me.PR_Produkt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PR_PriceNr
        '
        Me.PR_PriceNr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PR_PriceNr.DataPropertyName = "PR_PriceNr"
        Me.PR_PriceNr.FillWeight = 85.0!
        Me.PR_PriceNr.HeaderText = "Preis Nr."
        Me.PR_PriceNr.Name = "PR_PriceNr"
        Me.PR_PriceNr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PR_Bar_2
        '
        Me.PR_Bar_2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PR_Bar_2.DataPropertyName = "PR_Bar_2"
        Me.PR_Bar_2.FillWeight = 45.0!
        Me.PR_Bar_2.HeaderText = "Bar"
        Me.PR_Bar_2.Name = "PR_Bar_2"
        Me.PR_Bar_2.ReadOnly = True
        Me.PR_Bar_2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PR_CH1_2
        '
        Me.PR_CH1_2.DataPropertyName = "PR_CH1_2"
        Me.PR_CH1_2.FillWeight = 101.5032!
        Me.PR_CH1_2.HeaderText = "Cashless1"
        Me.PR_CH1_2.Name = "PR_CH1_2"
        Me.PR_CH1_2.ReadOnly = True
        Me.PR_CH1_2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PR_CH2_2
        '
        Me.PR_CH2_2.DataPropertyName = "PR_CH2_2"
        Me.PR_CH2_2.FillWeight = 101.5032!
        Me.PR_CH2_2.HeaderText = "Cashless2"
        Me.PR_CH2_2.Name = "PR_CH2_2"
        Me.PR_CH2_2.ReadOnly = True
        Me.PR_CH2_2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataSet_Konfigurator
        '
        Me.DataSet_Konfigurator.DataSetName = "DataSet_Konfigurator"
        Me.DataSet_Konfigurator.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_ParTableAdapter
        '
        Me.T_ParTableAdapter.ClearBeforeFill = True
        '
        'T_ParValsTableAdapter
        '
        Me.T_ParValsTableAdapter.ClearBeforeFill = True
        '
        'T_KeyConvTableAdapter
        '
        Me.T_KeyConvTableAdapter.ClearBeforeFill = True
        '
        'T_TastaturenTableAdapter
        '
        Me.T_TastaturenTableAdapter.ClearBeforeFill = True
        '
        'T_Touch_LayoutTableAdapter
        '
        Me.T_Touch_LayoutTableAdapter.ClearBeforeFill = True
        '
        'T_PriceTableAdapter
        '
        Me.T_PriceTableAdapter.ClearBeforeFill = True
        '
        'T_CoinsTableAdapter
        '
        Me.T_CoinsTableAdapter.ClearBeforeFill = True
        '
        'TParBindingSource
        '
        Me.TParBindingSource.DataMember = "T_Par"
        Me.TParBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'TKeyConvBindingSource
        '
        Me.TKeyConvBindingSource.DataMember = "T_KeyConv"
        Me.TKeyConvBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'TTastaturenBindingSource
        '
        Me.TTastaturenBindingSource.DataMember = "T_Tastaturen"
        Me.TTastaturenBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'TTouchLayoutBindingSource
        '
        Me.TTouchLayoutBindingSource.DataMember = "T_Touch_Layout"
        Me.TTouchLayoutBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'T_Touch_SeitenTableAdapter
        '
        Me.T_Touch_SeitenTableAdapter.ClearBeforeFill = True
        '
        'TTouchSeitenBindingSource
        '
        Me.TTouchSeitenBindingSource.DataMember = "T_Touch_Seiten"
        Me.TTouchSeitenBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'Zahlungssystem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(936, 654)
        Me.Controls.Add(Me.TabControl)
        Me.Name = "Zahlungssystem"
        Me.Size = New System.Drawing.Size(936, 654)
        Me.TabControl.ResumeLayout(False)
        Me.Tab_Einstellungen.ResumeLayout(False)
        Me.GroupBox_Cashless.ResumeLayout(False)
        Me.GroupBox_Cashless.PerformLayout()
        Me.GroupBox_Muenzpruefer_Parallel.ResumeLayout(False)
        Me.GroupBox_Muenzpruefer_Parallel.PerformLayout()
        CType(Me.DataGrid_Muenzwertigkeiten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCoinsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Muenzpruefer.ResumeLayout(False)
        Me.GroupBox_Muenzpruefer.PerformLayout()
        CType(Me.DataGrid_Muenzsperre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Zahlungssystem.ResumeLayout(False)
        Me.GroupBox_Zahlungssystem.PerformLayout()
        CType(Me.NumericUpDown_timeout_mp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Preise.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox_Preise.ResumeLayout(False)
        Me.GroupBox_Preise.PerformLayout()
        CType(Me.DataGrid_Preise, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPriceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_PreisProdukt.ResumeLayout(False)
        Me.GroupBox_Legende.ResumeLayout(False)
        Me.GroupBox_Legende.PerformLayout()
        CType(Me.PictureBox_Seite4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Seite3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Seite2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Seite1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid_PreisProdukt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TKeyConvBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTastaturenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchLayoutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchSeitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
