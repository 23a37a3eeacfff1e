<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Touchscreen
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl_Touchscreen = New System.Windows.Forms.TabControl()
        Me.Tab_Konfiguration = New System.Windows.Forms.TabPage()
        Me.Button_Seite_Rechts = New System.Windows.Forms.Button()
        Me.Button_Seite_Links = New System.Windows.Forms.Button()
        Me.Label_Seite = New System.Windows.Forms.Label()
        Me.Num_AnzSeiten = New System.Windows.Forms.NumericUpDown()
        Me.Label_Anzahl_Seiten = New System.Windows.Forms.Label()
        Me.TabControl_Seiten = New System.Windows.Forms.TabControl()
        Me.Tab_Einstellungen = New System.Windows.Forms.TabPage()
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
        Me.Tab_USB_Update = New System.Windows.Forms.TabPage()
        Me.GroupBox_USBUpdate = New System.Windows.Forms.GroupBox()
        Me.Picture_Help = New System.Windows.Forms.PictureBox()
        Me.Label_Software = New System.Windows.Forms.Label()
        Me.Label_Konfiguration = New System.Windows.Forms.Label()
        Me.Label_SwUSBUpdate = New System.Windows.Forms.Label()
        Me.Label_KonfUSBUpdate = New System.Windows.Forms.Label()
        Me.Panel_Auswahl = New System.Windows.Forms.Panel()
        Me.ProgressBar_USBUpdate = New System.Windows.Forms.ProgressBar()
        Me.Button_Speichern = New System.Windows.Forms.Button()
        Me.T_ParValsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter()
        Me.FolderBrowserDialog_USBSWUpdate = New System.Windows.Forms.FolderBrowserDialog()
        Me.T_ParTextsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ParTextsTableAdapter()
        Me.T_ParClassesTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ParClassesTableAdapter()
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator()
        Me.TTouchSeitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TParValsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TParBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TParTextsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TParClassesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_Touch_SeitenTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_SeitenTableAdapter()
        Me.T_ParTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter()
        Me.T_DatabaseTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter()
        Me.TabControl_Touchscreen.SuspendLayout()
        Me.Tab_Konfiguration.SuspendLayout()
        CType(Me.Num_AnzSeiten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Einstellungen.SuspendLayout()
        Me.GroupBox_Systemparameter.SuspendLayout()
        CType(Me.DataGrid_Parameter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_USB_Update.SuspendLayout()
        Me.GroupBox_USBUpdate.SuspendLayout()
        CType(Me.Picture_Help, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchSeitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParTextsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParClassesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl_Touchscreen
        '
        Me.TabControl_Touchscreen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Touchscreen.Controls.Add(Me.Tab_Konfiguration)
        Me.TabControl_Touchscreen.Controls.Add(Me.Tab_Einstellungen)
        Me.TabControl_Touchscreen.Controls.Add(Me.Tab_USB_Update)
        Me.TabControl_Touchscreen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl_Touchscreen.HotTrack = True
        Me.TabControl_Touchscreen.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_Touchscreen.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl_Touchscreen.Name = "TabControl_Touchscreen"
        Me.TabControl_Touchscreen.SelectedIndex = 0
        Me.TabControl_Touchscreen.Size = New System.Drawing.Size(936, 654)
        Me.TabControl_Touchscreen.TabIndex = 21
        Me.TabControl_Touchscreen.TabStop = False
        '
        'Tab_Konfiguration
        '
        Me.Tab_Konfiguration.Controls.Add(Me.Button_Seite_Rechts)
        Me.Tab_Konfiguration.Controls.Add(Me.Button_Seite_Links)
        Me.Tab_Konfiguration.Controls.Add(Me.Label_Seite)
        Me.Tab_Konfiguration.Controls.Add(Me.Num_AnzSeiten)
        Me.Tab_Konfiguration.Controls.Add(Me.Label_Anzahl_Seiten)
        Me.Tab_Konfiguration.Controls.Add(Me.TabControl_Seiten)
        Me.Tab_Konfiguration.Location = New System.Drawing.Point(4, 24)
        Me.Tab_Konfiguration.Name = "Tab_Konfiguration"
        Me.Tab_Konfiguration.Size = New System.Drawing.Size(928, 626)
        Me.Tab_Konfiguration.TabIndex = 2
        Me.Tab_Konfiguration.Text = "Konfiguration"
        Me.Tab_Konfiguration.UseVisualStyleBackColor = True
        '
        'Button_Seite_Rechts
        '
        Me.Button_Seite_Rechts.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Seite_Rechts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Seite_Rechts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Seite_Rechts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Seite_Rechts.ForeColor = System.Drawing.Color.White
        Me.Button_Seite_Rechts.Location = New System.Drawing.Point(314, 2)
        Me.Button_Seite_Rechts.Name = "Button_Seite_Rechts"
        Me.Button_Seite_Rechts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_Seite_Rechts.Size = New System.Drawing.Size(28, 28)
        Me.Button_Seite_Rechts.TabIndex = 95
        Me.Button_Seite_Rechts.Text = "r"
        Me.Button_Seite_Rechts.UseVisualStyleBackColor = False
        '
        'Button_Seite_Links
        '
        Me.Button_Seite_Links.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Seite_Links.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Seite_Links.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Seite_Links.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Seite_Links.ForeColor = System.Drawing.Color.White
        Me.Button_Seite_Links.Location = New System.Drawing.Point(280, 2)
        Me.Button_Seite_Links.Name = "Button_Seite_Links"
        Me.Button_Seite_Links.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_Seite_Links.Size = New System.Drawing.Size(28, 28)
        Me.Button_Seite_Links.TabIndex = 94
        Me.Button_Seite_Links.Text = "l"
        Me.Button_Seite_Links.UseVisualStyleBackColor = False
        '
        'Label_Seite
        '
        Me.Label_Seite.AutoSize = True
        Me.Label_Seite.Location = New System.Drawing.Point(225, 9)
        Me.Label_Seite.Name = "Label_Seite"
        Me.Label_Seite.Size = New System.Drawing.Size(38, 15)
        Me.Label_Seite.TabIndex = 93
        Me.Label_Seite.Text = "Seite:"
        '
        'Num_AnzSeiten
        '
        Me.Num_AnzSeiten.Location = New System.Drawing.Point(140, 7)
        Me.Num_AnzSeiten.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.Num_AnzSeiten.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_AnzSeiten.Name = "Num_AnzSeiten"
        Me.Num_AnzSeiten.Size = New System.Drawing.Size(37, 21)
        Me.Num_AnzSeiten.TabIndex = 44
        Me.Num_AnzSeiten.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_Anzahl_Seiten
        '
        Me.Label_Anzahl_Seiten.AutoSize = True
        Me.Label_Anzahl_Seiten.Location = New System.Drawing.Point(6, 9)
        Me.Label_Anzahl_Seiten.Name = "Label_Anzahl_Seiten"
        Me.Label_Anzahl_Seiten.Size = New System.Drawing.Size(84, 15)
        Me.Label_Anzahl_Seiten.TabIndex = 43
        Me.Label_Anzahl_Seiten.Text = "Anzahl Seiten:"
        '
        'TabControl_Seiten
        '
        Me.TabControl_Seiten.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Seiten.Location = New System.Drawing.Point(3, 31)
        Me.TabControl_Seiten.Name = "TabControl_Seiten"
        Me.TabControl_Seiten.SelectedIndex = 0
        Me.TabControl_Seiten.Size = New System.Drawing.Size(922, 596)
        Me.TabControl_Seiten.TabIndex = 2
        '
        'Tab_Einstellungen
        '
        Me.Tab_Einstellungen.Controls.Add(Me.GroupBox_Systemparameter)
        Me.Tab_Einstellungen.Location = New System.Drawing.Point(4, 24)
        Me.Tab_Einstellungen.Name = "Tab_Einstellungen"
        Me.Tab_Einstellungen.Size = New System.Drawing.Size(928, 626)
        Me.Tab_Einstellungen.TabIndex = 4
        Me.Tab_Einstellungen.Text = "Einstellungen"
        Me.Tab_Einstellungen.UseVisualStyleBackColor = True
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
        Me.GroupBox_Systemparameter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Systemparameter.Location = New System.Drawing.Point(0, 3)
        Me.GroupBox_Systemparameter.Name = "GroupBox_Systemparameter"
        Me.GroupBox_Systemparameter.Size = New System.Drawing.Size(922, 620)
        Me.GroupBox_Systemparameter.TabIndex = 96
        Me.GroupBox_Systemparameter.TabStop = False
        Me.GroupBox_Systemparameter.Text = "Touchscreen Systemparameter"
        '
        'TextBox_Wert
        '
        Me.TextBox_Wert.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Wert.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Wert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Wert.Location = New System.Drawing.Point(775, 158)
        Me.TextBox_Wert.Name = "TextBox_Wert"
        Me.TextBox_Wert.Size = New System.Drawing.Size(141, 21)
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
        Me.ListBox_Auswahl.Location = New System.Drawing.Point(775, 50)
        Me.ListBox_Auswahl.Name = "ListBox_Auswahl"
        Me.ListBox_Auswahl.Size = New System.Drawing.Size(141, 86)
        Me.ListBox_Auswahl.TabIndex = 17
        '
        'Label_Werteingabe
        '
        Me.Label_Werteingabe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Werteingabe.AutoSize = True
        Me.Label_Werteingabe.Location = New System.Drawing.Point(772, 32)
        Me.Label_Werteingabe.Name = "Label_Werteingabe"
        Me.Label_Werteingabe.Size = New System.Drawing.Size(80, 15)
        Me.Label_Werteingabe.TabIndex = 16
        Me.Label_Werteingabe.Text = "Werteingabe:"
        '
        'DataGrid_Parameter
        '
        Me.DataGrid_Parameter.AllowUserToAddRows = False
        Me.DataGrid_Parameter.AllowUserToDeleteRows = False
        Me.DataGrid_Parameter.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Parameter.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid_Parameter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Parameter.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Parameter.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Parameter.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Parameter.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Parameter.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGrid_Parameter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Parameter.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PAR_Nb, Me.PAR_Beschreibung, Me.PAR_Klasse, Me.PAR_Wert, Me.PAR_Default, Me.PAR_Einheit})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Parameter.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGrid_Parameter.Location = New System.Drawing.Point(13, 32)
        Me.DataGrid_Parameter.MultiSelect = False
        Me.DataGrid_Parameter.Name = "DataGrid_Parameter"
        Me.DataGrid_Parameter.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Parameter.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGrid_Parameter.RowHeadersVisible = False
        Me.DataGrid_Parameter.RowHeadersWidth = 20
        Me.DataGrid_Parameter.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Parameter.RowTemplate.Height = 18
        Me.DataGrid_Parameter.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Parameter.Size = New System.Drawing.Size(747, 572)
        Me.DataGrid_Parameter.TabIndex = 14
        '
        'PAR_Nb
        '
        Me.PAR_Nb.DataPropertyName = "PAR_Nb"
        Me.PAR_Nb.FillWeight = 24.36548!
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
        'Tab_USB_Update
        '
        Me.Tab_USB_Update.Controls.Add(Me.GroupBox_USBUpdate)
        Me.Tab_USB_Update.Location = New System.Drawing.Point(4, 24)
        Me.Tab_USB_Update.Name = "Tab_USB_Update"
        Me.Tab_USB_Update.Size = New System.Drawing.Size(928, 626)
        Me.Tab_USB_Update.TabIndex = 3
        Me.Tab_USB_Update.Text = "USB Update"
        Me.Tab_USB_Update.UseVisualStyleBackColor = True
        '
        'GroupBox_USBUpdate
        '
        Me.GroupBox_USBUpdate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Picture_Help)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Label_Software)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Label_Konfiguration)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Label_SwUSBUpdate)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Label_KonfUSBUpdate)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Panel_Auswahl)
        Me.GroupBox_USBUpdate.Controls.Add(Me.ProgressBar_USBUpdate)
        Me.GroupBox_USBUpdate.Controls.Add(Me.Button_Speichern)
        Me.GroupBox_USBUpdate.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox_USBUpdate.Name = "GroupBox_USBUpdate"
        Me.GroupBox_USBUpdate.Size = New System.Drawing.Size(922, 620)
        Me.GroupBox_USBUpdate.TabIndex = 94
        Me.GroupBox_USBUpdate.TabStop = False
        Me.GroupBox_USBUpdate.Text = "USB Update Paket erstellen"
        '
        'Picture_Help
        '
        Me.Picture_Help.BackgroundImage = Global.BrineTix.My.Resources.Resources.Fragezeichen_30px
        Me.Picture_Help.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picture_Help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picture_Help.Location = New System.Drawing.Point(492, 396)
        Me.Picture_Help.Name = "Picture_Help"
        Me.Picture_Help.Size = New System.Drawing.Size(30, 30)
        Me.Picture_Help.TabIndex = 130
        Me.Picture_Help.TabStop = False
        '
        'Label_Software
        '
        Me.Label_Software.AutoSize = True
        Me.Label_Software.Location = New System.Drawing.Point(10, 35)
        Me.Label_Software.Name = "Label_Software"
        Me.Label_Software.Size = New System.Drawing.Size(58, 15)
        Me.Label_Software.TabIndex = 129
        Me.Label_Software.Text = "Software:"
        '
        'Label_Konfiguration
        '
        Me.Label_Konfiguration.AutoSize = True
        Me.Label_Konfiguration.Location = New System.Drawing.Point(10, 60)
        Me.Label_Konfiguration.Name = "Label_Konfiguration"
        Me.Label_Konfiguration.Size = New System.Drawing.Size(83, 15)
        Me.Label_Konfiguration.TabIndex = 128
        Me.Label_Konfiguration.Text = "Konfiguration:"
        '
        'Label_SwUSBUpdate
        '
        Me.Label_SwUSBUpdate.AutoSize = True
        Me.Label_SwUSBUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SwUSBUpdate.Location = New System.Drawing.Point(162, 34)
        Me.Label_SwUSBUpdate.Name = "Label_SwUSBUpdate"
        Me.Label_SwUSBUpdate.Size = New System.Drawing.Size(63, 15)
        Me.Label_SwUSBUpdate.TabIndex = 127
        Me.Label_SwUSBUpdate.Text = "B4_xx.bin"
        '
        'Label_KonfUSBUpdate
        '
        Me.Label_KonfUSBUpdate.AutoSize = True
        Me.Label_KonfUSBUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_KonfUSBUpdate.Location = New System.Drawing.Point(162, 59)
        Me.Label_KonfUSBUpdate.Name = "Label_KonfUSBUpdate"
        Me.Label_KonfUSBUpdate.Size = New System.Drawing.Size(58, 15)
        Me.Label_KonfUSBUpdate.TabIndex = 126
        Me.Label_KonfUSBUpdate.Text = "BRxxxxx"
        '
        'Panel_Auswahl
        '
        Me.Panel_Auswahl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_Auswahl.Location = New System.Drawing.Point(13, 95)
        Me.Panel_Auswahl.Name = "Panel_Auswahl"
        Me.Panel_Auswahl.Size = New System.Drawing.Size(705, 265)
        Me.Panel_Auswahl.TabIndex = 124
        '
        'ProgressBar_USBUpdate
        '
        Me.ProgressBar_USBUpdate.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar_USBUpdate.Location = New System.Drawing.Point(526, 430)
        Me.ProgressBar_USBUpdate.Name = "ProgressBar_USBUpdate"
        Me.ProgressBar_USBUpdate.Size = New System.Drawing.Size(141, 17)
        Me.ProgressBar_USBUpdate.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_USBUpdate.TabIndex = 100
        '
        'Button_Speichern
        '
        Me.Button_Speichern.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Speichern.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Speichern.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Speichern.ForeColor = System.Drawing.Color.White
        Me.Button_Speichern.Location = New System.Drawing.Point(526, 398)
        Me.Button_Speichern.Name = "Button_Speichern"
        Me.Button_Speichern.Size = New System.Drawing.Size(141, 26)
        Me.Button_Speichern.TabIndex = 93
        Me.Button_Speichern.Text = "Speichern"
        Me.Button_Speichern.UseVisualStyleBackColor = False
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
        'DataSet_Konfigurator
        '
        Me.DataSet_Konfigurator.DataSetName = "DataSet_Konfigurator"
        Me.DataSet_Konfigurator.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TTouchSeitenBindingSource
        '
        Me.TTouchSeitenBindingSource.DataMember = "T_Touch_Seiten"
        '
        'TParValsBindingSource
        '
        Me.TParValsBindingSource.DataMember = "T_ParVals"
        '
        'TParBindingSource
        '
        Me.TParBindingSource.DataMember = "T_Par"
        '
        'TParTextsBindingSource
        '
        Me.TParTextsBindingSource.DataMember = "T_ParTexts"
        '
        'TParClassesBindingSource
        '
        Me.TParClassesBindingSource.DataMember = "T_ParClasses"
        '
        'T_Touch_SeitenTableAdapter
        '
        Me.T_Touch_SeitenTableAdapter.ClearBeforeFill = True
        '
        'T_ParTableAdapter
        '
        Me.T_ParTableAdapter.ClearBeforeFill = True
        '
        'T_DatabaseTableAdapter
        '
        Me.T_DatabaseTableAdapter.ClearBeforeFill = True
        '
        'Touchscreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(936, 654)
        Me.Controls.Add(Me.TabControl_Touchscreen)
        Me.Name = "Touchscreen"
        Me.Size = New System.Drawing.Size(936, 654)
        Me.TabControl_Touchscreen.ResumeLayout(False)
        Me.Tab_Konfiguration.ResumeLayout(False)
        Me.Tab_Konfiguration.PerformLayout()
        CType(Me.Num_AnzSeiten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Einstellungen.ResumeLayout(False)
        Me.GroupBox_Systemparameter.ResumeLayout(False)
        Me.GroupBox_Systemparameter.PerformLayout()
        CType(Me.DataGrid_Parameter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_USB_Update.ResumeLayout(False)
        Me.GroupBox_USBUpdate.ResumeLayout(False)
        Me.GroupBox_USBUpdate.PerformLayout()
        CType(Me.Picture_Help, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchSeitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParTextsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParClassesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl_Touchscreen As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Konfiguration As System.Windows.Forms.TabPage
    Friend WithEvents TabControl_Seiten As System.Windows.Forms.TabControl
    Friend WithEvents Tab_USB_Update As System.Windows.Forms.TabPage
    Friend WithEvents T_Touch_SeitenTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_Touch_SeitenTableAdapter
    Friend WithEvents TTouchSeitenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ParValsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter
    Friend WithEvents TParValsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TParBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ParTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter
    Friend WithEvents FolderBrowserDialog_USBSWUpdate As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBox_USBUpdate As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar_USBUpdate As System.Windows.Forms.ProgressBar
    Friend WithEvents Button_Speichern As System.Windows.Forms.Button
    Friend WithEvents Panel_Auswahl As System.Windows.Forms.Panel
    Friend WithEvents Num_AnzSeiten As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_Anzahl_Seiten As System.Windows.Forms.Label
    Friend WithEvents TParTextsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ParTextsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_ParTextsTableAdapter
    Friend WithEvents T_ParClassesTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_ParClassesTableAdapter
    Friend WithEvents TParClassesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Konfigurator As BrineTix.DataSet_Konfigurator
    Friend WithEvents Label_Seite As System.Windows.Forms.Label
    Friend WithEvents Button_Seite_Links As System.Windows.Forms.Button
    Friend WithEvents Button_Seite_Rechts As System.Windows.Forms.Button
    Friend WithEvents Tab_Einstellungen As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_Systemparameter As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Wert As System.Windows.Forms.TextBox
    Friend WithEvents ListBox_Auswahl As System.Windows.Forms.ListBox
    Friend WithEvents Label_Werteingabe As System.Windows.Forms.Label
    Friend WithEvents DataGrid_Parameter As System.Windows.Forms.DataGridView
    Friend WithEvents PAR_Nb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAR_Beschreibung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAR_Klasse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAR_Wert As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAR_Default As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAR_Einheit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Picture_Help As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Software As System.Windows.Forms.Label
    Friend WithEvents Label_Konfiguration As System.Windows.Forms.Label
    Friend WithEvents Label_SwUSBUpdate As System.Windows.Forms.Label
    Friend WithEvents Label_KonfUSBUpdate As System.Windows.Forms.Label
    Friend WithEvents T_DatabaseTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter

End Class
