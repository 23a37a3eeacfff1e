<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Produkte_Archiv
    Inherits System.Windows.Forms.UserControl

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab_Produkte = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox_Produkte = New System.Windows.Forms.GroupBox()
        Me.Button_ProdRunter = New System.Windows.Forms.Button()
        Me.Button_ProdRauf = New System.Windows.Forms.Button()
        Me.Button_ProduktKopieren = New System.Windows.Forms.Button()
        Me.Button_ProduktLoeschen = New System.Windows.Forms.Button()
        Me.DataGrid_PA_Produkte = New System.Windows.Forms.DataGridView()
        Me.PAPR_Key = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAPR_Produkt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAPR_ProdNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAPR_Typ = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PAPR_Klasse = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PAPR_OptionProdNb = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.GroupBox_Dosierungen = New System.Windows.Forms.GroupBox()
        Me.Picture_Help = New System.Windows.Forms.PictureBox()
        Me.Button_DosRunter = New System.Windows.Forms.Button()
        Me.Button_DosRauf = New System.Windows.Forms.Button()
        Me.PictureBox_Print2 = New System.Windows.Forms.PictureBox()
        Me.Label_ProduktName1 = New System.Windows.Forms.Label()
        Me.Label_Produkt1 = New System.Windows.Forms.Label()
        Me.Button_DosierungKopieren = New System.Windows.Forms.Button()
        Me.Button_DosierungLoeschen = New System.Windows.Forms.Button()
        Me.Button_Dosieren = New System.Windows.Forms.Button()
        Me.DataGrid_PA_Dosierungen = New System.Windows.Forms.DataGridView()
        Me.PADO_Nr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PADO_DosNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PADO_Beschreibung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PADO_DosTyp = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PADO_Becher = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PADO_Zucker = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PADO_Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PADO_Zeit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PADO_Version = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PADO_Locked = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PADO_LockPic = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Tab_Texte = New System.Windows.Forms.TabPage()
        Me.GroupBox_Texte = New System.Windows.Forms.GroupBox()
        Me.DataGrid_PA_Texte = New System.Windows.Forms.DataGridView()
        Me.PATX_Key = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PATX_ProdNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PATX_Text_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PATX_Text_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PATX_Text_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PATX_Text_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PATX_Text_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PATX_Text_6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator()
        Me.TFunctionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_FunctionsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_FunctionsTableAdapter()
        Me.TProdBehBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_ProdBehaelterTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter()
        Me.TFuncParsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_FuncParsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_FuncParsTableAdapter()
        Me.TParValsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_ParValsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter()
        Me.TFuncParTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_FuncParTypeTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_FuncParTypeTableAdapter()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.ToolTip_Help = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.Tab_Produkte.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox_Produkte.SuspendLayout()
        CType(Me.DataGrid_PA_Produkte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Dosierungen.SuspendLayout()
        CType(Me.Picture_Help, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Print2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid_PA_Dosierungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Texte.SuspendLayout()
        Me.GroupBox_Texte.SuspendLayout()
        CType(Me.DataGrid_PA_Texte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TFunctionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TProdBehBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TFuncParsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TFuncParTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.Tab_Produkte)
        Me.TabControl1.Controls.Add(Me.Tab_Texte)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(936, 654)
        Me.TabControl1.TabIndex = 21
        Me.TabControl1.TabStop = False
        '
        'Tab_Produkte
        '
        Me.Tab_Produkte.AutoScroll = True
        Me.Tab_Produkte.Controls.Add(Me.TableLayoutPanel1)
        Me.Tab_Produkte.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Produkte.Location = New System.Drawing.Point(4, 24)
        Me.Tab_Produkte.Margin = New System.Windows.Forms.Padding(0)
        Me.Tab_Produkte.Name = "Tab_Produkte"
        Me.Tab_Produkte.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Produkte.Size = New System.Drawing.Size(928, 626)
        Me.Tab_Produkte.TabIndex = 0
        Me.Tab_Produkte.Text = "Produkte"
        Me.Tab_Produkte.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox_Produkte, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox_Dosierungen, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(922, 620)
        Me.TableLayoutPanel1.TabIndex = 42
        '
        'GroupBox_Produkte
        '
        Me.GroupBox_Produkte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Produkte.Controls.Add(Me.Button_ProdRunter)
        Me.GroupBox_Produkte.Controls.Add(Me.Button_ProdRauf)
        Me.GroupBox_Produkte.Controls.Add(Me.Button_ProduktKopieren)
        Me.GroupBox_Produkte.Controls.Add(Me.Button_ProduktLoeschen)
        Me.GroupBox_Produkte.Controls.Add(Me.DataGrid_PA_Produkte)
        Me.GroupBox_Produkte.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox_Produkte.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Produkte.Name = "GroupBox_Produkte"
        Me.GroupBox_Produkte.Size = New System.Drawing.Size(916, 366)
        Me.GroupBox_Produkte.TabIndex = 22
        Me.GroupBox_Produkte.TabStop = False
        Me.GroupBox_Produkte.Text = "30"
        '
        'Button_ProdRunter
        '
        Me.Button_ProdRunter.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button_ProdRunter.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_ProdRunter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ProdRunter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ProdRunter.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_ProdRunter.ForeColor = System.Drawing.Color.White
        Me.Button_ProdRunter.Location = New System.Drawing.Point(882, 186)
        Me.Button_ProdRunter.Name = "Button_ProdRunter"
        Me.Button_ProdRunter.Size = New System.Drawing.Size(28, 28)
        Me.Button_ProdRunter.TabIndex = 43
        Me.Button_ProdRunter.Text = "d"
        Me.Button_ProdRunter.UseVisualStyleBackColor = False
        '
        'Button_ProdRauf
        '
        Me.Button_ProdRauf.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button_ProdRauf.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_ProdRauf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ProdRauf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ProdRauf.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_ProdRauf.ForeColor = System.Drawing.Color.White
        Me.Button_ProdRauf.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_ProdRauf.Location = New System.Drawing.Point(882, 152)
        Me.Button_ProdRauf.Name = "Button_ProdRauf"
        Me.Button_ProdRauf.Size = New System.Drawing.Size(28, 28)
        Me.Button_ProdRauf.TabIndex = 42
        Me.Button_ProdRauf.Text = "u"
        Me.Button_ProdRauf.UseVisualStyleBackColor = False
        '
        'Button_ProduktKopieren
        '
        Me.Button_ProduktKopieren.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_ProduktKopieren.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_ProduktKopieren.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ProduktKopieren.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_ProduktKopieren.ForeColor = System.Drawing.Color.White
        Me.Button_ProduktKopieren.Location = New System.Drawing.Point(18, 330)
        Me.Button_ProduktKopieren.Name = "Button_ProduktKopieren"
        Me.Button_ProduktKopieren.Size = New System.Drawing.Size(141, 26)
        Me.Button_ProduktKopieren.TabIndex = 41
        Me.Button_ProduktKopieren.Text = "Kopieren"
        Me.Button_ProduktKopieren.UseVisualStyleBackColor = False
        '
        'Button_ProduktLoeschen
        '
        Me.Button_ProduktLoeschen.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_ProduktLoeschen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_ProduktLoeschen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ProduktLoeschen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_ProduktLoeschen.ForeColor = System.Drawing.Color.White
        Me.Button_ProduktLoeschen.Location = New System.Drawing.Point(378, 330)
        Me.Button_ProduktLoeschen.Name = "Button_ProduktLoeschen"
        Me.Button_ProduktLoeschen.Size = New System.Drawing.Size(141, 26)
        Me.Button_ProduktLoeschen.TabIndex = 40
        Me.Button_ProduktLoeschen.Text = "Löschen"
        Me.Button_ProduktLoeschen.UseVisualStyleBackColor = False
        '
        'DataGrid_PA_Produkte
        '
        Me.DataGrid_PA_Produkte.AllowUserToAddRows = False
        Me.DataGrid_PA_Produkte.AllowUserToResizeRows = False
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_PA_Produkte.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle34
        Me.DataGrid_PA_Produkte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_PA_Produkte.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_PA_Produkte.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_PA_Produkte.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_PA_Produkte.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_PA_Produkte.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_PA_Produkte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.DataGrid_PA_Produkte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_PA_Produkte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PAPR_Key, Me.PAPR_Produkt, Me.PAPR_ProdNb, Me.PAPR_Typ, Me.PAPR_Klasse, Me.PAPR_OptionProdNb})
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_PA_Produkte.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGrid_PA_Produkte.Location = New System.Drawing.Point(18, 30)
        Me.DataGrid_PA_Produkte.MultiSelect = False
        Me.DataGrid_PA_Produkte.Name = "DataGrid_PA_Produkte"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_PA_Produkte.RowHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.DataGrid_PA_Produkte.RowHeadersVisible = False
        Me.DataGrid_PA_Produkte.RowHeadersWidth = 20
        Me.DataGrid_PA_Produkte.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_PA_Produkte.RowTemplate.Height = 18
        Me.DataGrid_PA_Produkte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_PA_Produkte.Size = New System.Drawing.Size(858, 294)
        Me.DataGrid_PA_Produkte.TabIndex = 5
        '
        'PAPR_Key
        '
        Me.PAPR_Key.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PAPR_Key.DataPropertyName = "PAPR_Key"
        Me.PAPR_Key.FillWeight = 40.0!
        Me.PAPR_Key.HeaderText = "Nr."
        Me.PAPR_Key.Name = "PAPR_Key"
        Me.PAPR_Key.ReadOnly = True
        Me.PAPR_Key.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PAPR_Key.Width = 34
        '
        'PAPR_Produkt
        '
        Me.PAPR_Produkt.DataPropertyName = "PAPR_Produkt"
        Me.PAPR_Produkt.HeaderText = "Produkt"
        Me.PAPR_Produkt.Name = "PAPR_Produkt"
        Me.PAPR_Produkt.ReadOnly = True
        Me.PAPR_Produkt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PAPR_ProdNb
        '
        Me.PAPR_ProdNb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PAPR_ProdNb.DataPropertyName = "PAPR_ProdNb"
        Me.PAPR_ProdNb.FillWeight = 35.0!
        Me.PAPR_ProdNb.HeaderText = "ProdNb"
        Me.PAPR_ProdNb.Name = "PAPR_ProdNb"
        Me.PAPR_ProdNb.ReadOnly = True
        Me.PAPR_ProdNb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PAPR_ProdNb.Visible = False
        Me.PAPR_ProdNb.Width = 25
        '
        'PAPR_Typ
        '
        Me.PAPR_Typ.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PAPR_Typ.DataPropertyName = "PAPR_Typ"
        Me.PAPR_Typ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PAPR_Typ.HeaderText = "Typ"
        Me.PAPR_Typ.Name = "PAPR_Typ"
        Me.PAPR_Typ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'PAPR_Klasse
        '
        Me.PAPR_Klasse.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PAPR_Klasse.DataPropertyName = "PAPR_Klasse"
        Me.PAPR_Klasse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PAPR_Klasse.HeaderText = "Klasse"
        Me.PAPR_Klasse.Name = "PAPR_Klasse"
        Me.PAPR_Klasse.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'PAPR_OptionProdNb
        '
        Me.PAPR_OptionProdNb.DataPropertyName = "PAPR_OptionProdNb"
        Me.PAPR_OptionProdNb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PAPR_OptionProdNb.HeaderText = "Option"
        Me.PAPR_OptionProdNb.MaxDropDownItems = 30
        Me.PAPR_OptionProdNb.Name = "PAPR_OptionProdNb"
        '
        'GroupBox_Dosierungen
        '
        Me.GroupBox_Dosierungen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Dosierungen.Controls.Add(Me.Picture_Help)
        Me.GroupBox_Dosierungen.Controls.Add(Me.Button_DosRunter)
        Me.GroupBox_Dosierungen.Controls.Add(Me.Button_DosRauf)
        Me.GroupBox_Dosierungen.Controls.Add(Me.PictureBox_Print2)
        Me.GroupBox_Dosierungen.Controls.Add(Me.Label_ProduktName1)
        Me.GroupBox_Dosierungen.Controls.Add(Me.Label_Produkt1)
        Me.GroupBox_Dosierungen.Controls.Add(Me.Button_DosierungKopieren)
        Me.GroupBox_Dosierungen.Controls.Add(Me.Button_DosierungLoeschen)
        Me.GroupBox_Dosierungen.Controls.Add(Me.Button_Dosieren)
        Me.GroupBox_Dosierungen.Controls.Add(Me.DataGrid_PA_Dosierungen)
        Me.GroupBox_Dosierungen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox_Dosierungen.Location = New System.Drawing.Point(3, 375)
        Me.GroupBox_Dosierungen.Name = "GroupBox_Dosierungen"
        Me.GroupBox_Dosierungen.Size = New System.Drawing.Size(916, 242)
        Me.GroupBox_Dosierungen.TabIndex = 41
        Me.GroupBox_Dosierungen.TabStop = False
        Me.GroupBox_Dosierungen.Text = "Dosierungen"
        '
        'Picture_Help
        '
        Me.Picture_Help.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Picture_Help.BackgroundImage = My.Resources.Resources.Fragezeichen_30px
        Me.Picture_Help.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picture_Help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picture_Help.Location = New System.Drawing.Point(846, 9)
        Me.Picture_Help.Name = "Picture_Help"
        Me.Picture_Help.Size = New System.Drawing.Size(30, 30)
        Me.Picture_Help.TabIndex = 82
        Me.Picture_Help.TabStop = False
        '
        'Button_DosRunter
        '
        Me.Button_DosRunter.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button_DosRunter.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_DosRunter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DosRunter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DosRunter.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_DosRunter.ForeColor = System.Drawing.Color.White
        Me.Button_DosRunter.Location = New System.Drawing.Point(882, 124)
        Me.Button_DosRunter.Name = "Button_DosRunter"
        Me.Button_DosRunter.Size = New System.Drawing.Size(28, 28)
        Me.Button_DosRunter.TabIndex = 81
        Me.Button_DosRunter.Text = "d"
        Me.Button_DosRunter.UseVisualStyleBackColor = False
        '
        'Button_DosRauf
        '
        Me.Button_DosRauf.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button_DosRauf.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_DosRauf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DosRauf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DosRauf.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_DosRauf.ForeColor = System.Drawing.Color.White
        Me.Button_DosRauf.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_DosRauf.Location = New System.Drawing.Point(882, 90)
        Me.Button_DosRauf.Name = "Button_DosRauf"
        Me.Button_DosRauf.Size = New System.Drawing.Size(28, 28)
        Me.Button_DosRauf.TabIndex = 80
        Me.Button_DosRauf.Text = "u"
        Me.Button_DosRauf.UseVisualStyleBackColor = False
        '
        'PictureBox_Print2
        '
        Me.PictureBox_Print2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Print2.BackgroundImage = My.Resources.Resources.Print_40px
        Me.PictureBox_Print2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Print2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Print2.Location = New System.Drawing.Point(810, 9)
        Me.PictureBox_Print2.Name = "PictureBox_Print2"
        Me.PictureBox_Print2.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox_Print2.TabIndex = 79
        Me.PictureBox_Print2.TabStop = False
        '
        'Label_ProduktName1
        '
        Me.Label_ProduktName1.AutoSize = True
        Me.Label_ProduktName1.Font = New System.Drawing.Font("Arial", 8.5!, System.Drawing.FontStyle.Bold)
        Me.Label_ProduktName1.Location = New System.Drawing.Point(100, 24)
        Me.Label_ProduktName1.Name = "Label_ProduktName1"
        Me.Label_ProduktName1.Size = New System.Drawing.Size(40, 15)
        Me.Label_ProduktName1.TabIndex = 44
        Me.Label_ProduktName1.Text = "Name"
        '
        'Label_Produkt1
        '
        Me.Label_Produkt1.AutoSize = True
        Me.Label_Produkt1.Location = New System.Drawing.Point(15, 24)
        Me.Label_Produkt1.Name = "Label_Produkt1"
        Me.Label_Produkt1.Size = New System.Drawing.Size(52, 15)
        Me.Label_Produkt1.TabIndex = 43
        Me.Label_Produkt1.Text = "Produkt:"
        '
        'Button_DosierungKopieren
        '
        Me.Button_DosierungKopieren.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_DosierungKopieren.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_DosierungKopieren.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DosierungKopieren.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_DosierungKopieren.ForeColor = System.Drawing.Color.White
        Me.Button_DosierungKopieren.Location = New System.Drawing.Point(18, 204)
        Me.Button_DosierungKopieren.Name = "Button_DosierungKopieren"
        Me.Button_DosierungKopieren.Size = New System.Drawing.Size(141, 26)
        Me.Button_DosierungKopieren.TabIndex = 42
        Me.Button_DosierungKopieren.Text = "Kopieren"
        Me.Button_DosierungKopieren.UseVisualStyleBackColor = False
        '
        'Button_DosierungLoeschen
        '
        Me.Button_DosierungLoeschen.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_DosierungLoeschen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_DosierungLoeschen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DosierungLoeschen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_DosierungLoeschen.ForeColor = System.Drawing.Color.White
        Me.Button_DosierungLoeschen.Location = New System.Drawing.Point(378, 204)
        Me.Button_DosierungLoeschen.Name = "Button_DosierungLoeschen"
        Me.Button_DosierungLoeschen.Size = New System.Drawing.Size(141, 26)
        Me.Button_DosierungLoeschen.TabIndex = 40
        Me.Button_DosierungLoeschen.Text = "Löschen"
        Me.Button_DosierungLoeschen.UseVisualStyleBackColor = False
        '
        'Button_Dosieren
        '
        Me.Button_Dosieren.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Dosieren.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Dosieren.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Dosieren.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Dosieren.ForeColor = System.Drawing.Color.White
        Me.Button_Dosieren.Location = New System.Drawing.Point(735, 204)
        Me.Button_Dosieren.Name = "Button_Dosieren"
        Me.Button_Dosieren.Size = New System.Drawing.Size(141, 26)
        Me.Button_Dosieren.TabIndex = 19
        Me.Button_Dosieren.Text = "Dosieren"
        Me.Button_Dosieren.UseVisualStyleBackColor = False
        '
        'DataGrid_PA_Dosierungen
        '
        Me.DataGrid_PA_Dosierungen.AllowUserToAddRows = False
        Me.DataGrid_PA_Dosierungen.AllowUserToResizeRows = False
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_PA_Dosierungen.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGrid_PA_Dosierungen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_PA_Dosierungen.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_PA_Dosierungen.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_PA_Dosierungen.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_PA_Dosierungen.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_PA_Dosierungen.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_PA_Dosierungen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGrid_PA_Dosierungen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_PA_Dosierungen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PADO_Nr, Me.PADO_DosNb, Me.PADO_Beschreibung, Me.PADO_DosTyp, Me.PADO_Becher, Me.PADO_Zucker, Me.PADO_Datum, Me.PADO_Zeit, Me.PADO_Version, Me.PADO_Locked, Me.PADO_LockPic})
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_PA_Dosierungen.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGrid_PA_Dosierungen.Location = New System.Drawing.Point(18, 42)
        Me.DataGrid_PA_Dosierungen.MultiSelect = False
        Me.DataGrid_PA_Dosierungen.Name = "DataGrid_PA_Dosierungen"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_PA_Dosierungen.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGrid_PA_Dosierungen.RowHeadersVisible = False
        Me.DataGrid_PA_Dosierungen.RowHeadersWidth = 20
        Me.DataGrid_PA_Dosierungen.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_PA_Dosierungen.RowTemplate.Height = 18
        Me.DataGrid_PA_Dosierungen.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_PA_Dosierungen.Size = New System.Drawing.Size(858, 157)
        Me.DataGrid_PA_Dosierungen.TabIndex = 5
        '
        'PADO_Nr
        '
        Me.PADO_Nr.DataPropertyName = "PADO_Nr"
        Me.PADO_Nr.FillWeight = 25.0!
        Me.PADO_Nr.HeaderText = "Nr."
        Me.PADO_Nr.Name = "PADO_Nr"
        Me.PADO_Nr.ReadOnly = True
        Me.PADO_Nr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PADO_DosNb
        '
        Me.PADO_DosNb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PADO_DosNb.DataPropertyName = "PADO_DosNb"
        Me.PADO_DosNb.FillWeight = 30.0!
        Me.PADO_DosNb.HeaderText = "DosNb"
        Me.PADO_DosNb.Name = "PADO_DosNb"
        Me.PADO_DosNb.ReadOnly = True
        Me.PADO_DosNb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PADO_DosNb.Visible = False
        Me.PADO_DosNb.Width = 25
        '
        'PADO_Beschreibung
        '
        Me.PADO_Beschreibung.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PADO_Beschreibung.DataPropertyName = "PADO_Beschreibung"
        Me.PADO_Beschreibung.FillWeight = 130.0!
        Me.PADO_Beschreibung.HeaderText = "Beschreibung"
        Me.PADO_Beschreibung.Name = "PADO_Beschreibung"
        Me.PADO_Beschreibung.ReadOnly = True
        Me.PADO_Beschreibung.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PADO_DosTyp
        '
        Me.PADO_DosTyp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PADO_DosTyp.DataPropertyName = "PADO_DosTyp"
        Me.PADO_DosTyp.FillWeight = 110.0!
        Me.PADO_DosTyp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PADO_DosTyp.HeaderText = "Boiler und Flow"
        Me.PADO_DosTyp.Name = "PADO_DosTyp"
        Me.PADO_DosTyp.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'PADO_Becher
        '
        Me.PADO_Becher.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PADO_Becher.DataPropertyName = "PADO_Becher"
        Me.PADO_Becher.FillWeight = 30.0!
        Me.PADO_Becher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PADO_Becher.HeaderText = "Becher"
        Me.PADO_Becher.Name = "PADO_Becher"
        '
        'PADO_Zucker
        '
        Me.PADO_Zucker.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PADO_Zucker.DataPropertyName = "PADO_Zucker"
        Me.PADO_Zucker.FillWeight = 70.0!
        Me.PADO_Zucker.HeaderText = "Zuckerausgabe"
        Me.PADO_Zucker.Name = "PADO_Zucker"
        Me.PADO_Zucker.ReadOnly = True
        Me.PADO_Zucker.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PADO_Zucker.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PADO_Datum
        '
        Me.PADO_Datum.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PADO_Datum.DataPropertyName = "PADO_Datum"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.PADO_Datum.DefaultCellStyle = DataGridViewCellStyle27
        Me.PADO_Datum.FillWeight = 30.0!
        Me.PADO_Datum.HeaderText = "Datum"
        Me.PADO_Datum.Name = "PADO_Datum"
        Me.PADO_Datum.ReadOnly = True
        Me.PADO_Datum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PADO_Zeit
        '
        Me.PADO_Zeit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PADO_Zeit.DataPropertyName = "PADO_Zeit"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.PADO_Zeit.DefaultCellStyle = DataGridViewCellStyle28
        Me.PADO_Zeit.FillWeight = 30.0!
        Me.PADO_Zeit.HeaderText = "Zeit"
        Me.PADO_Zeit.Name = "PADO_Zeit"
        Me.PADO_Zeit.ReadOnly = True
        Me.PADO_Zeit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PADO_Version
        '
        Me.PADO_Version.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PADO_Version.DataPropertyName = "PADO_Version"
        Me.PADO_Version.FillWeight = 30.0!
        Me.PADO_Version.HeaderText = "Version"
        Me.PADO_Version.Name = "PADO_Version"
        Me.PADO_Version.ReadOnly = True
        Me.PADO_Version.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PADO_Locked
        '
        Me.PADO_Locked.DataPropertyName = "PADO_Locked"
        Me.PADO_Locked.HeaderText = "Locked"
        Me.PADO_Locked.Name = "PADO_Locked"
        Me.PADO_Locked.Visible = False
        '
        'PADO_LockPic
        '
        Me.PADO_LockPic.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PADO_LockPic.DataPropertyName = "PADO_LockPic"
        Me.PADO_LockPic.HeaderText = "Lock"
        Me.PADO_LockPic.Name = "PADO_LockPic"
        Me.PADO_LockPic.Width = 20
        '
        'Tab_Texte
        '
        Me.Tab_Texte.Controls.Add(Me.GroupBox_Texte)
        Me.Tab_Texte.Location = New System.Drawing.Point(4, 24)
        Me.Tab_Texte.Name = "Tab_Texte"
        Me.Tab_Texte.Size = New System.Drawing.Size(928, 626)
        Me.Tab_Texte.TabIndex = 1
        Me.Tab_Texte.Text = "Texte"
        Me.Tab_Texte.UseVisualStyleBackColor = True
        '
        'GroupBox_Texte
        '
        Me.GroupBox_Texte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Texte.Controls.Add(Me.DataGrid_PA_Texte)
        Me.GroupBox_Texte.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox_Texte.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox_Texte.Name = "GroupBox_Texte"
        Me.GroupBox_Texte.Size = New System.Drawing.Size(916, 619)
        Me.GroupBox_Texte.TabIndex = 23
        Me.GroupBox_Texte.TabStop = False
        Me.GroupBox_Texte.Text = "Texte"
        '
        'DataGrid_PA_Texte
        '
        Me.DataGrid_PA_Texte.AllowUserToAddRows = False
        Me.DataGrid_PA_Texte.AllowUserToResizeRows = False
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_PA_Texte.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle38
        Me.DataGrid_PA_Texte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_PA_Texte.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_PA_Texte.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_PA_Texte.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_PA_Texte.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_PA_Texte.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_PA_Texte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.DataGrid_PA_Texte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_PA_Texte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PATX_Key, Me.PATX_ProdNb, Me.PATX_Text_1, Me.PATX_Text_2, Me.PATX_Text_3, Me.PATX_Text_4, Me.PATX_Text_5, Me.PATX_Text_6})
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_PA_Texte.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGrid_PA_Texte.Location = New System.Drawing.Point(18, 30)
        Me.DataGrid_PA_Texte.MultiSelect = False
        Me.DataGrid_PA_Texte.Name = "DataGrid_PA_Texte"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_PA_Texte.RowHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.DataGrid_PA_Texte.RowHeadersVisible = False
        Me.DataGrid_PA_Texte.RowHeadersWidth = 20
        Me.DataGrid_PA_Texte.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_PA_Texte.RowTemplate.Height = 18
        Me.DataGrid_PA_Texte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_PA_Texte.Size = New System.Drawing.Size(858, 568)
        Me.DataGrid_PA_Texte.TabIndex = 5
        '
        'PATX_Key
        '
        Me.PATX_Key.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PATX_Key.DataPropertyName = "PATX_Key"
        Me.PATX_Key.FillWeight = 35.0!
        Me.PATX_Key.HeaderText = "Nr."
        Me.PATX_Key.Name = "PATX_Key"
        Me.PATX_Key.ReadOnly = True
        Me.PATX_Key.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PATX_Key.Width = 25
        '
        'PATX_ProdNb
        '
        Me.PATX_ProdNb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PATX_ProdNb.DataPropertyName = "PATX_ProdNb"
        Me.PATX_ProdNb.FillWeight = 35.0!
        Me.PATX_ProdNb.HeaderText = "ProdNb"
        Me.PATX_ProdNb.Name = "PATX_ProdNb"
        Me.PATX_ProdNb.ReadOnly = True
        Me.PATX_ProdNb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PATX_ProdNb.Visible = False
        Me.PATX_ProdNb.Width = 25
        '
        'PATX_Text_1
        '
        Me.PATX_Text_1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PATX_Text_1.DataPropertyName = "PATX_Text_1"
        Me.PATX_Text_1.HeaderText = "Deutsch"
        Me.PATX_Text_1.MaxInputLength = 20
        Me.PATX_Text_1.Name = "PATX_Text_1"
        Me.PATX_Text_1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PATX_Text_2
        '
        Me.PATX_Text_2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PATX_Text_2.DataPropertyName = "PATX_Text_2"
        Me.PATX_Text_2.HeaderText = "Französisch"
        Me.PATX_Text_2.MaxInputLength = 20
        Me.PATX_Text_2.Name = "PATX_Text_2"
        Me.PATX_Text_2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PATX_Text_3
        '
        Me.PATX_Text_3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PATX_Text_3.DataPropertyName = "PATX_Text_3"
        Me.PATX_Text_3.HeaderText = "Englisch"
        Me.PATX_Text_3.MaxInputLength = 20
        Me.PATX_Text_3.Name = "PATX_Text_3"
        Me.PATX_Text_3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PATX_Text_4
        '
        Me.PATX_Text_4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PATX_Text_4.DataPropertyName = "PATX_Text_4"
        Me.PATX_Text_4.HeaderText = "Holländisch"
        Me.PATX_Text_4.MaxInputLength = 20
        Me.PATX_Text_4.Name = "PATX_Text_4"
        Me.PATX_Text_4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PATX_Text_5
        '
        Me.PATX_Text_5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PATX_Text_5.DataPropertyName = "PATX_Text_5"
        Me.PATX_Text_5.HeaderText = "Tschechisch"
        Me.PATX_Text_5.MaxInputLength = 20
        Me.PATX_Text_5.Name = "PATX_Text_5"
        Me.PATX_Text_5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PATX_Text_6
        '
        Me.PATX_Text_6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PATX_Text_6.DataPropertyName = "PATX_Text_6"
        Me.PATX_Text_6.HeaderText = "Schwedisch"
        Me.PATX_Text_6.MaxInputLength = 20
        Me.PATX_Text_6.Name = "PATX_Text_6"
        Me.PATX_Text_6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataSet_Konfigurator
        '
        Me.DataSet_Konfigurator.DataSetName = "DataSet_Konfigurator"
        Me.DataSet_Konfigurator.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TFunctionsBindingSource
        '
        Me.TFunctionsBindingSource.DataMember = "T_Functions"
        Me.TFunctionsBindingSource.DataSource = Me.DataSet_Konfigurator
        '
        'T_FunctionsTableAdapter
        '
        Me.T_FunctionsTableAdapter.ClearBeforeFill = True
        '
        'TProdBehBindingSource
        '
        Me.TProdBehBindingSource.DataMember = "T_ProdBehaelter"
        Me.TProdBehBindingSource.DataSource = Me.DataSet_Konfigurator
        '
        'T_ProdBehaelterTableAdapter
        '
        Me.T_ProdBehaelterTableAdapter.ClearBeforeFill = True
        '
        'TFuncParsBindingSource
        '
        Me.TFuncParsBindingSource.DataMember = "T_FuncPars"
        Me.TFuncParsBindingSource.DataSource = Me.DataSet_Konfigurator
        '
        'T_FuncParsTableAdapter
        '
        Me.T_FuncParsTableAdapter.ClearBeforeFill = True
        '
        'TParValsBindingSource
        '
        Me.TParValsBindingSource.DataMember = "T_ParVals"
        Me.TParValsBindingSource.DataSource = Me.DataSet_Konfigurator
        '
        'T_ParValsTableAdapter
        '
        Me.T_ParValsTableAdapter.ClearBeforeFill = True
        '
        'TFuncParTypeBindingSource
        '
        Me.TFuncParTypeBindingSource.DataMember = "T_FuncParType"
        Me.TFuncParTypeBindingSource.DataSource = Me.DataSet_Konfigurator
        '
        'T_FuncParTypeTableAdapter
        '
        Me.T_FuncParTypeTableAdapter.ClearBeforeFill = True
        '
        'PrintDialog
        '
        Me.PrintDialog.AllowSomePages = True
        Me.PrintDialog.ShowNetwork = False
        '
        'ToolTip_Help
        '
        Me.ToolTip_Help.AutomaticDelay = 10
        Me.ToolTip_Help.AutoPopDelay = 30000
        Me.ToolTip_Help.InitialDelay = 1
        Me.ToolTip_Help.ReshowDelay = 2
        Me.ToolTip_Help.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip_Help.UseAnimation = False
        Me.ToolTip_Help.UseFading = False
        '
        'Produkte_Archiv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(936, 599)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Produkte_Archiv"
        Me.Size = New System.Drawing.Size(936, 654)
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_Produkte.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox_Produkte.ResumeLayout(False)
        CType(Me.DataGrid_PA_Produkte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Dosierungen.ResumeLayout(False)
        Me.GroupBox_Dosierungen.PerformLayout()
        CType(Me.Picture_Help, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Print2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid_PA_Dosierungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Texte.ResumeLayout(False)
        Me.GroupBox_Texte.ResumeLayout(False)
        CType(Me.DataGrid_PA_Texte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TFunctionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TProdBehBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TFuncParsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TFuncParTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Produkte As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_Dosierungen As System.Windows.Forms.GroupBox
    Friend WithEvents Button_DosierungLoeschen As System.Windows.Forms.Button
    Friend WithEvents Button_Dosieren As System.Windows.Forms.Button
    Friend WithEvents DataGrid_PA_Dosierungen As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox_Produkte As System.Windows.Forms.GroupBox
    Friend WithEvents Button_ProduktLoeschen As System.Windows.Forms.Button
    Friend WithEvents DataGrid_PA_Produkte As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_Konfigurator As BrineTix.DataSet_Konfigurator
    Friend WithEvents Button_DosierungKopieren As System.Windows.Forms.Button
    Friend WithEvents Button_ProduktKopieren As System.Windows.Forms.Button
    Friend WithEvents TFunctionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_FunctionsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_FunctionsTableAdapter
    Friend WithEvents TProdBehBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ProdBehaelterTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter
    Friend WithEvents TFuncParsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_FuncParsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_FuncParsTableAdapter
    Friend WithEvents Button_ProdRunter As System.Windows.Forms.Button
    Friend WithEvents Button_ProdRauf As System.Windows.Forms.Button
    Friend WithEvents TParValsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ParValsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_ProduktName1 As System.Windows.Forms.Label
    Friend WithEvents Label_Produkt1 As System.Windows.Forms.Label
    Friend WithEvents TFuncParTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_FuncParTypeTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_FuncParTypeTableAdapter
    Friend WithEvents PictureBox_Print2 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents Button_DosRunter As System.Windows.Forms.Button
    Friend WithEvents Button_DosRauf As System.Windows.Forms.Button
    Friend WithEvents Tab_Texte As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_Texte As System.Windows.Forms.GroupBox
    Friend WithEvents DataGrid_PA_Texte As System.Windows.Forms.DataGridView
    Friend WithEvents Picture_Help As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip_Help As System.Windows.Forms.ToolTip
    Friend WithEvents PAPR_Key As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAPR_Produkt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAPR_ProdNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAPR_Typ As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PAPR_Klasse As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PAPR_OptionProdNb As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PATX_Key As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PATX_ProdNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PATX_Text_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PATX_Text_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PATX_Text_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PATX_Text_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PATX_Text_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PATX_Text_6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PADO_Nr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PADO_DosNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PADO_Beschreibung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PADO_DosTyp As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PADO_Becher As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PADO_Zucker As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PADO_Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PADO_Zeit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PADO_Version As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PADO_Locked As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PADO_LockPic As System.Windows.Forms.DataGridViewImageColumn
End Class
