<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Produkte_Definition
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Produkte_Definition))
        Me.Label_ListeEnthaeltUpdateTab = New System.Windows.Forms.TabControl()
        Me.Tab_Rezepturen = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox_Rezepturen = New System.Windows.Forms.GroupBox()
        Me.Label_ListeEnthaelt = New System.Windows.Forms.Label()
        Me.DataGrid_Produktliste = New System.Windows.Forms.DataGridView()
        Me.PRO_Key = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRO_ProdNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRO_Produkt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRO_Klasse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRO_Typ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRO_Option = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox_Dosierungen = New System.Windows.Forms.GroupBox()
        Me.Label_ProduktName = New System.Windows.Forms.Label()
        Me.Label_Rezeptur = New System.Windows.Forms.Label()
        Me.Button_Dosieren = New System.Windows.Forms.Button()
        Me.DataGrid_Dosierungen = New System.Windows.Forms.DataGridView()
        Me.PRBE_Nr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRBE_DosNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRBE_Beschreibung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRBE_DosTyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRBE_Becher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRBE_Zucker = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRBE_Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRBE_Zeit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRBE_Version = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRBE_Used = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TabPageRezepturenUpdate = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox_RezepturenUpdateTab = New System.Windows.Forms.GroupBox()
        Me.RadioButtonNewRecipes = New System.Windows.Forms.RadioButton()
        Me.RichTextBoxNewRecipes = New System.Windows.Forms.RichTextBox()
        Me.RadioButton_AlleRezepturen = New System.Windows.Forms.RadioButton()
        Me.Label_RezepturenUpdate = New System.Windows.Forms.Label()
        Me.Button_UpdateProdukte = New System.Windows.Forms.Button()
        Me.RichTextBox_AlleRezepturen = New System.Windows.Forms.RichTextBox()
        Me.RadioButton_MarkierteRezeptur = New System.Windows.Forms.RadioButton()
        Me.RichTextBox_MarkierteRezeptur = New System.Windows.Forms.RichTextBox()
        Me.DataGridUpdateProduktliste = New System.Windows.Forms.DataGridView()
        Me.PROUT_Key = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROUT_ProdNb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROUT_Produkt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROUT_Klasse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROUT_Typ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROUT_Option = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataSet_BrauG3 = New BrineTix.DataSet_BrauG3()
        Me.TKeyConvBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_KeyConvTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_KeyConvTableAdapter()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.TDatabase_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_DatabaseTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter()
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator()
        Me.TFunctionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TProdBehBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TFuncParsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TParValsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_FunctionsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_FunctionsTableAdapter()
        Me.T_ProdBehaelterTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter()
        Me.T_FuncParsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_FuncParsTableAdapter()
        Me.T_ParValsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter()
        Me.TFuncParTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_FuncParTypeTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_FuncParTypeTableAdapter()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.TParBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_ParTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter()
        Me.TMixerVentileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_MixerVentileTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_MixerVentileTableAdapter()
        Me.TProdMotorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_ProduktMotorenTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_ProduktMotorenTableAdapter()
        Me.ToolTip_Help = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonImport = New System.Windows.Forms.Button()
        Me.ButtonExport = New System.Windows.Forms.Button()
        Me.Picture_Help = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Print = New System.Windows.Forms.PictureBox()
        Me.Label_ListeEnthaeltUpdateTab.SuspendLayout()
        Me.Tab_Rezepturen.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox_Rezepturen.SuspendLayout()
        CType(Me.DataGrid_Produktliste, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Dosierungen.SuspendLayout()
        CType(Me.DataGrid_Dosierungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRezepturenUpdate.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox_RezepturenUpdateTab.SuspendLayout()
        CType(Me.DataGridUpdateProduktliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TKeyConvBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDatabase_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TFunctionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TProdBehBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TFuncParsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TFuncParTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TParBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TMixerVentileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TProdMotorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Help, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Print, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_ListeEnthaeltUpdateTab
        '
        Me.Label_ListeEnthaeltUpdateTab.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_ListeEnthaeltUpdateTab.Controls.Add(Me.Tab_Rezepturen)
        Me.Label_ListeEnthaeltUpdateTab.Controls.Add(Me.TabPageRezepturenUpdate)
        Me.Label_ListeEnthaeltUpdateTab.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ListeEnthaeltUpdateTab.HotTrack = True
        Me.Label_ListeEnthaeltUpdateTab.Location = New System.Drawing.Point(0, 0)
        Me.Label_ListeEnthaeltUpdateTab.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_ListeEnthaeltUpdateTab.Name = "Label_ListeEnthaeltUpdateTab"
        Me.Label_ListeEnthaeltUpdateTab.SelectedIndex = 0
        Me.Label_ListeEnthaeltUpdateTab.Size = New System.Drawing.Size(936, 654)
        Me.Label_ListeEnthaeltUpdateTab.TabIndex = 20
        Me.Label_ListeEnthaeltUpdateTab.TabStop = False
        '
        'Tab_Rezepturen
        '
        Me.Tab_Rezepturen.AutoScroll = True
        Me.Tab_Rezepturen.Controls.Add(Me.TableLayoutPanel1)
        Me.Tab_Rezepturen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Rezepturen.Location = New System.Drawing.Point(4, 24)
        Me.Tab_Rezepturen.Margin = New System.Windows.Forms.Padding(0)
        Me.Tab_Rezepturen.Name = "Tab_Rezepturen"
        Me.Tab_Rezepturen.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Rezepturen.Size = New System.Drawing.Size(928, 626)
        Me.Tab_Rezepturen.TabIndex = 0
        Me.Tab_Rezepturen.Text = "Rezepturen"
        Me.Tab_Rezepturen.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox_Rezepturen, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox_Dosierungen, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 59.70149!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.29851!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(922, 620)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'GroupBox_Rezepturen
        '
        Me.GroupBox_Rezepturen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Rezepturen.Controls.Add(Me.Label_ListeEnthaelt)
        Me.GroupBox_Rezepturen.Controls.Add(Me.DataGrid_Produktliste)
        Me.GroupBox_Rezepturen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox_Rezepturen.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Rezepturen.Name = "GroupBox_Rezepturen"
        Me.GroupBox_Rezepturen.Size = New System.Drawing.Size(916, 364)
        Me.GroupBox_Rezepturen.TabIndex = 2
        Me.GroupBox_Rezepturen.TabStop = False
        Me.GroupBox_Rezepturen.Text = "Rezepturen"
        '
        'Label_ListeEnthaelt
        '
        Me.Label_ListeEnthaelt.AutoSize = True
        Me.Label_ListeEnthaelt.Location = New System.Drawing.Point(15, 25)
        Me.Label_ListeEnthaelt.Name = "Label_ListeEnthaelt"
        Me.Label_ListeEnthaelt.Size = New System.Drawing.Size(512, 15)
        Me.Label_ListeEnthaelt.TabIndex = 58
        Me.Label_ListeEnthaelt.Text = "Es werden nur die Rezepturen aufgelistet, die auf der eingestellten Tastatur zuge" & _
    "ordnet sind."
        '
        'DataGrid_Produktliste
        '
        Me.DataGrid_Produktliste.AllowUserToAddRows = False
        Me.DataGrid_Produktliste.AllowUserToDeleteRows = False
        Me.DataGrid_Produktliste.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Produktliste.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid_Produktliste.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Produktliste.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Produktliste.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Produktliste.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Produktliste.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_Produktliste.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Produktliste.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid_Produktliste.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Produktliste.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRO_Key, Me.PRO_ProdNb, Me.PRO_Produkt, Me.PRO_Klasse, Me.PRO_Typ, Me.PRO_Option})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Produktliste.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid_Produktliste.Location = New System.Drawing.Point(18, 42)
        Me.DataGrid_Produktliste.MultiSelect = False
        Me.DataGrid_Produktliste.Name = "DataGrid_Produktliste"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Produktliste.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid_Produktliste.RowHeadersVisible = False
        Me.DataGrid_Produktliste.RowHeadersWidth = 20
        Me.DataGrid_Produktliste.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Produktliste.RowTemplate.Height = 18
        Me.DataGrid_Produktliste.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Produktliste.Size = New System.Drawing.Size(882, 302)
        Me.DataGrid_Produktliste.TabIndex = 5
        '
        'PRO_Key
        '
        Me.PRO_Key.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PRO_Key.DataPropertyName = "PRO_Key"
        Me.PRO_Key.FillWeight = 35.0!
        Me.PRO_Key.HeaderText = "Nr."
        Me.PRO_Key.Name = "PRO_Key"
        Me.PRO_Key.ReadOnly = True
        Me.PRO_Key.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PRO_Key.Width = 25
        '
        'PRO_ProdNb
        '
        Me.PRO_ProdNb.DataPropertyName = "PRO_ProdNb"
        Me.PRO_ProdNb.HeaderText = "ProdNb"
        Me.PRO_ProdNb.Name = "PRO_ProdNb"
        Me.PRO_ProdNb.Visible = False
        '
        'PRO_Produkt
        '
        Me.PRO_Produkt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRO_Produkt.DataPropertyName = "PRO_Produkt"
        Me.PRO_Produkt.FillWeight = 80.0!
        Me.PRO_Produkt.HeaderText = "Rezeptur"
        Me.PRO_Produkt.MaxInputLength = 20
        Me.PRO_Produkt.Name = "PRO_Produkt"
        Me.PRO_Produkt.ReadOnly = True
        Me.PRO_Produkt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PRO_Klasse
        '
        Me.PRO_Klasse.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRO_Klasse.DataPropertyName = "PRO_Klasse"
        Me.PRO_Klasse.FillWeight = 80.0!
        Me.PRO_Klasse.HeaderText = "Klasse"
        Me.PRO_Klasse.Name = "PRO_Klasse"
        Me.PRO_Klasse.ReadOnly = True
        Me.PRO_Klasse.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PRO_Typ
        '
        Me.PRO_Typ.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRO_Typ.DataPropertyName = "PRO_Typ"
        Me.PRO_Typ.FillWeight = 80.0!
        Me.PRO_Typ.HeaderText = "Typ"
        Me.PRO_Typ.Name = "PRO_Typ"
        Me.PRO_Typ.ReadOnly = True
        Me.PRO_Typ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PRO_Option
        '
        Me.PRO_Option.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRO_Option.DataPropertyName = "PRO_Option"
        Me.PRO_Option.FillWeight = 80.0!
        Me.PRO_Option.HeaderText = "Option"
        Me.PRO_Option.Name = "PRO_Option"
        Me.PRO_Option.ReadOnly = True
        Me.PRO_Option.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox_Dosierungen
        '
        Me.GroupBox_Dosierungen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Dosierungen.Controls.Add(Me.Picture_Help)
        Me.GroupBox_Dosierungen.Controls.Add(Me.PictureBox_Print)
        Me.GroupBox_Dosierungen.Controls.Add(Me.Label_ProduktName)
        Me.GroupBox_Dosierungen.Controls.Add(Me.Label_Rezeptur)
        Me.GroupBox_Dosierungen.Controls.Add(Me.Button_Dosieren)
        Me.GroupBox_Dosierungen.Controls.Add(Me.DataGrid_Dosierungen)
        Me.GroupBox_Dosierungen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox_Dosierungen.Location = New System.Drawing.Point(3, 373)
        Me.GroupBox_Dosierungen.Name = "GroupBox_Dosierungen"
        Me.GroupBox_Dosierungen.Size = New System.Drawing.Size(916, 244)
        Me.GroupBox_Dosierungen.TabIndex = 46
        Me.GroupBox_Dosierungen.TabStop = False
        Me.GroupBox_Dosierungen.Text = "Dosierungen"
        '
        'Label_ProduktName
        '
        Me.Label_ProduktName.AutoSize = True
        Me.Label_ProduktName.Font = New System.Drawing.Font("Arial", 8.5!, System.Drawing.FontStyle.Bold)
        Me.Label_ProduktName.Location = New System.Drawing.Point(100, 24)
        Me.Label_ProduktName.Name = "Label_ProduktName"
        Me.Label_ProduktName.Size = New System.Drawing.Size(40, 15)
        Me.Label_ProduktName.TabIndex = 44
        Me.Label_ProduktName.Text = "Name"
        '
        'Label_Rezeptur
        '
        Me.Label_Rezeptur.AutoSize = True
        Me.Label_Rezeptur.Location = New System.Drawing.Point(15, 24)
        Me.Label_Rezeptur.Name = "Label_Rezeptur"
        Me.Label_Rezeptur.Size = New System.Drawing.Size(59, 15)
        Me.Label_Rezeptur.TabIndex = 43
        Me.Label_Rezeptur.Text = "Rezeptur:"
        '
        'Button_Dosieren
        '
        Me.Button_Dosieren.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Dosieren.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Dosieren.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Dosieren.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Dosieren.ForeColor = System.Drawing.Color.White
        Me.Button_Dosieren.Location = New System.Drawing.Point(759, 208)
        Me.Button_Dosieren.Name = "Button_Dosieren"
        Me.Button_Dosieren.Size = New System.Drawing.Size(141, 26)
        Me.Button_Dosieren.TabIndex = 19
        Me.Button_Dosieren.Text = "Dosieren"
        Me.Button_Dosieren.UseVisualStyleBackColor = False
        '
        'DataGrid_Dosierungen
        '
        Me.DataGrid_Dosierungen.AllowUserToAddRows = False
        Me.DataGrid_Dosierungen.AllowUserToDeleteRows = False
        Me.DataGrid_Dosierungen.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Dosierungen.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGrid_Dosierungen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Dosierungen.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Dosierungen.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Dosierungen.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Dosierungen.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_Dosierungen.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Dosierungen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGrid_Dosierungen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Dosierungen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRBE_Nr, Me.PRBE_DosNb, Me.PRBE_Beschreibung, Me.PRBE_DosTyp, Me.PRBE_Becher, Me.PRBE_Zucker, Me.PRBE_Datum, Me.PRBE_Zeit, Me.PRBE_Version, Me.PRBE_Used})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Dosierungen.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGrid_Dosierungen.Location = New System.Drawing.Point(18, 42)
        Me.DataGrid_Dosierungen.MultiSelect = False
        Me.DataGrid_Dosierungen.Name = "DataGrid_Dosierungen"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Dosierungen.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGrid_Dosierungen.RowHeadersVisible = False
        Me.DataGrid_Dosierungen.RowHeadersWidth = 20
        Me.DataGrid_Dosierungen.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Dosierungen.RowTemplate.Height = 18
        Me.DataGrid_Dosierungen.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Dosierungen.Size = New System.Drawing.Size(882, 160)
        Me.DataGrid_Dosierungen.TabIndex = 5
        '
        'PRBE_Nr
        '
        Me.PRBE_Nr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRBE_Nr.DataPropertyName = "PRBE_Nr"
        Me.PRBE_Nr.FillWeight = 25.0!
        Me.PRBE_Nr.HeaderText = "Nr."
        Me.PRBE_Nr.Name = "PRBE_Nr"
        Me.PRBE_Nr.ReadOnly = True
        Me.PRBE_Nr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PRBE_DosNb
        '
        Me.PRBE_DosNb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PRBE_DosNb.DataPropertyName = "PRBE_DosNb"
        Me.PRBE_DosNb.FillWeight = 30.0!
        Me.PRBE_DosNb.HeaderText = "DosNb"
        Me.PRBE_DosNb.Name = "PRBE_DosNb"
        Me.PRBE_DosNb.ReadOnly = True
        Me.PRBE_DosNb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PRBE_DosNb.Visible = False
        Me.PRBE_DosNb.Width = 25
        '
        'PRBE_Beschreibung
        '
        Me.PRBE_Beschreibung.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRBE_Beschreibung.DataPropertyName = "PRBE_Beschreibung"
        Me.PRBE_Beschreibung.FillWeight = 130.0!
        Me.PRBE_Beschreibung.HeaderText = "Beschreibung"
        Me.PRBE_Beschreibung.Name = "PRBE_Beschreibung"
        Me.PRBE_Beschreibung.ReadOnly = True
        '
        'PRBE_DosTyp
        '
        Me.PRBE_DosTyp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRBE_DosTyp.DataPropertyName = "PRBE_DosTyp"
        Me.PRBE_DosTyp.FillWeight = 86.0!
        Me.PRBE_DosTyp.HeaderText = "Boiler und Flow"
        Me.PRBE_DosTyp.Name = "PRBE_DosTyp"
        Me.PRBE_DosTyp.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'PRBE_Becher
        '
        Me.PRBE_Becher.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRBE_Becher.DataPropertyName = "PRBE_Becher"
        Me.PRBE_Becher.FillWeight = 40.0!
        Me.PRBE_Becher.HeaderText = "Becher"
        Me.PRBE_Becher.Name = "PRBE_Becher"
        Me.PRBE_Becher.ReadOnly = True
        '
        'PRBE_Zucker
        '
        Me.PRBE_Zucker.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRBE_Zucker.DataPropertyName = "PRBE_Zucker"
        Me.PRBE_Zucker.FillWeight = 70.0!
        Me.PRBE_Zucker.HeaderText = "Zuckerausgabe"
        Me.PRBE_Zucker.Name = "PRBE_Zucker"
        Me.PRBE_Zucker.ReadOnly = True
        '
        'PRBE_Datum
        '
        Me.PRBE_Datum.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRBE_Datum.DataPropertyName = "PRBE_Datum"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.PRBE_Datum.DefaultCellStyle = DataGridViewCellStyle9
        Me.PRBE_Datum.FillWeight = 38.0!
        Me.PRBE_Datum.HeaderText = "Datum"
        Me.PRBE_Datum.Name = "PRBE_Datum"
        Me.PRBE_Datum.ReadOnly = True
        '
        'PRBE_Zeit
        '
        Me.PRBE_Zeit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRBE_Zeit.DataPropertyName = "PRBE_Zeit"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.PRBE_Zeit.DefaultCellStyle = DataGridViewCellStyle10
        Me.PRBE_Zeit.FillWeight = 38.0!
        Me.PRBE_Zeit.HeaderText = "Zeit"
        Me.PRBE_Zeit.Name = "PRBE_Zeit"
        Me.PRBE_Zeit.ReadOnly = True
        '
        'PRBE_Version
        '
        Me.PRBE_Version.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRBE_Version.DataPropertyName = "PRBE_Version"
        Me.PRBE_Version.FillWeight = 38.0!
        Me.PRBE_Version.HeaderText = "Version"
        Me.PRBE_Version.Name = "PRBE_Version"
        Me.PRBE_Version.ReadOnly = True
        '
        'PRBE_Used
        '
        Me.PRBE_Used.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PRBE_Used.DataPropertyName = "PRBE_Used"
        Me.PRBE_Used.FillWeight = 20.0!
        Me.PRBE_Used.HeaderText = "Used"
        Me.PRBE_Used.Name = "PRBE_Used"
        Me.PRBE_Used.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PRBE_Used.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PRBE_Used.Width = 25
        '
        'TabPageRezepturenUpdate
        '
        Me.TabPageRezepturenUpdate.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPageRezepturenUpdate.Location = New System.Drawing.Point(4, 24)
        Me.TabPageRezepturenUpdate.Name = "TabPageRezepturenUpdate"
        Me.TabPageRezepturenUpdate.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageRezepturenUpdate.Size = New System.Drawing.Size(928, 626)
        Me.TabPageRezepturenUpdate.TabIndex = 1
        Me.TabPageRezepturenUpdate.Text = "Update"
        Me.TabPageRezepturenUpdate.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox_RezepturenUpdateTab, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 620.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(922, 620)
        Me.TableLayoutPanel2.TabIndex = 5
        '
        'GroupBox_RezepturenUpdateTab
        '
        Me.GroupBox_RezepturenUpdateTab.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_RezepturenUpdateTab.Controls.Add(Me.ButtonExport)
        Me.GroupBox_RezepturenUpdateTab.Controls.Add(Me.ButtonImport)
        Me.GroupBox_RezepturenUpdateTab.Controls.Add(Me.RadioButtonNewRecipes)
        Me.GroupBox_RezepturenUpdateTab.Controls.Add(Me.RichTextBoxNewRecipes)
        Me.GroupBox_RezepturenUpdateTab.Controls.Add(Me.RadioButton_AlleRezepturen)
        Me.GroupBox_RezepturenUpdateTab.Controls.Add(Me.Label_RezepturenUpdate)
        Me.GroupBox_RezepturenUpdateTab.Controls.Add(Me.Button_UpdateProdukte)
        Me.GroupBox_RezepturenUpdateTab.Controls.Add(Me.RichTextBox_AlleRezepturen)
        Me.GroupBox_RezepturenUpdateTab.Controls.Add(Me.RadioButton_MarkierteRezeptur)
        Me.GroupBox_RezepturenUpdateTab.Controls.Add(Me.RichTextBox_MarkierteRezeptur)
        Me.GroupBox_RezepturenUpdateTab.Controls.Add(Me.DataGridUpdateProduktliste)
        Me.GroupBox_RezepturenUpdateTab.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox_RezepturenUpdateTab.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_RezepturenUpdateTab.Name = "GroupBox_RezepturenUpdateTab"
        Me.GroupBox_RezepturenUpdateTab.Size = New System.Drawing.Size(916, 614)
        Me.GroupBox_RezepturenUpdateTab.TabIndex = 2
        Me.GroupBox_RezepturenUpdateTab.TabStop = False
        Me.GroupBox_RezepturenUpdateTab.Text = "Rezepturen"
        '
        'RadioButtonNewRecipes
        '
        Me.RadioButtonNewRecipes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonNewRecipes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonNewRecipes.Location = New System.Drawing.Point(749, 216)
        Me.RadioButtonNewRecipes.Name = "RadioButtonNewRecipes"
        Me.RadioButtonNewRecipes.Size = New System.Drawing.Size(159, 19)
        Me.RadioButtonNewRecipes.TabIndex = 69
        Me.RadioButtonNewRecipes.Text = "Neue Rezepturen"
        Me.RadioButtonNewRecipes.UseVisualStyleBackColor = True
        '
        'RichTextBoxNewRecipes
        '
        Me.RichTextBoxNewRecipes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxNewRecipes.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBoxNewRecipes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxNewRecipes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxNewRecipes.Location = New System.Drawing.Point(748, 237)
        Me.RichTextBoxNewRecipes.Name = "RichTextBoxNewRecipes"
        Me.RichTextBoxNewRecipes.Size = New System.Drawing.Size(162, 61)
        Me.RichTextBoxNewRecipes.TabIndex = 68
        Me.RichTextBoxNewRecipes.Text = "Neue Rezepturen aus dem Produkte-Archiv werden der Konfiguration hinzugefügt."
        '
        'RadioButton_AlleRezepturen
        '
        Me.RadioButton_AlleRezepturen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton_AlleRezepturen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_AlleRezepturen.Location = New System.Drawing.Point(749, 128)
        Me.RadioButton_AlleRezepturen.Name = "RadioButton_AlleRezepturen"
        Me.RadioButton_AlleRezepturen.Size = New System.Drawing.Size(159, 19)
        Me.RadioButton_AlleRezepturen.TabIndex = 67
        Me.RadioButton_AlleRezepturen.Text = "Alle Rezepturen"
        Me.RadioButton_AlleRezepturen.UseVisualStyleBackColor = True
        '
        'Label_RezepturenUpdate
        '
        Me.Label_RezepturenUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_RezepturenUpdate.AutoSize = True
        Me.Label_RezepturenUpdate.Location = New System.Drawing.Point(757, 24)
        Me.Label_RezepturenUpdate.Name = "Label_RezepturenUpdate"
        Me.Label_RezepturenUpdate.Size = New System.Drawing.Size(116, 15)
        Me.Label_RezepturenUpdate.TabIndex = 66
        Me.Label_RezepturenUpdate.Text = "Rezepturen Update:"
        '
        'Button_UpdateProdukte
        '
        Me.Button_UpdateProdukte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_UpdateProdukte.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_UpdateProdukte.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UpdateProdukte.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_UpdateProdukte.ForeColor = System.Drawing.Color.White
        Me.Button_UpdateProdukte.Location = New System.Drawing.Point(759, 304)
        Me.Button_UpdateProdukte.Name = "Button_UpdateProdukte"
        Me.Button_UpdateProdukte.Size = New System.Drawing.Size(141, 40)
        Me.Button_UpdateProdukte.TabIndex = 62
        Me.Button_UpdateProdukte.Text = "Originalrezepturen laden"
        Me.Button_UpdateProdukte.UseVisualStyleBackColor = False
        '
        'RichTextBox_AlleRezepturen
        '
        Me.RichTextBox_AlleRezepturen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox_AlleRezepturen.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox_AlleRezepturen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox_AlleRezepturen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox_AlleRezepturen.Location = New System.Drawing.Point(748, 149)
        Me.RichTextBox_AlleRezepturen.Name = "RichTextBox_AlleRezepturen"
        Me.RichTextBox_AlleRezepturen.Size = New System.Drawing.Size(162, 70)
        Me.RichTextBox_AlleRezepturen.TabIndex = 64
        Me.RichTextBox_AlleRezepturen.Text = "Alle Rezepturen der Konfiguration werden duch die Rezepturen aus dem Produkte-Arc" & _
    "hiv ersetzt."
        '
        'RadioButton_MarkierteRezeptur
        '
        Me.RadioButton_MarkierteRezeptur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton_MarkierteRezeptur.Checked = True
        Me.RadioButton_MarkierteRezeptur.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_MarkierteRezeptur.Location = New System.Drawing.Point(748, 44)
        Me.RadioButton_MarkierteRezeptur.Name = "RadioButton_MarkierteRezeptur"
        Me.RadioButton_MarkierteRezeptur.Size = New System.Drawing.Size(160, 19)
        Me.RadioButton_MarkierteRezeptur.TabIndex = 65
        Me.RadioButton_MarkierteRezeptur.TabStop = True
        Me.RadioButton_MarkierteRezeptur.Text = "Markierte Rezeptur"
        Me.RadioButton_MarkierteRezeptur.UseVisualStyleBackColor = True
        '
        'RichTextBox_MarkierteRezeptur
        '
        Me.RichTextBox_MarkierteRezeptur.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox_MarkierteRezeptur.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox_MarkierteRezeptur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox_MarkierteRezeptur.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox_MarkierteRezeptur.Location = New System.Drawing.Point(748, 65)
        Me.RichTextBox_MarkierteRezeptur.Name = "RichTextBox_MarkierteRezeptur"
        Me.RichTextBox_MarkierteRezeptur.Size = New System.Drawing.Size(162, 71)
        Me.RichTextBox_MarkierteRezeptur.TabIndex = 63
        Me.RichTextBox_MarkierteRezeptur.Text = "Alle Dosierungen dieser Rezeptur werden durch die Dosierungen aus dem Produkte-Ar" & _
    "chiv ersetzt."
        '
        'DataGridUpdateProduktliste
        '
        Me.DataGridUpdateProduktliste.AllowUserToAddRows = False
        Me.DataGridUpdateProduktliste.AllowUserToDeleteRows = False
        Me.DataGridUpdateProduktliste.AllowUserToResizeRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridUpdateProduktliste.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridUpdateProduktliste.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridUpdateProduktliste.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridUpdateProduktliste.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridUpdateProduktliste.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGridUpdateProduktliste.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGridUpdateProduktliste.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridUpdateProduktliste.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridUpdateProduktliste.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridUpdateProduktliste.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PROUT_Key, Me.PROUT_ProdNb, Me.PROUT_Produkt, Me.PROUT_Klasse, Me.PROUT_Typ, Me.PROUT_Option})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridUpdateProduktliste.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridUpdateProduktliste.Location = New System.Drawing.Point(18, 24)
        Me.DataGridUpdateProduktliste.MultiSelect = False
        Me.DataGridUpdateProduktliste.Name = "DataGridUpdateProduktliste"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridUpdateProduktliste.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridUpdateProduktliste.RowHeadersVisible = False
        Me.DataGridUpdateProduktliste.RowHeadersWidth = 20
        Me.DataGridUpdateProduktliste.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGridUpdateProduktliste.RowTemplate.Height = 18
        Me.DataGridUpdateProduktliste.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridUpdateProduktliste.Size = New System.Drawing.Size(721, 570)
        Me.DataGridUpdateProduktliste.TabIndex = 5
        '
        'PROUT_Key
        '
        Me.PROUT_Key.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PROUT_Key.DataPropertyName = "PRO_Key"
        Me.PROUT_Key.FillWeight = 35.0!
        Me.PROUT_Key.HeaderText = "Nr."
        Me.PROUT_Key.Name = "PROUT_Key"
        Me.PROUT_Key.ReadOnly = True
        Me.PROUT_Key.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PROUT_Key.Width = 28
        '
        'PROUT_ProdNb
        '
        Me.PROUT_ProdNb.DataPropertyName = "PRO_ProdNb"
        Me.PROUT_ProdNb.HeaderText = "ProdNb"
        Me.PROUT_ProdNb.Name = "PROUT_ProdNb"
        Me.PROUT_ProdNb.Visible = False
        '
        'PROUT_Produkt
        '
        Me.PROUT_Produkt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PROUT_Produkt.DataPropertyName = "PRO_Produkt"
        Me.PROUT_Produkt.FillWeight = 80.0!
        Me.PROUT_Produkt.HeaderText = "Rezeptur"
        Me.PROUT_Produkt.MaxInputLength = 20
        Me.PROUT_Produkt.Name = "PROUT_Produkt"
        Me.PROUT_Produkt.ReadOnly = True
        Me.PROUT_Produkt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PROUT_Klasse
        '
        Me.PROUT_Klasse.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PROUT_Klasse.DataPropertyName = "PRO_Klasse"
        Me.PROUT_Klasse.FillWeight = 80.0!
        Me.PROUT_Klasse.HeaderText = "Klasse"
        Me.PROUT_Klasse.Name = "PROUT_Klasse"
        Me.PROUT_Klasse.ReadOnly = True
        Me.PROUT_Klasse.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PROUT_Typ
        '
        Me.PROUT_Typ.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PROUT_Typ.DataPropertyName = "PRO_Typ"
        Me.PROUT_Typ.FillWeight = 80.0!
        Me.PROUT_Typ.HeaderText = "Typ"
        Me.PROUT_Typ.Name = "PROUT_Typ"
        Me.PROUT_Typ.ReadOnly = True
        Me.PROUT_Typ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PROUT_Option
        '
        Me.PROUT_Option.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PROUT_Option.DataPropertyName = "PRO_Option"
        Me.PROUT_Option.FillWeight = 80.0!
        Me.PROUT_Option.HeaderText = "Option"
        Me.PROUT_Option.Name = "PROUT_Option"
        Me.PROUT_Option.ReadOnly = True
        Me.PROUT_Option.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataSet_BrauG3
        '
        Me.DataSet_BrauG3.DataSetName = "DataSet_BrauG3"
        Me.DataSet_BrauG3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TKeyConvBindingSource
        '
        Me.TKeyConvBindingSource.DataMember = "T_KeyConv"
        Me.TKeyConvBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'T_KeyConvTableAdapter
        '
        Me.T_KeyConvTableAdapter.ClearBeforeFill = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'TDatabase_BindingSource
        '
        Me.TDatabase_BindingSource.DataMember = "T_Database"
        Me.TDatabase_BindingSource.DataSource = Me.DataSet_BrauG3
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
        'TFunctionsBindingSource
        '
        Me.TFunctionsBindingSource.DataMember = "T_Functions"
        Me.TFunctionsBindingSource.DataSource = Me.DataSet_Konfigurator
        '
        'TProdBehBindingSource
        '
        Me.TProdBehBindingSource.DataMember = "T_ProdBehaelter"
        Me.TProdBehBindingSource.DataSource = Me.DataSet_Konfigurator
        '
        'TFuncParsBindingSource
        '
        Me.TFuncParsBindingSource.DataMember = "T_FuncPars"
        Me.TFuncParsBindingSource.DataSource = Me.DataSet_Konfigurator
        '
        'TParValsBindingSource
        '
        Me.TParValsBindingSource.DataMember = "T_ParVals"
        Me.TParValsBindingSource.DataSource = Me.DataSet_Konfigurator
        '
        'T_FunctionsTableAdapter
        '
        Me.T_FunctionsTableAdapter.ClearBeforeFill = True
        '
        'T_ProdBehaelterTableAdapter
        '
        Me.T_ProdBehaelterTableAdapter.ClearBeforeFill = True
        '
        'T_FuncParsTableAdapter
        '
        Me.T_FuncParsTableAdapter.ClearBeforeFill = True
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
        '
        'TParBindingSource
        '
        Me.TParBindingSource.DataMember = "T_Par"
        Me.TParBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'T_ParTableAdapter
        '
        Me.T_ParTableAdapter.ClearBeforeFill = True
        '
        'TMixerVentileBindingSource
        '
        Me.TMixerVentileBindingSource.DataMember = "T_MixerVentile"
        Me.TMixerVentileBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'T_MixerVentileTableAdapter
        '
        Me.T_MixerVentileTableAdapter.ClearBeforeFill = True
        '
        'TProdMotorBindingSource
        '
        Me.TProdMotorBindingSource.DataMember = "T_ProduktMotoren"
        Me.TProdMotorBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'T_ProduktMotorenTableAdapter
        '
        Me.T_ProduktMotorenTableAdapter.ClearBeforeFill = True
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
        'ButtonImport
        '
        Me.ButtonImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonImport.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonImport.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ButtonImport.ForeColor = System.Drawing.Color.White
        Me.ButtonImport.Location = New System.Drawing.Point(760, 508)
        Me.ButtonImport.Name = "ButtonImport"
        Me.ButtonImport.Size = New System.Drawing.Size(141, 40)
        Me.ButtonImport.TabIndex = 70
        Me.ButtonImport.Text = "Rezepturen importieren"
        Me.ButtonImport.UseVisualStyleBackColor = False
        '
        'ButtonExport
        '
        Me.ButtonExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExport.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExport.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ButtonExport.ForeColor = System.Drawing.Color.White
        Me.ButtonExport.Location = New System.Drawing.Point(760, 554)
        Me.ButtonExport.Name = "ButtonExport"
        Me.ButtonExport.Size = New System.Drawing.Size(141, 40)
        Me.ButtonExport.TabIndex = 71
        Me.ButtonExport.Text = "Rezepturen exportieren"
        Me.ButtonExport.UseVisualStyleBackColor = False
        '
        'Picture_Help
        '
        Me.Picture_Help.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Picture_Help.BackgroundImage = My.Resources.Resources.Fragezeichen_30px
        Me.Picture_Help.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picture_Help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picture_Help.Location = New System.Drawing.Point(870, 9)
        Me.Picture_Help.Name = "Picture_Help"
        Me.Picture_Help.Size = New System.Drawing.Size(30, 30)
        Me.Picture_Help.TabIndex = 83
        Me.Picture_Help.TabStop = False
        '
        'PictureBox_Print
        '
        Me.PictureBox_Print.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Print.BackgroundImage = My.Resources.Resources.Print_40px
        Me.PictureBox_Print.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Print.Location = New System.Drawing.Point(832, 9)
        Me.PictureBox_Print.Name = "PictureBox_Print"
        Me.PictureBox_Print.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox_Print.TabIndex = 79
        Me.PictureBox_Print.TabStop = False
        '
        'Produkte_Definition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(936, 654)
        Me.Controls.Add(Me.Label_ListeEnthaeltUpdateTab)
        Me.Name = "Produkte_Definition"
        Me.Size = New System.Drawing.Size(936, 654)
        Me.Label_ListeEnthaeltUpdateTab.ResumeLayout(False)
        Me.Tab_Rezepturen.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox_Rezepturen.ResumeLayout(False)
        Me.GroupBox_Rezepturen.PerformLayout()
        CType(Me.DataGrid_Produktliste, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Dosierungen.ResumeLayout(False)
        Me.GroupBox_Dosierungen.PerformLayout()
        CType(Me.DataGrid_Dosierungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRezepturenUpdate.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.GroupBox_RezepturenUpdateTab.ResumeLayout(False)
        Me.GroupBox_RezepturenUpdateTab.PerformLayout()
        CType(Me.DataGridUpdateProduktliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TKeyConvBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDatabase_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TFunctionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TProdBehBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TFuncParsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParValsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TFuncParTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TParBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TMixerVentileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TProdMotorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Help, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Print, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_ListeEnthaeltUpdateTab As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Rezepturen As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_Rezepturen As System.Windows.Forms.GroupBox
    Friend WithEvents DataGrid_Produktliste As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_BrauG3 As BrineTix.DataSet_BrauG3
    Friend WithEvents DataSet_Konfigurator As BrineTix.DataSet_Konfigurator
    Friend WithEvents TKeyConvBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_KeyConvTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_KeyConvTableAdapter
    Friend WithEvents TFunctionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_FunctionsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_FunctionsTableAdapter
    Friend WithEvents TProdBehBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ProdBehaelterTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter
    Friend WithEvents TFuncParsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_FuncParsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_FuncParsTableAdapter
    Friend WithEvents TParValsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ParValsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TFuncParTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_FuncParTypeTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_FuncParTypeTableAdapter
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents TDatabase_BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_DatabaseTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents TParBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ParTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter
    Friend WithEvents TMixerVentileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_MixerVentileTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_MixerVentileTableAdapter
    Friend WithEvents TProdMotorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ProduktMotorenTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_ProduktMotorenTableAdapter
    Friend WithEvents GroupBox_Dosierungen As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox_Print As System.Windows.Forms.PictureBox
    Friend WithEvents Label_ProduktName As System.Windows.Forms.Label
    Friend WithEvents Label_Rezeptur As System.Windows.Forms.Label
    Friend WithEvents Button_Dosieren As System.Windows.Forms.Button
    Friend WithEvents DataGrid_Dosierungen As System.Windows.Forms.DataGridView
    Friend WithEvents PRO_Key As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRO_ProdNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRO_Produkt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRO_Klasse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRO_Typ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRO_Option As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRBE_Nr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRBE_DosNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRBE_Beschreibung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRBE_DosTyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRBE_Becher As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRBE_Zucker As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRBE_Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRBE_Zeit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRBE_Version As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRBE_Used As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Label_ListeEnthaelt As System.Windows.Forms.Label
    Friend WithEvents Picture_Help As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip_Help As System.Windows.Forms.ToolTip
    Friend WithEvents TabPageRezepturenUpdate As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox_RezepturenUpdateTab As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonNewRecipes As System.Windows.Forms.RadioButton
    Friend WithEvents RichTextBoxNewRecipes As System.Windows.Forms.RichTextBox
    Friend WithEvents RadioButton_AlleRezepturen As System.Windows.Forms.RadioButton
    Friend WithEvents Label_RezepturenUpdate As System.Windows.Forms.Label
    Friend WithEvents Button_UpdateProdukte As System.Windows.Forms.Button
    Friend WithEvents RichTextBox_AlleRezepturen As System.Windows.Forms.RichTextBox
    Friend WithEvents RadioButton_MarkierteRezeptur As System.Windows.Forms.RadioButton
    Friend WithEvents RichTextBox_MarkierteRezeptur As System.Windows.Forms.RichTextBox
    Friend WithEvents DataGridUpdateProduktliste As System.Windows.Forms.DataGridView
    Friend WithEvents PROUT_Key As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROUT_ProdNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROUT_Produkt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROUT_Klasse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROUT_Typ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROUT_Option As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents ButtonImport As System.Windows.Forms.Button

End Class
