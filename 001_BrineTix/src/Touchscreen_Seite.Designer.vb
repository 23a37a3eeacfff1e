<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Touchscreen_Seite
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label_Seitentext = New System.Windows.Forms.Label
        Me.DataGrid_Seitentexte = New System.Windows.Forms.DataGridView
        Me.TXT_Text_1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TXT_Text_2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TXT_Text_3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TXT_Text_4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TXT_Text_5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TXT_Text_6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TXT_Bild = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Label_Produkte = New System.Windows.Forms.Label
        Me.DataGrid_Produkte = New System.Windows.Forms.DataGridView
        Me.PRO_PlaceNb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRO_PRL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRO_Name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRO_Bild = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGrid_Direktwahl = New System.Windows.Forms.DataGridView
        Me.DIR_Nb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIR_WahlNb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIR_ProdNb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIR_Direktwahl = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DIR_Rezeptur = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DIR_ISternKaffee = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DIR_Sugar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIR_Milk = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIR_Coffee = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIR_Muehle = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DIR_Portionen = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DIR_Zaehler = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Label_Direktwahlen = New System.Windows.Forms.Label
        Me.Label_Vorwahl = New System.Windows.Forms.Label
        Me.Panel_Seite = New System.Windows.Forms.Panel
        Me.PictureBox_Farbe = New System.Windows.Forms.PictureBox
        Me.Label_Farbcode = New System.Windows.Forms.Label
        Me.Label_Farbe = New System.Windows.Forms.Label
        Me.GroupBox_Produkt = New System.Windows.Forms.GroupBox
        Me.CheckBox_KleinePortion = New System.Windows.Forms.CheckBox
        Me.CheckBox_XLBecher = New System.Windows.Forms.CheckBox
        Me.Button_Direktwahlen_Bearbeiten = New System.Windows.Forms.Button
        Me.CheckBox_Portionierbar = New System.Windows.Forms.CheckBox
        Me.CheckBox_Kaffee = New System.Windows.Forms.CheckBox
        Me.CheckBox_Milch = New System.Windows.Forms.CheckBox
        Me.CheckBox_Zucker = New System.Windows.Forms.CheckBox
        Me.Button_ProduktRunter = New System.Windows.Forms.Button
        Me.Button_ProduktRauf = New System.Windows.Forms.Button
        Me.Button_NameBearbeiten = New System.Windows.Forms.Button
        Me.Button_Loeschen = New System.Windows.Forms.Button
        Me.Button_Kopieren = New System.Windows.Forms.Button
        Me.ColorDialog = New System.Windows.Forms.ColorDialog
        Me.DataSet_BrauG3 = New BrineTix.DataSet_BrauG3
        Me.T_Touch_SeitenTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_SeitenTableAdapter
        Me.T_Touch_LayoutTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter
        Me.T_TastaturenTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_TastaturenTableAdapter
        Me.T_ParTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter
        Me.T_ProduktMotorenTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_ProduktMotorenTableAdapter
        Me.T_MixerVentileTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_MixerVentileTableAdapter
        Me.TTouchSeitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TTouchLayoutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TTouchDirektwahlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TTouchVorwahlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TTastaturenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_Touch_DirektwahlTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_DirektwahlTableAdapter
        Me.T_Touch_VorwahlTableAdapter = New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_VorwahlTableAdapter
        Me.DataSet_BrauG31 = New BrineTix.DataSet_BrauG3
        Me.BindingSource_TTouch_Presets = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Konfigurator = New BrineTix.DataSet_Konfigurator
        Me.T_Touch_PresetsTableAdapter = New BrineTix.DataSet_KonfiguratorTableAdapters.T_Touch_PresetsTableAdapter
        CType(Me.DataGrid_Seitentexte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid_Produkte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid_Direktwahl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Seite.SuspendLayout()
        CType(Me.PictureBox_Farbe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Produkt.SuspendLayout()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchSeitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchLayoutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchDirektwahlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTouchVorwahlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTastaturenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_BrauG31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_TTouch_Presets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Seitentext
        '
        Me.Label_Seitentext.AutoSize = True
        Me.Label_Seitentext.Location = New System.Drawing.Point(0, 2)
        Me.Label_Seitentext.Name = "Label_Seitentext"
        Me.Label_Seitentext.Size = New System.Drawing.Size(70, 15)
        Me.Label_Seitentext.TabIndex = 0
        Me.Label_Seitentext.Text = "Seitentexte:"
        '
        'DataGrid_Seitentexte
        '
        Me.DataGrid_Seitentexte.AllowUserToAddRows = False
        Me.DataGrid_Seitentexte.AllowUserToDeleteRows = False
        Me.DataGrid_Seitentexte.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Seitentexte.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid_Seitentexte.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Seitentexte.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Seitentexte.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Seitentexte.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Seitentexte.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_Seitentexte.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Seitentexte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid_Seitentexte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Seitentexte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TXT_Text_1, Me.TXT_Text_2, Me.TXT_Text_3, Me.TXT_Text_4, Me.TXT_Text_5, Me.TXT_Text_6, Me.TXT_Bild})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Seitentexte.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid_Seitentexte.Location = New System.Drawing.Point(3, 20)
        Me.DataGrid_Seitentexte.MultiSelect = False
        Me.DataGrid_Seitentexte.Name = "DataGrid_Seitentexte"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Seitentexte.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGrid_Seitentexte.RowHeadersVisible = False
        Me.DataGrid_Seitentexte.RowHeadersWidth = 20
        Me.DataGrid_Seitentexte.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Seitentexte.RowTemplate.Height = 18
        Me.DataGrid_Seitentexte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Seitentexte.Size = New System.Drawing.Size(913, 39)
        Me.DataGrid_Seitentexte.TabIndex = 7
        '
        'TXT_Text_1
        '
        Me.TXT_Text_1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TXT_Text_1.DataPropertyName = "TXT_Text_1"
        Me.TXT_Text_1.FillWeight = 89.53046!
        Me.TXT_Text_1.HeaderText = "Deutsch"
        Me.TXT_Text_1.MaxInputLength = 20
        Me.TXT_Text_1.Name = "TXT_Text_1"
        Me.TXT_Text_1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TXT_Text_2
        '
        Me.TXT_Text_2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TXT_Text_2.DataPropertyName = "TXT_Text_2"
        Me.TXT_Text_2.FillWeight = 89.53046!
        Me.TXT_Text_2.HeaderText = "Französisch"
        Me.TXT_Text_2.MaxInputLength = 20
        Me.TXT_Text_2.Name = "TXT_Text_2"
        Me.TXT_Text_2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TXT_Text_3
        '
        Me.TXT_Text_3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TXT_Text_3.DataPropertyName = "TXT_Text_3"
        Me.TXT_Text_3.FillWeight = 89.53046!
        Me.TXT_Text_3.HeaderText = "Englisch"
        Me.TXT_Text_3.MaxInputLength = 20
        Me.TXT_Text_3.Name = "TXT_Text_3"
        Me.TXT_Text_3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TXT_Text_4
        '
        Me.TXT_Text_4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TXT_Text_4.DataPropertyName = "TXT_Text_4"
        Me.TXT_Text_4.FillWeight = 89.53046!
        Me.TXT_Text_4.HeaderText = "Holländisch"
        Me.TXT_Text_4.MaxInputLength = 20
        Me.TXT_Text_4.Name = "TXT_Text_4"
        Me.TXT_Text_4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TXT_Text_5
        '
        Me.TXT_Text_5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TXT_Text_5.DataPropertyName = "TXT_Text_5"
        Me.TXT_Text_5.FillWeight = 89.53046!
        Me.TXT_Text_5.HeaderText = "Tschechisch"
        Me.TXT_Text_5.MaxInputLength = 20
        Me.TXT_Text_5.Name = "TXT_Text_5"
        Me.TXT_Text_5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TXT_Text_6
        '
        Me.TXT_Text_6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TXT_Text_6.HeaderText = "Schwedisch"
        Me.TXT_Text_6.MaxInputLength = 20
        Me.TXT_Text_6.Name = "TXT_Text_6"
        Me.TXT_Text_6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TXT_Bild
        '
        Me.TXT_Bild.DataPropertyName = "TXT_Bild"
        Me.TXT_Bild.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TXT_Bild.HeaderText = "Bild"
        Me.TXT_Bild.MaxDropDownItems = 20
        Me.TXT_Bild.Name = "TXT_Bild"
        '
        'Label_Produkte
        '
        Me.Label_Produkte.AutoSize = True
        Me.Label_Produkte.Location = New System.Drawing.Point(0, 65)
        Me.Label_Produkte.Name = "Label_Produkte"
        Me.Label_Produkte.Size = New System.Drawing.Size(59, 15)
        Me.Label_Produkte.TabIndex = 8
        Me.Label_Produkte.Text = "Produkte:"
        '
        'DataGrid_Produkte
        '
        Me.DataGrid_Produkte.AllowUserToAddRows = False
        Me.DataGrid_Produkte.AllowUserToDeleteRows = False
        Me.DataGrid_Produkte.AllowUserToResizeRows = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Produkte.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGrid_Produkte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Produkte.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Produkte.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Produkte.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Produkte.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGrid_Produkte.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Produkte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGrid_Produkte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Produkte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRO_PlaceNb, Me.PRO_PRL, Me.PRO_Name, Me.PRO_Bild})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Produkte.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGrid_Produkte.Location = New System.Drawing.Point(3, 83)
        Me.DataGrid_Produkte.MultiSelect = False
        Me.DataGrid_Produkte.Name = "DataGrid_Produkte"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Produkte.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGrid_Produkte.RowHeadersVisible = False
        Me.DataGrid_Produkte.RowHeadersWidth = 20
        Me.DataGrid_Produkte.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Produkte.RowTemplate.Height = 18
        Me.DataGrid_Produkte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Produkte.Size = New System.Drawing.Size(878, 239)
        Me.DataGrid_Produkte.TabIndex = 10
        '
        'PRO_PlaceNb
        '
        Me.PRO_PlaceNb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRO_PlaceNb.DataPropertyName = "PRO_PlaceNb"
        Me.PRO_PlaceNb.FillWeight = 15.0!
        Me.PRO_PlaceNb.HeaderText = "Nr."
        Me.PRO_PlaceNb.MaxInputLength = 20
        Me.PRO_PlaceNb.Name = "PRO_PlaceNb"
        Me.PRO_PlaceNb.ReadOnly = True
        Me.PRO_PlaceNb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PRO_PRL
        '
        Me.PRO_PRL.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRO_PRL.DataPropertyName = "PRO_PRL"
        Me.PRO_PRL.FillWeight = 15.0!
        Me.PRO_PRL.HeaderText = "PRL"
        Me.PRO_PRL.MaxInputLength = 20
        Me.PRO_PRL.Name = "PRO_PRL"
        Me.PRO_PRL.ReadOnly = True
        Me.PRO_PRL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PRO_Name
        '
        Me.PRO_Name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRO_Name.DataPropertyName = "PRO_Name"
        Me.PRO_Name.FillWeight = 89.53046!
        Me.PRO_Name.HeaderText = "Name"
        Me.PRO_Name.MaxInputLength = 20
        Me.PRO_Name.Name = "PRO_Name"
        Me.PRO_Name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PRO_Bild
        '
        Me.PRO_Bild.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PRO_Bild.DataPropertyName = "PRO_Bild"
        Me.PRO_Bild.FillWeight = 89.53046!
        Me.PRO_Bild.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PRO_Bild.HeaderText = "Bild"
        Me.PRO_Bild.MaxDropDownItems = 20
        Me.PRO_Bild.Name = "PRO_Bild"
        Me.PRO_Bild.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGrid_Direktwahl
        '
        Me.DataGrid_Direktwahl.AllowUserToAddRows = False
        Me.DataGrid_Direktwahl.AllowUserToDeleteRows = False
        Me.DataGrid_Direktwahl.AllowUserToResizeRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 8.0!)
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGrid_Direktwahl.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGrid_Direktwahl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_Direktwahl.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_Direktwahl.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGrid_Direktwahl.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGrid_Direktwahl.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Direktwahl.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid_Direktwahl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_Direktwahl.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DIR_Nb, Me.DIR_WahlNb, Me.DIR_ProdNb, Me.DIR_Direktwahl, Me.DIR_Rezeptur, Me.DIR_ISternKaffee, Me.DIR_Sugar, Me.DIR_Milk, Me.DIR_Coffee, Me.DIR_Muehle, Me.DIR_Portionen, Me.DIR_Zaehler})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_Direktwahl.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGrid_Direktwahl.Location = New System.Drawing.Point(6, 60)
        Me.DataGrid_Direktwahl.MultiSelect = False
        Me.DataGrid_Direktwahl.Name = "DataGrid_Direktwahl"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_Direktwahl.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGrid_Direktwahl.RowHeadersVisible = False
        Me.DataGrid_Direktwahl.RowHeadersWidth = 20
        Me.DataGrid_Direktwahl.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DataGrid_Direktwahl.RowTemplate.Height = 18
        Me.DataGrid_Direktwahl.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_Direktwahl.Size = New System.Drawing.Size(901, 112)
        Me.DataGrid_Direktwahl.TabIndex = 11
        '
        'DIR_Nb
        '
        Me.DIR_Nb.DataPropertyName = "DIR_Nb"
        Me.DIR_Nb.FillWeight = 40.0!
        Me.DIR_Nb.HeaderText = "Nr."
        Me.DIR_Nb.Name = "DIR_Nb"
        Me.DIR_Nb.ReadOnly = True
        Me.DIR_Nb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DIR_WahlNb
        '
        Me.DIR_WahlNb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DIR_WahlNb.DataPropertyName = "DIR_WahlNb"
        Me.DIR_WahlNb.FillWeight = 35.0!
        Me.DIR_WahlNb.HeaderText = "WahlNb"
        Me.DIR_WahlNb.Name = "DIR_WahlNb"
        Me.DIR_WahlNb.ReadOnly = True
        Me.DIR_WahlNb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DIR_WahlNb.Visible = False
        Me.DIR_WahlNb.Width = 57
        '
        'DIR_ProdNb
        '
        Me.DIR_ProdNb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DIR_ProdNb.DataPropertyName = "DIR_ProdNb"
        Me.DIR_ProdNb.HeaderText = "ProdNb"
        Me.DIR_ProdNb.Name = "DIR_ProdNb"
        Me.DIR_ProdNb.ReadOnly = True
        Me.DIR_ProdNb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DIR_ProdNb.Visible = False
        Me.DIR_ProdNb.Width = 25
        '
        'DIR_Direktwahl
        '
        Me.DIR_Direktwahl.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DIR_Direktwahl.DataPropertyName = "DIR_Direktwahl"
        Me.DIR_Direktwahl.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DIR_Direktwahl.FillWeight = 70.0!
        Me.DIR_Direktwahl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DIR_Direktwahl.HeaderText = "Direktwahl"
        Me.DIR_Direktwahl.Name = "DIR_Direktwahl"
        Me.DIR_Direktwahl.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DIR_Direktwahl.Width = 71
        '
        'DIR_Rezeptur
        '
        Me.DIR_Rezeptur.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DIR_Rezeptur.DataPropertyName = "DIR_Rezeptur"
        Me.DIR_Rezeptur.FillWeight = 75.0!
        Me.DIR_Rezeptur.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DIR_Rezeptur.HeaderText = "Rezeptur"
        Me.DIR_Rezeptur.MaxDropDownItems = 20
        Me.DIR_Rezeptur.Name = "DIR_Rezeptur"
        Me.DIR_Rezeptur.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DIR_Rezeptur.Width = 62
        '
        'DIR_ISternKaffee
        '
        Me.DIR_ISternKaffee.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DIR_ISternKaffee.DataPropertyName = "DIR_ISternKaffee"
        Me.DIR_ISternKaffee.FalseValue = "0"
        Me.DIR_ISternKaffee.FillWeight = 1.0!
        Me.DIR_ISternKaffee.HeaderText = "I* Kaffee"
        Me.DIR_ISternKaffee.IndeterminateValue = "0"
        Me.DIR_ISternKaffee.Name = "DIR_ISternKaffee"
        Me.DIR_ISternKaffee.TrueValue = "1"
        Me.DIR_ISternKaffee.Width = 59
        '
        'DIR_Sugar
        '
        Me.DIR_Sugar.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DIR_Sugar.DataPropertyName = "DIR_Sugar"
        Me.DIR_Sugar.FillWeight = 1.0!
        Me.DIR_Sugar.HeaderText = "Zucker"
        Me.DIR_Sugar.Name = "DIR_Sugar"
        Me.DIR_Sugar.Width = 69
        '
        'DIR_Milk
        '
        Me.DIR_Milk.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DIR_Milk.DataPropertyName = "DIR_Milk"
        Me.DIR_Milk.FillWeight = 1.0!
        Me.DIR_Milk.HeaderText = "Milch"
        Me.DIR_Milk.Name = "DIR_Milk"
        Me.DIR_Milk.Width = 60
        '
        'DIR_Coffee
        '
        Me.DIR_Coffee.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DIR_Coffee.DataPropertyName = "DIR_Coffee"
        Me.DIR_Coffee.FillWeight = 1.0!
        Me.DIR_Coffee.HeaderText = "Kaffee"
        Me.DIR_Coffee.Name = "DIR_Coffee"
        Me.DIR_Coffee.Width = 67
        '
        'DIR_Muehle
        '
        Me.DIR_Muehle.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DIR_Muehle.DataPropertyName = "DIR_Muehle"
        Me.DIR_Muehle.FillWeight = 37.0!
        Me.DIR_Muehle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DIR_Muehle.HeaderText = "Mühle"
        Me.DIR_Muehle.Name = "DIR_Muehle"
        Me.DIR_Muehle.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DIR_Muehle.Width = 46
        '
        'DIR_Portionen
        '
        Me.DIR_Portionen.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DIR_Portionen.DataPropertyName = "DIR_Portionen"
        Me.DIR_Portionen.FillWeight = 40.0!
        Me.DIR_Portionen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DIR_Portionen.HeaderText = "Portionen"
        Me.DIR_Portionen.Name = "DIR_Portionen"
        Me.DIR_Portionen.Width = 66
        '
        'DIR_Zaehler
        '
        Me.DIR_Zaehler.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DIR_Zaehler.DataPropertyName = "DIR_Zaehler"
        Me.DIR_Zaehler.FillWeight = 40.0!
        Me.DIR_Zaehler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DIR_Zaehler.HeaderText = "Zähler"
        Me.DIR_Zaehler.Name = "DIR_Zaehler"
        Me.DIR_Zaehler.Width = 48
        '
        'Label_Direktwahlen
        '
        Me.Label_Direktwahlen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_Direktwahlen.AutoSize = True
        Me.Label_Direktwahlen.Location = New System.Drawing.Point(6, 42)
        Me.Label_Direktwahlen.Name = "Label_Direktwahlen"
        Me.Label_Direktwahlen.Size = New System.Drawing.Size(82, 15)
        Me.Label_Direktwahlen.TabIndex = 12
        Me.Label_Direktwahlen.Text = "Direktwahlen:"
        '
        'Label_Vorwahl
        '
        Me.Label_Vorwahl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_Vorwahl.AutoSize = True
        Me.Label_Vorwahl.Location = New System.Drawing.Point(6, 21)
        Me.Label_Vorwahl.Name = "Label_Vorwahl"
        Me.Label_Vorwahl.Size = New System.Drawing.Size(53, 15)
        Me.Label_Vorwahl.TabIndex = 14
        Me.Label_Vorwahl.Text = "Vorwahl:"
        '
        'Panel_Seite
        '
        Me.Panel_Seite.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_Seite.Controls.Add(Me.PictureBox_Farbe)
        Me.Panel_Seite.Controls.Add(Me.Label_Farbcode)
        Me.Panel_Seite.Controls.Add(Me.Label_Farbe)
        Me.Panel_Seite.Controls.Add(Me.GroupBox_Produkt)
        Me.Panel_Seite.Controls.Add(Me.Button_ProduktRunter)
        Me.Panel_Seite.Controls.Add(Me.Button_ProduktRauf)
        Me.Panel_Seite.Controls.Add(Me.Button_NameBearbeiten)
        Me.Panel_Seite.Controls.Add(Me.Button_Loeschen)
        Me.Panel_Seite.Controls.Add(Me.DataGrid_Produkte)
        Me.Panel_Seite.Controls.Add(Me.Label_Seitentext)
        Me.Panel_Seite.Controls.Add(Me.DataGrid_Seitentexte)
        Me.Panel_Seite.Controls.Add(Me.Label_Produkte)
        Me.Panel_Seite.Controls.Add(Me.Button_Kopieren)
        Me.Panel_Seite.Location = New System.Drawing.Point(3, 0)
        Me.Panel_Seite.Name = "Panel_Seite"
        Me.Panel_Seite.Size = New System.Drawing.Size(922, 570)
        Me.Panel_Seite.TabIndex = 18
        '
        'PictureBox_Farbe
        '
        Me.PictureBox_Farbe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Farbe.BackColor = System.Drawing.Color.LightGreen
        Me.PictureBox_Farbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Farbe.InitialImage = Nothing
        Me.PictureBox_Farbe.Location = New System.Drawing.Point(875, 4)
        Me.PictureBox_Farbe.Name = "PictureBox_Farbe"
        Me.PictureBox_Farbe.Size = New System.Drawing.Size(41, 14)
        Me.PictureBox_Farbe.TabIndex = 95
        Me.PictureBox_Farbe.TabStop = False
        '
        'Label_Farbcode
        '
        Me.Label_Farbcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Farbcode.AutoSize = True
        Me.Label_Farbcode.Location = New System.Drawing.Point(807, 3)
        Me.Label_Farbcode.Name = "Label_Farbcode"
        Me.Label_Farbcode.Size = New System.Drawing.Size(51, 15)
        Me.Label_Farbcode.TabIndex = 94
        Me.Label_Farbcode.Text = "#abcdef"
        '
        'Label_Farbe
        '
        Me.Label_Farbe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Farbe.AutoSize = True
        Me.Label_Farbe.Location = New System.Drawing.Point(759, 3)
        Me.Label_Farbe.Name = "Label_Farbe"
        Me.Label_Farbe.Size = New System.Drawing.Size(42, 15)
        Me.Label_Farbe.TabIndex = 92
        Me.Label_Farbe.Text = "Farbe:"
        '
        'GroupBox_Produkt
        '
        Me.GroupBox_Produkt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Produkt.Controls.Add(Me.CheckBox_KleinePortion)
        Me.GroupBox_Produkt.Controls.Add(Me.CheckBox_XLBecher)
        Me.GroupBox_Produkt.Controls.Add(Me.Button_Direktwahlen_Bearbeiten)
        Me.GroupBox_Produkt.Controls.Add(Me.CheckBox_Portionierbar)
        Me.GroupBox_Produkt.Controls.Add(Me.CheckBox_Kaffee)
        Me.GroupBox_Produkt.Controls.Add(Me.CheckBox_Milch)
        Me.GroupBox_Produkt.Controls.Add(Me.CheckBox_Zucker)
        Me.GroupBox_Produkt.Controls.Add(Me.Label_Vorwahl)
        Me.GroupBox_Produkt.Controls.Add(Me.Label_Direktwahlen)
        Me.GroupBox_Produkt.Controls.Add(Me.DataGrid_Direktwahl)
        Me.GroupBox_Produkt.Location = New System.Drawing.Point(3, 357)
        Me.GroupBox_Produkt.Name = "GroupBox_Produkt"
        Me.GroupBox_Produkt.Size = New System.Drawing.Size(913, 210)
        Me.GroupBox_Produkt.TabIndex = 91
        Me.GroupBox_Produkt.TabStop = False
        Me.GroupBox_Produkt.Text = "Produktname"
        '
        'CheckBox_KleinePortion
        '
        Me.CheckBox_KleinePortion.AutoSize = True
        Me.CheckBox_KleinePortion.Location = New System.Drawing.Point(453, 20)
        Me.CheckBox_KleinePortion.Name = "CheckBox_KleinePortion"
        Me.CheckBox_KleinePortion.Size = New System.Drawing.Size(103, 19)
        Me.CheckBox_KleinePortion.TabIndex = 99
        Me.CheckBox_KleinePortion.Text = "Kleine Portion"
        Me.CheckBox_KleinePortion.UseVisualStyleBackColor = True
        '
        'CheckBox_XLBecher
        '
        Me.CheckBox_XLBecher.AutoSize = True
        Me.CheckBox_XLBecher.Location = New System.Drawing.Point(574, 20)
        Me.CheckBox_XLBecher.Name = "CheckBox_XLBecher"
        Me.CheckBox_XLBecher.Size = New System.Drawing.Size(109, 19)
        Me.CheckBox_XLBecher.TabIndex = 97
        Me.CheckBox_XLBecher.Text = "Grosse Portion"
        Me.CheckBox_XLBecher.UseVisualStyleBackColor = True
        '
        'Button_Direktwahlen_Bearbeiten
        '
        Me.Button_Direktwahlen_Bearbeiten.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Direktwahlen_Bearbeiten.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Direktwahlen_Bearbeiten.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Direktwahlen_Bearbeiten.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Direktwahlen_Bearbeiten.ForeColor = System.Drawing.Color.White
        Me.Button_Direktwahlen_Bearbeiten.Location = New System.Drawing.Point(766, 178)
        Me.Button_Direktwahlen_Bearbeiten.Name = "Button_Direktwahlen_Bearbeiten"
        Me.Button_Direktwahlen_Bearbeiten.Size = New System.Drawing.Size(141, 26)
        Me.Button_Direktwahlen_Bearbeiten.TabIndex = 96
        Me.Button_Direktwahlen_Bearbeiten.Text = "Bearbeiten"
        Me.Button_Direktwahlen_Bearbeiten.UseVisualStyleBackColor = False
        '
        'CheckBox_Portionierbar
        '
        Me.CheckBox_Portionierbar.AutoSize = True
        Me.CheckBox_Portionierbar.Location = New System.Drawing.Point(336, 20)
        Me.CheckBox_Portionierbar.Name = "CheckBox_Portionierbar"
        Me.CheckBox_Portionierbar.Size = New System.Drawing.Size(97, 19)
        Me.CheckBox_Portionierbar.TabIndex = 19
        Me.CheckBox_Portionierbar.Text = "Portionierbar"
        Me.CheckBox_Portionierbar.UseVisualStyleBackColor = True
        '
        'CheckBox_Kaffee
        '
        Me.CheckBox_Kaffee.AutoSize = True
        Me.CheckBox_Kaffee.Location = New System.Drawing.Point(258, 20)
        Me.CheckBox_Kaffee.Name = "CheckBox_Kaffee"
        Me.CheckBox_Kaffee.Size = New System.Drawing.Size(61, 19)
        Me.CheckBox_Kaffee.TabIndex = 18
        Me.CheckBox_Kaffee.Text = "Kaffee"
        Me.CheckBox_Kaffee.UseVisualStyleBackColor = True
        '
        'CheckBox_Milch
        '
        Me.CheckBox_Milch.AutoSize = True
        Me.CheckBox_Milch.Location = New System.Drawing.Point(181, 20)
        Me.CheckBox_Milch.Name = "CheckBox_Milch"
        Me.CheckBox_Milch.Size = New System.Drawing.Size(54, 19)
        Me.CheckBox_Milch.TabIndex = 17
        Me.CheckBox_Milch.Text = "Milch"
        Me.CheckBox_Milch.UseVisualStyleBackColor = True
        '
        'CheckBox_Zucker
        '
        Me.CheckBox_Zucker.AutoSize = True
        Me.CheckBox_Zucker.Location = New System.Drawing.Point(96, 20)
        Me.CheckBox_Zucker.Name = "CheckBox_Zucker"
        Me.CheckBox_Zucker.Size = New System.Drawing.Size(63, 19)
        Me.CheckBox_Zucker.TabIndex = 16
        Me.CheckBox_Zucker.Text = "Zucker"
        Me.CheckBox_Zucker.UseVisualStyleBackColor = True
        '
        'Button_ProduktRunter
        '
        Me.Button_ProduktRunter.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button_ProduktRunter.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_ProduktRunter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ProduktRunter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ProduktRunter.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_ProduktRunter.ForeColor = System.Drawing.Color.White
        Me.Button_ProduktRunter.Location = New System.Drawing.Point(886, 193)
        Me.Button_ProduktRunter.Name = "Button_ProduktRunter"
        Me.Button_ProduktRunter.Size = New System.Drawing.Size(28, 28)
        Me.Button_ProduktRunter.TabIndex = 89
        Me.Button_ProduktRunter.Text = "d"
        Me.Button_ProduktRunter.UseVisualStyleBackColor = False
        '
        'Button_ProduktRauf
        '
        Me.Button_ProduktRauf.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button_ProduktRauf.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_ProduktRauf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ProduktRauf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ProduktRauf.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_ProduktRauf.ForeColor = System.Drawing.Color.White
        Me.Button_ProduktRauf.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_ProduktRauf.Location = New System.Drawing.Point(886, 159)
        Me.Button_ProduktRauf.Name = "Button_ProduktRauf"
        Me.Button_ProduktRauf.Size = New System.Drawing.Size(28, 28)
        Me.Button_ProduktRauf.TabIndex = 88
        Me.Button_ProduktRauf.Text = "u"
        Me.Button_ProduktRauf.UseVisualStyleBackColor = False
        '
        'Button_NameBearbeiten
        '
        Me.Button_NameBearbeiten.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_NameBearbeiten.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_NameBearbeiten.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_NameBearbeiten.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_NameBearbeiten.ForeColor = System.Drawing.Color.White
        Me.Button_NameBearbeiten.Location = New System.Drawing.Point(3, 328)
        Me.Button_NameBearbeiten.Name = "Button_NameBearbeiten"
        Me.Button_NameBearbeiten.Size = New System.Drawing.Size(141, 26)
        Me.Button_NameBearbeiten.TabIndex = 86
        Me.Button_NameBearbeiten.Text = "Name bearbeiten"
        Me.Button_NameBearbeiten.UseVisualStyleBackColor = False
        '
        'Button_Loeschen
        '
        Me.Button_Loeschen.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_Loeschen.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Loeschen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Loeschen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Loeschen.ForeColor = System.Drawing.Color.White
        Me.Button_Loeschen.Location = New System.Drawing.Point(375, 328)
        Me.Button_Loeschen.Name = "Button_Loeschen"
        Me.Button_Loeschen.Size = New System.Drawing.Size(141, 26)
        Me.Button_Loeschen.TabIndex = 87
        Me.Button_Loeschen.Text = "Löschen"
        Me.Button_Loeschen.UseVisualStyleBackColor = False
        '
        'Button_Kopieren
        '
        Me.Button_Kopieren.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Kopieren.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_Kopieren.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Kopieren.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_Kopieren.ForeColor = System.Drawing.Color.White
        Me.Button_Kopieren.Location = New System.Drawing.Point(740, 328)
        Me.Button_Kopieren.Name = "Button_Kopieren"
        Me.Button_Kopieren.Size = New System.Drawing.Size(141, 26)
        Me.Button_Kopieren.TabIndex = 90
        Me.Button_Kopieren.Text = "Kopieren"
        Me.Button_Kopieren.UseVisualStyleBackColor = False
        '
        'DataSet_BrauG3
        '
        Me.DataSet_BrauG3.DataSetName = "DataSet_BrauG3"
        Me.DataSet_BrauG3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_Touch_SeitenTableAdapter
        '
        Me.T_Touch_SeitenTableAdapter.ClearBeforeFill = True
        '
        'T_Touch_LayoutTableAdapter
        '
        Me.T_Touch_LayoutTableAdapter.ClearBeforeFill = True
        '
        'T_TastaturenTableAdapter
        '
        Me.T_TastaturenTableAdapter.ClearBeforeFill = True
        '
        'T_ParTableAdapter
        '
        Me.T_ParTableAdapter.ClearBeforeFill = True
        '
        'T_ProduktMotorenTableAdapter
        '
        Me.T_ProduktMotorenTableAdapter.ClearBeforeFill = True
        '
        'T_MixerVentileTableAdapter
        '
        Me.T_MixerVentileTableAdapter.ClearBeforeFill = True
        '
        'TTouchSeitenBindingSource
        '
        Me.TTouchSeitenBindingSource.DataMember = "T_Touch_Seiten"
        Me.TTouchSeitenBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'TTouchLayoutBindingSource
        '
        Me.TTouchLayoutBindingSource.DataMember = "T_Touch_Layout"
        Me.TTouchLayoutBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'TTouchDirektwahlBindingSource
        '
        Me.TTouchDirektwahlBindingSource.DataMember = "T_Touch_Direktwahl"
        Me.TTouchDirektwahlBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'TTouchVorwahlBindingSource
        '
        Me.TTouchVorwahlBindingSource.DataMember = "T_Touch_Vorwahl"
        Me.TTouchVorwahlBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'TTastaturenBindingSource
        '
        Me.TTastaturenBindingSource.DataMember = "T_Tastaturen"
        Me.TTastaturenBindingSource.DataSource = Me.DataSet_BrauG3
        '
        'T_Touch_DirektwahlTableAdapter
        '
        Me.T_Touch_DirektwahlTableAdapter.ClearBeforeFill = True
        '
        'T_Touch_VorwahlTableAdapter
        '
        Me.T_Touch_VorwahlTableAdapter.ClearBeforeFill = True
        '
        'DataSet_BrauG31
        '
        Me.DataSet_BrauG31.DataSetName = "DataSet_BrauG3"
        Me.DataSet_BrauG31.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource_TTouch_Presets
        '
        Me.BindingSource_TTouch_Presets.DataMember = "T_Touch_Presets"
        Me.BindingSource_TTouch_Presets.DataSource = Me.DataSet_Konfigurator
        '
        'DataSet_Konfigurator
        '
        Me.DataSet_Konfigurator.DataSetName = "DataSet_Konfigurator"
        Me.DataSet_Konfigurator.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_Touch_PresetsTableAdapter
        '
        Me.T_Touch_PresetsTableAdapter.ClearBeforeFill = True
        '
        'Touchscreen_Seite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(699, 541)
        Me.Controls.Add(Me.Panel_Seite)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Touchscreen_Seite"
        Me.Size = New System.Drawing.Size(922, 573)
        CType(Me.DataGrid_Seitentexte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid_Produkte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid_Direktwahl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Seite.ResumeLayout(False)
        Me.Panel_Seite.PerformLayout()
        CType(Me.PictureBox_Farbe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Produkt.ResumeLayout(False)
        Me.GroupBox_Produkt.PerformLayout()
        CType(Me.DataSet_BrauG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchSeitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchLayoutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchDirektwahlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTouchVorwahlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTastaturenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_BrauG31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_TTouch_Presets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Konfigurator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Seitentext As System.Windows.Forms.Label
    Friend WithEvents DataGrid_Seitentexte As System.Windows.Forms.DataGridView
    Friend WithEvents Label_Produkte As System.Windows.Forms.Label
    Friend WithEvents DataGrid_Produkte As System.Windows.Forms.DataGridView
    Friend WithEvents DataGrid_Direktwahl As System.Windows.Forms.DataGridView
    Friend WithEvents Label_Direktwahlen As System.Windows.Forms.Label
    Friend WithEvents Label_Vorwahl As System.Windows.Forms.Label
    Friend WithEvents TTouchSeitenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_BrauG3 As BrineTix.DataSet_BrauG3
    Friend WithEvents T_Touch_SeitenTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_Touch_SeitenTableAdapter
    Friend WithEvents TTouchLayoutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Touch_LayoutTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter
    Friend WithEvents TTouchDirektwahlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Touch_DirektwahlTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_Touch_DirektwahlTableAdapter
    Friend WithEvents TTouchVorwahlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Touch_VorwahlTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_Touch_VorwahlTableAdapter
    Friend WithEvents TTastaturenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_TastaturenTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_TastaturenTableAdapter
    Friend WithEvents Panel_Seite As System.Windows.Forms.Panel
    Friend WithEvents Button_ProduktRunter As System.Windows.Forms.Button
    Friend WithEvents Button_ProduktRauf As System.Windows.Forms.Button
    Friend WithEvents Button_NameBearbeiten As System.Windows.Forms.Button
    Friend WithEvents Button_Loeschen As System.Windows.Forms.Button
    Friend WithEvents T_ParTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter
    Friend WithEvents T_ProduktMotorenTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_ProduktMotorenTableAdapter
    Friend WithEvents T_MixerVentileTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_MixerVentileTableAdapter
    Friend WithEvents Button_Kopieren As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Produkt As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Farbe As System.Windows.Forms.Label
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents PictureBox_Farbe As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Farbcode As System.Windows.Forms.Label
    Friend WithEvents DataSet_BrauG31 As BrineTix.DataSet_BrauG3
    Friend WithEvents PRO_PlaceNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRO_PRL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRO_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRO_Bild As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Button_Direktwahlen_Bearbeiten As System.Windows.Forms.Button
    Friend WithEvents CheckBox_Portionierbar As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Kaffee As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Milch As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Zucker As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_XLBecher As System.Windows.Forms.CheckBox
    Friend WithEvents BindingSource_TTouch_Presets As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Konfigurator As BrineTix.DataSet_Konfigurator
    Friend WithEvents T_Touch_PresetsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_Touch_PresetsTableAdapter
    Friend WithEvents CheckBox_KleinePortion As System.Windows.Forms.CheckBox
    Friend WithEvents TXT_Text_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Text_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Text_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Text_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Text_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Text_6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TXT_Bild As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DIR_Nb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIR_WahlNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIR_ProdNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIR_Direktwahl As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DIR_Rezeptur As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DIR_ISternKaffee As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DIR_Sugar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIR_Milk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIR_Coffee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIR_Muehle As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DIR_Portionen As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DIR_Zaehler As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
